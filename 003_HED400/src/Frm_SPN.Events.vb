Partial Class Frm_SPN

    ''' <summary>The characters a fault-code box takes.</summary>
    Private charSet As String = "0123456789"

    ''' <summary>
    ''' Puts the name in TB into string slot Slot (1 to 100) of BigConfig_3500: slot 2n - 1 is the
    ''' Chinese name and slot 2n the other-language name of fault code n. The grey hint counts as
    ''' no name.
    ''' </summary>
    Private Sub WriteStrValue(ByVal TB As TextBox, ByVal Slot As Integer)
        Dim text As String = TB.Text
        If text = Common_HED300.Info(ParaSet_HED300.info_Text.输入SPN名称, 1) Or text = Common_HED300.Info(ParaSet_HED300.info_Text.输入SPN名称, 2) Then text = ""
        stringToConfig(Define_HED300.BigConfig_3500, 32 * ((Slot - 1) \ 2) + IIf(Slot Mod 2 = 1, 2, 17), 15, text)
    End Sub

    Private Sub ShowValue()
        tabInit()
        spndDefaultTxt(TextBox8, TextBox2)
        spndDefaultTxt(TextBox4, TextBox3)
        spndDefaultTxt(TextBox7, TextBox6)
        spndDefaultTxt(TextBox11, TextBox10)
        spndDefaultTxt(TextBox14, TextBox13)
        spndDefaultTxt(TextBox17, TextBox16)
        spndDefaultTxt(TextBox20, TextBox19)
        spndDefaultTxt(TextBox23, TextBox22)
        spndDefaultTxt(TextBox26, TextBox25)
        spndDefaultTxt(TextBox29, TextBox28)
    End Sub

    Private Sub Frm_SPN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        ShowValue()
    End Sub

    ''' <summary>
    ''' Re-enabling the form either reloads from the config list or writes the boxes back,
    ''' depending on ReadValueFlag.
    ''' </summary>
    Private Sub Frm_SPN_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled = True Then
            If ReadValueFlag = True Then
                ShowValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_SPN_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteValue()
    End Sub
End Class
