' Keeps a settings form in step with entries 86 to 95 of the shared BigConfig_1300 configuration
' list. On load it fills the unit combo box, sets captions for the current language, then copies
' the list values into the controls. Each time the form is re-enabled, the shared ReadValueFlag
' decides whether to reload the controls or write them back. Closing always writes them back. Each
' warning check box turns its panel of value fields on or off.
Imports VB = Microsoft.VisualBasic
Public Class Frm_Press

    ''' <summary>
    ''' Runs only when the form becomes enabled; disabling it does nothing.
    ''' </summary>
    Private Sub Frm_Temp_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If Define_HED300.ReadValueFlag = True Then
                '控件赋值
                ReadValue()
            Else
                '数据输出
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Temp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteValue()
    End Sub

    ''' <summary>
    ''' The combo items must exist before ReadValue runs, because SetComboIndex selects by position
    ''' among them.
    ''' </summary>
    Private Sub Frm_Temp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Common_HED300.AddComboItem(Me.ComboBox1, ParaSet_HED300.PressureUnit_C, ParaSet_HED300.PressureUnit_TW, ParaSet_HED300.PressureUnit_E)

        Linguister() '多语言支持
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            ' Each control is tied to a fixed list index, and WriteValue uses the same pairs, so a
            ' change here must be matched there. An exception stops the remaining assignments and
            ' shows a message naming this form and method.
            SmartGen.Common.SetComboIndex(ComboBox1, Define_HED300.BigConfig_1300.ConfigList(86).IndataValue)
            EditConfig_1.CValue = Define_HED300.BigConfig_1300.ConfigList(87).IndataValue
            ' A stored 1 means checked and any other value means unchecked. Setting Checked also
            ' raises CheckedChanged, which syncs Panel5.
            CheckBox1.Checked = VB.IIf(Define_HED300.BigConfig_1300.ConfigList(88).IndataValue = 1, True, False)
            EditConfig_2.CValue = Define_HED300.BigConfig_1300.ConfigList(89).IndataValue
            EditConfig_3.CValue = Define_HED300.BigConfig_1300.ConfigList(90).IndataValue
            EditConfig_4.CValue = Define_HED300.BigConfig_1300.ConfigList(91).IndataValue

            CheckBox2.Checked = VB.IIf(Define_HED300.BigConfig_1300.ConfigList(92).IndataValue = 1, True, False)
            ' The pairing runs in reverse order here: EditConfig_7 goes to 93 and EditConfig_5 to
            ' 95.
            EditConfig_7.CValue = Define_HED300.BigConfig_1300.ConfigList(93).IndataValue
            EditConfig_6.CValue = Define_HED300.BigConfig_1300.ConfigList(94).IndataValue
            EditConfig_5.CValue = Define_HED300.BigConfig_1300.ConfigList(95).IndataValue
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Nothing here catches errors. If a field holds a value outside 0 to 65535, such as -1,
    ''' CUShort throws to the caller, which can be the closing handler.
    ''' </summary>
    Private Sub WriteValue()
        ' SelectedIndex is -1 when nothing is selected, so the stored unit is left unchanged.
        If Me.ComboBox1.SelectedIndex >= 0 Then Define_HED300.BigConfig_1300.ConfigList(86).IndataValue = CUShort(Me.ComboBox1.SelectedIndex)
        Define_HED300.BigConfig_1300.ConfigList(87).IndataValue = CUShort(Me.EditConfig_1.CValue)
        ' Stores 1 or 0, the same encoding ReadValue tests for.
        Define_HED300.BigConfig_1300.ConfigList(88).IndataValue = VB.IIf(CheckBox1.Checked, 1, 0)
        Define_HED300.BigConfig_1300.ConfigList(89).IndataValue = CUShort(Me.EditConfig_2.CValue)
        Define_HED300.BigConfig_1300.ConfigList(90).IndataValue = CUShort(Me.EditConfig_3.CValue)
        Define_HED300.BigConfig_1300.ConfigList(91).IndataValue = CUShort(Me.EditConfig_4.CValue)

        Define_HED300.BigConfig_1300.ConfigList(92).IndataValue = VB.IIf(CheckBox2.Checked, 1, 0)
        Define_HED300.BigConfig_1300.ConfigList(93).IndataValue = CUShort(Me.EditConfig_7.CValue)
        Define_HED300.BigConfig_1300.ConfigList(94).IndataValue = CUShort(Me.EditConfig_6.CValue)
        Define_HED300.BigConfig_1300.ConfigList(95).IndataValue = CUShort(Me.EditConfig_5.CValue)
    End Sub

    Private Sub Linguister()
        If SmartGen.Common.Language = SmartGen.Common._Language.简体中文 Then
            Me.GroupBox1.Text = "发动机油压"
            Me.Label1.Text = "单位设置"
            Me.EditConfig_1.CName = "最低有效转速"
            Me.CheckBox1.Text = "油压高警告"
            Me.CheckBox2.Text = "油压低警告"
            Me.EditConfig_2.CName = "设置值"
            Me.EditConfig_3.CName = "返回值"
            Me.EditConfig_4.CName = "延时值"
            Me.EditConfig_7.CName = "设置值"
            Me.EditConfig_6.CName = "返回值"
            Me.EditConfig_5.CName = "延时值"
        ElseIf SmartGen.Common.Language = SmartGen.Common._Language.繁体中文 Then
        Else
            Me.GroupBox1.Text = "Gen Oil Pressure"
            Me.Label1.Text = "Display Unit"
            Me.EditConfig_1.CName = "Min Speed"
            Me.CheckBox1.Text = "Over Warn"
            Me.CheckBox2.Text = "Low Warn"
            Me.EditConfig_2.CName = "Set Value"
            Me.EditConfig_3.CName = "Return"
            Me.EditConfig_4.CName = "Delay"
            Me.EditConfig_7.CName = "Set Value"
            Me.EditConfig_6.CName = "Return"
            Me.EditConfig_5.CName = "Delay"
        End If
    End Sub

    ''' <summary>
    ''' Unchecking only disables editing of the panel's fields; WriteValue still saves their values.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Panel5.Enabled = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel3.Enabled = CheckBox2.Checked
    End Sub
End Class
