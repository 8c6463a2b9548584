' Edits the oil pressure settings held in BigConfig_1300.ConfigList entries 407 to 424, using
' combo boxes, two warning check boxes and six EditConfig fields. On load the combo boxes are
' filled, captions are set for the current language, and ReadValue copies the stored entries into
' the controls. WriteValue copies the controls back into the same entries. This happens when the
' form closes, and also when it is re-enabled with ReadValueFlag false. If ReadValueFlag is true
' on re-enable, the controls are reloaded from the list instead. Picking the pressure unit changes
' the scale, range and precision of the four set and return fields.
Imports SmartGen.Common

Public Class Frm_Press

    Private Sub Frm_Temp_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' Only the change to enabled does anything. ReadValueFlag chooses whether the shared list
        ' refreshes the controls or the controls overwrite the list.
        If Me.Enabled = True Then
            If ReadValueFlag = True Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Temp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Values are saved without asking, so closing the form always commits whatever the
        ' controls hold.
        WriteValue()
    End Sub

    Private Sub Frm_Temp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' AddComboItem receives Chinese, Traditional Chinese and English item sets. The items must
        ' exist before ReadValue selects indices in these boxes.
        AddComboItem(ComboBox1, PressureUnit1_C, PressureUnit1_TW, PressureUnit1_E)
        AddComboItem(ComboBox2, DataResource_C, DataResource_TW, DataResource_E)
        AddComboItem(ComboBox7, Around_C, Around_TW, Around_E)
        AddComboItem(ComboBox3, Level_C, Level_TW, Level_E)
        Linguister()
        ReadValue()
    End Sub

    ''' <summary>
    ''' The unit combo is set first. Any unit change that fires then happens before the edit fields
    ''' receive their stored values. If an entry throws, a message names this form and method, and
    ''' the controls after it keep their earlier values.
    ''' </summary>
    Private Sub ReadValue()
        Try
            SetComboIndex(ComboBox1, BigConfig_1300.ConfigList(408).IndataValue)
            SetComboIndex(ComboBox2, BigConfig_1300.ConfigList(407).IndataValue)
            SetComboIndex(ComboBox7, BigConfig_1300.ConfigList(409).IndataValue)
            SetComboIndex(ComboBox3, BigConfig_1300.ConfigList(424).IndataValue)
            ' A stored 1 checks the box and any other value clears it. Setting Checked also runs
            ' the CheckedChanged handler, so the panel's enabled state follows the stored flag.
            CheckBox1.Checked = IIf(BigConfig_1300.ConfigList(416).IndataValue = 1, True, False)
            EditConfig_2.CValue = BigConfig_1300.ConfigList(417).IndataValue
            EditConfig_3.CValue = BigConfig_1300.ConfigList(418).IndataValue
            EditConfig_4.CValue = BigConfig_1300.ConfigList(419).IndataValue
            CheckBox2.Checked = IIf(BigConfig_1300.ConfigList(420).IndataValue = 1, True, False)
            EditConfig_7.CValue = BigConfig_1300.ConfigList(421).IndataValue
            EditConfig_6.CValue = BigConfig_1300.ConfigList(422).IndataValue
            EditConfig_5.CValue = BigConfig_1300.ConfigList(423).IndataValue
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Nothing here catches exceptions, unlike ReadValue. A combo box with no selection stores -1,
    ''' its SelectedIndex.
    ''' </summary>
    Private Sub WriteValue()
        BigConfig_1300.ConfigList(408).IndataValue = ComboBox1.SelectedIndex
        BigConfig_1300.ConfigList(407).IndataValue = ComboBox2.SelectedIndex
        BigConfig_1300.ConfigList(409).IndataValue = ComboBox7.SelectedIndex
        ' Check boxes are stored as 1 or 0, which matches the test ReadValue uses when reading
        ' them back.
        BigConfig_1300.ConfigList(416).IndataValue = IIf(CheckBox1.Checked = True, 1, 0)
        BigConfig_1300.ConfigList(417).IndataValue = EditConfig_2.CValue
        BigConfig_1300.ConfigList(418).IndataValue = EditConfig_3.CValue
        BigConfig_1300.ConfigList(419).IndataValue = EditConfig_4.CValue
        BigConfig_1300.ConfigList(420).IndataValue = IIf(CheckBox2.Checked = True, 1, 0)
        BigConfig_1300.ConfigList(421).IndataValue = EditConfig_7.CValue
        BigConfig_1300.ConfigList(422).IndataValue = EditConfig_6.CValue
        BigConfig_1300.ConfigList(423).IndataValue = EditConfig_5.CValue
        BigConfig_1300.ConfigList(424).IndataValue = ComboBox3.SelectedIndex
    End Sub

    ''' <summary>
    ''' Only the Chinese branch and the fallback set captions, so any other language gets the
    ''' English texts. Each warning has its own Set Value, Return and Delay fields: EditConfig_2 to
    ''' 4 and EditConfig_7, 6, 5.
    ''' </summary>
    Private Sub Linguister()
        If Language = _Language.Chinese Then
            Me.GroupBox1.Text = "发动机油压"
            Me.Label1.Text = "单位设置"
            Me.CheckBox1.Text = "油压高警告(ECU)"
            Me.CheckBox2.Text = "油压低警告(ECU)"
            Me.EditConfig_2.CName = "设置值"
            Me.EditConfig_3.CName = "返回值"
            Me.EditConfig_4.CName = "延时值"
            Me.EditConfig_7.CName = "设置值"
            Me.EditConfig_6.CName = "返回值"
            Me.EditConfig_5.CName = "延时值"
            Me.Label2.Text = "数据来源"
            Me.Label6.Text = "报警有效范围"
            Me.Label3.Text = "燃油液位关联"
        ElseIf Language = _Language.TraditionalChinese Then

        Else
            Me.GroupBox1.Text = "Gen Oil Pressure"
            Me.Label1.Text = "Display Unit"
            Me.CheckBox1.Text = "Over Warn(ECU)"
            Me.CheckBox2.Text = "Low Warn(ECU)"
            Me.EditConfig_2.CName = "Set Value"
            Me.EditConfig_3.CName = "Return"
            Me.EditConfig_4.CName = "Delay"
            Me.EditConfig_7.CName = "Set Value"
            Me.EditConfig_6.CName = "Return"
            Me.EditConfig_5.CName = "Delay"
            Me.Label2.Text = "Data Source"
            Me.Label6.Text = "Alarm Range"
            Me.Label3.Text = "Fuel Level Correlate"
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Panel5 can only be edited while the high warning is ticked.
        Me.Panel5.Enabled = Me.CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' Panel3 follows the low warning check box in the same way.
        Me.Panel3.Enabled = Me.CheckBox2.Checked
    End Sub

    ''' <summary>
    ''' Each field's current CValue is saved in its Tag before the scale properties change. The same
    ''' value is put back afterwards, so the stored number carries across the unit switch under the
    ''' new settings.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Me.EditConfig_2.Tag = Me.EditConfig_2.CValue
        Me.EditConfig_3.Tag = Me.EditConfig_3.CValue
        Me.EditConfig_7.Tag = Me.EditConfig_7.CValue
        Me.EditConfig_6.Tag = Me.EditConfig_6.CValue
        ' Index 3 selects MPa: scale 10, step 0.1, one decimal place, maximum 900, and range text
        ' "(0-900.0)MPa". Every other index, including -1, selects kPa: scale 1, step 1, no
        ' decimals, maximum 9000. EditConfig_4 and EditConfig_5 (the delays) are not touched.
        If Me.ComboBox1.SelectedIndex = 3 Then
            Me.EditConfig_2.CUnit = "MPa"
            Me.EditConfig_2.CNTScale = 10
            Me.EditConfig_2.CNumIncrement = 0.1
            Me.EditConfig_2.CNumMax = 900
            Me.EditConfig_2.CRange = "(0-900.0)MPa"
            Me.EditConfig_2.CNumPoint = 1
            Me.EditConfig_3.CUnit = "MPa"
            Me.EditConfig_3.CNTScale = 10
            Me.EditConfig_3.CNumIncrement = 0.1
            Me.EditConfig_3.CNumMax = 900
            Me.EditConfig_3.CRange = "(0-900.0)MPa"
            Me.EditConfig_3.CNumPoint = 1
            Me.EditConfig_7.CUnit = "MPa"
            Me.EditConfig_7.CNTScale = 10
            Me.EditConfig_7.CNumIncrement = 0.1
            Me.EditConfig_7.CNumMax = 900
            Me.EditConfig_7.CRange = "(0-900.0)MPa"
            Me.EditConfig_7.CNumPoint = 1
            Me.EditConfig_6.CUnit = "MPa"
            Me.EditConfig_6.CNTScale = 10
            Me.EditConfig_6.CNumIncrement = 0.1
            Me.EditConfig_6.CNumMax = 900
            Me.EditConfig_6.CRange = "(0-900.0)MPa"
            Me.EditConfig_6.CNumPoint = 1
        Else
            Me.EditConfig_2.CUnit = "kPa"
            Me.EditConfig_2.CNTScale = 1
            Me.EditConfig_2.CNumIncrement = 1
            Me.EditConfig_2.CNumMax = 9000
            Me.EditConfig_2.CRange = "(0-9000)kPa"
            Me.EditConfig_2.CNumPoint = 0
            Me.EditConfig_3.CUnit = "kPa"
            Me.EditConfig_3.CNTScale = 1
            Me.EditConfig_3.CNumIncrement = 1
            Me.EditConfig_3.CNumMax = 9000
            Me.EditConfig_3.CRange = "(0-9000)kPa"
            Me.EditConfig_3.CNumPoint = 0
            Me.EditConfig_7.CUnit = "kPa"
            Me.EditConfig_7.CNTScale = 1
            Me.EditConfig_7.CNumIncrement = 1
            Me.EditConfig_7.CNumMax = 9000
            Me.EditConfig_7.CRange = "(0-9000)kPa"
            Me.EditConfig_7.CNumPoint = 0
            Me.EditConfig_6.CUnit = "kPa"
            Me.EditConfig_6.CNTScale = 1
            Me.EditConfig_6.CNumIncrement = 1
            Me.EditConfig_6.CNumMax = 9000
            Me.EditConfig_6.CRange = "(0-9000)kPa"
            Me.EditConfig_6.CNumPoint = 0
        End If
        ' The values are restored only after all four fields have their new unit, scale, maximum
        ' and precision.
        Me.EditConfig_2.CValue = Me.EditConfig_2.Tag
        Me.EditConfig_3.CValue = Me.EditConfig_3.Tag
        Me.EditConfig_7.CValue = Me.EditConfig_7.Tag
        Me.EditConfig_6.CValue = Me.EditConfig_6.Tag
    End Sub

End Class
