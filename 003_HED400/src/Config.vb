''' <summary>
''' Plain data holder with no logic: a string name plus four unsigned 16-bit values.
''' </summary>
Public Class Config
    Public Property Name As String
    Public Property Address As UShort
    Public Property InitValue As UShort
    Public Property ModValue As UShort
    Public Property IndataValue As UShort
End Class
