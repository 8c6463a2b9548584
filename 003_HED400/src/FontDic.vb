' Declares shared module-wide state: a UShort-keyed FontEntity dictionary, two arrays, and two
' Boolean flags that start False.
Option Strict Off
Partial Module FontDic
    Public a As Dictionary(Of UShort, FontEntity)

    Private UnicodeUsage() As UInt16
    Public FontUsage() As FontEntity

    Private DicFlag As Boolean = False
    Private DicIsRun As Boolean = False

End Module
