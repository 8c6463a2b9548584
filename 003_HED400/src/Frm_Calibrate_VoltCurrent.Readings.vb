' Polls calibration and live readings on a timer, shows them on the form, and turns a target value
' typed by the user into a calibration coefficient to send. Load sizes the sensor-type arrays,
' clears the display, sets ComCmd.ReadJZData and ReadMonitorData to 1, starts Timer1, and restores
' each flexible sensor's radio choice. Each tick copies coefficients from JZSJData and readings
' from RealTimeData into RXishu and RValue, then formats the labels through ReadSensorValue.
' ButtonNum_adjust puts a new coefficient in JZDataBuf and sets ComCmd.WriteJZData. Closing stops
' the timer and saves the radio choices in Shared fields, so the next instance of the form reopens
' them.
Imports SmartGen.Common

Partial Public Class Frm_Calibrate_VoltCurrent
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These Shared fields hold the chosen option (0, 1 or 2) of each radio group. Being Shared,
    ''' they outlive the form, and Load reads them back the next time it opens. The default 0
    ''' selects the first button of each group.
    ''' </summary>
    Private Shared FlexSensor3Type As Int16 = 0
    Private Shared FlexSensor4Type As Int16 = 0
    Private Shared FlexSensor5Type As Int16 = 0
    Private Shared FlexSensor6Type As Int16 = 0
    ''' <summary>
    ''' Sets back to 0 both read flags that Load set to 1.
    ''' </summary>
    Private Sub Frm_Calibrate_SmartGen4100_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ComCmd.ReadJZData = 0
        ComCmd.ReadMonitorData = 0
    End Sub
    ''' <summary>
    ''' Disables the timer before saving, so no tick runs against the closing form's controls.
    ''' </summary>
    Private Sub Frm_Calibrate_MultiSet_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Timer1.Enabled = 0
        ComCmd.ReadJZData = 0
        Call SaveXSValue()
    End Sub

    ''' <summary>
    ''' Maps each group's checked button to 0, 1 or 2. For example, RadioButton13 checked gives
    ''' FlexSensor3Type = 2. If no button in a group is checked, that field keeps its earlier value.
    ''' </summary>
    Private Sub SaveXSValue()
        If RadioButton12.Checked = True Then
            FlexSensor3Type = 0
        ElseIf RadioButton14.Checked = True Then
            FlexSensor3Type = 1
        ElseIf RadioButton13.Checked = True Then
            FlexSensor3Type = 2
        End If

        If RadioButton1.Checked = True Then
            FlexSensor4Type = 0
        ElseIf RadioButton3.Checked = True Then
            FlexSensor4Type = 1
        ElseIf RadioButton2.Checked = True Then
            FlexSensor4Type = 2
        End If

        If RadioButton4.Checked = True Then
            FlexSensor5Type = 0
        ElseIf RadioButton6.Checked = True Then
            FlexSensor5Type = 1
        ElseIf RadioButton5.Checked = True Then
            FlexSensor5Type = 2
        End If

        If RadioButton7.Checked = True Then
            FlexSensor6Type = 0
        ElseIf RadioButton9.Checked = True Then
            FlexSensor6Type = 1
        ElseIf RadioButton8.Checked = True Then
            FlexSensor6Type = 2
        End If

    End Sub

    Private Sub Frm_Calibrate_SmartGen4100_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' ReDim to 5 gives six elements (0 to 5), one per sensor, reset to their defaults. The
        ' tick compares these two arrays element by element, so they must exist before Timer1 is
        ' enabled.
        ReDim RSensorType.Sensor(5)
        ReDim RCurrentSensorType.Sensor(5)

        Call AddComboItem(Cbo_31, ParaSet_HED300.DeadlineAction_C, ParaSet_HED300.DeadlineAction_TW, ParaSet_HED300.DeadlineAction_E)
        Cbo_31.SelectedIndex = 0


        Call Linguister()
        ' InitValue zeroes the labels and disables every calibration button until the first tick
        ' that sees no communication error.
        Call InitValue()

        ' The read flags and ReadModdataCount are set before the timer starts, so the first tick
        ' finds them in place.
        ComCmd.ReadJZData = 1
        ComCmd.ReadMonitorData = 1
        ReadModdataCount = 6
        Timer1.Enabled = 1

        Call Config1SensorInitValue()
        Call Config2SensorInitValue()
        Call Config3SensorInitValue()
        Call Config4SensorInitValue()
        Call Config5SensorInitValue()
        Call Config6SensorInitValue()

        ' Setting Checked in code does not raise Click, so the matching Click handler is called
        ' directly with Nothing arguments to run its side effects. Any value outside 0 to 2
        ' selects nothing.
        If (FlexSensor3Type = 0) Then
            RadioButton12.Checked = True
            RadioButton12_Click(Nothing, Nothing)
        ElseIf (FlexSensor3Type = 1) Then
            RadioButton14.Checked = True
            RadioButton14_Click(Nothing, Nothing)
        ElseIf (FlexSensor3Type = 2) Then
            RadioButton13.Checked = True
            RadioButton13_Click(Nothing, Nothing)
        End If

        If (FlexSensor4Type = 0) Then
            RadioButton1.Checked = True
            RadioButton1_Click(Nothing, Nothing)
        ElseIf (FlexSensor4Type = 1) Then
            RadioButton3.Checked = True
            RadioButton3_Click(Nothing, Nothing)
        ElseIf (FlexSensor4Type = 2) Then
            RadioButton2.Checked = True
            RadioButton2_Click(Nothing, Nothing)
        End If

        If (FlexSensor5Type = 0) Then
            RadioButton4.Checked = True
            RadioButton4_Click(Nothing, Nothing)
        ElseIf (FlexSensor5Type = 1) Then
            RadioButton6.Checked = True
            RadioButton6_Click(Nothing, Nothing)
        ElseIf (FlexSensor5Type = 2) Then
            RadioButton5.Checked = True
            RadioButton5_Click(Nothing, Nothing)
        End If

        If (FlexSensor6Type = 0) Then
            RadioButton7.Checked = True
            RadioButton7_Click(Nothing, Nothing)
        ElseIf (FlexSensor6Type = 1) Then
            RadioButton9.Checked = True
            RadioButton9_Click(Nothing, Nothing)
        ElseIf (FlexSensor6Type = 2) Then
            RadioButton8.Checked = True
            RadioButton8_Click(Nothing, Nothing)
        End If

    End Sub

    Private Sub InitValue()
        Dim obj As Label
        ' Each control in Panel2 is cast to Label. Any other kind of control there would throw
        ' InvalidCastException. Assigning 0 to Text relies on the implicit conversion to "0".
        For Each obj In Panel2.Controls
            obj.Text = 0
        Next


        LblV_21.Text = 0
        LblV_23.Text = 0


        ' Assigning 0 to Enabled converts to False. The tick sets these same buttons back to 1
        ' (True).
        Btn_13.Enabled = 0
        Btn_14.Enabled = 0
        Btn_15.Enabled = 0
        Btn_16.Enabled = 0
        Btn_17.Enabled = 0
        Btn_18.Enabled = 0
        Btn_Init_1.Enabled = 0
        Btn_All_1.Enabled = 0

        Btn_21.Enabled = 0
        Btn_23.Enabled = 0
        Btn_Init_2.Enabled = 0
        Btn_All_2.Enabled = 0

        Btn_31.Enabled = 0
        Btn_32.Enabled = 0

    End Sub

    ''' <summary>
    ''' The timer is disabled on entry and re-enabled in Finally, so the interval counts from the
    ''' end of this tick. Finally also runs after Exit Sub and after any caught exception.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        ' While WConfig is True the monitor read flag is held at 0. Otherwise it is set back to 1
        ' and ReadModdataCount is restored to 6.
        If ComCmd.WConfig = True Then
            ComCmd.ReadMonitorData = 0
        Else
            ComCmd.ReadMonitorData = 1
            ReadModdataCount = 6
        End If
        Try
            ' On either error flag, the display is cleared and the buttons disabled, and the rest
            ' of the tick is skipped.
            If (ComData_Err = True Or Com_Err = True) Then

                Call InitValue()
                Exit Sub
            End If

            Btn_13.Enabled = 1
            Btn_14.Enabled = 1
            Btn_15.Enabled = 1
            Btn_16.Enabled = 1
            Btn_17.Enabled = 1
            Btn_18.Enabled = 1
            Btn_Init_1.Enabled = 1
            Btn_All_1.Enabled = 1

            Btn_21.Enabled = 1
            Btn_23.Enabled = 1
            Btn_Init_2.Enabled = 1
            Btn_All_2.Enabled = 1

            Btn_31.Enabled = 1
            Btn_32.Enabled = 1

            ' The arrays are re-created on every tick, so no value carries over from the previous
            ' tick. RXishu.Battery has two elements (0 and 1), while RValue.Battery has six.
            ReDim RValue.Sensor(5)
            ReDim RValue.Battery(5)
            ReDim RXishu.Sensor(5)
            ReDim RXishu.Battery(1)

            Call Config1SensorCurrentValue()
            Call Config2SensorCurrentValue()
            Call Config3SensorCurrentValue()
            Call Config4SensorCurrentValue()
            Call Config5SensorCurrentValue()
            Call Config6SensorCurrentValue()

            ' ConfigList(131).ModValue 2 turns RadioButton14 red and 3 turns RadioButton13 red.
            ' Any other value turns RadioButton12 red. Groups 4, 5 and 6 follow the same pattern
            ' with entries 196, 261 and 326.
            If BigConfig_1300.ConfigList(131).ModValue = 2 Then
                RadioButton12.ForeColor = Color.Black
                RadioButton14.ForeColor = Color.Red
                RadioButton13.ForeColor = Color.Black
            ElseIf BigConfig_1300.ConfigList(131).ModValue = 3 Then
                RadioButton12.ForeColor = Color.Black
                RadioButton14.ForeColor = Color.Black
                RadioButton13.ForeColor = Color.Red
            Else
                RadioButton12.ForeColor = Color.Red
                RadioButton14.ForeColor = Color.Black
                RadioButton13.ForeColor = Color.Black
            End If
            If BigConfig_1300.ConfigList(196).ModValue = 2 Then
                RadioButton1.ForeColor = Color.Black
                RadioButton3.ForeColor = Color.Red
                RadioButton2.ForeColor = Color.Black
            ElseIf BigConfig_1300.ConfigList(196).ModValue = 3 Then
                RadioButton1.ForeColor = Color.Black
                RadioButton3.ForeColor = Color.Black
                RadioButton2.ForeColor = Color.Red
            Else
                RadioButton1.ForeColor = Color.Red
                RadioButton3.ForeColor = Color.Black
                RadioButton2.ForeColor = Color.Black
            End If
            If BigConfig_1300.ConfigList(261).ModValue = 2 Then
                RadioButton4.ForeColor = Color.Black
                RadioButton6.ForeColor = Color.Red
                RadioButton5.ForeColor = Color.Black
            ElseIf BigConfig_1300.ConfigList(261).ModValue = 3 Then
                RadioButton4.ForeColor = Color.Black
                RadioButton6.ForeColor = Color.Black
                RadioButton5.ForeColor = Color.Red
            Else
                RadioButton4.ForeColor = Color.Red
                RadioButton6.ForeColor = Color.Black
                RadioButton5.ForeColor = Color.Black
            End If
            If BigConfig_1300.ConfigList(326).ModValue = 2 Then
                RadioButton7.ForeColor = Color.Black
                RadioButton9.ForeColor = Color.Red
                RadioButton8.ForeColor = Color.Black
            ElseIf BigConfig_1300.ConfigList(326).ModValue = 3 Then
                RadioButton7.ForeColor = Color.Black
                RadioButton9.ForeColor = Color.Black
                RadioButton8.ForeColor = Color.Red
            Else
                RadioButton7.ForeColor = Color.Red
                RadioButton9.ForeColor = Color.Black
                RadioButton8.ForeColor = Color.Black
            End If
            ' The spin box default is reset only when a sensor's type changes, so values the user
            ' edits are not overwritten each tick. Sensors 0 and 1 always reset to 300. Sensors 2
            ' to 5 reset to 12 for type 1, to 5 for type 2, and to 300 otherwise.
            If RSensorType.Sensor(0) <> RCurrentSensorType.Sensor(0) Then
                RSensorType.Sensor(0) = RCurrentSensorType.Sensor(0)
                NumericUpDown13.Value = 300
            End If
            If RSensorType.Sensor(1) <> RCurrentSensorType.Sensor(1) Then
                RSensorType.Sensor(1) = RCurrentSensorType.Sensor(1)
                NumericUpDown14.Value = 300
            End If
            If RSensorType.Sensor(2) <> RCurrentSensorType.Sensor(2) Then
                RSensorType.Sensor(2) = RCurrentSensorType.Sensor(2)
                If RSensorType.Sensor(2) = 1 Then
                    NumericUpDown15.Value = 12
                ElseIf RSensorType.Sensor(2) = 2 Then
                    NumericUpDown15.Value = 5
                Else
                    NumericUpDown15.Value = 300
                End If

            End If
            If RSensorType.Sensor(3) <> RCurrentSensorType.Sensor(3) Then
                RSensorType.Sensor(3) = RCurrentSensorType.Sensor(3)
                If RSensorType.Sensor(3) = 1 Then
                    NumericUpDown16.Value = 12
                ElseIf RSensorType.Sensor(3) = 2 Then
                    NumericUpDown16.Value = 5
                Else
                    NumericUpDown16.Value = 300
                End If
            End If

            If RSensorType.Sensor(4) <> RCurrentSensorType.Sensor(4) Then
                RSensorType.Sensor(4) = RCurrentSensorType.Sensor(4)
                If RSensorType.Sensor(4) = 1 Then
                    NumericUpDown17.Value = 12
                ElseIf RSensorType.Sensor(4) = 2 Then
                    NumericUpDown17.Value = 5
                Else
                    NumericUpDown17.Value = 300
                End If
            End If
            If RSensorType.Sensor(5) <> RCurrentSensorType.Sensor(5) Then
                RSensorType.Sensor(5) = RCurrentSensorType.Sensor(5)
                If RSensorType.Sensor(5) = 1 Then
                    NumericUpDown18.Value = 12
                ElseIf RSensorType.Sensor(5) = 2 Then
                    NumericUpDown18.Value = 5
                Else
                    NumericUpDown18.Value = 300
                End If
            End If
            ' Sensors 0 and 1 always use slots 0 and 1. For sensor n from 2 to 5, type 1 reads
            ' slot 10+n, type 2 reads slot 20+n, and any other type reads slot n. For example,
            ' sensor 3 of type 2 takes JZSJData(23).
            RXishu.Sensor(0) = JZSJData(0)
            RXishu.Sensor(1) = JZSJData(1)
            If RSensorType.Sensor(2) = 1 Then
                RXishu.Sensor(2) = JZSJData(12)
            ElseIf RSensorType.Sensor(2) = 2 Then
                RXishu.Sensor(2) = JZSJData(22)
            Else
                RXishu.Sensor(2) = JZSJData(2)
            End If
            If RSensorType.Sensor(3) = 1 Then
                RXishu.Sensor(3) = JZSJData(13)
            ElseIf RSensorType.Sensor(3) = 2 Then
                RXishu.Sensor(3) = JZSJData(23)
            Else
                RXishu.Sensor(3) = JZSJData(3)
            End If
            If RSensorType.Sensor(4) = 1 Then
                RXishu.Sensor(4) = JZSJData(14)
            ElseIf RSensorType.Sensor(4) = 2 Then
                RXishu.Sensor(4) = JZSJData(24)
            Else
                RXishu.Sensor(4) = JZSJData(4)
            End If
            If RSensorType.Sensor(5) = 1 Then
                RXishu.Sensor(5) = JZSJData(15)
            ElseIf RSensorType.Sensor(5) = 2 Then
                RXishu.Sensor(5) = JZSJData(25)
            Else
                RXishu.Sensor(5) = JZSJData(5)
            End If
            ' The two battery coefficients come from slots 30 and 31.
            RXishu.Battery(0) = JZSJData(30)
            RXishu.Battery(1) = JZSJData(31)

            ' Sensor readings sit at odd indexes 17 to 27, two apart, and the battery readings at
            ' 3 and 4.
            RValue.Sensor(0) = RealTimeData(17)
            RValue.Sensor(1) = RealTimeData(19)
            RValue.Sensor(2) = RealTimeData(21)
            RValue.Sensor(3) = RealTimeData(23)
            RValue.Sensor(4) = RealTimeData(25)
            RValue.Sensor(5) = RealTimeData(27)
            RValue.Battery(0) = RealTimeData(3)
            RValue.Battery(1) = RealTimeData(4)


            ' Sensors 0 and 1 pass their sensor type as SType. Sensors 2 to 5 pass their own
            ' index, so ReadSensorValue chooses the decimals from that sensor's ConfigList entry.
            Call ReadSensorValue(RValue.Sensor(0), LblV_13, RSensorType.Sensor(0))
            Call ReadSensorValue(RValue.Sensor(1), LblV_14, RSensorType.Sensor(1))
            Call ReadSensorValue(RValue.Sensor(2), LblV_15, 2)
            Call ReadSensorValue(RValue.Sensor(3), LblV_16, 3)
            Call ReadSensorValue(RValue.Sensor(4), LblV_17, 4)
            Call ReadSensorValue(RValue.Sensor(5), LblV_18, 5)

            ' The raw value is divided by 10, so 245 shows as 24.5.
            LblV_21.Text = RValue.Battery(0) / 10
            ' 32767 shows "+ + +" and 32766 shows "x x x". Any other value is shown divided by 10.
            If RValue.Battery(1) = 32767 Then
                LblV_23.Text = "+ + +"
            ElseIf RValue.Battery(1) = 32766 Then
                LblV_23.Text = "x x x"
            Else
                LblV_23.Text = RValue.Battery(1) / 10
            End If
            ' JZSJData(33) is used as an index into the text array for the current language. If
            ' Language is none of the three, the label is left unchanged.
            If Language = _Language.English Then
                LblV_31.Text = DeadlineAction_E(JZSJData(33))
            ElseIf Language = _Language.TraditionalChinese Then
                LblV_31.Text = DeadlineAction_TW(JZSJData(33))
            ElseIf Language = _Language.SimpleChinese Then
                LblV_31.Text = DeadlineAction_C(JZSJData(33))
            End If
            ' Builds the text as "20" followed by three fields, each formatted to two digits with
            ' leading zeros and joined by hyphens.
            LblV_32.Text = "20" & Format(JZSJData(34), "00") & "-" & Format(JZSJData(35), "00") & "-" & Format(JZSJData(36), "00")
        Catch ex As Exception
        Finally
            ' Re-enables the timer on every path, including errors swallowed by the empty Catch.
            Timer1.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' 32767 shows "+ + +" and 65535 shows "x x x". Otherwise SType 0 gives one decimal (1234 shows
    ''' "123.4") and SType 1 gives two decimals ("12.34"). For SType 2 to 5, a ModValue of 2 or 3 in
    ''' that sensor's ConfigList entry gives two decimals, and any other value gives one. An SType
    ''' above 5 leaves the label untouched.
    ''' </summary>
    Private Sub ReadSensorValue(ByVal SValue As UInt16, ByVal Lbl As Label, ByVal SType As UInt16)
        If SValue = 32767 Then
            Lbl.Text = "+ + +"
        ElseIf SValue = 65535 Then
            Lbl.Text = "x x x"
        Else
            Select Case SType
                Case 0
                    Lbl.Text = Format((SValue / 10), "#0.0")
                Case 1
                    Lbl.Text = Format((SValue / 100), "#0.00")
                Case 2
                    If BigConfig_1300.ConfigList(131).ModValue = 2 Then
                        Lbl.Text = Format((SValue / 100), "#0.00")
                    ElseIf BigConfig_1300.ConfigList(131).ModValue = 3 Then
                        Lbl.Text = Format((SValue / 100), "#0.00")
                    Else
                        Lbl.Text = Format((SValue / 10), "#0.0")
                    End If
                Case 3
                    If BigConfig_1300.ConfigList(196).ModValue = 2 Then
                        Lbl.Text = Format((SValue / 100), "#0.00")
                    ElseIf BigConfig_1300.ConfigList(196).ModValue = 3 Then
                        Lbl.Text = Format((SValue / 100), "#0.00")
                    Else
                        Lbl.Text = Format((SValue / 10), "#0.0")
                    End If
                Case 4
                    If BigConfig_1300.ConfigList(261).ModValue = 2 Then
                        Lbl.Text = Format((SValue / 100), "#0.00")
                    ElseIf BigConfig_1300.ConfigList(261).ModValue = 3 Then
                        Lbl.Text = Format((SValue / 100), "#0.00")
                    Else
                        Lbl.Text = Format((SValue / 10), "#0.0")
                    End If
                Case 5
                    If BigConfig_1300.ConfigList(326).ModValue = 2 Then
                        Lbl.Text = Format((SValue / 100), "#0.00")
                    ElseIf BigConfig_1300.ConfigList(326).ModValue = 3 Then
                        Lbl.Text = Format((SValue / 100), "#0.00")
                    Else
                        Lbl.Text = Format((SValue / 10), "#0.0")
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' NumericUpDownValue is the target reading, num is the sensor index, and JZDataBufnum is the
    ''' buffer slot (default 0). For sensor types 1 and 2 the new coefficient is target × 100 × old
    ''' coefficient ÷ reading. For example, target 12, coefficient 1000 and reading 1250 give 960.
    ''' That lies within 700 to 1300, so for type 1 WriteJZData becomes 10 + CompanyJZAddr + num.
    ''' </summary>
    Private Sub ButtonNum_adjust(ByVal NumericUpDownValue As Double, ByVal num As Byte, Optional ByVal JZDataBufnum As Byte = 0)
        If RSensorType.Sensor(num) = 1 Then
            JZDataBuf(JZDataBufnum) = (NumericUpDownValue * 100 * RXishu.Sensor(num)) / RValue.Sensor(num)
            ' If the value is out of range, a message box is shown and the method returns without
            ' setting WriteJZData. JZDataBuf has already been overwritten at this point.
            If (JZDataBuf(JZDataBufnum) < 700) Or (JZDataBuf(JZDataBufnum) > 1300) Then
                MsgBox(Common_HED300.Info(info_Text.误差太大_不能写入, 0), MsgBoxStyle.Information, Common_HED300.Info(info_Text.提示, 0))
                Exit Sub
            End If
            ComCmd.WriteJZData = 10 + CompanyJZAddr + num
        ElseIf RSensorType.Sensor(num) = 2 Then
            JZDataBuf(JZDataBufnum) = (NumericUpDownValue * 100 * RXishu.Sensor(num)) / RValue.Sensor(num)
            If (JZDataBuf(JZDataBufnum) < 700) Or (JZDataBuf(JZDataBufnum) > 1300) Then
                MsgBox(Common_HED300.Info(info_Text.误差太大_不能写入, 0), MsgBoxStyle.Information, Common_HED300.Info(info_Text.提示, 0))
                Exit Sub
            End If
            ' The bases 0, 10 and 20 follow the same per-type offsets as the JZSJData slots that
            ' the tick reads.
            ComCmd.WriteJZData = 20 + CompanyJZAddr + num
        Else
            ' For any other type, the coefficient is an offset: target × 10 − reading + old
            ' coefficient. For example, target 230.0, reading 2290 and old 5 give 2300 − 2290 + 5
            ' = 15. The result is stored through Cuint16 and read back through Cint16 to check
            ' that it lies within −200 to 200.
            JZDataBuf(JZDataBufnum) = Cuint16(Cint16(NumericUpDownValue * 10) - Cint16(RValue.Sensor(num)) + Cint16(RXishu.Sensor(num)))
            If (Cint16(JZDataBuf(JZDataBufnum)) > 200) Or (Cint16(JZDataBuf(JZDataBufnum)) < -200) Then
                MsgBox(Common_HED300.Info(info_Text.误差太大_不能写入, 0), MsgBoxStyle.Information, Common_HED300.Info(info_Text.提示, 0))
                Exit Sub
            End If
            ComCmd.WriteJZData = 0 + CompanyJZAddr + num
        End If

    End Sub

End Class
