Imports SmartGen.Common

Partial Public Class Frm_Calibrate_VoltCurrent

    ''' <summary>
    ''' Raw readings from RealTimeData, refreshed each successful tick: six sensors and two battery
    ''' values.
    ''' </summary>
    Structure ReadValue
        ''' <summary>
        ''' Index 0 to 5 are sensors 1 to 6, the same index SensorBoxes uses.
        ''' </summary>
        Dim Sensor() As UInt16
        ''' <summary>
        ''' Index 0 is the battery and index 1 is the charger, as BatteryFactor and Btn_21_Click use
        ''' them.
        ''' </summary>
        Dim Battery() As UInt16
    End Structure
    ''' <summary>
    ''' Current calibration factors read from JZSJData, in the same index layout as ReadValue.
    ''' </summary>
    Structure ReadXishu
        ''' <summary>
        ''' These are the current factors in the offset and ratio formulas of Btn_All_1_Click and
        ''' BatteryFactor.
        ''' </summary>
        Dim Sensor() As UInt16
        Dim Battery() As UInt16
    End Structure
    ''' <summary>
    ''' The type the form computes with: 0 means offset, 1 and 2 mean ratio.
    ''' </summary>
    Structure ReadSensorType
        ''' <summary>
        ''' Set from BigConfig_1300 at init and by the type buttons. It picks the slot group (0, 10
        ''' or 20) and the formula in Btn_All_1_Click and Btn_Init_1_Click.
        ''' </summary>
        Dim Sensor() As UInt16
    End Structure
    ''' <summary>
    ''' The type derived from BigConfig_1300 each tick, compared against ReadSensorType to detect a
    ''' config change.
    ''' </summary>
    Structure ReadCurrentSensorType
        Dim Sensor() As UInt16
    End Structure

    ''' <summary>The reference value boxes of sensors 1 to 6.</summary>
    Private Function SensorBoxes() As NumericUpDown()
        ' A new array is built on each call. The index is the sensor number minus one, the same
        ' index as RSensorType and RValue.
        Return New NumericUpDown() {NumericUpDown13, NumericUpDown14, NumericUpDown15, NumericUpDown16, NumericUpDown17, NumericUpDown18}
    End Function

    ''' <summary>
    ''' Sensors 1 and 2 are resistive. Sensors 3 to 6 take the type of their curve setting in
    ''' BigConfig_1300 (131, 196, 261, 326): 2 is current (type 1), 3 is voltage (type 2).
    ''' </summary>
    Private Function ConfigSensorType(ByVal num As Integer) As UInt16
        ' Indexes 0 and 1 are sensors 1 and 2, which always get type 0.
        If num < 2 Then Return 0
        ' The offset steps by 65 per sensor from 131. A curve value of 1, or any value other than
        ' 2 and 3, gives type 0.
        Select Case BigConfig_1300.ConfigList(131 + 65 * (num - 2)).ModValue
            Case 2
                Return 1
            Case 3
                Return 2
            Case Else
                Return 0
        End Select
    End Function

    Private Sub ConfigSensorInitValue(ByVal num As Integer)
        ' The type is stored before the box is set, because the default value chosen depends on
        ' it.
        RSensorType.Sensor(num) = ConfigSensorType(num)
        ' Choose is 1-based, so type 0 gives 300, type 1 gives 12 and type 2 gives 5, the same
        ' defaults SetSensorType uses.
        SensorBoxes()(num).Value = Choose(RSensorType.Sensor(num) + 1, 300, 12, 5)
    End Sub
    ''' <summary>
    ''' There is one wrapper per sensor, each passing its sensor number minus one.
    ''' </summary>
    Private Sub Config1SensorInitValue()
        ConfigSensorInitValue(0)
    End Sub
    Private Sub Config2SensorInitValue()
        ConfigSensorInitValue(1)
    End Sub
    Private Sub Config3SensorInitValue()
        ConfigSensorInitValue(2)
    End Sub
    Private Sub Config4SensorInitValue()
        ConfigSensorInitValue(3)
    End Sub
    Private Sub Config5SensorInitValue()
        ConfigSensorInitValue(4)
    End Sub
    Private Sub Config6SensorInitValue()
        ConfigSensorInitValue(5)
    End Sub
    ''' <summary>
    ''' These fill RCurrentSensorType only and leave RSensorType and the boxes untouched, so
    ''' comparing the two arrays shows whether the config has changed.
    ''' </summary>
    Private Sub Config1SensorCurrentValue()
        RCurrentSensorType.Sensor(0) = ConfigSensorType(0)
    End Sub
    Private Sub Config2SensorCurrentValue()
        RCurrentSensorType.Sensor(1) = ConfigSensorType(1)
    End Sub
    Private Sub Config3SensorCurrentValue()
        RCurrentSensorType.Sensor(2) = ConfigSensorType(2)
    End Sub
    Private Sub Config4SensorCurrentValue()
        RCurrentSensorType.Sensor(3) = ConfigSensorType(3)
    End Sub
    Private Sub Config5SensorCurrentValue()
        RCurrentSensorType.Sensor(4) = ConfigSensorType(4)
    End Sub
    Private Sub Config6SensorCurrentValue()
        RCurrentSensorType.Sensor(5) = ConfigSensorType(5)
    End Sub

    ''' <summary>
    ''' A type button sets the reference box to that type's default and format at once. The next
    ''' tick sets the type back to the one in BigConfig_1300 until that config holds the new choice.
    ''' </summary>
    Private Sub SetSensorType(ByVal num As Integer, ByVal SType As UInt16)
        Dim box As NumericUpDown = SensorBoxes()(num)
        ' Offset types show one decimal with a step of 0.1; ratio types show two decimals with a
        ' step of 0.01.
        box.DecimalPlaces = IIf(SType = 0, 1, 2)
        box.Increment = IIf(SType = 0, 0.1D, 0.01D)
        box.Value = Choose(SType + 1, 300, 12, 5)
        ' Only the form's working type changes here. Nothing is written to the controller until
        ' the group's Set button is clicked.
        RSensorType.Sensor(num) = SType
    End Sub
    ''' <summary>
    ''' In each group the first button is resistance (type 0), the second current (type 1) and the
    ''' third voltage (type 2), as Linguister labels them. For sensor 3 these are RadioButton12, 14
    ''' and 13.
    ''' </summary>
    Private Sub RadioButton12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton12.Click
        SetSensorType(2, 0)
    End Sub
    Private Sub RadioButton14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton14.Click
        SetSensorType(2, 1)
    End Sub
    Private Sub RadioButton13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton13.Click
        SetSensorType(2, 2)
    End Sub
    Private Sub RadioButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        SetSensorType(3, 0)
    End Sub
    Private Sub RadioButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.Click
        SetSensorType(3, 1)
    End Sub
    Private Sub RadioButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        SetSensorType(3, 2)
    End Sub
    Private Sub RadioButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        SetSensorType(4, 0)
    End Sub
    Private Sub RadioButton6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton6.Click
        SetSensorType(4, 1)
    End Sub
    Private Sub RadioButton5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        SetSensorType(4, 2)
    End Sub
    Private Sub RadioButton7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton7.Click
        SetSensorType(5, 0)
    End Sub
    Private Sub RadioButton9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton9.Click
        SetSensorType(5, 1)
    End Sub
    Private Sub RadioButton8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton8.Click
        SetSensorType(5, 2)
    End Sub

    ''' <summary>
    ''' The Set button of a sensor type group writes the chosen type to the sensor's curve setting:
    ''' 1 resistance, 2 current, 3 voltage.
    ''' </summary>
    Private Sub ButtonType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click, Button1.Click, Button2.Click, Button3.Click
        ' Returns while a previous write is still pending, so JZDataBuf is not overwritten.
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        Dim radios() As RadioButton
        Dim num As Integer
        ' Button3, and any other sender, falls through to sensor 6.
        Select Case CType(sender, Button).Name
            Case "Button31"
                radios = New RadioButton() {RadioButton12, RadioButton14, RadioButton13}
                num = 2
            Case "Button1"
                radios = New RadioButton() {RadioButton1, RadioButton3, RadioButton2}
                num = 3
            Case "Button2"
                radios = New RadioButton() {RadioButton4, RadioButton6, RadioButton5}
                num = 4
            Case Else
                radios = New RadioButton() {RadioButton7, RadioButton9, RadioButton8}
                num = 5
        End Select
        ReDim JZDataBuf(0)
        ' Resistance is the default. The radio order here is resistance, current, voltage, so
        ' current writes 2 and voltage writes 3.
        JZDataBuf(0) = 1
        If radios(1).Checked Then JZDataBuf(0) = 2
        If radios(2).Checked Then JZDataBuf(0) = 3
        ' The address is the sensor's curve register in the 1300 block; e.g. sensor 3 gives 131 +
        ' 1300 = 1431. It is set last, after the buffer is complete.
        ComCmd.WriteJZData = 131 + 65 * (num - 2) + Addr_Config_1300
    End Sub

    Private Sub ButtonNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_13.Click, Btn_14.Click, Btn_15.Click, Btn_16.Click, Btn_17.Click, Btn_18.Click
        ' A nonzero WriteJZData is a write not yet sent; JZDataBuf is not replaced under it.
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ReDim JZDataBuf(0)
        Dim num As Byte = Val(Mid(CType(sender, Button).Name, 6)) - 13
        Try
            ' Any exception thrown while computing the value lands in the Catch, which cancels the
            ' pending write and shows the out-of-range message.
            ButtonNum_adjust(SensorBoxes()(num).Value, num)
            ErrorProvider1.Clear()
        Catch ex As Exception
            ' Clearing WriteJZData undoes a marker that may already have been set, so the next
            ' click isn't blocked.
            ComCmd.WriteJZData = 0
            MsgBox(Common_HED300.Info(info_Text.误差太大_不能写入, 0), MsgBoxStyle.Information, Common_HED300.Info(info_Text.提示, 0))
        End Try
    End Sub

    ''' <summary>
    ''' Writes the factors of all six sensors at once from slot 0. Slots not recalculated go back
    ''' with the value the controller reported; a value out of range is sent as &amp;HFFFF (skipped)
    ''' and its box flagged.
    ''' </summary>
    Private Sub Btn_All_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_All_1.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ' The 26 slots, 0 to 25, are filled from JZSJData first, so slots that aren't recalculated
        ' go back unchanged.
        ReDim JZDataBuf(25)
        Try
            For i As Integer = 0 To 25
                JZDataBuf(i) = JZSJData(i)
            Next
            ErrorProvider1.Clear()
            For j As Integer = 0 To 5
                Dim box As NumericUpDown = SensorBoxes()(j)
                ' Offset factors sit in slots 0 to 5, current in 10 to 15 and voltage in 20 to 25;
                ' e.g. sensor 4 (j = 3) of current type uses slot 13.
                Dim slot As Integer = j + 10 * RSensorType.Sensor(j)
                Dim bad As Boolean
                ' A zero reading is flagged without computing anything, which also avoids dividing
                ' by zero in the ratio formula. Its slot keeps the copied factor.
                If RValue.Sensor(j) = 0 Then
                    bad = True
                ElseIf RSensorType.Sensor(j) = 0 Then
                    ' Offset is the entered value in tenths, minus the reading, plus the current
                    ' factor. Example: 300.0 entered, reading 2980 and factor 5 give 3000 − 2980 +
                    ' 5 = 25, which is inside ±200.
                    JZDataBuf(slot) = Cuint16(Cint16(box.Value * 10) - Cint16(RValue.Sensor(j)) + Cint16(RXishu.Sensor(j)))
                    bad = Cint16(JZDataBuf(slot)) > 200 Or Cint16(JZDataBuf(slot)) < -200
                Else
                    ' Ratio is the entered value × 100 × factor ÷ reading. Example: 12.00 entered,
                    ' factor 1000 and reading 1200 give 1000, which is inside 700 to 1300.
                    JZDataBuf(slot) = box.Value * 100 * RXishu.Sensor(j) / RValue.Sensor(j)
                    bad = JZDataBuf(slot) < 700 Or JZDataBuf(slot) > 1300
                End If
                If bad Then
                    If RValue.Sensor(j) <> 0 Then JZDataBuf(slot) = &HFFFF
                    ErrorProvider1.SetIconAlignment(box, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
                    ErrorProvider1.SetError(box, Common_HED300.Info(info_Text.误差太大_不能写入, 0))
                End If
            Next
            ' Slot 0 is written to CompanyJZAddr, and the other slots follow in order.
            ComCmd.WriteJZData = 0 + CompanyJZAddr
        Catch ex As Exception
            ComCmd.WriteJZData = 0
            MsgBox(Common_HED300.Info(info_Text.误差太大_不能写入, 0), MsgBoxStyle.Information, Common_HED300.Info(info_Text.提示, 0))
        End Try
    End Sub

    ''' <summary>Resets the factor of each sensor's current type: 1000 for a ratio, 0 for an offset.</summary>
    Private Sub Btn_Init_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Init_1.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ReDim JZDataBuf(25)
        For i As Integer = 0 To 25
            JZDataBuf(i) = JZSJData(i)
        Next
        For i As Integer = 0 To 5
            ' Only the slot of each sensor's current type is reset: offset types to 0 and ratio
            ' types to 1000.
            JZDataBuf(i + 10 * RSensorType.Sensor(i)) = IIf(RSensorType.Sensor(i) = 0, 0, 1000)
        Next
        ErrorProvider1.Clear()
        ComCmd.WriteJZData = 0 + CompanyJZAddr
    End Sub

    ''' <summary>The battery (0) or charger (1) factor for the entered voltage, in 700 to 1300.</summary>
    Private Function BatteryFactor(ByVal target As Decimal, ByVal n As Integer) As Long
        ' Math.Abs(reading − 1) + 1 equals the reading for any reading of 1 or more and is 2 for a
        ' zero reading, so the divisor is never 0. Example: 24.0 entered, factor 1000 and reading
        ' 240 give 24 × 10 × 1000 / 240 = 1000.
        Return target * 10 * RXishu.Battery(n) / (Math.Abs(RValue.Battery(n) - 1) + 1)
    End Function

    Private Sub Btn_21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_21.Click, Btn_23.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ' Btn_21 is the battery (0); Btn_23, the only other button handled here, is the charger
        ' (1).
        Dim n As Integer = IIf(sender Is Btn_21, 0, 1)
        ReDim JZDataBuf(0)
        Try
            ' A failed computation is swallowed. The slot keeps its ReDim default, which the range
            ' check below rejects.
            JZDataBuf(0) = BatteryFactor(IIf(n = 0, NumericUpDown21.Value, NumericUpDown23.Value), n)
        Catch ex As Exception
        End Try
        If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then  '误差太大
            MsgBox(Common_HED300.Info(info_Text.误差太大_不能写入, 0), MsgBoxStyle.Information, Common_HED300.Info(info_Text.提示, 0))
            Exit Sub
        End If
        ' The battery goes to offset 30 and the charger to offset 31 from CompanyJZAddr.
        ComCmd.WriteJZData = 30 + n + CompanyJZAddr
        ErrorProvider1.SetError(IIf(n = 0, NumericUpDown21, NumericUpDown23), "")
    End Sub

    Private Sub Btn_All_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_All_2.Click, Button5.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ReDim JZDataBuf(1)
        ' Both boxes are cleared first. A box out of range is sent as &HFFFF and flagged, while
        ' the other box is still written.
        ErrorProvider1.Clear()
        Dim boxes() As NumericUpDown = {NumericUpDown21, NumericUpDown23}
        For n As Integer = 0 To 1
            Try
                JZDataBuf(n) = BatteryFactor(boxes(n).Value, n)
            Catch ex As Exception
                JZDataBuf(n) = &HFFFF
            End Try
            If JZDataBuf(n) < 700 Or JZDataBuf(n) > 1300 Then  '误差太大
                JZDataBuf(n) = &HFFFF
                ErrorProvider1.SetIconAlignment(boxes(n), System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
                ErrorProvider1.SetError(boxes(n), Common_HED300.Info(info_Text.误差太大_不能写入, 0))
            End If
        Next
        ' Both factors go in one write starting at offset 30.
        ComCmd.WriteJZData = 30 + CompanyJZAddr
    End Sub

    Private Sub Btn_Init_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Init_2.Click, Button4.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ReDim JZDataBuf(1)
        ' 1000 is the neutral factor.
        JZDataBuf(0) = 1000
        JZDataBuf(1) = 1000
        ErrorProvider1.Clear()
        ComCmd.WriteJZData = 30 + CompanyJZAddr
    End Sub

    ''' <summary>The combo index is the action code Timer1_Tick shows from JZSJData(33).</summary>
    Private Sub Btn_31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_31.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ReDim JZDataBuf(0)
        ' The selected index is written as is.
        JZDataBuf(0) = Cbo_31.SelectedIndex
        ComCmd.WriteJZData = 33 + CompanyJZAddr
    End Sub

    ''' <summary>Year (two digits), month and day go to 34 to 36, as Timer1_Tick reads them.</summary>
    Private Sub Btn_32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_32.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ReDim JZDataBuf(2)
        ' Only the last two digits of the year are kept; e.g. 2031 is written as 31.
        JZDataBuf(0) = Dtp_31.Value.Year Mod 100
        JZDataBuf(1) = Dtp_31.Value.Month
        JZDataBuf(2) = Dtp_31.Value.Day
        ComCmd.WriteJZData = 34 + CompanyJZAddr
    End Sub

    Private Sub Linguister()
        ' Any language other than English gets the Chinese texts.
        Dim en As Boolean = (Language = _Language.English)
        GroupBox1.Text = IIf(en, "Sensor Value", "传感器值系数")
        Dim sensors() As Label = {LblC_13, LblC_14, LblC_15, LblC_16, LblC_17, LblC_18}
        For i As Integer = 0 To 5
            sensors(i).Text = IIf(en, "Flex Sensor " & (i + 1), "可编程传感器" & (i + 1))
        Next
        For Each b As Button In New Button() {Btn_13, Btn_14, Btn_15, Btn_16, Btn_17, Btn_18, Btn_21, Btn_23, Btn_31, Btn_32, Button31, Button1, Button2, Button3}
            b.Text = IIf(en, "Set", "设置")
        Next
        For Each b As Button In New Button() {Btn_Init_1, Btn_Init_2, Button4}
            b.Text = IIf(en, "Default", "默认值")
        Next
        For Each b As Button In New Button() {Btn_All_1, Btn_All_2, Button5}
            b.Text = IIf(en, "Set All", "设置全部")
        Next
        GroupBox2.Text = IIf(en, "Voltage", "电池电压系数")
        LblC_21.Text = IIf(en, "Bat Volt", "电池电压")
        LblC_23.Text = IIf(en, "D+ Volt", "充电机电压")
        GroupBox3.Text = IIf(en, "End Of The Mandate", "授权期限设置")
        LblC_31.Text = IIf(en, "Action", "授权到期动作")
        LblC_32.Text = IIf(en, "Mandate Date", "授权期限")
        Dim groups() As GroupBox = {GroupBox10, GroupBox4, GroupBox5, GroupBox6}
        For i As Integer = 0 To 3
            ' The type groups are numbered from 3, because sensors 1 and 2 have no type choice.
            groups(i).Text = IIf(en, "Flex Sensor " & (i + 3) & " Type", "设置可编程" & (i + 3) & "传感器类型")
        Next
        ' Each array lists sensors 3 to 6 in order, matching the radio groups in ButtonType_Click.
        For Each r As RadioButton In New RadioButton() {RadioButton12, RadioButton1, RadioButton4, RadioButton7}
            r.Text = IIf(en, "Resistance", "电阻型")
        Next
        For Each r As RadioButton In New RadioButton() {RadioButton13, RadioButton2, RadioButton5, RadioButton8}
            r.Text = IIf(en, "Voltage", "电压型")
        Next
        For Each r As RadioButton In New RadioButton() {RadioButton14, RadioButton3, RadioButton6, RadioButton9}
            r.Text = IIf(en, "Current", "电流型")
        Next
    End Sub
End Class
