Namespace SmartGen

    ''' <summary>
    ''' The font library of controllers with firmware 15 and later. The program holds no font
    ''' beyond the controller's own, so there is nothing to add, clear or rewrite.
    ''' </summary>
    Public Class NewReadWriteFont
        Public Shared ModAddr As Byte
        Public Shared NewReWriteZK As Boolean
        Public Shared AddFontUum As String = ""
        Public Shared AddFontUumMax As Integer

        Public Shared Sub monitorCheck()
        End Sub

        Public Shared Function NewZK_Write() As Boolean
            Return True
        End Function

        Public Shared Function ClearZK() As Boolean
            AddFontUum = ""
            Return True
        End Function

        Public Shared Sub writeLanguage()
        End Sub

        Public Shared Function ReadUnicode() As Boolean
            Return True
        End Function
    End Class

End Namespace
