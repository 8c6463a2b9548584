' A calibration form for four sensor channels, two voltage channels, an authorisation deadline and
' three sensor-type settings, working against data that other code exchanges with a device.
' Timer1_Tick polls the shared arrays RealTimeData, JZSJData and BitData, refreshes the labels and
' rebuilds RValue (raw readings) and RXishu (stored coefficients). Each tick it also syncs
' RSensorType with the configuration in BigConfig_1300. The Set, Set All and Default handlers
' compute new words into the shared JZDataBuf. They then request a write by setting
' ComCmd.WriteJZData to a block offset plus CompanyJZAddr or Addr_Config_1300, and return at once
' while that field is nonzero, so only one request is built at a time. The ReDim calls in Load
' must run before anything indexes the structure arrays.
Imports NorleNix.Common

Public Class Frm_Calibrate_VoltCurrent
    ''' <summary>
    ''' Raw readings from the last tick. Sensor holds 4 channels and Battery holds 2; both are
    ''' re-created by ReDim on every successful tick.
    ''' </summary>
    Private RValue As ReadValue
    ''' <summary>
    ''' Coefficients taken from JZSJData on each tick. The JZSJData index depends on the channel's
    ''' sensor type; the write handlers use them as the base of every new calibration word.
    ''' </summary>
    Private RXishu As ReadXishu
    ''' <summary>
    ''' Sensor type the form uses per channel: 0 for resistance style (offset calibration), 1 or 2
    ''' for ratio calibration. Radio clicks and the Config*InitValue routines set it, and
    ''' Timer1_Tick overwrites it whenever the configuration differs.
    ''' </summary>
    Private RSensorType As ReadSensorType '传感器类型
    ''' <summary>
    ''' Type derived from BigConfig_1300 on every tick by the Config*SensorCurrentValue routines. It
    ''' is compared with RSensorType to spot configuration changes.
    ''' </summary>
    Private RCurrentSensorType As ReadCurrentSensorType
    ''' <summary>
    ''' Clearing both read flags when the form closes stops the calibration and monitor reads it
    ''' turned on in Load.
    ''' </summary>
    Private Sub Frm_Calibrate_NorleNix4100_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ComCmd.ReadJZData = False
        ComCmd.ReadMonitorData = False
    End Sub

    ''' <summary>
    ''' Sets up the form before polling starts. It sizes the type arrays, fills the deadline-action
    ''' list, resets the display and sets the read flags, then starts Timer1. It also sets each
    ''' channel's type and spin-box default from the configuration.
    ''' </summary>
    Private Sub Frm_Calibrate_NorleNix4100_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each array gets 4 elements, indices 0 to 3. This must run first, because the
        ' Config*InitValue routines and the radio click handlers index these arrays, and the
        ' arrays are Nothing until then.
        ReDim RSensorType.Sensor(3)
        ReDim RCurrentSensorType.Sensor(3)
        ' The three lists hold the action names per language. Btn_31 writes the selected index,
        ' and Timer1_Tick shows JZSJData(21) by indexing the same lists.
        AddComboItem(Cbo_31, DeadlineAction_C, DeadlineAction_TW, DeadlineAction_E)
        Cbo_31.SelectedIndex = 0
        Linguister()
        InitValue()
        ComCmd.ReadJZData = True  '读取校准数据
        ComCmd.ReadMonitorData = True
        ReadModdataCount = 6
        Timer1.Enabled = True
        ' Each routine sets its spin box to 12, 5 or 300 and the matching type 1, 2 or 0, from
        ' ConfigList(1), (39) and (115); the third channel is always type 0.
        Config1SensorInitValue()
        Config2SensorInitValue()
        Config3SensorInitValue()
        Config4SensorInitValue()
        ' Setting Checked in code does not raise Click, so the handler is called directly to apply
        ' the precision and type. For ModValue 3 the Else branch runs RadioButton1_Click, which
        ' sets type 0; the first tick then restores type 2 from the configuration.
        If BigConfig_1300.ConfigList(1).ModValue = 2 Then
            RadioButton2.Checked = True
            RadioButton2_Click(Nothing, Nothing)
        Else
            RadioButton1.Checked = True
            RadioButton1_Click(Nothing, Nothing)
        End If
        If BigConfig_1300.ConfigList(39).ModValue = 2 Then
            RadioButton5.Checked = True
            RadioButton5_Click(Nothing, Nothing)
        Else
            RadioButton6.Checked = True
            RadioButton6_Click(Nothing, Nothing)
        End If

        If BigConfig_1300.ConfigList(115).ModValue = 2 Then
            RadioButton8.Checked = True
            RadioButton8_Click(Nothing, Nothing)
        Else
            RadioButton9.Checked = True
            RadioButton9_Click(Nothing, Nothing)
        End If


    End Sub
    ''' <summary>
    ''' Selects resistance style for channel 0. The spin box is set to 300.0 with a 0.1 step and the
    ''' type to 0. RadioButton6 and RadioButton9 do the same for channels 1 and 3.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        NumericUpDown13.Value = 300
        NumericUpDown13.DecimalPlaces = 1
        NumericUpDown13.Increment = 0.1
        RSensorType.Sensor(0) = 0
    End Sub

    Private Sub RadioButton6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton6.Click
        NumericUpDown14.Value = 300
        NumericUpDown14.DecimalPlaces = 1
        NumericUpDown14.Increment = 0.1
        RSensorType.Sensor(1) = 0
    End Sub

    Private Sub RadioButton9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton9.Click
        NumericUpDown2.Value = 300
        NumericUpDown2.DecimalPlaces = 1
        NumericUpDown2.Increment = 0.1
        RSensorType.Sensor(3) = 0
    End Sub

    ''' <summary>
    ''' Selects type 1 for channel 0, with a default of 12 and two decimals in 0.01 steps.
    ''' RadioButton5 and RadioButton8 do the same for channels 1 and 3. The change holds only until
    ''' the next tick, unless the configuration agrees.
    ''' </summary>
    Private Sub RadioButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        NumericUpDown13.Value = 12
        NumericUpDown13.DecimalPlaces = 2
        NumericUpDown13.Increment = 0.01
        RSensorType.Sensor(0) = 1

    End Sub

    Private Sub RadioButton5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        NumericUpDown14.Value = 12
        NumericUpDown14.DecimalPlaces = 2
        NumericUpDown14.Increment = 0.01
        RSensorType.Sensor(1) = 1
    End Sub

    Private Sub RadioButton8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton8.Click
        NumericUpDown2.Value = 12
        NumericUpDown2.DecimalPlaces = 2
        NumericUpDown2.Increment = 0.01
        RSensorType.Sensor(3) = 1
    End Sub
    ''' <summary>
    ''' Puts the form in its no-data state. Readings show zero or "---", and every write button is
    ''' disabled, so no calibration can be computed from stale or absent values. Timer1_Tick calls
    ''' it again on any communication error.
    ''' </summary>
    Private Sub InitValue()
        ' The loop casts every control in Panel2 to Label, so any other control type placed there
        ' would raise InvalidCastException.
        For Each Lb As Label In Panel2.Controls
            Lb.Text = 0
        Next
        LblV_21.Text = 0
        LblV_23.Text = 0
        Label1.Text = "---"
        Btn_13.Enabled = False
        Btn_14.Enabled = False
        Btn_Init_1.Enabled = False
        Btn_All_1.Enabled = False

        Btn_21.Enabled = False
        Btn_23.Enabled = False
        Btn_Init_2.Enabled = False
        Btn_All_2.Enabled = False

        Btn_31.Enabled = False
        Btn_32.Enabled = False
        Button1.Enabled = False
        Button2.Enabled = False
        Button5.Enabled = False
        Button4.Enabled = False
        Button3.Enabled = False
    End Sub
    ''' <summary>
    ''' The polling loop. On a communication error it blanks the display. Otherwise it shows counts,
    ''' temperatures and voltages, enables the buttons, re-syncs the sensor types and reloads the
    ''' coefficients and readings that the write handlers use.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer stays off while this body runs and is turned back on in Finally. Ticks
        ' therefore cannot overlap, and an exception inside still leaves polling running.
        Timer1.Enabled = False
        ' While a configuration write is flagged, monitor reads are suspended; otherwise they are
        ' re-requested on every tick.
        If ComCmd.WConfig = True Then
            ComCmd.ReadMonitorData = False
        Else
            '读取数据
            ComCmd.ReadMonitorData = True '读实时数据
            ReadModdataCount = 6
        End If
        Try
            ' On either error flag, the buttons are disabled by InitValue, so no write can use
            ' readings from a failed exchange.
            If ComData_Err = True Or Com_Err = True Then
                InitValue()
                Label2.Text = "---"
                Label5.Text = "---"
                Label7.Text = "---"
                Label9.Text = "---"
                Label14.Text = "---"
                Label16.Text = "---"
            Else
                ' Four raw counts, shown as stored.
                Label2.Text = RealTimeData(80)
                Label5.Text = RealTimeData(81)
                Label7.Text = RealTimeData(82)
                Label9.Text = RealTimeData(83)
                Btn_13.Enabled = True
                Btn_14.Enabled = True
                Btn_Init_1.Enabled = True
                Btn_All_1.Enabled = True

                Btn_21.Enabled = True
                Btn_23.Enabled = True
                Btn_Init_2.Enabled = True
                Btn_All_2.Enabled = True

                Btn_31.Enabled = True
                Btn_32.Enabled = True
                Button1.Enabled = True
                Button2.Enabled = True
                Button5.Enabled = True
                Button4.Enabled = True
                Button3.Enabled = True
                '---------------------------数据同步------------
                ReDim RValue.Sensor(3)
                ' Fresh arrays on each tick discard the previous readings before they are filled
                ' below.
                ReDim RValue.Battery(1)
                ReDim RXishu.Sensor(3)
                ReDim RXishu.Battery(1)
                ' These refresh RCurrentSensorType from the configuration. The blocks below then
                ' copy any change into RSensorType and reset that channel's spin box: type 1 to 12
                ' at 0.01, type 2 to 5, and anything else to 300 at 0.1.
                Config1SensorCurrentValue()
                Config2SensorCurrentValue()
                Config3SensorCurrentValue()
                Config4SensorCurrentValue()
                If RSensorType.Sensor(0) <> RCurrentSensorType.Sensor(0) Then
                    RSensorType.Sensor(0) = RCurrentSensorType.Sensor(0)
                    If RSensorType.Sensor(0) = 1 Then
                        NumericUpDown13.Value = 12
                        NumericUpDown13.DecimalPlaces = 2
                        NumericUpDown13.Increment = 0.01
                    ElseIf RSensorType.Sensor(0) = 2 Then
                        NumericUpDown13.Value = 5
                    Else
                        NumericUpDown13.Value = 300
                        NumericUpDown13.DecimalPlaces = 1
                        NumericUpDown13.Increment = 0.1
                    End If
                End If

                If RSensorType.Sensor(1) <> RCurrentSensorType.Sensor(1) Then
                    RSensorType.Sensor(1) = RCurrentSensorType.Sensor(1)
                    If RSensorType.Sensor(1) = 1 Then
                        NumericUpDown14.Value = 12
                        NumericUpDown14.DecimalPlaces = 2
                        NumericUpDown14.Increment = 0.01
                    ElseIf RSensorType.Sensor(1) = 2 Then
                        NumericUpDown14.Value = 5
                    Else
                        NumericUpDown14.Value = 300
                        NumericUpDown14.DecimalPlaces = 1
                        NumericUpDown14.Increment = 0.1
                    End If
                End If
                ' The third channel's current type is always 0, so this block resets its spin box
                ' only when RSensorType.Sensor(2) was something else.
                If RSensorType.Sensor(2) <> RCurrentSensorType.Sensor(2) Then
                    RSensorType.Sensor(2) = RCurrentSensorType.Sensor(2)
                    NumericUpDown1.Value = 300
                    NumericUpDown1.DecimalPlaces = 1
                    NumericUpDown1.Increment = 0.1
                End If

                If RSensorType.Sensor(3) <> RCurrentSensorType.Sensor(3) Then
                    RSensorType.Sensor(3) = RCurrentSensorType.Sensor(3)
                    If RSensorType.Sensor(3) = 1 Then
                        NumericUpDown2.Value = 12
                        NumericUpDown2.DecimalPlaces = 2
                        NumericUpDown2.Increment = 0.01
                    ElseIf RSensorType.Sensor(3) = 2 Then
                        NumericUpDown2.Value = 5
                    Else
                        NumericUpDown2.Value = 300
                        NumericUpDown2.DecimalPlaces = 1
                        NumericUpDown2.Increment = 0.1
                    End If
                End If
                ' The coefficient index follows the type: 0 to 3 for type 0, 6 to 9 for type 1, 12
                ' to 15 for type 2. For example, channel 1 of type 1 reads JZSJData(7). The write
                ' addresses use the same offsets, such as 6 + CompanyJZAddr + 1.
                If RSensorType.Sensor(0) = 1 Then
                    RXishu.Sensor(0) = JZSJData(6)
                ElseIf RSensorType.Sensor(0) = 2 Then
                    RXishu.Sensor(0) = JZSJData(12)
                Else
                    RXishu.Sensor(0) = JZSJData(0)
                End If
                If RSensorType.Sensor(1) = 1 Then
                    RXishu.Sensor(1) = JZSJData(7)
                ElseIf RSensorType.Sensor(1) = 2 Then
                    RXishu.Sensor(1) = JZSJData(13)
                Else
                    RXishu.Sensor(1) = JZSJData(1)
                End If

                ' The third channel is always resistance style, so its coefficient is always the
                ' offset word at index 2.
                RXishu.Sensor(2) = JZSJData(2)

                If RSensorType.Sensor(3) = 1 Then
                    RXishu.Sensor(3) = JZSJData(9)
                ElseIf RSensorType.Sensor(3) = 2 Then
                    RXishu.Sensor(3) = JZSJData(15)
                Else
                    RXishu.Sensor(3) = JZSJData(3)
                End If

                '---------------
                RXishu.Battery(0) = JZSJData(18)
                ' Battery coefficients sit at JZSJData 18 and 19, the same block Btn_21, Btn_23
                ' and Btn_All_2 write to.
                RXishu.Battery(1) = JZSJData(19)
                ' Raw readings come from RealTimeData indices 40, 42, 5 and 7 for the four
                ' channels, and 3 and 4 for the two voltages.
                RValue.Sensor(0) = RealTimeData(40)
                RValue.Sensor(1) = RealTimeData(42)
                RValue.Sensor(2) = RealTimeData(5)
                RValue.Sensor(3) = RealTimeData(7)
                RValue.Battery(0) = RealTimeData(3)
                RValue.Battery(1) = RealTimeData(4)
                ''' <summary>
                ''' 传感器显示
                ''' </summary>
                ''' <remarks></remarks>
                ReadSensorValue(RValue.Sensor(0), LblV_13, RSensorType.Sensor(0))
                ' Each channel's reading is formatted with its current type, so a type change
                ' rescales the label at once.
                ReadSensorValue(RValue.Sensor(1), LblV_14, RSensorType.Sensor(1))
                ReadSensorValue(RValue.Sensor(2), Label12, RSensorType.Sensor(2))
                ReadSensorValue(RValue.Sensor(3), Label13, RSensorType.Sensor(3))
                ' The voltage is held in tenths: a raw 125 shows as 12.5.
                LblV_21.Text = RValue.Battery(0) / 10 '215  实时数据211
                ' The values &H7FFF and &H7FFE are shown as "+ + +" and "x x x" rather than as a
                ' voltage.
                If RValue.Battery(1) = &H7FFF Then
                    LblV_23.Text = "+ + +"
                ElseIf RValue.Battery(1) = &H7FFE Then
                    LblV_23.Text = "x x x"
                Else
                    LblV_23.Text = RValue.Battery(1) / 10  '216/实时数据212
                End If
                ' No branch matches any other language value, and then the label keeps its
                ' previous text.
                If Language = _Language.CNLanguage Then
                    LblV_31.Text = DeadlineAction_C(JZSJData(21))
                ElseIf Language = _Language.TWLanguage Then
                    LblV_31.Text = DeadlineAction_TW(JZSJData(21))
                ElseIf Language = _Language.ENLanguage Then
                    LblV_31.Text = DeadlineAction_E(JZSJData(21))
                End If
                ' The text is "20" followed by three fields, each zero-padded to two digits and
                ' joined with hyphens.
                LblV_32.Text = "20" & Format(JZSJData(22), "00") & "-" & Format(JZSJData(23), "00") & "-" & Format(JZSJData(24), "00") '217，218，219/实时数据59，60，61
                ' Bit 4 of BitData(0), as tested by BitState, selects the heating text. Only
                ' Chinese gets its own wording; every other language gets the English text.
                If BitState(BitData(0), 4) Then
                    If Language = _Language.CNLanguage Then
                        Label1.Text = "正在加热"
                    Else
                        Label1.Text = "Heating"
                    End If
                Else
                    If Language = _Language.CNLanguage Then
                        Label1.Text = "未加热"
                    Else
                        Label1.Text = "Not Heated"
                    End If
                End If
                ' The value is divided by 100 and truncated to whole degrees. Fahrenheit is then
                ' (C*18+320)/10 rounded: 2530 gives 25 ℃ and 77 ℉. The two values &H7FFF and
                ' &H7FFE show placeholder text instead.
                If RealTimeData(48) = &H7FFF Then
                    Label16.Text = "++++℃,++++℉"
                ElseIf RealTimeData(48) = &H7FFE Then
                    Label16.Text = "####℃,####℉"
                Else
                    Label16.Text = Format(Int(Cint16(RealTimeData(48)) / 100), "0") & "℃," & Math.Round((Int(Cint16(RealTimeData(48)) / 100) * 18 + 320) / 10) & "℉"
                End If
                ' The same conversion on tenths: 253 gives Int(25.3) = 25 ℃, and (25*18+320)/10 =
                ' 77 ℉.
                If RealTimeData(49) = &H7FFF Then
                    Label14.Text = "++++℃,++++℉"
                ElseIf RealTimeData(49) = &H7FFE Then
                    Label14.Text = "####℃,####℉"
                Else
                    '------修改单位加℃，℉显示----转换公式是：华氏温度-32 = 摄氏温度*18/10
                    Label14.Text = Format(Int(Cint16(RealTimeData(49)) / 10), "0") & "℃," & Math.Round((Int(Cint16(RealTimeData(49)) / 10) * 18 + 320) / 10) & "℉"
                End If
                ' The radio button matching the stored configuration is drawn red: a ModValue of 2
                ' marks the second option, and any other value marks the resistance option.
                If BigConfig_1300.ConfigList(1).ModValue = 2 Then
                    RadioButton1.ForeColor = Color.Black
                    RadioButton2.ForeColor = Color.Red
                Else
                    RadioButton1.ForeColor = Color.Red
                    RadioButton2.ForeColor = Color.Black
                End If
                If BigConfig_1300.ConfigList(39).ModValue = 2 Then
                    RadioButton6.ForeColor = Color.Black
                    RadioButton5.ForeColor = Color.Red
                Else
                    RadioButton6.ForeColor = Color.Red
                    RadioButton5.ForeColor = Color.Black
                End If
                If BigConfig_1300.ConfigList(115).ModValue = 2 Then
                    RadioButton9.ForeColor = Color.Black
                    RadioButton8.ForeColor = Color.Red
                Else
                    RadioButton9.ForeColor = Color.Red
                    RadioButton8.ForeColor = Color.Black
                End If
            End If

        Catch ex As Exception

        Finally
            ' Re-enabling here runs on both the normal path and the exception path, so polling
            ' continues after any failure in the body.
            Timer1.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' 读数据时
    ''' </summary>
    ''' <param name="SValue"></param>
    ''' <param name="Lbl"></param>
    ''' <param name="SType"></param>
    ''' <remarks></remarks>
    Private Sub ReadSensorValue(ByVal SValue As UInt16, ByVal Lbl As Label, ByVal SType As UInt16)
        ' &H7FFF shows "+ + +" and &HFFFF shows "x x x". Any other value is scaled for display.
        If SValue = &H7FFF Then 'More than the setting value
            Lbl.Text = "+ + +"
        ElseIf SValue = &HFFFF Then 'Less than the setting value
            Lbl.Text = "x x x"
        Else
            ' Type 0 is in tenths with one decimal (2953 gives "295.3"). Types 1 and 2 are in
            ' hundredths with two decimals (1180 gives "11.80").
            If SType = 0 Then
                Lbl.Text = Format(SValue / 10, "#0.0")
            Else
                Lbl.Text = Format(SValue / 100, "#0.00")
            End If

        End If
    End Sub
    ''' <summary>
    ''' 写数据时
    ''' </summary>
    ''' <param name="NumericUpDownValue"></param>
    ''' <param name="num"></param>
    ''' <param name="JZDataBufnum"></param>
    ''' <remarks></remarks>
    Private Sub ButtonNum_adjust(ByVal NumericUpDownValue As Double, ByVal num As Byte, Optional ByVal JZDataBufnum As Byte = 0)
        ' Computes one channel's new calibration word into JZDataBuf(JZDataBufnum) and requests
        ' the write. The address is the type's block base (0, 6 or 12) plus CompanyJZAddr plus the
        ' channel index num. An out-of-range result shows a message and returns without requesting
        ' anything.
        If RSensorType.Sensor(num) = 1 Then
            ' A ratio correction scaled so 1000 means unchanged. An entry of 12.00 with
            ' coefficient 1000 and reading 1180 gives 12*100*1000/1180 ≈ 1017, which lies inside
            ' the accepted 700 to 1300 range.
            JZDataBuf(JZDataBufnum) = NumericUpDownValue * 100 * RXishu.Sensor(num) / RValue.Sensor(num)
            If JZDataBuf(JZDataBufnum) < 700 Or JZDataBuf(JZDataBufnum) > 1300 Then  '误差太大
                MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                Exit Sub
            End If
            ComCmd.WriteJZData = 6 + CompanyJZAddr + num
        ElseIf RSensorType.Sensor(num) = 2 Then
            JZDataBuf(JZDataBufnum) = NumericUpDownValue * 100 * RXishu.Sensor(num) / RValue.Sensor(num)
            If JZDataBuf(JZDataBufnum) < 700 Or JZDataBuf(JZDataBufnum) > 1300 Then  '误差太大
                MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                Exit Sub
            End If
            ComCmd.WriteJZData = 12 + CompanyJZAddr + num
        Else
            ' An offset correction in tenths: entry*10 minus the reading plus the current offset.
            ' An entry of 300.0 with reading 2950 and offset 0 gives 3000 - 2950 + 0 = 50. Results
            ' are accepted only within -200 to 200 as a signed value.
            JZDataBuf(JZDataBufnum) = Cuint16(Cint16(NumericUpDownValue * 10) - Cint16(RValue.Sensor(num)) + Cint16(RXishu.Sensor(num)))
            If Cint16(JZDataBuf(JZDataBufnum)) > 200 Or Cint16(JZDataBuf(JZDataBufnum)) < -200 Then  '误差太大
                MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                Exit Sub
            End If
            ComCmd.WriteJZData = 0 + CompanyJZAddr + num
        End If
    End Sub
    ''' <summary>
    ''' 传感器值单位设置事件
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ButtonNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_13.Click, Btn_14.Click
        ' Single-channel Set for channels 0 and 1. The clicked button's Name chooses the spin box
        ' and the channel index, and JZDataBuf is cut to one word.
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        Dim CurrentUnit As Byte
        ReDim JZDataBuf(0)
        Dim CurrentButton As Button
        CurrentButton = CType(sender, Button)
        Try
            Select Case CurrentButton.Name
                Case "Btn_13"
                    ButtonNum_adjust(NumericUpDown13.Value, 0)
                    CurrentUnit = 2
                Case "Btn_14"
                    ButtonNum_adjust(NumericUpDown14.Value, 1)
                    CurrentUnit = 3
            End Select
            ' This runs even when ButtonNum_adjust rejected the value, because rejection only
            ' shows a message and returns.
            ErrorProvider1.Clear()
        Catch ex As Exception
            ' Any exception from the calculation or conversion resets the write request and
            ' reports the value as out of range.
            ComCmd.WriteJZData = 0
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Builds the whole 18-word sensor block and writes it in one request from CompanyJZAddr. It
    ''' starts from a copy of JZSJData(0..17) and replaces only each channel's word for its current
    ''' type. A rejected channel is not skipped: its word becomes &amp;HFFFF and its spin box is
    ''' flagged, while the other words are still written.
    ''' </summary>
    Private Sub Btn_All_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_All_1.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ' Copying the stored block first keeps every word of the other types at its current value
        ' in the write.
        ReDim JZDataBuf(17)
        Try
            For i As Byte = 0 To 17
                JZDataBuf(i) = JZSJData(0 + i)
            Next
            ErrorProvider1.Clear()
            Dim j As Byte = 0
            ' A zero reading would be the divisor of the ratio formula. The channel is flagged
            ' instead, and its copied word stays unchanged.
            If RValue.Sensor(j) = 0 Then  '误差太大
                ErrorProvider1.SetIconAlignment(NumericUpDown13, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
                ErrorProvider1.SetError(NumericUpDown13, Info(info_Text.误差太大_不能写入))
            ElseIf RSensorType.Sensor(j) = 1 Then
                ' Same ratio formula as ButtonNum_adjust, stored at the type-1 offset j + 6. The
                ' next branch uses j + 12 for type 2.
                JZDataBuf(j + 6) = NumericUpDown13.Value * 100 * RXishu.Sensor(j) / RValue.Sensor(j)
                If JZDataBuf(j + 6) < 700 Or JZDataBuf(j + 6) > 1300 Then  '误差太大
                    JZDataBuf(j + 6) = &HFFFF
                    ErrorProvider1.SetIconAlignment(NumericUpDown13, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
                    ErrorProvider1.SetError(NumericUpDown13, Info(info_Text.误差太大_不能写入))
                End If
            ElseIf RSensorType.Sensor(j) = 2 Then
                JZDataBuf(j + 12) = NumericUpDown13.Value * 100 * RXishu.Sensor(j) / RValue.Sensor(j)
                If JZDataBuf(j + 12) < 700 Or JZDataBuf(j + 12) > 1300 Then  '误差太大
                    JZDataBuf(j + 12) = &HFFFF
                    ErrorProvider1.SetIconAlignment(NumericUpDown13, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
                    ErrorProvider1.SetError(NumericUpDown13, Info(info_Text.误差太大_不能写入))
                End If
            Else
                ' Same offset formula as ButtonNum_adjust with the ±200 limit, stored at offset j.
                JZDataBuf(j) = Cuint16(Cint16(NumericUpDown13.Value * 10) - Cint16(RValue.Sensor(j)) + Cint16(RXishu.Sensor(j)))
                If Cint16(JZDataBuf(j)) > 200 Or Cint16(JZDataBuf(j)) < -200 Then  '误差太大
                    JZDataBuf(j) = &HFFFF
                    ErrorProvider1.SetIconAlignment(NumericUpDown13, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
                    ErrorProvider1.SetError(NumericUpDown13, Info(info_Text.误差太大_不能写入))
                End If
            End If
            j = 1
            If RValue.Sensor(j) = 0 Then  '误差太大
                ErrorProvider1.SetIconAlignment(NumericUpDown14, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
                ErrorProvider1.SetError(NumericUpDown14, Info(info_Text.误差太大_不能写入))
            ElseIf RSensorType.Sensor(j) = 1 Then
                JZDataBuf(j + 6) = NumericUpDown14.Value * 100 * RXishu.Sensor(j) / RValue.Sensor(j)
                If JZDataBuf(j + 6) < 700 Or JZDataBuf(j + 6) > 1300 Then  '误差太大
                    JZDataBuf(j + 6) = &HFFFF
                    ErrorProvider1.SetIconAlignment(NumericUpDown14, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
                    ErrorProvider1.SetError(NumericUpDown14, Info(info_Text.误差太大_不能写入))
                End If
            ElseIf RSensorType.Sensor(j) = 2 Then
                JZDataBuf(j + 12) = NumericUpDown14.Value * 100 * RXishu.Sensor(j) / RValue.Sensor(j)
                If JZDataBuf(j + 12) < 700 Or JZDataBuf(j + 12) > 1300 Then  '误差太大
                    JZDataBuf(j + 12) = &HFFFF
                    ErrorProvider1.SetIconAlignment(NumericUpDown14, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
                    ErrorProvider1.SetError(NumericUpDown14, Info(info_Text.误差太大_不能写入))
                End If
            Else
                JZDataBuf(j) = Cuint16(Cint16(NumericUpDown14.Value * 10) - Cint16(RValue.Sensor(j)) + Cint16(RXishu.Sensor(j)))
                If Cint16(JZDataBuf(j)) > 200 Or Cint16(JZDataBuf(j)) < -200 Then  '误差太大
                    JZDataBuf(j) = &HFFFF
                    ErrorProvider1.SetIconAlignment(NumericUpDown14, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
                    ErrorProvider1.SetError(NumericUpDown14, Info(info_Text.误差太大_不能写入))
                End If
            End If
            j = 2
            ' For the third channel the type is always 0, so in practice only the offset branch
            ' runs here, and only if the reading is nonzero.
            If RValue.Sensor(j) = 0 Then  '误差太大
                ErrorProvider1.SetIconAlignment(NumericUpDown1, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
                ErrorProvider1.SetError(NumericUpDown1, Info(info_Text.误差太大_不能写入))
            ElseIf RSensorType.Sensor(j) = 1 Then
                JZDataBuf(j + 6) = NumericUpDown1.Value * 100 * RXishu.Sensor(j) / RValue.Sensor(j)
                If JZDataBuf(j + 6) < 700 Or JZDataBuf(j + 6) > 1300 Then  '误差太大
                    JZDataBuf(j + 6) = &HFFFF
                    ErrorProvider1.SetIconAlignment(NumericUpDown1, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
                    ErrorProvider1.SetError(NumericUpDown1, Info(info_Text.误差太大_不能写入))
                End If
            ElseIf RSensorType.Sensor(j) = 2 Then
                JZDataBuf(j + 12) = NumericUpDown1.Value * 100 * RXishu.Sensor(j) / RValue.Sensor(j)
                If JZDataBuf(j + 12) < 700 Or JZDataBuf(j + 12) > 1300 Then  '误差太大
                    JZDataBuf(j + 12) = &HFFFF
                    ErrorProvider1.SetIconAlignment(NumericUpDown1, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
                    ErrorProvider1.SetError(NumericUpDown1, Info(info_Text.误差太大_不能写入))
                End If
            Else
                JZDataBuf(j) = Cuint16(Cint16(NumericUpDown1.Value * 10) - Cint16(RValue.Sensor(j)) + Cint16(RXishu.Sensor(j)))
                If Cint16(JZDataBuf(j)) > 200 Or Cint16(JZDataBuf(j)) < -200 Then  '误差太大
                    JZDataBuf(j) = &HFFFF
                    ErrorProvider1.SetIconAlignment(NumericUpDown1, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
                    ErrorProvider1.SetError(NumericUpDown1, Info(info_Text.误差太大_不能写入))
                End If
            End If


            j = 3
            If RValue.Sensor(j) = 0 Then  '误差太大
                ErrorProvider1.SetIconAlignment(NumericUpDown2, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
                ErrorProvider1.SetError(NumericUpDown2, Info(info_Text.误差太大_不能写入))
            ElseIf RSensorType.Sensor(j) = 1 Then
                JZDataBuf(j + 6) = NumericUpDown2.Value * 100 * RXishu.Sensor(j) / RValue.Sensor(j)
                If JZDataBuf(j + 6) < 700 Or JZDataBuf(j + 6) > 1300 Then  '误差太大
                    JZDataBuf(j + 6) = &HFFFF
                    ErrorProvider1.SetIconAlignment(NumericUpDown2, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
                    ErrorProvider1.SetError(NumericUpDown2, Info(info_Text.误差太大_不能写入))
                End If
            ElseIf RSensorType.Sensor(j) = 2 Then
                JZDataBuf(j + 12) = NumericUpDown2.Value * 100 * RXishu.Sensor(j) / RValue.Sensor(j)
                If JZDataBuf(j + 12) < 700 Or JZDataBuf(j + 12) > 1300 Then  '误差太大
                    JZDataBuf(j + 12) = &HFFFF
                    ErrorProvider1.SetIconAlignment(NumericUpDown2, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
                    ErrorProvider1.SetError(NumericUpDown2, Info(info_Text.误差太大_不能写入))
                End If
            Else
                JZDataBuf(j) = Cuint16(Cint16(NumericUpDown2.Value * 10) - Cint16(RValue.Sensor(j)) + Cint16(RXishu.Sensor(j)))
                If Cint16(JZDataBuf(j)) > 200 Or Cint16(JZDataBuf(j)) < -200 Then  '误差太大
                    JZDataBuf(j) = &HFFFF
                    ErrorProvider1.SetIconAlignment(NumericUpDown2, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
                    ErrorProvider1.SetError(NumericUpDown2, Info(info_Text.误差太大_不能写入))
                End If
            End If
            ' A single request covers the 18 words from offset 0, so channel words rejected above
            ' go out as &HFFFF.
            ComCmd.WriteJZData = 0 + CompanyJZAddr
        Catch ex As Exception
            ComCmd.WriteJZData = 0
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Resets each channel's word for its current type to the neutral value: 1000 for the ratio
    ''' types and 0 for the offset type. The other words keep their copies from JZSJData, and the
    ''' full 18-word block is written.
    ''' </summary>
    Private Sub Btn_Init_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Init_1.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ReDim JZDataBuf(17)
        For i As Byte = 0 To 17
            JZDataBuf(i) = JZSJData(0 + i)
        Next
        For i As Byte = 0 To 3
            If RSensorType.Sensor(i) = 1 Then
                JZDataBuf(i + 6) = 1000
            ElseIf RSensorType.Sensor(i) = 2 Then
                JZDataBuf(i + 12) = 1000
            Else
                JZDataBuf(i) = 0
            End If
        Next
        ErrorProvider1.Clear()
        ComCmd.WriteJZData = 0 + CompanyJZAddr
    End Sub
    ''' <summary>
    ''' Battery voltage Set, based on tenths of a volt. The divisor Abs(v - 1) + 1 equals v for any
    ''' reading v of at least 1 and becomes 2 for a zero reading, so it never divides by zero.
    ''' Example: entry 12.6, coefficient 1000 and reading 125 give 12.6*10*1000/125 = 1008.
    ''' </summary>
    Private Sub Btn_21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_21.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ReDim JZDataBuf(0)
        Try
            JZDataBuf(0) = NumericUpDown21.Value * 10 * RXishu.Battery(0) / (Math.Abs(RValue.Battery(0) - 1) + 1)
            If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then  '误差太大
                MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                Exit Sub
            End If
        Catch ex As Exception
            ' If the calculation throws, the same range test is applied to whatever JZDataBuf(0)
            ' holds, and execution falls through to the write when it passes.
            If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then  '误差太大
                MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                Exit Sub
            End If
        End Try
        ' Offset 18 is the battery coefficient slot read back as JZSJData(18); Btn_23 uses 19 for
        ' the second voltage.
        ComCmd.WriteJZData = 18 + CompanyJZAddr
        ErrorProvider1.SetError(NumericUpDown21, "")
    End Sub

    Private Sub Btn_23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_23.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ReDim JZDataBuf(0)
        Try
            JZDataBuf(0) = NumericUpDown23.Value * 10 * RXishu.Battery(1) / (Math.Abs(RValue.Battery(1) - 1) + 1)
            If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then  '误差太大
                MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                Exit Sub
            End If
        Catch ex As Exception
            If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then  '误差太大
                MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                Exit Sub
            End If
        End Try
        ComCmd.WriteJZData = 19 + CompanyJZAddr
        ErrorProvider1.SetError(NumericUpDown23, "")
    End Sub

    ''' <summary>
    ''' Computes both voltage coefficients and writes them as a 2-word block from offset 18. Each
    ''' value is computed in its own Try, so a failure on one channel marks only that word as
    ''' &amp;HFFFF.
    ''' </summary>
    Private Sub Btn_All_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_All_2.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        Try
            ReDim JZDataBuf(1)
            Try
                JZDataBuf(0) = NumericUpDown21.Value * 10 * RXishu.Battery(0) / (Math.Abs(RValue.Battery(0) - 1) + 1)
            Catch ex As Exception
                JZDataBuf(0) = &HFFFF
            End Try
            Try
                JZDataBuf(1) = NumericUpDown23.Value * 10 * RXishu.Battery(1) / (Math.Abs(RValue.Battery(1) - 1) + 1)
            Catch ex As Exception
                JZDataBuf(1) = &HFFFF
            End Try
            ErrorProvider1.Clear()
            ' Out-of-range words are also replaced with &HFFFF and their spin box is flagged, but
            ' the write is still requested for both.
            If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then  '误差太大
                JZDataBuf(0) = &HFFFF
                ErrorProvider1.SetIconAlignment(NumericUpDown21, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
                ErrorProvider1.SetError(NumericUpDown21, Info(info_Text.误差太大_不能写入))
            End If
            If JZDataBuf(1) < 700 Or JZDataBuf(1) > 1300 Then  '误差太大
                JZDataBuf(1) = &HFFFF
                ErrorProvider1.SetIconAlignment(NumericUpDown23, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
                ErrorProvider1.SetError(NumericUpDown23, Info(info_Text.误差太大_不能写入))
            End If
            ComCmd.WriteJZData = 18 + CompanyJZAddr
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Writes the neutral coefficient 1000 to both voltage channels at offsets 18 and 19.
    ''' </summary>
    Private Sub Btn_Init_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Init_2.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ReDim JZDataBuf(1)
        JZDataBuf(0) = 1000
        JZDataBuf(1) = 1000
        ErrorProvider1.Clear()
        ComCmd.WriteJZData = 18 + CompanyJZAddr
    End Sub

    ''' <summary>
    ''' Writes the selected deadline-action index to offset 21, the word Timer1_Tick reads back to
    ''' pick the action name.
    ''' </summary>
    Private Sub Btn_31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_31.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ReDim JZDataBuf(0)
        JZDataBuf(0) = Cbo_31.SelectedIndex
        ComCmd.WriteJZData = 21 + CompanyJZAddr
    End Sub

    ''' <summary>
    ''' Writes the deadline as three words from offset 22: the year's last two digits, the month,
    ''' then the day. This matches the "20" prefix the tick adds when it shows the value.
    ''' </summary>
    Private Sub Btn_32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_32.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ReDim JZDataBuf(2)
        ' Right converts the year to text and keeps two characters. The assignment then converts
        ' that text back to a number.
        JZDataBuf(0) = Microsoft.VisualBasic.Right(Dtp_31.Value.Year, 2)
        JZDataBuf(1) = Dtp_31.Value.Month
        JZDataBuf(2) = Dtp_31.Value.Day
        ComCmd.WriteJZData = 22 + CompanyJZAddr
    End Sub

    ''' <summary>
    ''' A ModValue of 2 maps to type 1 (default 12), 3 to type 2 (default 5), and anything else to
    ''' type 0 (default 300). Only the value and type are set here; precision is left to the radio
    ''' handlers or the tick's sync.
    ''' </summary>
    Private Sub Config1SensorInitValue()
        If BigConfig_1300.ConfigList(1).ModValue = 2 Then
            NumericUpDown13.Value = 12
            RSensorType.Sensor(0) = 1
        ElseIf BigConfig_1300.ConfigList(1).ModValue = 3 Then
            NumericUpDown13.Value = 5
            RSensorType.Sensor(0) = 2
        Else
            NumericUpDown13.Value = 300
            RSensorType.Sensor(0) = 0
        End If
    End Sub
    Private Sub Config2SensorInitValue()
        If BigConfig_1300.ConfigList(39).ModValue = 2 Then
            NumericUpDown14.Value = 12
            RSensorType.Sensor(1) = 1
        ElseIf BigConfig_1300.ConfigList(39).ModValue = 3 Then
            NumericUpDown14.Value = 5
            RSensorType.Sensor(1) = 2
        Else
            NumericUpDown14.Value = 300
            RSensorType.Sensor(1) = 0
        End If
    End Sub
    ''' <summary>
    ''' The third channel has no configuration entry and is always treated as resistance style.
    ''' </summary>
    Private Sub Config3SensorInitValue()
        NumericUpDown1.Value = 300
        RSensorType.Sensor(2) = 0
    End Sub
    Private Sub Config4SensorInitValue()
        If BigConfig_1300.ConfigList(115).ModValue = 2 Then
            NumericUpDown2.Value = 12
            RSensorType.Sensor(3) = 1
        ElseIf BigConfig_1300.ConfigList(115).ModValue = 3 Then
            NumericUpDown2.Value = 5
            RSensorType.Sensor(3) = 2
        Else
            NumericUpDown2.Value = 300
            RSensorType.Sensor(3) = 0
        End If
    End Sub
    ''' <summary>
    ''' Same mapping as Config1SensorInitValue, without touching the spin box. The tick compares the
    ''' result with RSensorType to detect configuration changes.
    ''' </summary>
    Private Sub Config1SensorCurrentValue()
        If BigConfig_1300.ConfigList(1).ModValue = 2 Then
            RCurrentSensorType.Sensor(0) = 1
        ElseIf BigConfig_1300.ConfigList(1).ModValue = 3 Then
            RCurrentSensorType.Sensor(0) = 2
        Else
            RCurrentSensorType.Sensor(0) = 0
        End If
    End Sub
    Private Sub Config2SensorCurrentValue()
        If BigConfig_1300.ConfigList(39).ModValue = 2 Then
            RCurrentSensorType.Sensor(1) = 1
        ElseIf BigConfig_1300.ConfigList(39).ModValue = 3 Then
            RCurrentSensorType.Sensor(1) = 2
        Else
            RCurrentSensorType.Sensor(1) = 0
        End If
    End Sub
    ''' <summary>
    ''' Always 0, matching Config3SensorInitValue, so channel 2 never changes type.
    ''' </summary>
    Private Sub Config3SensorCurrentValue()
        RCurrentSensorType.Sensor(2) = 0
    End Sub
    Private Sub Config4SensorCurrentValue()
        If BigConfig_1300.ConfigList(115).ModValue = 2 Then
            RCurrentSensorType.Sensor(3) = 1
        ElseIf BigConfig_1300.ConfigList(115).ModValue = 3 Then
            RCurrentSensorType.Sensor(3) = 2
        Else
            RCurrentSensorType.Sensor(3) = 0
        End If
    End Sub
    ''' <summary>
    ''' Sets every caption for the current language; any value other than Chinese or Traditional
    ''' Chinese gets the English captions.
    ''' </summary>
    Private Sub Linguister()
        If Language = _Language.CNLanguage Then
            GroupBox1.Text = "传感器值系数"
            LblC_13.Text = "可编程传感器1"
            LblC_14.Text = "可编程传感器2"
            Btn_13.Text = "设置"
            Btn_14.Text = "设置"
            Btn_Init_1.Text = "默认值"
            Btn_All_1.Text = "设置全部"

            GroupBox2.Text = "电池电压系数"
            LblC_21.Text = "电池电压"
            LblC_23.Text = "充电机电压"
            Btn_21.Text = "设置"
            Btn_23.Text = "设置"
            Btn_Init_2.Text = "默认值"
            Btn_All_2.Text = "设置全部"
            GroupBox3.Text = "授权期限设置"
            LblC_31.Text = "授权到期动作"
            LblC_32.Text = "授权期限"
            Btn_31.Text = "设置"
            Btn_32.Text = "设置"
            GroupBox4.Text = "液晶加热状态"
            GroupBox5.Text = "K计数值"
            Label3.Text = "K1计数值"
            Label4.Text = "K2计数值"
            Label6.Text = "K3计数值"
            Label8.Text = "K4计数值"
            Label10.Text = "水温"
            Label11.Text = "油压"
            Button1.Text = "设置"
            Button2.Text = "设置"
            GroupBox8.Text = "可编程传感器1"
            GroupBox6.Text = "可编程传感器2"
            GroupBox7.Text = "油压"
            Button5.Text = "设置"
            Button4.Text = "设置"
            Button3.Text = "设置"
            RadioButton1.Text = "电阻型"
            RadioButton6.Text = "电阻型"
            RadioButton9.Text = "电阻型"
            Label15.Text = "液晶温度"
            Label17.Text = "单片机温度"
        ElseIf Language = _Language.TWLanguage Then
            GroupBox1.Text = "傳感器值係數"
            LblC_13.Text = "可編程傳感器1"
            LblC_14.Text = "可編程傳感器2"
            Btn_13.Text = "設置"
            Btn_14.Text = "設置"
            Btn_Init_1.Text = "默認值"
            Btn_All_1.Text = "設置全部"

            GroupBox2.Text = "電池電壓係數"
            LblC_21.Text = "電池電壓"
            LblC_23.Text = "充電機電壓"
            Btn_21.Text = "設置"
            Btn_23.Text = "設置"
            Btn_Init_2.Text = "默認值"
            Btn_All_2.Text = "設置全部"
            GroupBox3.Text = "授權期限設置"
            LblC_31.Text = "授權到期動作"
            LblC_32.Text = "授權期限"
            Btn_31.Text = "設置"
            Btn_32.Text = "設置"
            GroupBox4.Text = "液晶加热状态"
            GroupBox5.Text = "K計數值"
            Label3.Text = "K1計數值"
            Label4.Text = "K2計數值"
            Label6.Text = "K3計數值"
            Label8.Text = "K4計數值"
            Label10.Text = "水温"
            Label11.Text = "油压"
            Button1.Text = "设置"
            Button2.Text = "设置"
            GroupBox8.Text = "可编程传感器1"
            GroupBox6.Text = "可编程传感器2"
            GroupBox7.Text = "油压"
            Button5.Text = "设置"
            Button4.Text = "设置"
            Button3.Text = "设置"
            RadioButton1.Text = "电阻型"
            RadioButton6.Text = "电阻型"
            RadioButton9.Text = "电阻型"
            Label15.Text = "液晶温度"
            Label17.Text = "单片机温度"
        Else
            GroupBox1.Text = "Sensor Value"
            LblC_13.Text = "AUX Sensor 1"
            LblC_14.Text = "AUX Sensor 2 "
            Btn_13.Text = "Set"
            Btn_14.Text = "Set"
            Btn_Init_1.Text = "Default"
            Btn_All_1.Text = "Set All"

            GroupBox2.Text = "Voltage"
            LblC_21.Text = "Bat Volt"
            LblC_23.Text = "D+ Volt"
            Btn_21.Text = "Set"
            Btn_23.Text = "Set"
            Btn_Init_2.Text = "Default"
            Btn_All_2.Text = "Set All"
            GroupBox3.Text = "End Of The Mandate"
            LblC_31.Text = "Action"
            LblC_32.Text = "Mandate Date"
            Btn_31.Text = "Set"
            Btn_32.Text = "Set"
            GroupBox4.Text = "LCD Heating State"
            GroupBox5.Text = "K Value"
            Label3.Text = "K1 Value"
            Label4.Text = "K2 Value"
            Label6.Text = "K3 Value"
            Label8.Text = "K4 Value"
            Label10.Text = "Temp."
            Label11.Text = "Press."
            Button1.Text = "Set"
            Button2.Text = "Set"
            GroupBox8.Text = "Sensor 1"
            GroupBox6.Text = "Sensor 2"
            GroupBox7.Text = "Press."
            Button5.Text = "Set"
            Button4.Text = "Set"
            Button3.Text = "Set"
            RadioButton1.Text = "Resistance"
            RadioButton6.Text = "Resistance"
            RadioButton9.Text = "Resistance"
            Label15.Text = "LCD Temp"
            Label17.Text = "Singlechip Temp"
        End If
    End Sub

    ''' <summary>
    ''' Single Set for the third channel, which is always offset style. It uses the ±200 limit and
    ''' writes to offset 2.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ReDim JZDataBuf(0)
        Try
            ' Same offset formula as ButtonNum_adjust, using reading and coefficient index 2.
            JZDataBuf(0) = Cuint16(Cint16(NumericUpDown1.Value * 10) - Cint16(RValue.Sensor(2)) + Cint16(RXishu.Sensor(2)))
            If Cint16(JZDataBuf(0)) > 200 Or Cint16(JZDataBuf(0)) < -200 Then  '误差太大
                MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                Exit Sub
            End If
            ComCmd.WriteJZData = 2 + CompanyJZAddr
            ErrorProvider1.Clear()
        Catch ex As Exception
            ComCmd.WriteJZData = 0
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Single Set for the fourth channel. It repeats ButtonNum_adjust's logic with the write
    ''' offsets 9, 15 or 3 for types 1, 2 and 0.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ReDim JZDataBuf(0)
        Try
            ' For type 1 or 2 a zero reading makes the divisor zero; the resulting exception is
            ' caught below, which clears the request and reports the value.
            If RSensorType.Sensor(3) = 1 Then
                JZDataBuf(0) = NumericUpDown2.Value * 100 * RXishu.Sensor(3) / RValue.Sensor(3)
                If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then  '误差太大
                    MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If
                ComCmd.WriteJZData = 9 + CompanyJZAddr
            ElseIf RSensorType.Sensor(3) = 2 Then
                JZDataBuf(0) = NumericUpDown2.Value * 100 * RXishu.Sensor(3) / RValue.Sensor(3)
                If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then  '误差太大
                    MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If
                ComCmd.WriteJZData = 15 + CompanyJZAddr
            Else
                JZDataBuf(0) = Cuint16(Cint16(NumericUpDown2.Value * 10) - Cint16(RValue.Sensor(3)) + Cint16(RXishu.Sensor(3)))
                If Cint16(JZDataBuf(0)) > 200 Or Cint16(JZDataBuf(0)) < -200 Then  '误差太大
                    MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                End If
                ComCmd.WriteJZData = 3 + CompanyJZAddr
            End If
        Catch ex As Exception
            ComCmd.WriteJZData = 0
            MsgBox(Info(info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(info_Text.提示))
        End Try
    End Sub


    ''' <summary>
    ''' Writes the type choice for sensor 1 into configuration entry 1, the same ConfigList(1) the
    ''' sync routines read. RadioButton2 writes 2 and any other choice writes 1, so a value of 3 is
    ''' never written from here.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ReDim JZDataBuf(0)
        If RadioButton2.Checked = True Then
            JZDataBuf(0) = 2
        Else
            JZDataBuf(0) = 1
        End If
        ' Button4 and Button3 follow the same pattern for configuration entries 39 and 115.
        ComCmd.WriteJZData = 1 + Addr_Config_1300
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ReDim JZDataBuf(0)
        If RadioButton5.Checked = True Then
            JZDataBuf(0) = 2
        Else
            JZDataBuf(0) = 1
        End If
        ComCmd.WriteJZData = 39 + Addr_Config_1300
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ReDim JZDataBuf(0)
        If RadioButton8.Checked = True Then
            JZDataBuf(0) = 2
        Else
            JZDataBuf(0) = 1
        End If
        ComCmd.WriteJZData = 115 + Addr_Config_1300
    End Sub
    ''' <summary>
    ''' Holds raw readings, 4 sensors and 2 voltages, sized by ReDim in Timer1_Tick.
    ''' </summary>
    Structure ReadValue
        Dim Sensor() As UInt16
        Dim Battery() As UInt16
    End Structure
    ''' <summary>
    ''' Holds coefficients, 4 sensors and 2 voltages, sized by ReDim in Timer1_Tick and filled from
    ''' JZSJData.
    ''' </summary>
    Structure ReadXishu
        Dim Sensor() As UInt16
        Dim Battery() As UInt16
    End Structure
    ''' <summary>
    ''' Per-channel type used by the form, sized to 4 in Load.
    ''' </summary>
    Structure ReadSensorType
        Dim Sensor() As UInt16
    End Structure
    ''' <summary>
    ''' Per-channel type derived from the configuration on each tick, sized to 4 in Load.
    ''' </summary>
    Structure ReadCurrentSensorType
        Dim Sensor() As UInt16
    End Structure
End Class
