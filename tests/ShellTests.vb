Imports SmartGen
Imports Xunit

Public Class ShellTests

    <Fact>
    Public Sub PasswordDialogRefusesWithoutAModule()
        Common.Current = Nothing
        Using dlg As New InPW()
            dlg.TxtPassword.Text = "318"
            dlg.BtnOK.PerformClick()
            Assert.NotEqual(DialogResult.OK, dlg.DialogResult)
        End Using
    End Sub

End Class
