' Names the page kinds as byte values zero through three.
Option Explicit On
Imports System
Public Enum Enum_PageType As Byte

    NewPage = 0
    NormalPage = 1
    ''' <summary>
    ''' Enum_NodeType.FullPage_Alarm is 1, so map between these enums by name, not number.
    ''' </summary>
    FullPage_Alarm = 2
    FullPage_UserPage = 3
End Enum
