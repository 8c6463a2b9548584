' Sets a PictureBox image from one status bit: the 开关_合 image when BitUshortN returns True for
' VShort and N, otherwise 开关_断.
Partial Public Class Frm_GensState
    Inherits System.Windows.Forms.Form

    Public Sub SetInputPic(ByVal VShort As UShort, ByVal N As Byte, ByVal Pbox As PictureBox)
        If SmartGen.SharedFun.BitUshortN(VShort, N) Then
            Pbox.Image = My.Resources.开关_合
        Else
            Pbox.Image = My.Resources.开关_断
        End If
    End Sub

End Class
