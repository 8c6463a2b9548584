''' <summary>One character of the controller's font table, keyed by its Unicode in FontDic.</summary>
Public Class FontEntity
    Public Unicode As UShort
End Class
