''' <summary>
''' Edits an engine, battery, speed and overload settings page by copying values between its editor
''' controls and two shared configuration lists, BigConfig_1100 and BigConfig_2300, held in
''' Define_HED200. ReadValue fills the controls from the lists and WriteValue copies them back,
''' using the same fixed control-to-index mapping in both directions, so a change to one method must
''' be matched in the other. On load the form fills the engine-type combo box, applies captions for
''' the current language and then reads. Closing always writes, and each time the form becomes
''' enabled again Define_HED200.ReadValueFlag chooses between reading and writing. Checkbox handlers
''' enable the panel under each box, and value-change handlers rebuild display text that combines a
''' stored value with a rated voltage or rated speed.
''' </summary>
Public Class Frm_ACVolt

    ''' <summary>
    ''' This handler acts only when the form turns enabled, not when it turns disabled. A true
    ''' ReadValueFlag reloads every control from the shared lists and discards unsaved edits. A
    ''' false flag pushes the current control values into the lists instead.
    ''' </summary>
    Private Sub Frm_ACVolt_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If Define_HED200.ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Edits are written back on every close, whatever caused it. Any exception raised inside
    ''' WriteValue comes out of this handler.
    ''' </summary>
    Private Sub Frm_ACVolt_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteValue()
    End Sub

    Private Sub Frm_ACVolt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The engine-type choices come from three ParaSet_HED200 engine entries and are added
        ' before any values are read.
        Common_HED200.AddComboItem(ComboBox1, ParaSet_HED200.Engine_C, ParaSet_HED200.Engine_TW, ParaSet_HED200.Engine_E)
        Linguister()
        ' This is the first fill of the controls. Later refreshes arrive through the
        ' EnabledChanged handler.
        ReadValue()
    End Sub

    ''' <summary>
    ''' Numeric list entries go into EditConfig CValue. On/off entries become a checkbox that is
    ''' checked only when the stored value is exactly 1, so 0, 2 or any other value shows unchecked.
    ''' An exception stops the copy at the failing entry: earlier controls keep their new values,
    ''' later ones keep their old values, and the error is shown in a message box.
    ''' </summary>
    Private Sub ReadValue()
        Try
            ' Group boxes 12 and 13 are shown when real-time data entry 51 is 0 or at least 16,
            ' and hidden for 1 to 15. For example, 0 or 20 shows them and 5 hides them. Or
            ' evaluates both comparisons, and both only read the array.
            If (Define_HED200.RealTimeData(51) >= 16) Or (Define_HED200.RealTimeData(51) = 0) Then
                GroupBox12.Visible = True
                GroupBox13.Visible = True
            Else
                GroupBox12.Visible = False
                GroupBox13.Visible = False
            End If
            ' Index 1 of list 1100 is mapped to no control here or in WriteValue, so this form
            ' leaves its stored value as it is.
            EditConfig_15.CValue = Define_HED200.BigConfig_1100.ConfigList(0).IndataValue
            EditConfig_7.CValue = Define_HED200.BigConfig_1100.ConfigList(2).IndataValue
            ' The rated-speed entry at index 3 is assigned before indexes 5, 6 and 24, whose
            ' displays the handlers below compute from it.
            EditConfig_8.CValue = Define_HED200.BigConfig_1100.ConfigList(3).IndataValue
            ' Setting Checked raises CheckedChanged only when the state actually changes. When the
            ' stored flag equals the current state, the matching panel keeps whatever Enabled
            ' state it already has.
            CheckBox3.Checked = IIf(Define_HED200.BigConfig_1100.ConfigList(4).IndataValue = 1, True, False)
            EditConfig_10.CValue = Define_HED200.BigConfig_1100.ConfigList(5).IndataValue
            EditConfig_9.CValue = Define_HED200.BigConfig_1100.ConfigList(6).IndataValue
            EditConfig_11.CValue = Define_HED200.BigConfig_1100.ConfigList(7).IndataValue
            ' The rated battery entry at index 8 is assigned before the four battery thresholds at
            ' indexes 10, 11, 14 and 15, whose displays are scaled by it.
            EditConfig_1.CValue = Define_HED200.BigConfig_1100.ConfigList(8).IndataValue
            CheckBox1.Checked = IIf(Define_HED200.BigConfig_1100.ConfigList(9).IndataValue = 1, True, False)
            EditConfig_2.CValue = Define_HED200.BigConfig_1100.ConfigList(10).IndataValue
            EditConfig_3.CValue = Define_HED200.BigConfig_1100.ConfigList(11).IndataValue
            EditConfig_12.CValue = Define_HED200.BigConfig_1100.ConfigList(12).IndataValue
            CheckBox2.Checked = IIf(Define_HED200.BigConfig_1100.ConfigList(13).IndataValue = 1, True, False)
            EditConfig_4.CValue = Define_HED200.BigConfig_1100.ConfigList(14).IndataValue
            EditConfig_5.CValue = Define_HED200.BigConfig_1100.ConfigList(15).IndataValue
            EditConfig_13.CValue = Define_HED200.BigConfig_1100.ConfigList(16).IndataValue
            EditConfig_14.CValue = Define_HED200.BigConfig_1100.ConfigList(17).IndataValue
            CheckBox4.Checked = IIf(Define_HED200.BigConfig_1100.ConfigList(18).IndataValue = 1, True, False)
            EditConfig_18.CValue = Define_HED200.BigConfig_1100.ConfigList(19).IndataValue
            EditConfig_17.CValue = Define_HED200.BigConfig_1100.ConfigList(20).IndataValue
            EditConfig_16.CValue = Define_HED200.BigConfig_1100.ConfigList(21).IndataValue
            EditConfig_19.CValue = Define_HED200.BigConfig_1100.ConfigList(22).IndataValue
            CheckBox5.Checked = IIf(Define_HED200.BigConfig_1100.ConfigList(23).IndataValue = 1, True, False)
            EditConfig_22.CValue = Define_HED200.BigConfig_1100.ConfigList(24).IndataValue
            EditConfig_20.CValue = Define_HED200.BigConfig_1100.ConfigList(25).IndataValue
            CheckBox6.Checked = IIf(Define_HED200.BigConfig_1100.ConfigList(26).IndataValue = 1, True, False)
            EditConfig_24.CValue = Define_HED200.BigConfig_1100.ConfigList(27).IndataValue
            EditConfig_23.CValue = Define_HED200.BigConfig_1100.ConfigList(28).IndataValue
            EditConfig_21.CValue = Define_HED200.BigConfig_1100.ConfigList(29).IndataValue
            ' Index 39 sits out of numeric order, between 29 and 30, in the same position as in
            ' WriteValue. The order only affects assignment order, not which entry each control
            ' maps to.
            EditConfig_34.CValue = Define_HED200.BigConfig_1100.ConfigList(39).IndataValue
            EditConfig_25.CValue = Define_HED200.BigConfig_1100.ConfigList(30).IndataValue
            EditConfig_26.CValue = Define_HED200.BigConfig_1100.ConfigList(31).IndataValue
            CheckBox7.Checked = IIf(Define_HED200.BigConfig_1100.ConfigList(32).IndataValue = 1, True, False)
            EditConfig_29.CValue = Define_HED200.BigConfig_1100.ConfigList(33).IndataValue
            EditConfig_28.CValue = Define_HED200.BigConfig_1100.ConfigList(34).IndataValue
            EditConfig_27.CValue = Define_HED200.BigConfig_1100.ConfigList(35).IndataValue
            CheckBox8.Checked = IIf(Define_HED200.BigConfig_1100.ConfigList(36).IndataValue = 1, True, False)
            EditConfig_32.CValue = Define_HED200.BigConfig_1100.ConfigList(37).IndataValue
            EditConfig_30.CValue = Define_HED200.BigConfig_1100.ConfigList(38).IndataValue
            ' The last four controls map to list 2300, indexes 4 to 7, as two checkbox-and-value
            ' pairs.
            CheckBox9.Checked = IIf(Define_HED200.BigConfig_2300.ConfigList(4).IndataValue = 1, True, False)
            EditConfig_33.CValue = Define_HED200.BigConfig_2300.ConfigList(5).IndataValue
            CheckBox10.Checked = IIf(Define_HED200.BigConfig_2300.ConfigList(6).IndataValue = 1, True, False)
            EditConfig_31.CValue = Define_HED200.BigConfig_2300.ConfigList(7).IndataValue
        Catch ex As Exception
            ' The message text appends the form's Name and ".ReadValue" to the exception message.
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Each control is written back to the same list and index that ReadValue reads it from.
    ''' Checkboxes store 1 when checked and 0 otherwise, so a stored 2 that was read as unchecked is
    ''' saved back as 0. Converting a value outside 0 to 65535 to UShort throws OverflowException.
    ''' With no Try here, that exception goes to the calling event handler, and the entries before
    ''' it are already written.
    ''' </summary>
    Private Sub WriteValue()
        Define_HED200.BigConfig_1100.ConfigList(0).IndataValue = CType(EditConfig_15.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(2).IndataValue = CType(EditConfig_7.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(3).IndataValue = CType(EditConfig_8.CValue, UShort)
        ' IIf returns an Object holding the Integer 1 or 0, which CType then narrows to UShort.
        Define_HED200.BigConfig_1100.ConfigList(4).IndataValue = CType(IIf(CheckBox3.Checked = True, 1, 0), UShort)
        Define_HED200.BigConfig_1100.ConfigList(5).IndataValue = CType(EditConfig_10.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(6).IndataValue = CType(EditConfig_9.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(7).IndataValue = CType(EditConfig_11.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(8).IndataValue = CType(EditConfig_1.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(9).IndataValue = CType(IIf(CheckBox1.Checked = True, 1, 0), UShort)
        Define_HED200.BigConfig_1100.ConfigList(10).IndataValue = CType(EditConfig_2.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(11).IndataValue = CType(EditConfig_3.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(12).IndataValue = CType(EditConfig_12.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(13).IndataValue = CType(IIf(CheckBox2.Checked = True, 1, 0), UShort)
        Define_HED200.BigConfig_1100.ConfigList(14).IndataValue = CType(EditConfig_4.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(15).IndataValue = CType(EditConfig_5.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(16).IndataValue = CType(EditConfig_13.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(17).IndataValue = CType(EditConfig_14.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(18).IndataValue = CType(IIf(CheckBox4.Checked = True, 1, 0), UShort)
        Define_HED200.BigConfig_1100.ConfigList(19).IndataValue = CType(EditConfig_18.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(20).IndataValue = CType(EditConfig_17.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(21).IndataValue = CType(EditConfig_16.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(22).IndataValue = CType(EditConfig_19.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(23).IndataValue = CType(IIf(CheckBox5.Checked = True, 1, 0), UShort)
        Define_HED200.BigConfig_1100.ConfigList(24).IndataValue = CType(EditConfig_22.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(25).IndataValue = CType(EditConfig_20.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(26).IndataValue = CType(IIf(CheckBox6.Checked = True, 1, 0), UShort)
        Define_HED200.BigConfig_1100.ConfigList(27).IndataValue = CType(EditConfig_24.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(28).IndataValue = CType(EditConfig_23.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(29).IndataValue = CType(EditConfig_21.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(39).IndataValue = CType(EditConfig_34.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(30).IndataValue = CType(EditConfig_25.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(31).IndataValue = CType(EditConfig_26.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(32).IndataValue = CType(IIf(CheckBox7.Checked = True, 1, 0), UShort)
        Define_HED200.BigConfig_1100.ConfigList(33).IndataValue = CType(EditConfig_29.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(34).IndataValue = CType(EditConfig_28.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(35).IndataValue = CType(EditConfig_27.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(36).IndataValue = CType(IIf(CheckBox8.Checked = True, 1, 0), UShort)
        Define_HED200.BigConfig_1100.ConfigList(37).IndataValue = CType(EditConfig_32.CValue, UShort)
        Define_HED200.BigConfig_1100.ConfigList(38).IndataValue = CType(EditConfig_30.CValue, UShort)
        ' Indexes 4 to 7 are the only BigConfig_2300 entries this form changes.
        Define_HED200.BigConfig_2300.ConfigList(4).IndataValue = CType(IIf(CheckBox9.Checked = True, 1, 0), UShort)
        Define_HED200.BigConfig_2300.ConfigList(5).IndataValue = CType(EditConfig_33.CValue, UShort)
        Define_HED200.BigConfig_2300.ConfigList(6).IndataValue = CType(IIf(CheckBox10.Checked = True, 1, 0), UShort)
        Define_HED200.BigConfig_2300.ConfigList(7).IndataValue = CType(EditConfig_31.CValue, UShort)
    End Sub

    ''' <summary>
    ''' Captions and EditConfig CName labels follow the shared language setting. China gets Chinese
    ''' text, every other language except Other gets English text, and Other assigns nothing, so the
    ''' designer captions stay. Both branches set the same set of controls, so a caption added to
    ''' one branch should be added to the other.
    ''' </summary>
    Private Sub Linguister()
        If SmartGen.Common.Language = SmartGen.Common._Language.China Then
            GroupBox1.Text = "发动机"
            Label1.Text = "发动机类型"
            EditConfig_15.CName = "发动机齿数"
            EditConfig_6.CName = "ECU通信地址"
            EditConfig_7.CName = "起动成功转速"
            EditConfig_8.CName = "额定转速"
            CheckBox3.Text = "超速警告"
            EditConfig_10.CName = "设置值"
            EditConfig_31.CName = "设置值"
            EditConfig_33.CName = "设置值"
            EditConfig_9.CName = "返回值"
            EditConfig_11.CName = "延时值"

            GroupBox5.Text = "电池电压"
            EditConfig_1.CName = "额定电压"
            CheckBox1.Text = "过压警告"
            EditConfig_2.CName = "设置值"
            EditConfig_3.CName = "返回值"
            EditConfig_12.CName = "延时值"
            CheckBox2.Text = "欠压警告"
            EditConfig_4.CName = "设置值"
            EditConfig_5.CName = "返回值"
            EditConfig_13.CName = "延时值"
            EditConfig_14.CName = "发动机怠速值"
            CheckBox4.Text = "充电失败"
            EditConfig_18.CName = "设置值"
            EditConfig_17.CName = "返回值"
            EditConfig_16.CName = "延时值"
            EditConfig_19.CName = "得电停机输出断开转速"

            CheckBox5.Text = "超速停机"
            EditConfig_22.CName = "设置值"
            EditConfig_20.CName = "延时值"

            CheckBox6.Text = "过载输出"
            EditConfig_24.CName = "设置值"
            EditConfig_23.CName = "返回值"
            EditConfig_21.CName = "延时值"
            EditConfig_34.CName = "返回延时"

            GroupBox9.Text = "车速"
            EditConfig_25.CName = "车桥总减速比"
            EditConfig_26.CName = "轮胎直径"
            CheckBox7.Text = "超速警告设置"
            EditConfig_29.CName = "设置值"
            EditConfig_28.CName = "返回值"
            EditConfig_27.CName = "延时值"
            CheckBox8.Text = "超速停机设置"

            CheckBox9.Text = "起动成功油压"
            CheckBox10.Text = "起动成功电池电压"
            EditConfig_32.CName = "设置值"
            EditConfig_30.CName = "延时值"

        ElseIf SmartGen.Common.Language <> SmartGen.Common._Language.Other Then
            GroupBox1.Text = "Engine"
            Label1.Text = "Engine Type"
            EditConfig_15.CName = "Flywheel Teeth"
            EditConfig_6.CName = "ECU Com. Address"
            EditConfig_7.CName = "DisconnectSpeed"
            EditConfig_8.CName = "Rated Speed"
            CheckBox3.Text = "Over Speed Warn"
            EditConfig_10.CName = "Set Val"
            EditConfig_31.CName = "Set Val"
            EditConfig_33.CName = "Set Val"
            EditConfig_9.CName = "Return"
            EditConfig_11.CName = "Delay"

            GroupBox5.Text = "Battery Volt"
            EditConfig_1.CName = "Rated Volt"
            CheckBox1.Text = "Over Volt Warn"
            EditConfig_2.CName = "Set Val"
            EditConfig_3.CName = "Return"
            EditConfig_12.CName = "Delay"
            CheckBox2.Text = "Under Volt Warn"
            EditConfig_4.CName = "Set Val"
            EditConfig_5.CName = "Return"
            EditConfig_13.CName = "Delay"
            EditConfig_14.CName = "Idle Speed"
            CheckBox4.Text = "Charge Alt Fail"
            EditConfig_18.CName = "Set Val"
            EditConfig_17.CName = "Return"
            EditConfig_16.CName = "Delay"
            EditConfig_19.CName = "ETS Output Stop Speed"

            CheckBox5.Text = "Overspeed Shutdown"
            EditConfig_22.CName = "Set Val"
            EditConfig_20.CName = "Delay"

            CheckBox6.Text = "Over Load"
            EditConfig_24.CName = "Set Val"
            EditConfig_23.CName = "Return"
            EditConfig_21.CName = "Delay"
            EditConfig_34.CName = "Return Delay"

            GroupBox9.Text = "Car Speed"
            EditConfig_25.CName = "ReductionRatioCar"
            EditConfig_26.CName = "DiameterTire"
            CheckBox7.Text = "CarSpeedOverWarn"
            CheckBox9.Text = "StartupSuccessOil"
            CheckBox10.Text = "StartupSuccessBattery"
            EditConfig_29.CName = "Set Val"
            EditConfig_28.CName = "Return"
            EditConfig_27.CName = "Delay"
            CheckBox8.Text = "CarSpeedOverShutdown"
            EditConfig_32.CName = "Set Val"
            EditConfig_30.CName = "Delay"

        End If
    End Sub


    ''' <summary>
    ''' Each checkbox handler on this form enables the panel that holds that alarm's settings.
    ''' Unchecking a box greys out its fields without clearing them, and WriteValue still saves
    ''' their values.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Panel3.Enabled = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel4.Enabled = CheckBox2.Checked
    End Sub

    ''' <summary>
    ''' A new rated battery value affects all four battery threshold displays, so each one is
    ''' rebuilt. Each display shows the raw value as a percentage, followed by value × rated / 1000
    ''' to one decimal. For example, threshold 120 with rated 240 gives 120 × 240 / 1000 = 28.8,
    ''' shown as "120%(28.8V)".
    ''' </summary>
    Private Sub EditConfig_1_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_1.CValueChange
        EditConfig_2.CView = EditConfig_2.CValue & "%(" & Format(EditConfig_2.CValue * EditConfig_1.CValue / 1000, "0.0") & "V)"
        EditConfig_3.CView = EditConfig_3.CValue & "%(" & Format(EditConfig_3.CValue * EditConfig_1.CValue / 1000, "0.0") & "V)"
        EditConfig_4.CView = EditConfig_4.CValue & "%(" & Format(EditConfig_4.CValue * EditConfig_1.CValue / 1000, "0.0") & "V)"
        EditConfig_5.CView = EditConfig_5.CValue & "%(" & Format(EditConfig_5.CValue * EditConfig_1.CValue / 1000, "0.0") & "V)"
    End Sub

    ''' <summary>
    ''' This rebuilds only its own display, using the current rated value in EditConfig_1. The
    ''' formula must stay identical to the one in EditConfig_1's handler, and the same holds for the
    ''' handlers of EditConfig_3, 4 and 5.
    ''' </summary>
    Private Sub EditConfig_2_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_2.CValueChange
        EditConfig_2.CView = EditConfig_2.CValue & "%(" & Format(EditConfig_2.CValue * EditConfig_1.CValue / 1000, "0.0") & "V)"
    End Sub

    Private Sub EditConfig_3_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_3.CValueChange
        EditConfig_3.CView = EditConfig_3.CValue & "%(" & Format(EditConfig_3.CValue * EditConfig_1.CValue / 1000, "0.0") & "V)"
    End Sub

    Private Sub EditConfig_4_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_4.CValueChange
        EditConfig_4.CView = EditConfig_4.CValue & "%(" & Format(EditConfig_4.CValue * EditConfig_1.CValue / 1000, "0.0") & "V)"
    End Sub

    Private Sub EditConfig_5_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_5.CValueChange
        EditConfig_5.CView = EditConfig_5.CValue & "%(" & Format(EditConfig_5.CValue * EditConfig_1.CValue / 1000, "0.0") & "V)"
    End Sub
    ''' <summary>
    ''' CheckBox3 enables Panel5, the panel for the first speed alarm's settings.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Panel5.Enabled = CheckBox3.Checked
    End Sub

    ''' <summary>
    ''' The value is held in tenths of a percent, so it is divided by 10 for the percent text. Value
    ''' × rated speed / 1000 gives the speed. For example, 1150 with rated speed 1500 shows
    ''' "115.0%(1725.0RPM)".
    ''' </summary>
    Private Sub EditConfig_9_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_9.CValueChange
        EditConfig_9.CView = Format(EditConfig_9.CValue / 10, "0.0") & "%(" & Format(EditConfig_9.CValue * EditConfig_8.CValue / 1000, "0.0") & "RPM)"
    End Sub

    Private Sub EditConfig_10_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_10.CValueChange
        EditConfig_10.CView = Format(EditConfig_10.CValue / 10, "0.0") & "%(" & Format(EditConfig_10.CValue * EditConfig_8.CValue / 1000, "0.0") & "RPM)"
    End Sub

    ''' <summary>
    ''' A new rated speed affects the three displays derived from it, EditConfig_9, 10 and 22. Each
    ''' is rebuilt with the same formula its own handler uses, so all four places must change
    ''' together.
    ''' </summary>
    Private Sub EditConfig_8_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_8.CValueChange
        EditConfig_9.CView = Format(EditConfig_9.CValue / 10, "0.0") & "%(" & Format(EditConfig_9.CValue * EditConfig_8.CValue / 1000, "0.0") & "RPM)"
        EditConfig_10.CView = Format(EditConfig_10.CValue / 10, "0.0") & "%(" & Format(EditConfig_10.CValue * EditConfig_8.CValue / 1000, "0.0") & "RPM)"
        EditConfig_22.CView = Format(EditConfig_22.CValue / 10, "0.0") & "%(" & Format(EditConfig_22.CValue * EditConfig_8.CValue / 1000, "0.0") & "RPM)"
    End Sub

    ''' <summary>
    ''' CheckBox4's flag is list 1100 index 18, and its panel holds the fields for indexes 19 to 22.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Panel7.Enabled = CheckBox4.Checked
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        Panel8.Enabled = CheckBox5.Checked
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        Panel9.Enabled = CheckBox6.Checked

    End Sub

    ''' <summary>
    ''' This uses the same tenths-of-percent formula as EditConfig_9 and 10, scaled by the rated
    ''' speed in EditConfig_8. For example, 1200 with rated speed 1500 shows "120.0%(1800.0RPM)".
    ''' </summary>
    Private Sub EditConfig_22_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_22.CValueChange
        EditConfig_22.CView = Format(EditConfig_22.CValue / 10, "0.0") & "%(" & Format(EditConfig_22.CValue * EditConfig_8.CValue / 1000, "0.0") & "RPM)"
    End Sub

    ''' <summary>
    ''' CheckBox7 and CheckBox8 store their flags at list 1100 indexes 32 and 36.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        Panel11.Enabled = CheckBox7.Checked
    End Sub

    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        Panel12.Enabled = CheckBox8.Checked
    End Sub

    ''' <summary>
    ''' CheckBox9 and CheckBox10 control the panels for the two list 2300 pairs, and their flags are
    ''' stored at indexes 4 and 6.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        Panel13.Enabled = CheckBox9.Checked
    End Sub

    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        Panel14.Enabled = CheckBox10.Checked
    End Sub

End Class
