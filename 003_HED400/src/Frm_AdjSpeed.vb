''' <summary>
''' Edits the speed-adjustment settings held in BigConfig_1200.ConfigList entries 0 to 18, each
''' bound to one checkbox, combo box or EditConfig control. Load fills the combo lists, sets
''' captions for the current language, then copies stored values into the controls. FormClosing
''' copies the controls back, and re-enabling the form either reloads or writes back depending on
''' ReadValueFlag. Each sensor-type combo (ComboBox4, ComboBox5) chooses which interface list its
''' partner (ComboBox2, ComboBox6) offers, and that partner sets the unit and scale of its start and
''' max editors; checkboxes enable their panels.
''' </summary>
Public Class Frm_AdjSpeed

    ''' <summary>
    ''' Acts only when the form turns enabled; disabling it does nothing. ReadValueFlag decides the
    ''' direction: true refreshes the controls from ConfigList, false pushes the controls' current
    ''' values into ConfigList.
    ''' </summary>
    Private Sub Frm_Module_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged
        If Me.Enabled Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Closing always writes back, so edits made on this form reach ConfigList even if it is never
    ''' re-enabled.
    ''' </summary>
    Private Sub Frm_Module_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        WriteValue()
    End Sub

    Private Sub Frm_Module_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' ComboBox2 and ComboBox6 start with the full interface list; their sensor-type handlers
        ' may later swap it for the shorter list. ComboBox3 draws on a separate interface list
        ' that nothing here rebuilds.
        AddComboItem(ComboBox2, Interface_Sensor_C, Interface_Sensor_TW, Interface_Sensor_E)
        AddComboItem(ComboBox4, Sensor_C, Sensor_TW, Sensor_E)
        AddComboItem(ComboBox6, Interface_Sensor_C, Interface_Sensor_TW, Interface_Sensor_E)
        AddComboItem(ComboBox5, Sensor_C, Sensor_TW, Sensor_E)
        AddComboItem(ComboBox3, Interface_C, Interface_TW, Interface_E)

        ' Captions are set before values are loaded, and they do not affect any stored value.
        Linguister()

        ReadValue()


    End Sub

    ''' <summary>
    ''' Each control is tied to a fixed ConfigList index, and WriteValue must use the same index for
    ''' it. Combos must already hold their items before this runs, because an index past the item
    ''' count is reported instead of set.
    ''' </summary>
    Private Sub ReadValue()

        Try
            ' Only a stored value of exactly 1 checks the box; 0 or any other number leaves it
            ' unchecked.
            CheckBox3.Checked = IIf(BigConfig_1200.ConfigList(0).IndataValue = 1, True, False)
            SmartGen.Common.SetComboIndex(ComboBox3, BigConfig_1200.ConfigList(1).IndataValue)
            ' ComboBox4 is set ahead of ComboBox2 for the same reason the ComboBox5 pair is
            ' ordered below: its handler rebuilds ComboBox2's list.
            SmartGen.Common.SetComboIndex(ComboBox4, BigConfig_1200.ConfigList(4).IndataValue)
            EditConfig_1.CValue = BigConfig_1200.ConfigList(12).IndataValue
            EditConfig_2.CValue = BigConfig_1200.ConfigList(13).IndataValue
            EditConfig_3.CValue = BigConfig_1200.ConfigList(14).IndataValue
            EditConfig_4.CValue = BigConfig_1200.ConfigList(15).IndataValue
            EditConfig_5.CValue = BigConfig_1200.ConfigList(16).IndataValue
            EditConfig_6.CValue = BigConfig_1200.ConfigList(17).IndataValue
            CheckBox2.Checked = IIf(BigConfig_1200.ConfigList(2).IndataValue = 1, True, False)
            ' Setting ComboBox2 after its list is final lets its handler apply the unit and scale
            ' before the start and max values are loaded.
            SmartGen.Common.SetComboIndex(ComboBox2, BigConfig_1200.ConfigList(3).IndataValue)
            EditConfig_10.CValue = BigConfig_1200.ConfigList(5).IndataValue
            EditConfig_11.CValue = BigConfig_1200.ConfigList(6).IndataValue
            ' ComboBox5 is set before ComboBox6, since ComboBox5's handler rebuilds ComboBox6. The
            ' stored index is kept only if it is in range of the final list, else ComboBox6 is 0.
            SmartGen.Common.SetComboIndex(ComboBox5, BigConfig_1200.ConfigList(9).IndataValue)
            ComboBox6.SelectedIndex = IIf(BigConfig_1200.ConfigList(8).IndataValue < ComboBox6.Items.Count, BigConfig_1200.ConfigList(8).IndataValue, 0)
            CheckBox5.Checked = IIf(BigConfig_1200.ConfigList(7).IndataValue = 1, True, False)
            EditConfig_13.CValue = BigConfig_1200.ConfigList(10).IndataValue
            EditConfig_12.CValue = BigConfig_1200.ConfigList(11).IndataValue
            CheckBox1.Checked = IIf(BigConfig_1200.ConfigList(18).IndataValue = 1, True, False)
        Catch ex As Exception
            ' Any failure partway leaves the controls set before the fault as loaded and the rest
            ' unchanged; the message names this form and method.
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try

    End Sub
    ''' <summary>
    ''' Writes every index that ReadValue reads, so a read followed by an unedited write leaves
    ''' ConfigList the same apart from stored combo indices that ReadValue could not set. The order
    ''' has no effect, since no handler fires from here.
    ''' </summary>
    Private Sub WriteValue()
        ' Checkboxes are stored as 1 or 0.
        BigConfig_1200.ConfigList(0).IndataValue = IIf(CheckBox3.Checked, 1, 0)
        BigConfig_1200.ConfigList(1).IndataValue = ComboBox3.SelectedIndex
        BigConfig_1200.ConfigList(12).IndataValue = EditConfig_1.CValue
        BigConfig_1200.ConfigList(13).IndataValue = EditConfig_2.CValue
        BigConfig_1200.ConfigList(14).IndataValue = EditConfig_3.CValue
        BigConfig_1200.ConfigList(15).IndataValue = EditConfig_4.CValue
        BigConfig_1200.ConfigList(16).IndataValue = EditConfig_5.CValue
        BigConfig_1200.ConfigList(17).IndataValue = EditConfig_6.CValue
        BigConfig_1200.ConfigList(2).IndataValue = IIf(CheckBox2.Checked, 1, 0)
        BigConfig_1200.ConfigList(5).IndataValue = EditConfig_10.CValue
        BigConfig_1200.ConfigList(6).IndataValue = EditConfig_11.CValue
        ' Combo entries are stored as their zero-based SelectedIndex, which is what SetComboIndex
        ' takes back on the next read.
        BigConfig_1200.ConfigList(3).IndataValue = ComboBox2.SelectedIndex
        BigConfig_1200.ConfigList(4).IndataValue = ComboBox4.SelectedIndex
        BigConfig_1200.ConfigList(7).IndataValue = IIf(CheckBox5.Checked, 1, 0)
        BigConfig_1200.ConfigList(10).IndataValue = EditConfig_13.CValue
        BigConfig_1200.ConfigList(11).IndataValue = EditConfig_12.CValue
        BigConfig_1200.ConfigList(8).IndataValue = ComboBox6.SelectedIndex
        BigConfig_1200.ConfigList(9).IndataValue = ComboBox5.SelectedIndex
        BigConfig_1200.ConfigList(18).IndataValue = IIf(CheckBox1.Checked, 1, 0)
    End Sub

    ''' <summary>
    ''' Sets captions and EditConfig names only; no value, unit or range is touched.
    ''' </summary>
    Private Sub Linguister()

        If SmartGen.Common.Language = SmartGen.Common._Language.CHINESE Then
            GroupBox6.Text = "调速"
            Label3.Text = "接口类型"
            EditConfig_1.CName = "调速步长"
            EditConfig_2.CName = "升速速率"
            EditConfig_3.CName = "降速速率"
            EditConfig_4.CName = "一挡转速"
            EditConfig_5.CName = "二挡转速"
            EditConfig_6.CName = "三挡转速"
            CheckBox2.Text = "本地油门调速"
            EditConfig_10.CName = "起始值"
            EditConfig_11.CName = "最大值"
            Label2.Text = "传感器类型"
            Label4.Text = "传感器通道"
            CheckBox5.Text = "远程油门调速"
            EditConfig_13.CName = "起始值"
            EditConfig_12.CName = "最大值"
            Label6.Text = "传感器类型"
            Label5.Text = "传感器通道"
            CheckBox3.Text = "调速"
            CheckBox1.Text = "按键调速持续使能"
        ElseIf SmartGen.Common.Language = SmartGen.Common._Language.TERM_CHINESE Then
        Else
            ' Reached for every language other than the two Chinese settings, so English is the
            ' fallback.
            GroupBox6.Text = "Adjust Speed"
            Label3.Text = "Adjust Speed Type"
            EditConfig_1.CName = "Adj Step Set"
            EditConfig_2.CName = "Raise Speed Rate"
            EditConfig_3.CName = "Drop Speed Rate"
            EditConfig_4.CName = "First Gear Speed"
            EditConfig_5.CName = "Second Gear Speed"
            EditConfig_6.CName = "Third Gear Speed"
            CheckBox2.Text = "Local Thro. Adj Set"
            EditConfig_10.CName = "Start Value"
            EditConfig_11.CName = "Max Value"
            Label2.Text = "Sensor Type"
            Label4.Text = "Sensor Channel"
            CheckBox5.Text = "Remote Thro. Adj Set"
            EditConfig_13.CName = "Start Value"
            EditConfig_12.CName = "Max Value"
            Label6.Text = "Sensor Type"
            Label5.Text = "Sensor Channel"
            CheckBox3.Text = "Adjust Speed"
            CheckBox1.Text = "KeySustainAdjSpeed"
        End If

    End Sub


    ''' <summary>
    ''' The Adjust Speed checkbox enables or disables the whole Panel3 group of controls.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Panel3.Enabled = CheckBox3.Checked
    End Sub

    ''' <summary>
    ''' Sets the unit, decimal places and scale of the local start and max editors to match the
    ''' chosen interface type: 0 is resistance, 1 is current, 2 is voltage.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Dim lValue As Long
        Dim lValue1 As Long
        ' CValue is captured here and written back at the end, so a unit switch keeps the same raw
        ' number. For example, 1500 stays 1500, which reads as 1500 Ω under case 0 and as 15.00 mA
        ' under case 1.
        lValue = EditConfig_10.CValue
        lValue1 = EditConfig_11.CValue

        ' An index outside 0 to 2, such as -1 while the list is being rebuilt, matches no case and
        ' leaves the editors' format as it was.
        Select Case ComboBox2.SelectedIndex
            Case 0
                EditConfig_10.CUnit = "Ω"
                EditConfig_10.CNumPoint = 0
                EditConfig_10.CNTScale = 1
                EditConfig_10.CNumIncrement = 1
                EditConfig_10.CTrackMax = 5000
                EditConfig_10.CRange = "(0-5000)Ω"

                EditConfig_11.CUnit = "Ω"
                EditConfig_11.CNumPoint = 0
                EditConfig_11.CNTScale = 1
                EditConfig_11.CNumIncrement = 1
                EditConfig_11.CTrackMax = 5000
                EditConfig_11.CRange = "(0-5000)Ω"
            ' Scale 100 with two decimals means a raw track maximum of 5000 is shown as 50.00, as
            ' the range text states.
            Case 1
                EditConfig_10.CUnit = "mA"
                EditConfig_10.CNumPoint = 2
                EditConfig_10.CNTScale = 100
                EditConfig_10.CNumIncrement = 0.01
                EditConfig_10.CTrackMax = 5000
                EditConfig_10.CRange = "(0-50.00)mA"
                EditConfig_11.CUnit = "mA"
                EditConfig_11.CNumPoint = 2
                EditConfig_11.CNTScale = 100
                EditConfig_11.CNumIncrement = 0.01
                EditConfig_11.CTrackMax = 5000
                EditConfig_11.CRange = "(0-50.00)mA"
            Case 2
                EditConfig_10.CUnit = "V"
                EditConfig_10.CNumPoint = 2
                EditConfig_10.CNTScale = 100
                EditConfig_10.CNumIncrement = 0.01
                EditConfig_10.CTrackMax = 5000
                EditConfig_10.CRange = "(0-50.00)V"
                EditConfig_11.CUnit = "V"
                EditConfig_11.CNumPoint = 2
                EditConfig_11.CNTScale = 100
                EditConfig_11.CNumIncrement = 0.01
                EditConfig_11.CTrackMax = 5000
                EditConfig_11.CRange = "(0-50.00)V"
        End Select
        ' This writes the value captured before the format change back onto the editor now that it
        ' has the new format.
        EditConfig_10.CValue = lValue
        EditConfig_11.CValue = lValue1
    End Sub

    ''' <summary>
    ''' Same scheme as ComboBox2's handler, but for the remote start (EditConfig_13) and max
    ''' (EditConfig_12) editors.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        Dim lValue As Long
        Dim lValue1 As Long
        lValue = EditConfig_13.CValue
        lValue1 = EditConfig_12.CValue

        ' The indices mean the same as in ComboBox2's handler: 0 Ω, 1 mA, 2 V.
        Select Case ComboBox6.SelectedIndex
            Case 0
                EditConfig_13.CUnit = "Ω"
                EditConfig_13.CNumPoint = 0
                EditConfig_13.CNTScale = 1
                EditConfig_13.CNumIncrement = 1
                EditConfig_13.CTrackMax = 5000
                EditConfig_13.CRange = "(0-5000)Ω"
                EditConfig_12.CUnit = "Ω"
                EditConfig_12.CNumPoint = 0
                EditConfig_12.CNTScale = 1
                EditConfig_12.CNumIncrement = 1
                EditConfig_12.CTrackMax = 5000
                EditConfig_12.CRange = "(0-5000)Ω"
            Case 1
                EditConfig_13.CUnit = "mA"
                EditConfig_13.CNumPoint = 2
                EditConfig_13.CNTScale = 100
                EditConfig_13.CNumIncrement = 0.01
                EditConfig_13.CTrackMax = 5000
                EditConfig_13.CRange = "(0-50.00)mA"
                EditConfig_12.CUnit = "mA"
                EditConfig_12.CNumPoint = 2
                EditConfig_12.CNTScale = 100
                EditConfig_12.CNumIncrement = 0.01
                EditConfig_12.CTrackMax = 5000
                EditConfig_12.CRange = "(0-50.00)mA"
            Case 2
                EditConfig_13.CUnit = "V"
                EditConfig_13.CNumPoint = 2
                EditConfig_13.CNTScale = 100
                EditConfig_13.CNumIncrement = 0.01
                EditConfig_13.CTrackMax = 5000
                EditConfig_13.CRange = "(0-50.00)V"
                EditConfig_12.CUnit = "V"
                EditConfig_12.CNumPoint = 2
                EditConfig_12.CNTScale = 100
                EditConfig_12.CNumIncrement = 0.01
                EditConfig_12.CTrackMax = 5000
                EditConfig_12.CRange = "(0-50.00)V"
        End Select
        EditConfig_13.CValue = lValue
        EditConfig_12.CValue = lValue1
    End Sub

    ''' <summary>
    ''' The first two sensor types restrict ComboBox2 to the shorter list, and any other type
    ''' restores the full one. The previous selection is kept when it still fits.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        Dim lComboValue As Long
        ' The index is saved before the rebuild, because refilling the list can reset the
        ' selection.
        lComboValue = ComboBox2.SelectedIndex

        Select Case ComboBox4.SelectedIndex
            Case 0, 1
                AddComboItem(ComboBox2, Interface_Sensor_Only_C, Interface_Sensor_Only_TW, Interface_Sensor_Only_E)
            Case Else
                AddComboItem(ComboBox2, Interface_Sensor_C, Interface_Sensor_TW, Interface_Sensor_E)
        End Select

        ' Falls back to the first entry when the old index is past the new list. For example,
        ' index 2 in a two-item list becomes 0.
        If lComboValue >= ComboBox2.Items.Count Then lComboValue = 0
        ' If this changes the index, ComboBox2's handler runs and re-formats the local start and
        ' max editors.
        ComboBox2.SelectedIndex = lComboValue

    End Sub

    ''' <summary>
    ''' Mirror of ComboBox4's handler for the remote side; it rebuilds ComboBox6 and re-applies its
    ''' selection.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        Dim lComboValue As Long
        lComboValue = ComboBox6.SelectedIndex

        Select Case ComboBox5.SelectedIndex
            Case 0, 1
                AddComboItem(ComboBox6, Interface_Sensor_Only_C, Interface_Sensor_Only_TW, Interface_Sensor_Only_E)
            Case Else
                AddComboItem(ComboBox6, Interface_Sensor_C, Interface_Sensor_TW, Interface_Sensor_E)
        End Select

        ' When this assignment changes ComboBox6's index, its handler re-formats EditConfig_13 and
        ' EditConfig_12.
        If lComboValue >= ComboBox6.Items.Count Then lComboValue = 0
        ComboBox6.SelectedIndex = lComboValue

    End Sub


    ''' <summary>
    ''' Local throttle controls in Panel5 are usable only while CheckBox2 is checked.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel5.Enabled = CheckBox2.Checked
    End Sub

    ''' <summary>
    ''' Remote throttle controls in Panel2 follow CheckBox5 in the same way.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        Panel2.Enabled = CheckBox5.Checked
    End Sub


End Class
