Option Explicit On
Imports System
Public Enum Enum_NodeType As Byte


    NoDragMove = 0


    FullPage_Alarm = 1

    FullPage_UserPage = 2

    ''' <summary>
    ''' Implicit values continue: StatusRow is 3, up to HalfRow_Value at 8.
    ''' </summary>
    StatusRow

    'Full Node
    FullRow_Str  'all is string
    FullRow_Icon
    FullRow_Value

    'Half Node 
    HalfRow_Str  'all is string
    HalfRow_Icon
    HalfRow_Value
End Enum
