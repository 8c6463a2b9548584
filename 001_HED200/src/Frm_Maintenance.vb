''' <summary>
''' The maintenance page: the five timers of block 2100, 20 entries each. The reserved entry of
''' each timer is neither shown nor written; the ten words of its text go through Config_string.
''' </summary>
Public Class Frm_Maintenance

    ''' <summary>
    ''' Follows the same pattern as the input page: only the change to enabled acts. The shared
    ''' ReadValueFlag decides whether block 2100 and Config_string are read into the controls, or
    ''' the controls are written into them.
    ''' </summary>
    Private Sub Frm_Maintenance_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If Define_HED200.ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the controls back on every close, whatever ReadValueFlag says, so edits made since
    ''' the last enable reach block 2100 and Config_string.
    ''' </summary>
    Private Sub Frm_Maintenance_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteValue()
    End Sub

    ''' <summary>
    ''' Each timer has four combo boxes: ComboBox 4N-3 to 4N for timer N hold the due action,
    ''' pre-warning A action, pre-warning B action and timing mode. Both pre-warning boxes use the
    ''' MaintainActionType lists, so the same stored number selects the same item in either one.
    ''' Every list is filled before ReadValue so that items can be selected, and Linguister sets the
    ''' captions in between.
    ''' </summary>
    Private Sub Frm_Maintenance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The DeadlineAction lists are used only by the due-action box of each timer.
        Common_HED200.AddComboItem(ComboBox1, ParaSet_HED200.DeadlineAction_C, ParaSet_HED200.DeadlineAction_TW, ParaSet_HED200.DeadlineAction_E)
        Common_HED200.AddComboItem(ComboBox2, ParaSet_HED200.MaintainActionType_C, ParaSet_HED200.MaintainActionType_TW, ParaSet_HED200.MaintainActionType_E)
        Common_HED200.AddComboItem(ComboBox3, ParaSet_HED200.MaintainActionType_C, ParaSet_HED200.MaintainActionType_TW, ParaSet_HED200.MaintainActionType_E)
        Common_HED200.AddComboItem(ComboBox4, ParaSet_HED200.ClockType_C, ParaSet_HED200.ClockType_TW, ParaSet_HED200.ClockType_E)
        Common_HED200.AddComboItem(ComboBox5, ParaSet_HED200.DeadlineAction_C, ParaSet_HED200.DeadlineAction_TW, ParaSet_HED200.DeadlineAction_E)
        Common_HED200.AddComboItem(ComboBox6, ParaSet_HED200.MaintainActionType_C, ParaSet_HED200.MaintainActionType_TW, ParaSet_HED200.MaintainActionType_E)
        Common_HED200.AddComboItem(ComboBox7, ParaSet_HED200.MaintainActionType_C, ParaSet_HED200.MaintainActionType_TW, ParaSet_HED200.MaintainActionType_E)
        Common_HED200.AddComboItem(ComboBox8, ParaSet_HED200.ClockType_C, ParaSet_HED200.ClockType_TW, ParaSet_HED200.ClockType_E)
        Common_HED200.AddComboItem(ComboBox9, ParaSet_HED200.DeadlineAction_C, ParaSet_HED200.DeadlineAction_TW, ParaSet_HED200.DeadlineAction_E)
        Common_HED200.AddComboItem(ComboBox10, ParaSet_HED200.MaintainActionType_C, ParaSet_HED200.MaintainActionType_TW, ParaSet_HED200.MaintainActionType_E)
        Common_HED200.AddComboItem(ComboBox11, ParaSet_HED200.MaintainActionType_C, ParaSet_HED200.MaintainActionType_TW, ParaSet_HED200.MaintainActionType_E)
        Common_HED200.AddComboItem(ComboBox12, ParaSet_HED200.ClockType_C, ParaSet_HED200.ClockType_TW, ParaSet_HED200.ClockType_E)
        Common_HED200.AddComboItem(ComboBox13, ParaSet_HED200.DeadlineAction_C, ParaSet_HED200.DeadlineAction_TW, ParaSet_HED200.DeadlineAction_E)
        Common_HED200.AddComboItem(ComboBox14, ParaSet_HED200.MaintainActionType_C, ParaSet_HED200.MaintainActionType_TW, ParaSet_HED200.MaintainActionType_E)
        Common_HED200.AddComboItem(ComboBox15, ParaSet_HED200.MaintainActionType_C, ParaSet_HED200.MaintainActionType_TW, ParaSet_HED200.MaintainActionType_E)
        Common_HED200.AddComboItem(ComboBox16, ParaSet_HED200.ClockType_C, ParaSet_HED200.ClockType_TW, ParaSet_HED200.ClockType_E)
        Common_HED200.AddComboItem(ComboBox17, ParaSet_HED200.DeadlineAction_C, ParaSet_HED200.DeadlineAction_TW, ParaSet_HED200.DeadlineAction_E)
        Common_HED200.AddComboItem(ComboBox18, ParaSet_HED200.MaintainActionType_C, ParaSet_HED200.MaintainActionType_TW, ParaSet_HED200.MaintainActionType_E)
        Common_HED200.AddComboItem(ComboBox19, ParaSet_HED200.MaintainActionType_C, ParaSet_HED200.MaintainActionType_TW, ParaSet_HED200.MaintainActionType_E)
        Common_HED200.AddComboItem(ComboBox20, ParaSet_HED200.ClockType_C, ParaSet_HED200.ClockType_TW, ParaSet_HED200.ClockType_E)
        Linguister()
        ReadValue()
    End Sub

    ''' <summary>
    ''' Reads nine entries per timer in a fixed order: enable, maintenance time, due action,
    ''' pre-warning A time and action, pre-warning B time and action, timing mode and reset flag.
    ''' The label text follows them. The nine entries plus the ten words of the text make 19 of the
    ''' timer's 20 entries. Combo entries go to SetComboIndex as item positions, and times go into
    ''' the EditConfig controls unchanged.
    ''' </summary>
    Private Sub ReadValue()
        Try
            ' Only a stored value of exactly 1 ticks the box; 0 or any other number, such as 2,
            ' leaves it clear. Setting Checked raises CheckedChanged when the state actually
            ' changes, and that handler enables or disables Panel2 to match. So reading the values
            ' also decides which settings can be edited.
            CheckBox1.Checked = IIf(Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护1使能).IndataValue = 1, True, False)
            ' Timer N uses EditConfig_3N-2, 3N-1 and 3N for its maintenance, pre-warning A and
            ' pre-warning B times; for timer 2 that gives EditConfig_4, 5 and 6.
            EditConfig_1.CValue = Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护1维护时间).IndataValue
            SetComboIndex(ComboBox1, Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护1时间到动作类型).IndataValue)
            EditConfig_2.CValue = Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护1预警A时间).IndataValue
            SetComboIndex(ComboBox2, Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护1预警A动作).IndataValue)
            EditConfig_3.CValue = Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护1预警B时间).IndataValue
            SetComboIndex(ComboBox3, Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护1预警B动作).IndataValue)
            SetComboIndex(ComboBox4, Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护1计时方式).IndataValue)
            ' The reset flag lives in CheckBox N+5, so timer 1 uses CheckBox6 and timer 5 uses
            ' CheckBox10. The same rule applies: only a stored 1 ticks it.
            CheckBox6.Checked = IIf(Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护1重置维护时间).IndataValue = 1, True, False)
            ' The label text comes from Config_string rather than from an entry of block 2100.
            TextBox1.Text = Define_HED200.Config_string.维护1标签
            ' Timer 2 uses CheckBox2, EditConfig_4 to 6, ComboBox5 to 8, CheckBox7 and TextBox2.
            CheckBox2.Checked = IIf(Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护2使能).IndataValue = 1, True, False)
            EditConfig_4.CValue = Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护2维护时间).IndataValue
            SetComboIndex(ComboBox5, Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护2时间到动作类型).IndataValue)
            EditConfig_5.CValue = Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护2预警A时间).IndataValue
            SetComboIndex(ComboBox6, Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护2预警A动作).IndataValue)
            EditConfig_6.CValue = Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护2预警B时间).IndataValue
            SetComboIndex(ComboBox7, Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护2预警B动作).IndataValue)
            SetComboIndex(ComboBox8, Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护2计时方式).IndataValue)
            CheckBox7.Checked = IIf(Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护2重置维护时间).IndataValue = 1, True, False)
            TextBox2.Text = Define_HED200.Config_string.维护2标签
            ' Timer 3 uses CheckBox3, EditConfig_7 to 9, ComboBox9 to 12, CheckBox8 and TextBox3.
            CheckBox3.Checked = IIf(Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护3使能).IndataValue = 1, True, False)
            EditConfig_7.CValue = Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护3维护时间).IndataValue
            SetComboIndex(ComboBox9, Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护3时间到动作类型).IndataValue)
            EditConfig_8.CValue = Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护3预警A时间).IndataValue
            SetComboIndex(ComboBox10, Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护3预警A动作).IndataValue)
            EditConfig_9.CValue = Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护3预警B时间).IndataValue
            SetComboIndex(ComboBox11, Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护3预警B动作).IndataValue)
            SetComboIndex(ComboBox12, Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护3计时方式).IndataValue)
            CheckBox8.Checked = IIf(Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护3重置维护时间).IndataValue = 1, True, False)
            TextBox3.Text = Define_HED200.Config_string.维护3标签
            ' Timer 4 uses CheckBox4, EditConfig_10 to 12, ComboBox13 to 16, CheckBox9 and
            ' TextBox4.
            CheckBox4.Checked = IIf(Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护4使能).IndataValue = 1, True, False)
            EditConfig_10.CValue = Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护4维护时间).IndataValue
            SetComboIndex(ComboBox13, Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护4时间到动作类型).IndataValue)
            EditConfig_11.CValue = Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护4预警A时间).IndataValue
            SetComboIndex(ComboBox14, Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护4预警A动作).IndataValue)
            EditConfig_12.CValue = Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护4预警B时间).IndataValue
            SetComboIndex(ComboBox15, Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护4预警B动作).IndataValue)
            SetComboIndex(ComboBox16, Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护4计时方式).IndataValue)
            CheckBox9.Checked = IIf(Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护4重置维护时间).IndataValue = 1, True, False)
            TextBox4.Text = Define_HED200.Config_string.维护4标签
            ' Timer 5 uses CheckBox5, EditConfig_13 to 15, ComboBox17 to 20, CheckBox10 and
            ' TextBox5, the last control of each numbering.
            CheckBox5.Checked = IIf(Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护5使能).IndataValue = 1, True, False)
            EditConfig_13.CValue = Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护5维护时间).IndataValue
            SetComboIndex(ComboBox17, Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护5时间到动作类型).IndataValue)
            EditConfig_14.CValue = Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护5预警A时间).IndataValue
            SetComboIndex(ComboBox18, Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护5预警A动作).IndataValue)
            EditConfig_15.CValue = Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护5预警B时间).IndataValue
            SetComboIndex(ComboBox19, Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护5预警B动作).IndataValue)
            SetComboIndex(ComboBox20, Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护5计时方式).IndataValue)
            CheckBox10.Checked = IIf(Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护5重置维护时间).IndataValue = 1, True, False)
            TextBox5.Text = Define_HED200.Config_string.维护5标签
        Catch ex As Exception
            ' An exception leaves the later controls unchanged and is reported in a critical
            ' message box that names the form and ReadValue.
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Works as the inverse of ReadValue, in the same order. Tick boxes become 1 or 0, so a stored
    ''' 2 that was read as unticked is written back as 0. There is no Try here. A combo box with no
    ''' selection gives SelectedIndex -1, and CType of -1 to UShort throws OverflowException. The
    ''' entries before it are then written and those after it keep their old values, and the
    ''' exception goes on to EnabledChanged or FormClosing.
    ''' </summary>
    Private Sub WriteValue()
        ' IIf returns an Object holding the Integer 1 or 0, which CType turns into the UShort that
        ' the entry holds.
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护1使能).IndataValue = CType(IIf(CheckBox1.Checked = True, 1, 0), UShort)
        ' Times must lie within 0 to 65535; CType throws OverflowException for any value outside
        ' the UShort range.
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护1维护时间).IndataValue = CType(EditConfig_1.CValue, UShort)
        ' The due action is stored as its zero-based position in the DeadlineAction list, the same
        ' number that ReadValue hands to SetComboIndex.
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护1时间到动作类型).IndataValue = CType(ComboBox1.SelectedIndex, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护1预警A时间).IndataValue = CType(EditConfig_2.CValue, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护1预警A动作).IndataValue = CType(ComboBox2.SelectedIndex, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护1预警B时间).IndataValue = CType(EditConfig_3.CValue, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护1预警B动作).IndataValue = CType(ComboBox3.SelectedIndex, UShort)
        ' The timing mode uses the ClockType list and is stored as its item position, like the
        ' other combo boxes.
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护1计时方式).IndataValue = CType(ComboBox4.SelectedIndex, UShort)
        ' The reset flag is written as 1 or 0 from CheckBox N+5, the same way as the enable flag.
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护1重置维护时间).IndataValue = CType(IIf(CheckBox6.Checked = True, 1, 0), UShort)
        ' The text goes to Config_string as typed; the 20-byte limit comes from the TextChanged
        ' handler, not from here.
        Define_HED200.Config_string.维护1标签 = TextBox1.Text
        ' Timers 2 to 5 repeat the same nine entries and text, each with the next group of
        ' CheckBox, EditConfig, ComboBox and TextBox controls.
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护2使能).IndataValue = CType(IIf(CheckBox2.Checked = True, 1, 0), UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护2维护时间).IndataValue = CType(EditConfig_4.CValue, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护2时间到动作类型).IndataValue = CType(ComboBox5.SelectedIndex, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护2预警A时间).IndataValue = CType(EditConfig_5.CValue, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护2预警A动作).IndataValue = CType(ComboBox6.SelectedIndex, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护2预警B时间).IndataValue = CType(EditConfig_6.CValue, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护2预警B动作).IndataValue = CType(ComboBox7.SelectedIndex, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护2计时方式).IndataValue = CType(ComboBox8.SelectedIndex, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护2重置维护时间).IndataValue = CType(IIf(CheckBox7.Checked = True, 1, 0), UShort)
        Define_HED200.Config_string.维护2标签 = TextBox2.Text
        ' Timer 3 reads its values from CheckBox3, EditConfig_7 to 9, ComboBox9 to 12, CheckBox8
        ' and TextBox3.
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护3使能).IndataValue = CType(IIf(CheckBox3.Checked = True, 1, 0), UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护3维护时间).IndataValue = CType(EditConfig_7.CValue, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护3时间到动作类型).IndataValue = CType(ComboBox9.SelectedIndex, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护3预警A时间).IndataValue = CType(EditConfig_8.CValue, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护3预警A动作).IndataValue = CType(ComboBox10.SelectedIndex, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护3预警B时间).IndataValue = CType(EditConfig_9.CValue, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护3预警B动作).IndataValue = CType(ComboBox11.SelectedIndex, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护3计时方式).IndataValue = CType(ComboBox12.SelectedIndex, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护3重置维护时间).IndataValue = CType(IIf(CheckBox8.Checked = True, 1, 0), UShort)
        Define_HED200.Config_string.维护3标签 = TextBox3.Text
        ' Timer 4 reads its values from CheckBox4, EditConfig_10 to 12, ComboBox13 to 16,
        ' CheckBox9 and TextBox4.
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护4使能).IndataValue = CType(IIf(CheckBox4.Checked = True, 1, 0), UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护4维护时间).IndataValue = CType(EditConfig_10.CValue, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护4时间到动作类型).IndataValue = CType(ComboBox13.SelectedIndex, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护4预警A时间).IndataValue = CType(EditConfig_11.CValue, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护4预警A动作).IndataValue = CType(ComboBox14.SelectedIndex, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护4预警B时间).IndataValue = CType(EditConfig_12.CValue, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护4预警B动作).IndataValue = CType(ComboBox15.SelectedIndex, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护4计时方式).IndataValue = CType(ComboBox16.SelectedIndex, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护4重置维护时间).IndataValue = CType(IIf(CheckBox9.Checked = True, 1, 0), UShort)
        Define_HED200.Config_string.维护4标签 = TextBox4.Text
        ' Timer 5 reads its values from CheckBox5, EditConfig_13 to 15, ComboBox17 to 20,
        ' CheckBox10 and TextBox5.
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护5使能).IndataValue = CType(IIf(CheckBox5.Checked = True, 1, 0), UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护5维护时间).IndataValue = CType(EditConfig_13.CValue, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护5时间到动作类型).IndataValue = CType(ComboBox17.SelectedIndex, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护5预警A时间).IndataValue = CType(EditConfig_14.CValue, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护5预警A动作).IndataValue = CType(ComboBox18.SelectedIndex, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护5预警B时间).IndataValue = CType(EditConfig_15.CValue, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护5预警B动作).IndataValue = CType(ComboBox19.SelectedIndex, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护5计时方式).IndataValue = CType(ComboBox20.SelectedIndex, UShort)
        Define_HED200.BigConfig_2100.ConfigList(Config_2100.维护5重置维护时间).IndataValue = CType(IIf(CheckBox10.Checked = True, 1, 0), UShort)
        Define_HED200.Config_string.维护5标签 = TextBox5.Text
    End Sub

    ''' <summary>
    ''' Both Chinese language settings share the simplified Chinese captions, and every other
    ''' language gets English. Timer N's captions sit on CheckBox N for enable, CheckBox N+5 for
    ''' reset, Label 5N-4 to 5N, and EditConfig_3N-2 to 3N through CName.
    ''' </summary>
    Private Sub Linguister()
        If Common.Language = Common._Language.简体中文 Or Common.Language = Common._Language.繁體中文 Then
            CheckBox1.Text = "维护1"
            EditConfig_1.CName = "维护时间"
            EditConfig_2.CName = "预警A时间"
            EditConfig_3.CName = "预警B时间"
            Label1.Text = "时间到动作"
            Label2.Text = "预警A动作"
            Label3.Text = "预警B动作"
            Label4.Text = "计时方式"
            CheckBox6.Text = "重置维护时间"
            Label5.Text = "显示字符串"
            CheckBox2.Text = "维护2"
            EditConfig_4.CName = "维护时间"
            EditConfig_5.CName = "预警A时间"
            EditConfig_6.CName = "预警B时间"
            Label6.Text = "时间到动作"
            Label7.Text = "预警A动作"
            Label8.Text = "预警B动作"
            Label9.Text = "计时方式"
            CheckBox7.Text = "重置维护时间"
            Label10.Text = "显示字符串"
            CheckBox3.Text = "维护3"
            EditConfig_7.CName = "维护时间"
            EditConfig_8.CName = "预警A时间"
            EditConfig_9.CName = "预警B时间"
            Label11.Text = "时间到动作"
            Label12.Text = "预警A动作"
            Label13.Text = "预警B动作"
            Label14.Text = "计时方式"
            CheckBox8.Text = "重置维护时间"
            Label15.Text = "显示字符串"
            CheckBox4.Text = "维护4"
            EditConfig_10.CName = "维护时间"
            EditConfig_11.CName = "预警A时间"
            EditConfig_12.CName = "预警B时间"
            Label16.Text = "时间到动作"
            Label17.Text = "预警A动作"
            Label18.Text = "预警B动作"
            Label19.Text = "计时方式"
            CheckBox9.Text = "重置维护时间"
            Label20.Text = "显示字符串"
            CheckBox5.Text = "维护5"
            EditConfig_13.CName = "维护时间"
            EditConfig_14.CName = "预警A时间"
            EditConfig_15.CName = "预警B时间"
            Label21.Text = "时间到动作"
            Label22.Text = "预警A动作"
            Label23.Text = "预警B动作"
            Label24.Text = "计时方式"
            CheckBox10.Text = "重置维护时间"
            Label25.Text = "显示字符串"
        Else
            ' The English captions follow the same control mapping. Only the enable box names its
            ' timer number; every other caption is the same for all five timers.
            CheckBox1.Text = "Maintenance 1"
            EditConfig_1.CName = "Maintenance Time"
            EditConfig_2.CName = "Pre-warning A Time"
            EditConfig_3.CName = "Pre-warning B Time"
            Label1.Text = "Due Action"
            Label2.Text = "Pre-warning A Action"
            Label3.Text = "Pre-warning B Action"
            Label4.Text = "Timing Mode"
            CheckBox6.Text = "Reset Maintenance Time"
            Label5.Text = "Display Text"
            CheckBox2.Text = "Maintenance 2"
            EditConfig_4.CName = "Maintenance Time"
            EditConfig_5.CName = "Pre-warning A Time"
            EditConfig_6.CName = "Pre-warning B Time"
            Label6.Text = "Due Action"
            Label7.Text = "Pre-warning A Action"
            Label8.Text = "Pre-warning B Action"
            Label9.Text = "Timing Mode"
            CheckBox7.Text = "Reset Maintenance Time"
            Label10.Text = "Display Text"
            CheckBox3.Text = "Maintenance 3"
            EditConfig_7.CName = "Maintenance Time"
            EditConfig_8.CName = "Pre-warning A Time"
            EditConfig_9.CName = "Pre-warning B Time"
            Label11.Text = "Due Action"
            Label12.Text = "Pre-warning A Action"
            Label13.Text = "Pre-warning B Action"
            Label14.Text = "Timing Mode"
            CheckBox8.Text = "Reset Maintenance Time"
            Label15.Text = "Display Text"
            CheckBox4.Text = "Maintenance 4"
            EditConfig_10.CName = "Maintenance Time"
            EditConfig_11.CName = "Pre-warning A Time"
            EditConfig_12.CName = "Pre-warning B Time"
            Label16.Text = "Due Action"
            Label17.Text = "Pre-warning A Action"
            Label18.Text = "Pre-warning B Action"
            Label19.Text = "Timing Mode"
            CheckBox9.Text = "Reset Maintenance Time"
            Label20.Text = "Display Text"
            CheckBox5.Text = "Maintenance 5"
            EditConfig_13.CName = "Maintenance Time"
            EditConfig_14.CName = "Pre-warning A Time"
            EditConfig_15.CName = "Pre-warning B Time"
            Label21.Text = "Due Action"
            Label22.Text = "Pre-warning A Action"
            Label23.Text = "Pre-warning B Action"
            Label24.Text = "Timing Mode"
            CheckBox10.Text = "Reset Maintenance Time"
            Label25.Text = "Display Text"
        End If
    End Sub

    ''' <summary>
    ''' Each tick box enables the settings of its timer; they are written back either way.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Timer N's settings sit on Panel N+1, so timer 1 uses Panel2. This handler runs both for
        ' clicks and for the Checked assignment in ReadValue, so the panel follows the stored
        ' enable flag.
        Panel2.Enabled = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' Timer 2 follows the N+1 rule: CheckBox2 switches Panel3.
        Panel3.Enabled = CheckBox2.Checked
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' Timer 3 follows the same rule: CheckBox3 switches Panel4.
        Panel4.Enabled = CheckBox3.Checked
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        ' Timer 4 follows the same rule: CheckBox4 switches Panel5.
        Panel5.Enabled = CheckBox4.Checked
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        ' Timer 5 follows the same rule: CheckBox5 switches Panel6.
        Panel6.Enabled = CheckBox5.Checked
    End Sub

    ''' <summary>
    ''' A text takes ten words, so at most 20 bytes.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged, TextBox2.TextChanged, TextBox3.TextChanged, TextBox4.TextChanged, TextBox5.TextChanged
        ' One handler covers all five text boxes. The sender is the box that changed, so each box
        ' gets the same 20-byte check.
        Common_HED200.ChkTxtMaxByte(sender, 20)
    End Sub

End Class
