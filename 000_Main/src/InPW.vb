Namespace SmartGen

    ''' <summary>
    ''' Asks for the module password when the controller's differs from the program's. OK only
    ''' when the typed password is the one the module read from the controller.
    ''' </summary>
    Public Class InPW
        Inherits Form

        Friend WithEvents TxtPassword As New TextBox With {.Left = 12, .Top = 36, .Width = 180, .UseSystemPasswordChar = True}
        Friend WithEvents BtnOK As New Button With {.Text = "OK", .Left = 12, .Top = 70}
        ''' <summary>
        ''' This button closes the dialog by its DialogResult alone; OK has none, so the dialog
        ''' stays open until the handler accepts the password.
        ''' </summary>
        Friend WithEvents BtnCancel As New Button With {.Text = "Cancel", .Left = 117, .Top = 70, .DialogResult = DialogResult.Cancel}
        Private ReadOnly LblPrompt As New Label With {.Left = 12, .Top = 12, .Width = 200}

        Public Sub New()
            Text = "Password"
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterScreen
            ClientSize = New Size(210, 105)
            ' Every language other than English gets the Chinese prompt.
            LblPrompt.Text = IIf(Common.Language = Common._Language.English, "Module password:", "模块密码：")
            Controls.AddRange(New Control() {LblPrompt, TxtPassword, BtnOK, BtnCancel})
            AcceptButton = BtnOK
            CancelButton = BtnCancel
        End Sub

        Private Sub BtnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnOK.Click
            ' The text must be numeric and within 0 to 65535 before CUShort, so "70000" is
            ' rejected instead of overflowing; with no module loaded no password passes.
            If IsNumeric(TxtPassword.Text) AndAlso Val(TxtPassword.Text) >= 0 AndAlso Val(TxtPassword.Text) <= 65535 _
                AndAlso Common.Current IsNot Nothing AndAlso Common.Current.IsControllerPassword(CUShort(Val(TxtPassword.Text))) Then
                DialogResult = DialogResult.OK
            Else
                ' A rejected entry is selected and focused so it can be retyped, and the dialog
                ' stays open.
                TxtPassword.SelectAll()
                TxtPassword.Focus()
            End If
        End Sub

    End Class

End Namespace
