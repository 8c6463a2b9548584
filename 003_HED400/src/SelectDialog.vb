''' <summary>
''' Asks which layout a new user page gets: OK for four slots, Yes for two, Cancel for one.
''' </summary>
Public Class SelectDialog
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Dim texts() As String
        Dim results() As DialogResult = {DialogResult.OK, DialogResult.Yes, DialogResult.Cancel}
        If Common.Language <> Common._Language.English Then
            texts = New String() {"4参数", "两参数", "单参数"}
        Else
            texts = New String() {"4 Items", "2 Items", "1 Item"}
        End If
        For i As Integer = 0 To 2
            Dim b As New Button
            b.Text = texts(i)
            b.DialogResult = results(i)
            b.SetBounds(12 + i * 90, 12, 80, 30)
            Me.Controls.Add(b)
        Next
        Me.Text = ""
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ClientSize = New Size(288, 54)
    End Sub
End Class
