' Shows a module's clock, its accumulated running time and two configuration values, and queues
' writes that change them. Load turns on ComCmd.ReadMonitorData and starts Timer1, whose tick
' redraws the labels from Define_HED300.RealTimeData and BigConfig_1000. Each Set button follows
' the same handshake: it returns while ComCmd.WriteJZData is nonzero, resizes and fills the shared
' Define_HED300.JZDataBuf, then stores the target register in WriteJZData. Closing the form stops
' the timer and clears ReadMonitorData.
Imports NorleNix.Common

Public Class Frm_Calibrate_DateTime

    ''' <summary>
    ''' Where the run time is: its first monitor entry and that entry's register. HED400 keeps
    ''' hours, minutes and seconds from entry 72; a module that keeps whole hours in a low and a
    ''' high word sets HoursLowHigh and its own entry and register when it opens the page.
    ''' </summary>
    Public RunTimeEntry As Integer = 72
    ''' <summary>
    ''' The register is the entry index plus the monitor base, the same base TimeSet_Command adds to
    ''' 89, so a module that changes RunTimeEntry must move this with it.
    ''' </summary>
    Public RunTimeAddr As UInt32 = 72 + Mod_Enum_HED300.JianKongAddr
    ''' <summary>
    ''' Left False, the running time is read and written as hours, minutes and seconds in three
    ''' consecutive entries.
    ''' </summary>
    Public HoursLowHigh As Boolean

    Private Sub Frm_Calibrate_DateTime_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Timer1.Enabled = False
        ' Undoes the flag Load sets, so monitor reading stops with the form.
        ComCmd.ReadMonitorData = False
    End Sub
    Private Sub Frm_Calibrate_DateTime_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Set before the timer starts, so the first tick already finds monitor data being
        ' requested.
        ComCmd.ReadMonitorData = True
        DateTimePicker1.Value = Now
        DateTimePicker2.Value = Now

        ' ComboBox3 lists the same Bit_C table the tick uses to show configuration entry 6, so the
        ' index Button16 writes matches the text shown.
        ComboBox3.Items.AddRange(ParaSet_HED300.Bit_C)
        ComboBox3.SelectedIndex = 0
        ComboBox1.SelectedIndex = 0

        Linguister()
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' While the link reports an error, every value shows a placeholder and all five write
        ' buttons are disabled, so no request can be queued.
        If (ComData_Err Or Com_Err) Then
            LblV_11.Text = "XX-XX-XX"
            LblV_12.Text = "XX:XX:XX"
            LblV_21.Text = "XX:XX:XX"
            Label21.Text = "---"
            Label20.Text = "---"
            TimeSet_Command.Enabled = False
            PCTime_Command.Enabled = False
            RuntimeSet_Command.Enabled = False
            Button16.Enabled = False
            Button15.Enabled = False
        Else
            Dim byName As String
            If HoursLowHigh Then
                ' The high word is scaled by 65536 and the low word added; high 1 and low 5 give
                ' 65541 hours.
                byName = Format(Define_HED300.RealTimeData(RunTimeEntry + 1) * 65536L + Define_HED300.RealTimeData(RunTimeEntry), "#0")
            Else
                ' Hours are not padded but minutes and seconds are; 5, 7 and 9 show as 5:07:09.
                byName = Format(Define_HED300.RealTimeData(RunTimeEntry), "#0")
                byName = byName & ":" & Format(Define_HED300.RealTimeData(RunTimeEntry + 1), "00")
                byName = byName & ":" & Format(Define_HED300.RealTimeData(RunTimeEntry + 2), "00")
                ' HED400's monitor data also holds the module clock, read back from the registers
                ' the Set buttons write (89 to 95): two-digit year, month, day, weekday, hour,
                ' minute, second.
                LblV_11.Text = "20" & Format(Define_HED300.RealTimeData(89), "00") & "-" & Format(Define_HED300.RealTimeData(90), "00") & "-" & Format(Define_HED300.RealTimeData(91), "00")
                ' Entry 92, the weekday, is written by the Set buttons but not shown. In the
                ' HoursLowHigh branch neither clock label is updated.
                LblV_12.Text = Format(Define_HED300.RealTimeData(93), "00") & ":" & Format(Define_HED300.RealTimeData(94), "00") & ":" & Format(Define_HED300.RealTimeData(95), "00")
            End If
            LblV_21.Text = byName

            Label21.Text = ParaSet_HED300.Bit_C(Define_HED300.BigConfig_1000.ConfigList(6).ModValue)
            ' Entry 7 is shown one higher than stored, while Button15 writes the raw
            ' SelectedIndex; stored 0 shows as 1.
            Label20.Text = Define_HED300.BigConfig_1000.ConfigList(7).ModValue + 1

            TimeSet_Command.Enabled = True
            PCTime_Command.Enabled = True
            RuntimeSet_Command.Enabled = True
            Button16.Enabled = True
            Button15.Enabled = True
        End If

    End Sub
    Private Sub TimeSet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeSet_Command.Click
        ' Returns if a request is still in WriteJZData, so a pending write is not replaced.
        If ComCmd.WriteJZData <> 0 Then Exit Sub

        ' ReDim gives seven entries, one for each clock register from 89 to 95.
        ReDim Define_HED300.JZDataBuf(6)
        ' Only the last two digits of the year are sent; 2025 becomes "25" and then 25, which the
        ' tick shows again as 2025.
        Define_HED300.JZDataBuf(0) = Val(DateTimePicker1.Value.Year.ToString.Substring(2))
        Define_HED300.JZDataBuf(1) = DateTimePicker1.Value.Month
        Define_HED300.JZDataBuf(2) = DateTimePicker1.Value.Day
        ' DayOfWeek counts Sunday as 0 through Saturday as 6.
        Define_HED300.JZDataBuf(3) = DateTimePicker1.Value.DayOfWeek
        ' The date comes from DateTimePicker1 and the time of day from DateTimePicker2.
        Define_HED300.JZDataBuf(4) = DateTimePicker2.Value.Hour
        Define_HED300.JZDataBuf(5) = DateTimePicker2.Value.Minute
        Define_HED300.JZDataBuf(6) = DateTimePicker2.Value.Second
        ' The module clock follows the release date in the monitor registers (89 to 95).
        ComCmd.WriteJZData = (89 + Mod_Enum_HED300.JianKongAddr)
    End Sub

    Private Sub PCTime_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PCTime_Command.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub

        ReDim Define_HED300.JZDataBuf(6)
        ' Same layout as TimeSet_Command, filled from the PC clock.
        Define_HED300.JZDataBuf(0) = Val(Now.Year.ToString.Substring(2))
        Define_HED300.JZDataBuf(1) = Now.Month
        Define_HED300.JZDataBuf(2) = Now.Day
        Define_HED300.JZDataBuf(3) = Now.DayOfWeek
        Define_HED300.JZDataBuf(4) = Now.Hour
        Define_HED300.JZDataBuf(5) = Now.Minute
        Define_HED300.JZDataBuf(6) = Now.Second
        ComCmd.WriteJZData = (89 + Mod_Enum_HED300.JianKongAddr)
    End Sub

    Private Sub RuntimeSet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RuntimeSet_Command.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ReDim Define_HED300.JZDataBuf(2)
        ' Hours are wrapped into 0 to 65535 and minutes into 0 to 59; 75 minutes are written as
        ' 15.
        Define_HED300.JZDataBuf(0) = NumericUpDown5.Value Mod 65536
        Define_HED300.JZDataBuf(1) = NumericUpDown6.Value Mod 60
        ' Seconds are always reset to zero.
        Define_HED300.JZDataBuf(2) = 0
        ' Whole hours are written as their low and high word alone; the control keeps them below
        ' 65536.
        If HoursLowHigh Then Define_HED300.JZDataBuf = New Long() {Define_HED300.JZDataBuf(0), 0}
        ' The request is set only after the buffer is filled, to the register of the entry the
        ' tick reads the running time from.
        ComCmd.WriteJZData = RunTimeAddr
    End Sub

    ''' <summary>
    ''' Chooses simplified Chinese, traditional Chinese or, for any other language, English
    ''' captions.
    ''' </summary>
    Private Sub Linguister()
        If Language = _Language.CHS Then
            Groupbox11.Text = "日期/时间"
            Groupbox12.Text = "设置模块日期/时间"
            Groupbox13.Text = "当前模块"
            LblC_11.Text = "日期"
            LblC_12.Text = "时间"
            LblC_13.Text = "模块日期(yyyy-mm-dd)"
            LblC_14.Text = "模块时间(hh:mm:ss)"
            TimeSet_Command.Text = "设置"
            PCTime_Command.Text = "与电脑时间同步"

            Groupbox21.Text = "累计运行时间"
            GroupBox22.Text = "时间"
            GroupBox23.Text = "当前模块"
            LblC_21.Text = "小时"
            LblC_22.Text = "分钟"
            LblC_24.Text = "累计运行时间"
            GroupBox2.Text = "通讯设置"
            Label24.Text = "波特率"
            Label19.Text = "停止位"
            Button16.Text = "设置"
            Button15.Text = "设置"
            RuntimeSet_Command.Text = "设置"
        ElseIf Language = _Language.CHT Then
            Groupbox11.Text = "日期/時間"
            Groupbox12.Text = "設置模塊日期/時間"
            Groupbox13.Text = "當前模塊"
            LblC_11.Text = "日期"
            LblC_12.Text = "時間"
            LblC_13.Text = "模塊日期(yyyy-mm-dd)"
            LblC_14.Text = "模塊時間(hh:mm:ss)"
            TimeSet_Command.Text = "設置"
            PCTime_Command.Text = "與電腦時間同步"

            Groupbox21.Text = "累計運行時間"
            GroupBox22.Text = "時間"
            GroupBox23.Text = "當前模塊"
            LblC_21.Text = "小時"
            LblC_22.Text = "分鐘"
            LblC_24.Text = "累計運行時間"
            RuntimeSet_Command.Text = "设置"

        Else
            Groupbox11.Text = "Date/Time"
            Groupbox12.Text = "Set Value"
            Groupbox13.Text = "Current Module"
            LblC_11.Text = "Date"
            LblC_12.Text = "Time"
            LblC_13.Text = "Module Date(yyyy-mm-dd)"
            LblC_14.Text = "Module Time(hh:mm:ss)"
            TimeSet_Command.Text = "Set"
            PCTime_Command.Text = "Use PC Time"

            Groupbox21.Text = "Total Run Time"
            GroupBox22.Text = "Time"
            GroupBox23.Text = "Current Module"
            LblC_21.Text = "hours"
            LblC_22.Text = "mins"
            LblC_24.Text = "Total Run Time"
            GroupBox2.Text = "Communications Options"
            Label24.Text = "Baud Rate"
            Label19.Text = "Stop Bit"
            Button16.Text = "Set"
            Button15.Text = "Set"
            RuntimeSet_Command.Text = "Set"
        End If
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ReDim Define_HED300.JZDataBuf(0)
        ' The combo index is written as the value of configuration entry 6, the entry Label21
        ' shows.
        Define_HED300.JZDataBuf(0) = ComboBox3.SelectedIndex
        ComCmd.WriteJZData = 6 + Mod_Enum_HED300.Addr_Config_1000
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ReDim Define_HED300.JZDataBuf(0)
        Define_HED300.JZDataBuf(0) = ComboBox1.SelectedIndex
        ' Targets configuration entry 7, the entry Label20 shows one higher than stored.
        ComCmd.WriteJZData = 7 + Mod_Enum_HED300.Addr_Config_1000
    End Sub

End Class
