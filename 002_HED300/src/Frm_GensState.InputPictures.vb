' Sets the given PictureBox to one of two switch images, chosen by BitUshortN applied to VShort
' and N; each call replaces the previous image.
Imports SmartGen.SharedFun
Imports System.Windows.Forms

Partial Public Class Frm_GensState
    Inherits System.Windows.Forms.Form

    Public Sub SetInputPic(ByVal VShort As UShort, ByVal N As Byte, ByVal Pbox As PictureBox)
        If BitUshortN(VShort, N) Then
            Pbox.Image = My.Resources.开关_合
        Else
            Pbox.Image = My.Resources.开关_断
        End If
    End Sub
End Class
