' Refreshes the generator-state form on each Timer1 tick from the shared arrays RealTimeData and
' BitData and from configuration lists such as BigConfig_1100, BigConfig_1300 and BigConfig_2100.
' When ComData_Err or Com_Err is set, the form is reset through InitView and no register is read.
' Otherwise the handler first loads the monitor strings, then formats each register into a label.
' Each register has two reserved values, shown as '++++' and '####'. Configuration entries or the
' value of register 83 can hide or dash whole groups of labels. Afterwards the handler gathers the
' set status bits into a warning list, rebuilds ListBox4 only when that list changed, and makes
' the warning header flash. The timer is stopped for the whole update and restarted in Finally, so
' each interval is counted from the end of the previous refresh.
Imports HED400.Define_HED300
Imports HED400.Mod_Enum_HED300
Imports SmartGen.Common
Imports HED400.Common_HED300

Partial Public Class Frm_GensState
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs the whole refresh in one pass. Every label it touches is rewritten on each tick, so a
    ''' label shows only what the latest tick computed. A label that is not reached, because a
    ''' branch skips it or an exception stops the body, keeps the text from an earlier tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopping the timer first means no further Tick is raised while the long update below
        ' runs. Finally turns it back on, so the next interval is measured from the end of this
        ' update rather than from its start.
        Timer1.Enabled = False

        ' ReadMonitorData is set to the inverse of WConfig on every tick. While WConfig is True
        ' the flag stays off, and the first tick after WConfig clears turns it back on. This runs
        ' before the Try, so an exception further down cannot skip it.
        If ComCmd.WConfig Then
            ComCmd.ReadMonitorData = False
        Else
            ComCmd.ReadMonitorData = True
        End If

        ' The Catch is empty. Any exception in the body stops the refresh for this tick at the
        ' failing statement and is not reported: labels written before that point show new values,
        ' later ones keep their old text. The Finally still restarts the timer.
        Try

            ' Either flag is enough to take this branch. In that case nothing in RealTimeData or
            ' BitData is read this tick, the warning list and its header are left as they were,
            ' and only InitView, the group state and the three input pictures change.
            If ComData_Err = True Or Com_Err = True Then '串口或modBus错误
                Me.InitView()
                ' GroupBox3 is disabled here, as in the engine-off case below, but its value
                ' labels are not dashed by this branch; they keep whatever InitView leaves in
                ' them.
                GroupBox3.Enabled = False
                PictureBox1.Image = My.Resources.开关_断
                PictureBox2.Image = My.Resources.开关_断
                PictureBox3.Image = My.Resources.开关_断
            Else

                ' Inputs 1 to 3 all read status word 35. SetInputPic receives the whole word, the
                ' input number 1, 2 or 3 and the picture box to update, so the three calls differ
                ' only in number and target.
                Call SetInputPic(BitData(35), 1, PictureBox1)
                Call SetInputPic(BitData(35), 2, PictureBox2)
                Call SetInputPic(BitData(35), 3, PictureBox3)

                ' Called before any Monitor_string field is read below, so the input, sensor,
                ' maintenance and warning texts built later in this tick all use the strings it
                ' has just refreshed.
                Call RWWords_HED300.Get_Monitor_string() '加载 字符变量
                '输入1字符串
                Label56.Text = GetStrInput(BigConfig_1800.ConfigList(0).IndataValue, 0, Monitor_string.输入口1字符串, Monitor_string.输入口1扩展字符串)
                '输入2字符串
                Label66.Text = GetStrInput(BigConfig_1800.ConfigList(36).IndataValue, 36, Monitor_string.输入口2字符串, Monitor_string.输入口2扩展字符串)
                '输入3字符串
                Label3.Text = GetStrInput(BigConfig_1800.ConfigList(72).IndataValue, 72, Monitor_string.输入口3字符串, Monitor_string.输入口3扩展字符串)

                ' The output captions read BigConfig_2000 entries 1, 3 and 5, one every second
                ' entry. The input captions above read BigConfig_1800 entries 0, 36 and 72, one
                ' block of 36 entries per input, and each block start is also passed as the second
                ' argument to GetStrInput.
                LblC_Start.Text = GetStrOutput(BigConfig_2000.ConfigList(1).IndataValue)
                Label7.Text = GetStrOutput(BigConfig_2000.ConfigList(3).IndataValue)
                Label9.Text = GetStrOutput(BigConfig_2000.ConfigList(5).IndataValue)

                ' Every register reading below follows the same three-way pattern. 32767 shows
                ' '++++' and 32766 shows '####', each with the unit kept, and only other values
                ' are scaled and formatted. The reserved values are tested on the raw register
                ' before any scaling, so they never turn into a number such as 3276.7.
                If RealTimeData(0) = 32767 Then
                    LblV_11.Text = "++++ r/min "
                ElseIf RealTimeData(0) = 32766 Then
                    LblV_11.Text = "#### r/min "
                Else
                    ' Speed is shown unscaled: a register value of 1500 gives '1500 r/min '. The
                    ' trailing space is part of the label text.
                    LblV_11.Text = RealTimeData(0) & " r/min "
                End If

                If RealTimeData(4) = 32767 Then
                    LblV_12.Text = "++++ V"
                ElseIf RealTimeData(4) = 32766 Then
                    LblV_12.Text = "#### V"
                Else
                    ' Voltage registers hold tenths, so 245 becomes 24.5 and '###0.0' formats it
                    ' as '24.5 V '. The '0' before the decimal point keeps a leading zero, so 5
                    ' shows as '0.5 V '.
                    LblV_12.Text = Format(RealTimeData(4) / 10, "###0.0") & " V "
                End If

                If RealTimeData(3) = 32767 Then
                    LblV_13.Text = "++++ V"
                ElseIf RealTimeData(3) = 32766 Then
                    LblV_13.Text = "#### V"
                Else
                    ' Register 3 uses the same tenths scaling as register 4 above; for example 132
                    ' gives '13.2 V', without the trailing space of LblV_12.
                    LblV_13.Text = Format(RealTimeData(3) / 10, "###0.0") & " V"
                End If

                If RealTimeData(1) = 32767 Then
                    LblV_14.Text = "++++℃,++++℉"
                ElseIf RealTimeData(1) = 32766 Then
                    LblV_14.Text = "####℃,####℉"
                Else
                    ' Temperature is shown twice. The Cint16 value is shown as Celsius, then 32 +
                    ' C × 1.8 is rounded by the '###' pattern. For example 25 gives 32 + 45 = 77,
                    ' so '25℃,77℉', and 90 gives 32 + 162 = 194, so '90℃,194℉'.
                    LblV_14.Text = Common_HED300.Cint16(RealTimeData(1)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(1)) * 1.8, "###") & "℉"
                End If

                If RealTimeData(2) = 32767 Then
                    LblV_15.Text = "++++kPa,++++bar,++++psi"
                ElseIf RealTimeData(2) = 32766 Then
                    LblV_15.Text = "####kPa,####bar,####psi"
                Else
                    ' One pressure register feeds three units: the Cint16 value in kPa, that value
                    ' divided by 100 for bar, and that value multiplied by 0.145 for psi, the last
                    ' two with two decimals. For example 250 gives '250kPa,2.50bar,36.25psi'.
                    LblV_15.Text = Common_HED300.Cint16(RealTimeData(2)) & "kPa," & Format(Common_HED300.Cint16(RealTimeData(2)) / 100, "0.00") & "bar," & Format(Common_HED300.Cint16(RealTimeData(2)) * 0.145, "0.00") & "psi"
                End If

                ' LblV_1502 repeats register 4, which LblV_12 already shows, but goes through
                ' Cint16 and the '0.0' pattern with no space before the unit. So 245 reads '24.5V'
                ' here and '24.5 V ' there.
                If RealTimeData(4) = 32767 Then
                    LblV_1502.Text = "++++V"
                ElseIf RealTimeData(4) = 32766 Then
                    LblV_1502.Text = "####V"
                Else
                    LblV_1502.Text = Format(Common_HED300.Cint16(RealTimeData(4)) / 10, "0.0") & "V"
                End If

                ' ModValue 0 in the first BigConfig_1100 entry switches the whole engine group
                ' off. The group is disabled, its value labels are blanked, and none of the
                ' registers in the Else branch is read this tick, including the register 83 gate.
                If BigConfig_1100.ConfigList(0).ModValue = 0 Then '隐藏 发动机
                    GroupBox3.Enabled = False
                    ' The loop variable is typed Label, so each child of GroupBox3 is cast to
                    ' Label. Only names that start with 'LblV' are blanked, so captions and labels
                    ' with other prefixes keep their text.
                    For Each ctrl As Label In GroupBox3.Controls
                        If ctrl.Name.StartsWith("LblV") Then
                            ctrl.Text = "- - -"
                        End If
                    Next

                Else
                    ' The group is enabled again on every tick that reaches this branch, so it
                    ' follows the configuration value as soon as it changes back from 0.
                    GroupBox3.Enabled = True

                    If RealTimeData(43) = 32767 Then
                        LblV_1301.Text = "++++%"
                    ElseIf RealTimeData(43) = 32766 Then
                        LblV_1301.Text = "####%"
                    Else
                        ' Percentage registers show their Cint16 value without scaling, so 75
                        ' gives '75%'.
                        LblV_1301.Text = Common_HED300.Cint16(RealTimeData(43)) & "%"
                    End If

                    ' Register 1 also feeds LblV_14 above with the same formula, so the two labels
                    ' always show the same reading on a tick where both are written.
                    If RealTimeData(1) = 32767 Then
                        LblV_1302.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(1) = 32766 Then
                        LblV_1302.Text = "####℃,####℉"
                    Else
                        LblV_1302.Text = Common_HED300.Cint16(RealTimeData(1)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(1)) * 1.8, "###") & "℉"
                    End If

                    ' Register 2 also feeds LblV_15 above. Here it is appended as stored, without
                    ' Cint16 and without the bar and psi conversions.
                    If RealTimeData(2) = 32767 Then
                        LblV_1303.Text = "++++kPa"
                    ElseIf RealTimeData(2) = 32766 Then
                        LblV_1303.Text = "####kPa"
                    Else
                        LblV_1303.Text = RealTimeData(2) & "kPa"
                    End If

                    If RealTimeData(3) = 32767 Then
                        LblV_1501.Text = "++++V"
                    ElseIf RealTimeData(3) = 32766 Then
                        LblV_1501.Text = "####V"
                    Else
                        ' Same register and tenths scaling as LblV_13, but formatted with '0.0'
                        ' and no space before 'V'.
                        LblV_1501.Text = Format(Common_HED300.Cint16(RealTimeData(3)) / 10, "0.0") & "V"
                    End If

                    If RealTimeData(29) = 32767 Then
                        LblV_1503.Text = "++++kPa"
                    ElseIf RealTimeData(29) = 32766 Then
                        LblV_1503.Text = "####kPa"
                    Else
                        ' Registers 29, 31, 35, 36, 56 and 64 in this group are appended to 'kPa'
                        ' as stored. Registers 60, 102, 103 and 135 to 137 go through Cint16
                        ' first. Each pressure label therefore follows its own line, not one
                        ' shared rule.
                        LblV_1503.Text = RealTimeData(29) & "kPa"
                    End If

                    If RealTimeData(30) = 32767 Then
                        LblV_1504.Text = "++++%"
                    ElseIf RealTimeData(30) = 32766 Then
                        LblV_1504.Text = "####%"
                    Else
                        ' Registers 30, 47, 58 and 59 are likewise shown as stored with '%'.
                        ' Registers 41, 43, 44, 46, 49, 139 and 141 go through Cint16 first.
                        LblV_1504.Text = RealTimeData(30) & "%"
                    End If

                    If RealTimeData(31) = 32767 Then
                        LblV_1505.Text = "++++kPa"
                    ElseIf RealTimeData(31) = 32766 Then
                        LblV_1505.Text = "####kPa"
                    Else
                        LblV_1505.Text = RealTimeData(31) & "kPa"
                    End If

                    If RealTimeData(32) = 32767 Then
                        LblV_1506.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(32) = 32766 Then
                        LblV_1506.Text = "####℃,####℉"
                    Else
                        ' Registers 32, 33, 34 and 37 are temperatures and use the same Celsius
                        ' and Fahrenheit formula as register 1, so 25 reads '25℃,77℉'.
                        LblV_1506.Text = Common_HED300.Cint16(RealTimeData(32)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(32)) * 1.8, "###") & "℉"
                    End If

                    If RealTimeData(33) = 32767 Then
                        LblV_1507.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(33) = 32766 Then
                        LblV_1507.Text = "####℃,####℉"
                    Else
                        LblV_1507.Text = Common_HED300.Cint16(RealTimeData(33)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(33)) * 1.8, "###") & "℉"
                    End If

                    If RealTimeData(35) = 32767 Then
                        LblV_1508.Text = "++++kPa"
                    ElseIf RealTimeData(35) = 32766 Then
                        LblV_1508.Text = "####kPa"
                    Else
                        LblV_1508.Text = RealTimeData(35) & "kPa"
                    End If

                    If RealTimeData(37) = 32767 Then
                        LblV_1509.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(37) = 32766 Then
                        LblV_1509.Text = "####℃,####℉"
                    Else
                        LblV_1509.Text = Common_HED300.Cint16(RealTimeData(37)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(37)) * 1.8, "###") & "℉"
                    End If

                    If RealTimeData(38) = 32767 Then
                        LblV_1304.Text = "++++L/h"
                    ElseIf RealTimeData(38) = 32766 Then
                        LblV_1304.Text = "####L/h"
                    Else
                        ' Fuel rate is held in tenths, so 125 becomes '12.5L/h'.
                        LblV_1304.Text = Format(Common_HED300.Cint16(RealTimeData(38)) / 10, "0.0") & "L/h"
                    End If

                    If RealTimeData(36) = 32767 Then
                        LblV_1305.Text = "++++kPa"
                    ElseIf RealTimeData(36) = 32766 Then
                        LblV_1305.Text = "####kPa"
                    Else
                        LblV_1305.Text = RealTimeData(36) & "kPa"
                    End If

                    If RealTimeData(34) = 32767 Then
                        LblV_1306.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(34) = 32766 Then
                        LblV_1306.Text = "####℃,####℉"
                    Else
                        LblV_1306.Text = Common_HED300.Cint16(RealTimeData(34)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(34)) * 1.8, "###") & "℉"
                    End If

                    ' This total spans two registers. Register 40 is the high word, widened by
                    ' CInt and shifted 16 bits left, and register 39 is added as the low word. For
                    ' example, high 1 and low 10 give 65536 + 10 = 65546, shown as '65546 L'. The
                    ' reserved markers are checked on the combined value, &H7FFFFFFF and
                    ' &H7FFFFFFE, not on 32767 and 32766, and the sum is computed again in each
                    ' branch.
                    If ((CInt(RealTimeData(40)) << 16) + (RealTimeData(39))) = &H7FFFFFFF Then
                        LblV_1307.Text = "++++ L"
                    ElseIf ((CInt(RealTimeData(40)) << 16) + (RealTimeData(39))) = &H7FFFFFFE Then
                        LblV_1307.Text = "#### L"
                    Else
                        LblV_1307.Text = ((CInt(RealTimeData(40)) << 16) + (RealTimeData(39))) & " L"
                    End If

                    If RealTimeData(59) = 32767 Then
                        LblV_1308.Text = "++++%"
                    ElseIf RealTimeData(59) = 32766 Then
                        LblV_1308.Text = "####%"
                    Else
                        LblV_1308.Text = RealTimeData(59) & "%"
                    End If

                    ' Register 45 is read as a yes/no flag. Both reserved values show 'Err',
                    ' exactly 1 shows 'YES', and every other value, including 0 and 2, shows 'NO'.
                    If RealTimeData(45) = 32767 Then
                        LblV_1310.Text = "Err"
                    ElseIf RealTimeData(45) = 32766 Then
                        LblV_1310.Text = "Err"
                    ElseIf RealTimeData(45) = 1 Then
                        LblV_1310.Text = "YES"
                    Else
                        LblV_1310.Text = "NO"
                    End If

                    If RealTimeData(44) = 32767 Then
                        LblV_1511.Text = "++++%"
                    ElseIf RealTimeData(44) = 32766 Then
                        LblV_1511.Text = "####%"
                    Else
                        LblV_1511.Text = Common_HED300.Cint16(RealTimeData(44)) & "%"
                    End If

                    If RealTimeData(41) = 32767 Then
                        LblV_1510.Text = "++++%"
                    ElseIf RealTimeData(41) = 32766 Then
                        LblV_1510.Text = "####%"
                    Else
                        LblV_1510.Text = Common_HED300.Cint16(RealTimeData(41)) & "%"
                    End If

                    If RealTimeData(46) = 32767 Then
                        LblV_1512.Text = "++++%"
                    ElseIf RealTimeData(46) = 32766 Then
                        LblV_1512.Text = "####%"
                    Else
                        LblV_1512.Text = Common_HED300.Cint16(RealTimeData(46)) & "%"
                    End If

                    If RealTimeData(48) = 32767 Then
                        LblV_1513.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(48) = 32766 Then
                        LblV_1513.Text = "####℃,####℉"
                    Else
                        LblV_1513.Text = Common_HED300.Cint16(RealTimeData(48)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(48)) * 1.8, "###") & "℉"
                    End If

                    If RealTimeData(49) = 32767 Then
                        LblV_1514.Text = "++++%"
                    ElseIf RealTimeData(49) = 32766 Then
                        LblV_1514.Text = "####%"
                    Else
                        LblV_1514.Text = Common_HED300.Cint16(RealTimeData(49)) & "%"
                    End If

                    If RealTimeData(50) = 32767 Then
                        LblV_1515.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(50) = 32766 Then
                        LblV_1515.Text = "####℃,####℉"
                    Else
                        LblV_1515.Text = Common_HED300.Cint16(RealTimeData(50)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(50)) * 1.8, "###") & "℉"
                    End If

                    If RealTimeData(51) = 32767 Then
                        LblV_1516.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(51) = 32766 Then
                        LblV_1516.Text = "####℃,####℉"
                    Else
                        LblV_1516.Text = Common_HED300.Cint16(RealTimeData(51)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(51)) * 1.8, "###") & "℉"
                    End If

                    If RealTimeData(55) = 32767 Then
                        LblV_1518.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(55) = 32766 Then
                        LblV_1518.Text = "####℃,####℉"
                    Else
                        LblV_1518.Text = Common_HED300.Cint16(RealTimeData(55)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(55)) * 1.8, "###") & "℉"
                    End If

                    If RealTimeData(56) = 32767 Then
                        LblV_1519.Text = "++++kPa"
                    ElseIf RealTimeData(56) = 32766 Then
                        LblV_1519.Text = "####kPa"
                    Else
                        LblV_1519.Text = RealTimeData(56) & "kPa"
                    End If

                    If RealTimeData(57) = 32767 Then
                        LblV_1520.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(57) = 32766 Then
                        LblV_1520.Text = "####℃,####℉"
                    Else
                        LblV_1520.Text = Common_HED300.Cint16(RealTimeData(57)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(57)) * 1.8, "###") & "℉"
                    End If

                    If RealTimeData(60) = 32767 Then
                        LblV_1313.Text = "++++kPa"
                    ElseIf RealTimeData(60) = 32766 Then
                        LblV_1313.Text = "####kPa"
                    Else
                        LblV_1313.Text = Common_HED300.Cint16(RealTimeData(60)) & "kPa"
                    End If

                    If RealTimeData(64) = 32767 Then
                        LblV_1320.Text = "++++kPa"
                    ElseIf RealTimeData(64) = 32766 Then
                        LblV_1320.Text = "####kPa"
                    Else
                        LblV_1320.Text = RealTimeData(64) & "kPa"
                    End If

                    If RealTimeData(47) = 32767 Then
                        LblV_1326.Text = "++++%"
                    ElseIf RealTimeData(47) = 32766 Then
                        LblV_1326.Text = "####%"
                    Else
                        LblV_1326.Text = RealTimeData(47) & "%"
                    End If

                    If RealTimeData(62) = 32767 Then
                        LblV_1338.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(62) = 32766 Then
                        LblV_1338.Text = "####℃,####℉"
                    Else
                        LblV_1338.Text = Common_HED300.Cint16(RealTimeData(62)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(62)) * 1.8, "###") & "℉"
                    End If

                    ' Label12 has no 'LblV' prefix, so the blanking loop above never changes it.
                    ' On ticks where the engine group is off it keeps the last value written here.
                    If RealTimeData(58) = 32767 Then
                        Label12.Text = "++++%"
                    ElseIf RealTimeData(58) = 32766 Then
                        Label12.Text = "####%"
                    Else
                        Label12.Text = RealTimeData(58) & "%"
                    End If

                    If RealTimeData(61) = 32767 Then
                        LblV_1522.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(61) = 32766 Then
                        LblV_1522.Text = "####℃,####℉"
                    Else
                        LblV_1522.Text = Common_HED300.Cint16(RealTimeData(61)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(61)) * 1.8, "###") & "℉"
                    End If

                    If RealTimeData(63) = 32767 Then
                        LblV_1523.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(63) = 32766 Then
                        LblV_1523.Text = "####℃,####℉"
                    Else
                        LblV_1523.Text = Common_HED300.Cint16(RealTimeData(63)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(63)) * 1.8, "###") & "℉"
                    End If

                    ' Register 83 gates the extra fields. Values of 11 or more show labels 1601 to
                    ' 1628, 13 or more add 1629 to 1631, and 15 or more add 1632. For example, 12
                    ' fills 1601 to 1628 and dashes 1629 to 1632, while anything below 11 dashes
                    ' all 32 labels in the Else branch. LblV_5 further down shows the same
                    ' register, as 'V1.2' when it holds 12.
                    If RealTimeData(83) >= 11 Then
                        If RealTimeData(102) = 32767 Then
                            LblV_1601.Text = "++++kPa"
                        ElseIf RealTimeData(102) = 32766 Then
                            LblV_1601.Text = "####kPa"
                        Else
                            LblV_1601.Text = Common_HED300.Cint16(RealTimeData(102)) & "kPa"
                        End If

                        If RealTimeData(103) = 32767 Then
                            LblV_1602.Text = "++++kPa"
                        ElseIf RealTimeData(103) = 32766 Then
                            LblV_1602.Text = "####kPa"
                        Else
                            LblV_1602.Text = Common_HED300.Cint16(RealTimeData(103)) & "kPa"
                        End If

                        If RealTimeData(137) = 32767 Then
                            LblV_1603.Text = "++++kPa"
                        ElseIf RealTimeData(137) = 32766 Then
                            LblV_1603.Text = "####kPa"
                        Else
                            LblV_1603.Text = Common_HED300.Cint16(RealTimeData(137)) & "kPa"
                        End If

                        ' Register 134 lies between the pressure registers 135 to 137 but is shown
                        ' as a temperature with the Celsius and Fahrenheit formula.
                        If RealTimeData(134) = 32767 Then
                            LblV_1604.Text = "++++℃,++++℉"
                        ElseIf RealTimeData(134) = 32766 Then
                            LblV_1604.Text = "####℃,####℉"
                        Else
                            LblV_1604.Text = Common_HED300.Cint16(RealTimeData(134)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(134)) * 1.8, "###") & "℉"
                        End If

                        If RealTimeData(135) = 32767 Then
                            LblV_1605.Text = "++++kPa"
                        ElseIf RealTimeData(135) = 32766 Then
                            LblV_1605.Text = "####kPa"
                        Else
                            LblV_1605.Text = Common_HED300.Cint16(RealTimeData(135)) & "kPa"
                        End If

                        If RealTimeData(136) = 32767 Then
                            LblV_1606.Text = "++++kPa"
                        ElseIf RealTimeData(136) = 32766 Then
                            LblV_1606.Text = "####kPa"
                        Else
                            LblV_1606.Text = Common_HED300.Cint16(RealTimeData(136)) & "kPa"
                        End If

                        If RealTimeData(138) = 32767 Then
                            LblV_1607.Text = "++++℃,++++℉"
                        ElseIf RealTimeData(138) = 32766 Then
                            LblV_1607.Text = "####℃,####℉"
                        Else
                            LblV_1607.Text = Common_HED300.Cint16(RealTimeData(138)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(138)) * 1.8, "###") & "℉"
                        End If

                        If RealTimeData(139) = 32767 Then
                            LblV_1608.Text = "++++%"
                        ElseIf RealTimeData(139) = 32766 Then
                            LblV_1608.Text = "####%"
                        Else
                            LblV_1608.Text = Common_HED300.Cint16(RealTimeData(139)) & "%"
                        End If

                        ' Registers 65 to 71, 75 to 82 and 97 to 101 are all temperatures with the
                        ' same formula. The label numbers run on consecutively from 1609 to 1628
                        ' while the register numbers jump.
                        If RealTimeData(65) = 32767 Then
                            LblV_1609.Text = "++++℃,++++℉"
                        ElseIf RealTimeData(65) = 32766 Then
                            LblV_1609.Text = "####℃,####℉"
                        Else
                            LblV_1609.Text = Common_HED300.Cint16(RealTimeData(65)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(65)) * 1.8, "###") & "℉"
                        End If

                        If RealTimeData(66) = 32767 Then
                            LblV_1610.Text = "++++℃,++++℉"
                        ElseIf RealTimeData(66) = 32766 Then
                            LblV_1610.Text = "####℃,####℉"
                        Else
                            LblV_1610.Text = Common_HED300.Cint16(RealTimeData(66)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(66)) * 1.8, "###") & "℉"
                        End If

                        If RealTimeData(67) = 32767 Then
                            LblV_1611.Text = "++++℃,++++℉"
                        ElseIf RealTimeData(67) = 32766 Then
                            LblV_1611.Text = "####℃,####℉"
                        Else
                            LblV_1611.Text = Common_HED300.Cint16(RealTimeData(67)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(67)) * 1.8, "###") & "℉"
                        End If

                        If RealTimeData(68) = 32767 Then
                            LblV_1612.Text = "++++℃,++++℉"
                        ElseIf RealTimeData(68) = 32766 Then
                            LblV_1612.Text = "####℃,####℉"
                        Else
                            LblV_1612.Text = Common_HED300.Cint16(RealTimeData(68)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(68)) * 1.8, "###") & "℉"
                        End If

                        If RealTimeData(69) = 32767 Then
                            LblV_1613.Text = "++++℃,++++℉"
                        ElseIf RealTimeData(69) = 32766 Then
                            LblV_1613.Text = "####℃,####℉"
                        Else
                            LblV_1613.Text = Common_HED300.Cint16(RealTimeData(69)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(69)) * 1.8, "###") & "℉"
                        End If

                        If RealTimeData(70) = 32767 Then
                            LblV_1614.Text = "++++℃,++++℉"
                        ElseIf RealTimeData(70) = 32766 Then
                            LblV_1614.Text = "####℃,####℉"
                        Else
                            LblV_1614.Text = Common_HED300.Cint16(RealTimeData(70)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(70)) * 1.8, "###") & "℉"
                        End If

                        If RealTimeData(71) = 32767 Then
                            LblV_1615.Text = "++++℃,++++℉"
                        ElseIf RealTimeData(71) = 32766 Then
                            LblV_1615.Text = "####℃,####℉"
                        Else
                            LblV_1615.Text = Common_HED300.Cint16(RealTimeData(71)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(71)) * 1.8, "###") & "℉"
                        End If

                        If RealTimeData(75) = 32767 Then
                            LblV_1616.Text = "++++℃,++++℉"
                        ElseIf RealTimeData(75) = 32766 Then
                            LblV_1616.Text = "####℃,####℉"
                        Else
                            LblV_1616.Text = Common_HED300.Cint16(RealTimeData(75)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(75)) * 1.8, "###") & "℉"
                        End If

                        If RealTimeData(76) = 32767 Then
                            LblV_1617.Text = "++++℃,++++℉"
                        ElseIf RealTimeData(76) = 32766 Then
                            LblV_1617.Text = "####℃,####℉"
                        Else
                            LblV_1617.Text = Common_HED300.Cint16(RealTimeData(76)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(76)) * 1.8, "###") & "℉"
                        End If

                        If RealTimeData(77) = 32767 Then
                            LblV_1618.Text = "++++℃,++++℉"
                        ElseIf RealTimeData(77) = 32766 Then
                            LblV_1618.Text = "####℃,####℉"
                        Else
                            LblV_1618.Text = Common_HED300.Cint16(RealTimeData(77)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(77)) * 1.8, "###") & "℉"
                        End If

                        If RealTimeData(78) = 32767 Then
                            LblV_1619.Text = "++++℃,++++℉"
                        ElseIf RealTimeData(78) = 32766 Then
                            LblV_1619.Text = "####℃,####℉"
                        Else
                            LblV_1619.Text = Common_HED300.Cint16(RealTimeData(78)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(78)) * 1.8, "###") & "℉"
                        End If

                        If RealTimeData(79) = 32767 Then
                            LblV_1620.Text = "++++℃,++++℉"
                        ElseIf RealTimeData(79) = 32766 Then
                            LblV_1620.Text = "####℃,####℉"
                        Else
                            LblV_1620.Text = Common_HED300.Cint16(RealTimeData(79)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(79)) * 1.8, "###") & "℉"
                        End If

                        If RealTimeData(80) = 32767 Then
                            LblV_1621.Text = "++++℃,++++℉"
                        ElseIf RealTimeData(80) = 32766 Then
                            LblV_1621.Text = "####℃,####℉"
                        Else
                            LblV_1621.Text = Common_HED300.Cint16(RealTimeData(80)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(80)) * 1.8, "###") & "℉"
                        End If

                        If RealTimeData(81) = 32767 Then
                            LblV_1622.Text = "++++℃,++++℉"
                        ElseIf RealTimeData(81) = 32766 Then
                            LblV_1622.Text = "####℃,####℉"
                        Else
                            LblV_1622.Text = Common_HED300.Cint16(RealTimeData(81)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(81)) * 1.8, "###") & "℉"
                        End If

                        If RealTimeData(82) = 32767 Then
                            LblV_1623.Text = "++++℃,++++℉"
                        ElseIf RealTimeData(82) = 32766 Then
                            LblV_1623.Text = "####℃,####℉"
                        Else
                            LblV_1623.Text = Common_HED300.Cint16(RealTimeData(82)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(82)) * 1.8, "###") & "℉"
                        End If

                        If RealTimeData(97) = 32767 Then
                            LblV_1624.Text = "++++℃,++++℉"
                        ElseIf RealTimeData(97) = 32766 Then
                            LblV_1624.Text = "####℃,####℉"
                        Else
                            LblV_1624.Text = Common_HED300.Cint16(RealTimeData(97)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(97)) * 1.8, "###") & "℉"
                        End If

                        If RealTimeData(98) = 32767 Then
                            LblV_1625.Text = "++++℃,++++℉"
                        ElseIf RealTimeData(98) = 32766 Then
                            LblV_1625.Text = "####℃,####℉"
                        Else
                            LblV_1625.Text = Common_HED300.Cint16(RealTimeData(98)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(98)) * 1.8, "###") & "℉"
                        End If

                        If RealTimeData(99) = 32767 Then
                            LblV_1626.Text = "++++℃,++++℉"
                        ElseIf RealTimeData(99) = 32766 Then
                            LblV_1626.Text = "####℃,####℉"
                        Else
                            LblV_1626.Text = Common_HED300.Cint16(RealTimeData(99)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(99)) * 1.8, "###") & "℉"
                        End If

                        If RealTimeData(100) = 32767 Then
                            LblV_1627.Text = "++++℃,++++℉"
                        ElseIf RealTimeData(100) = 32766 Then
                            LblV_1627.Text = "####℃,####℉"
                        Else
                            LblV_1627.Text = Common_HED300.Cint16(RealTimeData(100)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(100)) * 1.8, "###") & "℉"
                        End If

                        If RealTimeData(101) = 32767 Then
                            LblV_1628.Text = "++++℃,++++℉"
                        ElseIf RealTimeData(101) = 32766 Then
                            LblV_1628.Text = "####℃,####℉"
                        Else
                            LblV_1628.Text = Common_HED300.Cint16(RealTimeData(101)) & "℃," & Format(32 + Common_HED300.Cint16(RealTimeData(101)) * 1.8, "###") & "℉"
                        End If

                        ' This check is nested inside the 11-or-more branch, so it only decides
                        ' labels 1629 to 1631 once register 83 has already reached 11.
                        If RealTimeData(83) >= 13 Then
                            If RealTimeData(140) = 32767 Then
                                LblV_1629.Text = "++++km/h"
                            ElseIf RealTimeData(140) = 32766 Then
                                LblV_1629.Text = "####km/h"
                            Else
                                ' Speed is shown as the Cint16 value without scaling, so 80 reads
                                ' '80km/h'.
                                LblV_1629.Text = Common_HED300.Cint16(RealTimeData(140)) & "km/h"
                            End If

                            If RealTimeData(141) = 32767 Then
                                LblV_1630.Text = "++++%"
                            ElseIf RealTimeData(141) = 32766 Then
                                LblV_1630.Text = "####%"
                            Else
                                LblV_1630.Text = Common_HED300.Cint16(RealTimeData(141)) & "%"
                            End If

                            ' The unit of register 142 depends on the ModValue of BigConfig_1100
                            ' entry 34. A value of 0 shows tenths in L/min; any other value shows
                            ' hundredths in m³/h. For example, 123 reads '12.3L/min' in the first
                            ' case and '1.23m³/h' in the second.
                            If BigConfig_1100.ConfigList(34).ModValue = 0 Then
                                If RealTimeData(142) = 32767 Then
                                    LblV_1631.Text = "++++L/min"
                                ElseIf RealTimeData(142) = 32766 Then
                                    LblV_1631.Text = "####L/min"
                                Else
                                    LblV_1631.Text = Format(Common_HED300.Cint16(RealTimeData(142)) / 10, "0.0") & "L/min"
                                End If
                            Else
                                If RealTimeData(142) = 32767 Then

                                    LblV_1631.Text = "++++m³/h"
                                ElseIf RealTimeData(142) = 32766 Then
                                    LblV_1631.Text = "####m³/h"
                                Else
                                    ' Hundredths are kept to two decimals, so 5 reads '0.05m³/h'
                                    ' and 1500 reads '15.00m³/h'.
                                    LblV_1631.Text = Format(Common_HED300.Cint16(RealTimeData(142)) / 100, "0.00") & "m³/h"
                                End If
                            End If
                        Else
                            ' These dashes replace values left over from a tick when register 83
                            ' was higher, since labels otherwise keep their last text.
                            LblV_1629.Text = "---"
                            LblV_1630.Text = "---"
                            LblV_1631.Text = "---"
                        End If

                        If RealTimeData(83) >= 15 Then
                            If RealTimeData(143) = 32767 Then
                                LblV_1632.Text = "++++RPM"
                            ElseIf RealTimeData(143) = 32766 Then
                                LblV_1632.Text = "####RPM"
                            Else
                                ' Register 143 is appended to 'RPM' as stored, unlike the Cint16
                                ' values around it, and with no space before the unit.
                                LblV_1632.Text = RealTimeData(143) & "RPM"
                            End If
                        Else
                            LblV_1632.Text = "---"
                        End If
                    Else
                        ' All 32 gated labels are dashed here, including 1629 to 1632, so none
                        ' keeps a value from an earlier tick when register 83 was higher.
                        LblV_1601.Text = "---"
                        LblV_1602.Text = "---"
                        LblV_1603.Text = "---"
                        LblV_1604.Text = "---"
                        LblV_1605.Text = "---"
                        LblV_1606.Text = "---"
                        LblV_1607.Text = "---"
                        LblV_1608.Text = "---"
                        LblV_1609.Text = "---"
                        LblV_1610.Text = "---"
                        LblV_1611.Text = "---"
                        LblV_1612.Text = "---"
                        LblV_1613.Text = "---"
                        LblV_1614.Text = "---"
                        LblV_1615.Text = "---"
                        LblV_1616.Text = "---"
                        LblV_1617.Text = "---"
                        LblV_1618.Text = "---"
                        LblV_1619.Text = "---"
                        LblV_1620.Text = "---"
                        LblV_1621.Text = "---"
                        LblV_1622.Text = "---"
                        LblV_1623.Text = "---"
                        LblV_1624.Text = "---"
                        LblV_1625.Text = "---"
                        LblV_1626.Text = "---"
                        LblV_1627.Text = "---"
                        LblV_1628.Text = "---"

                        LblV_1629.Text = "---"
                        LblV_1630.Text = "---"
                        LblV_1631.Text = "---"
                        LblV_1632.Text = "---"
                    End If
                End If

                ' Five indicator pictures are driven from status word 37. The last argument
                ' differs per picture: 2, 3 and 4 for Pic_Start, PictureBox4 and PictureBox5, then
                ' 0 and 1 for PictureBox6 and PictureBox7.
                LedDisplayN1(Pic_Start, BitData(37), 2)
                LedDisplayN1(PictureBox4, BitData(37), 3)
                LedDisplayN1(PictureBox5, BitData(37), 4)
                LedDisplayN1(PictureBox6, BitData(37), 0)
                LedDisplayN1(PictureBox7, BitData(37), 1)

                ' Each of the six sensors pairs a caption label with a value label. GetStrSensor
                ' takes a zero-based index from 0 to 5, while ReadConfigSensor takes the one-based
                ' sensor number from 1 to 6. Sensor 1 therefore uses 0 in one call and 1 in the
                ' other, and both must stay in step when a row is changed.
                LblC_22.Text = GetStrSensor(Monitor_string.传感器1字符串, Monitor_string.传感器1其他字符串, 0)
                ' ReadConfigSensor receives this sensor's type, curve type and display-unit fields
                ' from Config_1300, the matching JianKong value and both labels. The handler
                ' itself does not format LblV_22 to LblV_27.
                ReadConfigSensor(1, Config_1300.传感器1类型, Config_1300.传感器1曲线类型, Config_1300.传感器1显示单位, JianKong.传感器1数值可编程1, LblC_22, LblV_22)

                LblC_23.Text = GetStrSensor(Monitor_string.传感器2字符串, Monitor_string.传感器2其他字符串, 1)
                ReadConfigSensor(2, Config_1300.传感器2类型, Config_1300.传感器2曲线类型, Config_1300.传感器2显示单位, JianKong.传感器2数值可编程2, LblC_23, LblV_23)

                LblC_24.Text = GetStrSensor(Monitor_string.传感器3字符串, Monitor_string.传感器3其他字符串, 2)
                ReadConfigSensor(3, Config_1300.传感器3类型, Config_1300.传感器3曲线类型, Config_1300.传感器3显示单位, JianKong.传感器3数值可编程3, LblC_24, LblV_24)

                LblC_25.Text = GetStrSensor(Monitor_string.传感器4字符串, Monitor_string.传感器4其他字符串, 3)
                ReadConfigSensor(4, Config_1300.传感器4类型, Config_1300.传感器4曲线类型, Config_1300.传感器4显示单位, JianKong.传感器4数值可编程4, LblC_25, LblV_25)

                LblC_26.Text = GetStrSensor(Monitor_string.传感器5字符串, Monitor_string.传感器5其他字符串, 4)
                ReadConfigSensor(5, Config_1300.传感器5类型, Config_1300.传感器5曲线类型, Config_1300.传感器5显示单位, JianKong.传感器5数值可编程5, LblC_26, LblV_26)

                LblC_27.Text = GetStrSensor(Monitor_string.传感器6字符串, Monitor_string.传感器6其他字符串, 5)
                ReadConfigSensor(6, Config_1300.传感器6类型, Config_1300.传感器6曲线类型, Config_1300.传感器6显示单位, JianKong.传感器6数值可编程6, LblC_27, LblV_27)

                ' The running hours are register 53 as the high word times 65536 plus register 52
                ' as the low word, in tenths of an hour. For example, high 0 and low 12345 show
                ' "1234.5h". The value &H7FFFFFFF shows as "++++" and &H7FFFFFFE shows as "####".
                ' Every other value goes through the scaling.
                Dim tmp As Integer = RealTimeData(53) * 65536 + RealTimeData(52)
                If tmp = &H7FFFFFFF Then
                    LblV_1524.Text = "++++"
                ElseIf tmp = &H7FFFFFFE Then
                    LblV_1524.Text = "####"
                Else
                    ' The Double product keeps one decimal place for odd tenths. The text comes
                    ' from the default conversion of temp followed by 'h', with no fixed format
                    ' pattern.
                    Dim temp = CDbl(tmp) * 0.1
                    LblV_1524.Text = temp & "h"
                End If

                ' Bit 7 of status word 0 chooses between the running text and the stop text. The
                ' language check picks the Chinese or the English wording, and any Language value
                ' other than 中文 gets English.
                If BitState(BitData(0), 7) Then
                    If Language = _Language.中文 Then
                        LblV_53.Text = "正常运行"
                    Else
                        LblV_53.Text = "Running"
                    End If
                Else

                    If Language = _Language.中文 Then
                        LblV_53.Text = "停机模式"
                    Else
                        LblV_53.Text = "Stop Mode"
                    End If
                End If
                ' Run time comes from three registers shown as hours, minutes and seconds.
                ' '######0:' prints the hours without padding plus a colon, and '00:' and '00' pad
                ' minutes and seconds to two digits. For example, 123, 4 and 5 give '123:04:05'.
                LblV_52.Text = Format(RealTimeData(72), "######0:") & Format(RealTimeData(73), "00:") & Format(RealTimeData(74), "00")

                ' Ten maintenance timers follow one layout. Timer k, counting from 0, is enabled
                ' by the ModValue of BigConfig_2100 entry 44 × k and reads registers 104 + 3k to
                ' 106 + 3k. For example, the last timer, k = 9, checks entry 396 and shows
                ' registers 131, 132 and 133. ModValue 0 shows '- - -' instead and reads none of
                ' its registers.
                If BigConfig_2100.ConfigList(0).ModValue = 0 Then
                    LblV_1201.Text = "- - -"
                Else
                    LblV_1201.Text = Format(RealTimeData(104), "######0:") & Format(RealTimeData(105), "00:") & Format(RealTimeData(106), "00")
                End If
                If BigConfig_2100.ConfigList(44).ModValue = 0 Then
                    LblV_1202.Text = "- - -"
                Else
                    LblV_1202.Text = Format(RealTimeData(107), "######0:") & Format(RealTimeData(108), "00:") & Format(RealTimeData(109), "00")
                End If
                If BigConfig_2100.ConfigList(88).ModValue = 0 Then
                    LblV_1203.Text = "- - -"
                Else
                    LblV_1203.Text = Format(RealTimeData(110), "######0:") & Format(RealTimeData(111), "00:") & Format(RealTimeData(112), "00")
                End If
                If BigConfig_2100.ConfigList(132).ModValue = 0 Then
                    LblV_1204.Text = "- - -"
                Else
                    LblV_1204.Text = Format(RealTimeData(113), "######0:") & Format(RealTimeData(114), "00:") & Format(RealTimeData(115), "00")
                End If
                If BigConfig_2100.ConfigList(176).ModValue = 0 Then
                    LblV_1205.Text = "- - -"
                Else
                    LblV_1205.Text = Format(RealTimeData(116), "######0:") & Format(RealTimeData(117), "00:") & Format(RealTimeData(118), "00")
                End If

                If BigConfig_2100.ConfigList(220).ModValue = 0 Then
                    LblV_1206.Text = "- - -"
                Else
                    LblV_1206.Text = Format(RealTimeData(119), "######0:") & Format(RealTimeData(120), "00:") & Format(RealTimeData(121), "00")
                End If
                If BigConfig_2100.ConfigList(264).ModValue = 0 Then
                    LblV_1207.Text = "- - -"
                Else
                    LblV_1207.Text = Format(RealTimeData(122), "######0:") & Format(RealTimeData(123), "00:") & Format(RealTimeData(124), "00")
                End If

                If BigConfig_2100.ConfigList(308).ModValue = 0 Then
                    LblV_1208.Text = "- - -"
                Else
                    LblV_1208.Text = Format(RealTimeData(125), "######0:") & Format(RealTimeData(126), "00:") & Format(RealTimeData(127), "00")
                End If
                If BigConfig_2100.ConfigList(352).ModValue = 0 Then
                    LblV_1209.Text = "- - -"
                Else
                    LblV_1209.Text = Format(RealTimeData(128), "######0:") & Format(RealTimeData(129), "00:") & Format(RealTimeData(130), "00")
                End If
                If BigConfig_2100.ConfigList(396).ModValue = 0 Then
                    LblV_1210.Text = "- - -"
                Else
                    LblV_1210.Text = Format(RealTimeData(131), "######0:") & Format(RealTimeData(132), "00:") & Format(RealTimeData(133), "00")
                End If

                ' The caption lookups for the same ten timers pass the zero-based index 0 to 9
                ' together with the matching label fields of Monitor_string, so caption k sits
                ' beside the value gated by entry 44 × k.
                LblC_1201.Text = GetTrans(Monitor_string.维护1标签, Monitor_string.维护1扩展标签, 0)
                LblC_1202.Text = GetTrans(Monitor_string.维护2标签, Monitor_string.维护2扩展标签, 1)
                LblC_1203.Text = GetTrans(Monitor_string.维护3标签, Monitor_string.维护3扩展标签, 2)
                LblC_1204.Text = GetTrans(Monitor_string.维护4标签, Monitor_string.维护4扩展标签, 3)
                LblC_1205.Text = GetTrans(Monitor_string.维护5标签, Monitor_string.维护5扩展标签, 4)
                LblC_1206.Text = GetTrans(Monitor_string.维护6标签, Monitor_string.维护6扩展标签, 5)
                LblC_1207.Text = GetTrans(Monitor_string.维护7标签, Monitor_string.维护7扩展标签, 6)
                LblC_1208.Text = GetTrans(Monitor_string.维护8标签, Monitor_string.维护8扩展标签, 7)
                LblC_1209.Text = GetTrans(Monitor_string.维护9标签, Monitor_string.维护9扩展标签, 8)
                LblC_1210.Text = GetTrans(Monitor_string.维护10标签, Monitor_string.维护10扩展标签, 9)

                ' Registers 83 and 84 hold tenths and are shown with a 'V' prefix, so 13 reads
                ' 'V1.3'.
                LblV_5.Text = "V" & Format(RealTimeData(83) / 10, "0.0")
                LblV_3.Text = "V" & Format(RealTimeData(84) / 10, "0.0")
                ' The date is built from registers 85, 86 and 87, with the literal '20' placed
                ' before the year register. Each part is padded to two digits and the parts are
                ' joined with '-'.
                LblV_7.Text = "20" & Format(RealTimeData(85), "00") & "-" & Format(RealTimeData(86), "00") & "-" & Format(RealTimeData(87), "00")

                ' Warnings are collected in a new list in a fixed order. The list box therefore
                ' follows the order of these checks, not the order in which the warnings appeared.
                Dim al As New List(Of String)

                ' Word 20 carries the general warnings on bits 0 to 4, 9 to 11 and 15; its other
                ' bits are not checked here. These entries pass empty strings and mode 0, so the
                ' text depends only on the UseStr value.
                If BitState(BitData(20), 0) Then
                    al.Add(GetStr(UseStr.发动机超速警告, "", "", 0))
                End If

                If BitState(BitData(20), 1) Then
                    al.Add(GetStr(UseStr.发动机欠速警告, "", "", 0))
                End If

                If BitState(BitData(20), 2) Then
                    al.Add(GetStr(UseStr.速度信号丢失警告, "", "", 0))
                End If

                If BitState(BitData(20), 3) Then
                    al.Add(GetStr(UseStr.请手动再生, "", "", 0))
                End If

                If BitState(BitData(20), 4) Then
                    al.Add(GetStr(UseStr.NCD错误, "", "", 0))
                End If

                If BitState(BitData(20), 9) Then
                    al.Add(GetStr(UseStr.充电失败警告, "", "", 0))
                End If

                If BitState(BitData(20), 10) Then
                    al.Add(GetStr(UseStr.电池过压警告, "", "", 0))
                End If

                If BitState(BitData(20), 11) Then
                    al.Add(GetStr(UseStr.电池欠压警告, "", "", 0))
                End If

                If BitState(BitData(20), 15) Then
                    al.Add(GetStr(UseStr.ECU警告, "", "", 0))
                End If
                ' Bits 0 to 4 of word 21 add the next five warnings. Bits 8 to 15 of the same word
                ' belong to the sensor block below, and bits 5 to 7 are not checked.
                If BitState(BitData(21), 0) Then
                    al.Add(GetStr(UseStr.冷却液温度ECU高, "", "", 0))
                End If
                If BitState(BitData(21), 1) Then
                    al.Add(GetStr(UseStr.冷却液温度ECU低, "", "", 0))
                End If
                If BitState(BitData(21), 2) Then
                    al.Add(GetStr(UseStr.发动机油压ECU高, "", "", 0))
                End If
                If BitState(BitData(21), 3) Then
                    al.Add(GetStr(UseStr.发动机油压ECU低, "", "", 0))
                End If
                If BitState(BitData(21), 4) Then
                    al.Add(GetStr(UseStr.ECU后处理警告, "", "", 0))
                End If
                ' Word 23 is checked only on bit 15, and word 24 only on bits 0 to 2. The input
                ' warnings pass that input's two Monitor_string texts, so they carry the same
                ' names as the input captions at the top.
                If BitState(BitData(23), 15) Then
                    al.Add(GetStr(UseStr.授权时间到警告, "", "", 0))
                End If

                If BitState(BitData(24), 0) Then
                    al.Add(GetStr(UseStr.输入口1警告, Monitor_string.输入口1字符串, Monitor_string.输入口1扩展字符串, 0))
                End If
                If BitState(BitData(24), 1) Then
                    al.Add(GetStr(UseStr.输入口2警告, Monitor_string.输入口2字符串, Monitor_string.输入口2扩展字符串, 0))
                End If
                If BitState(BitData(24), 2) Then
                    al.Add(GetStr(UseStr.输入口3警告, Monitor_string.输入口3字符串, Monitor_string.输入口3扩展字符串, 0))
                End If

                If BitState(BitData(21), 8) Then
                    ' Each sensor n has four consecutive status bits. Counting across words 21 and
                    ' 22, they start at bit 8 + 4 × (n − 1) of word 21: sensor 1 uses word 21 bits
                    ' 8 to 11, sensor 2 bits 12 to 15, and sensor 3 starts again at word 22 bit 0.
                    ' The fourth argument, 1 to 4, follows the bit order within the group, and the
                    ' three flags compare BigConfig_1300 entries 390, 407 and 424 with n.
                    al.Add(GetStrWithSensor(UseStr.可编程传感器1开路警告, Monitor_string.传感器1字符串, Monitor_string.传感器1其他字符串, 1, BigConfig_1300.ConfigList(390).IndataValue = 1, BigConfig_1300.ConfigList(407).IndataValue = 1, BigConfig_1300.ConfigList(424).IndataValue = 1))
                End If
                If BitState(BitData(21), 9) Then
                    al.Add(GetStrWithSensor(UseStr.可编程传感器1高警告, Monitor_string.传感器1字符串, Monitor_string.传感器1其他字符串, 2, BigConfig_1300.ConfigList(390).IndataValue = 1, BigConfig_1300.ConfigList(407).IndataValue = 1, BigConfig_1300.ConfigList(424).IndataValue = 1))
                End If
                If BitState(BitData(21), 10) Then
                    al.Add(GetStrWithSensor(UseStr.可编程传感器1低警告, Monitor_string.传感器1字符串, Monitor_string.传感器1其他字符串, 3, BigConfig_1300.ConfigList(390).IndataValue = 1, BigConfig_1300.ConfigList(407).IndataValue = 1, BigConfig_1300.ConfigList(424).IndataValue = 1))
                End If
                If BitState(BitData(21), 11) Then
                    al.Add(GetStrWithSensor(UseStr.可编程传感器1错误, Monitor_string.传感器1字符串, Monitor_string.传感器1其他字符串, 4, BigConfig_1300.ConfigList(390).IndataValue = 1, BigConfig_1300.ConfigList(407).IndataValue = 1, BigConfig_1300.ConfigList(424).IndataValue = 1))
                End If
                ' 传感器2
                If BitState(BitData(21), 12) Then
                    ' Sensor 2 compares the same three entries with 2. A flag is True only for the
                    ' sensor whose number that entry holds, so at most one sensor gets each flag
                    ' set.
                    al.Add(GetStrWithSensor(UseStr.可编程传感器2开路警告, Monitor_string.传感器2字符串, Monitor_string.传感器2其他字符串, 1, BigConfig_1300.ConfigList(390).IndataValue = 2, BigConfig_1300.ConfigList(407).IndataValue = 2, BigConfig_1300.ConfigList(424).IndataValue = 2))
                End If
                If BitState(BitData(21), 13) Then
                    al.Add(GetStrWithSensor(UseStr.可编程传感器2高警告, Monitor_string.传感器2字符串, Monitor_string.传感器2其他字符串, 2, BigConfig_1300.ConfigList(390).IndataValue = 2, BigConfig_1300.ConfigList(407).IndataValue = 2, BigConfig_1300.ConfigList(424).IndataValue = 2))
                End If
                If BitState(BitData(21), 14) Then
                    al.Add(GetStrWithSensor(UseStr.可编程传感器2低警告, Monitor_string.传感器2字符串, Monitor_string.传感器2其他字符串, 3, BigConfig_1300.ConfigList(390).IndataValue = 2, BigConfig_1300.ConfigList(407).IndataValue = 2, BigConfig_1300.ConfigList(424).IndataValue = 2))
                End If
                If BitState(BitData(21), 15) Then
                    al.Add(GetStrWithSensor(UseStr.可编程传感器2错误, Monitor_string.传感器2字符串, Monitor_string.传感器2其他字符串, 4, BigConfig_1300.ConfigList(390).IndataValue = 2, BigConfig_1300.ConfigList(407).IndataValue = 2, BigConfig_1300.ConfigList(424).IndataValue = 2))
                End If
                ' 传感器3
                If BitState(BitData(22), 0) Then
                    ' Sensor 3 is the first group in word 22, so its bits restart at 0. Sensors 4,
                    ' 5 and 6 follow at bits 4, 8 and 12.
                    al.Add(GetStrWithSensor(UseStr.可编程传感器3开路警告, Monitor_string.传感器3字符串, Monitor_string.传感器3其他字符串, 1, BigConfig_1300.ConfigList(390).IndataValue = 3, BigConfig_1300.ConfigList(407).IndataValue = 3, BigConfig_1300.ConfigList(424).IndataValue = 3))
                End If
                If BitState(BitData(22), 1) Then
                    al.Add(GetStrWithSensor(UseStr.可编程传感器3高警告, Monitor_string.传感器3字符串, Monitor_string.传感器3其他字符串, 2, BigConfig_1300.ConfigList(390).IndataValue = 3, BigConfig_1300.ConfigList(407).IndataValue = 3, BigConfig_1300.ConfigList(424).IndataValue = 3))
                End If
                If BitState(BitData(22), 2) Then
                    al.Add(GetStrWithSensor(UseStr.可编程传感器3低警告, Monitor_string.传感器3字符串, Monitor_string.传感器3其他字符串, 3, BigConfig_1300.ConfigList(390).IndataValue = 3, BigConfig_1300.ConfigList(407).IndataValue = 3, BigConfig_1300.ConfigList(424).IndataValue = 3))
                End If
                If BitState(BitData(22), 3) Then
                    al.Add(GetStrWithSensor(UseStr.可编程传感器3错误, Monitor_string.传感器3字符串, Monitor_string.传感器3其他字符串, 4, BigConfig_1300.ConfigList(390).IndataValue = 3, BigConfig_1300.ConfigList(407).IndataValue = 3, BigConfig_1300.ConfigList(424).IndataValue = 3))
                End If
                ' 传感器4
                If BitState(BitData(22), 4) Then
                    al.Add(GetStrWithSensor(UseStr.可编程传感器4开路警告, Monitor_string.传感器4字符串, Monitor_string.传感器4其他字符串, 1, BigConfig_1300.ConfigList(390).IndataValue = 4, BigConfig_1300.ConfigList(407).IndataValue = 4, BigConfig_1300.ConfigList(424).IndataValue = 4))
                End If
                If BitState(BitData(22), 5) Then
                    al.Add(GetStrWithSensor(UseStr.可编程传感器4高警告, Monitor_string.传感器4字符串, Monitor_string.传感器4其他字符串, 2, BigConfig_1300.ConfigList(390).IndataValue = 4, BigConfig_1300.ConfigList(407).IndataValue = 4, BigConfig_1300.ConfigList(424).IndataValue = 4))
                End If
                If BitState(BitData(22), 6) Then
                    al.Add(GetStrWithSensor(UseStr.可编程传感器4低警告, Monitor_string.传感器4字符串, Monitor_string.传感器4其他字符串, 3, BigConfig_1300.ConfigList(390).IndataValue = 4, BigConfig_1300.ConfigList(407).IndataValue = 4, BigConfig_1300.ConfigList(424).IndataValue = 4))
                End If
                If BitState(BitData(22), 7) Then
                    al.Add(GetStrWithSensor(UseStr.可编程传感器4错误, Monitor_string.传感器4字符串, Monitor_string.传感器4其他字符串, 4, BigConfig_1300.ConfigList(390).IndataValue = 4, BigConfig_1300.ConfigList(407).IndataValue = 4, BigConfig_1300.ConfigList(424).IndataValue = 4))
                End If
                ' 传感器5
                If BitState(BitData(22), 8) Then
                    al.Add(GetStrWithSensor(UseStr.可编程传感器5开路警告, Monitor_string.传感器5字符串, Monitor_string.传感器5其他字符串, 1, BigConfig_1300.ConfigList(390).IndataValue = 5, BigConfig_1300.ConfigList(407).IndataValue = 5, BigConfig_1300.ConfigList(424).IndataValue = 5))
                End If
                If BitState(BitData(22), 9) Then
                    al.Add(GetStrWithSensor(UseStr.可编程传感器5高警告, Monitor_string.传感器5字符串, Monitor_string.传感器5其他字符串, 2, BigConfig_1300.ConfigList(390).IndataValue = 5, BigConfig_1300.ConfigList(407).IndataValue = 5, BigConfig_1300.ConfigList(424).IndataValue = 5))
                End If
                If BitState(BitData(22), 10) Then
                    al.Add(GetStrWithSensor(UseStr.可编程传感器5低警告, Monitor_string.传感器5字符串, Monitor_string.传感器5其他字符串, 3, BigConfig_1300.ConfigList(390).IndataValue = 5, BigConfig_1300.ConfigList(407).IndataValue = 5, BigConfig_1300.ConfigList(424).IndataValue = 5))
                End If
                If BitState(BitData(22), 11) Then
                    al.Add(GetStrWithSensor(UseStr.可编程传感器5错误, Monitor_string.传感器5字符串, Monitor_string.传感器5其他字符串, 4, BigConfig_1300.ConfigList(390).IndataValue = 5, BigConfig_1300.ConfigList(407).IndataValue = 5, BigConfig_1300.ConfigList(424).IndataValue = 5))
                End If
                ' 传感器6
                If BitState(BitData(22), 12) Then
                    al.Add(GetStrWithSensor(UseStr.可编程传感器6开路警告, Monitor_string.传感器6字符串, Monitor_string.传感器6其他字符串, 1, BigConfig_1300.ConfigList(390).IndataValue = 6, BigConfig_1300.ConfigList(407).IndataValue = 6, BigConfig_1300.ConfigList(424).IndataValue = 6))
                End If
                If BitState(BitData(22), 13) Then
                    al.Add(GetStrWithSensor(UseStr.可编程传感器6高警告, Monitor_string.传感器6字符串, Monitor_string.传感器6其他字符串, 2, BigConfig_1300.ConfigList(390).IndataValue = 6, BigConfig_1300.ConfigList(407).IndataValue = 6, BigConfig_1300.ConfigList(424).IndataValue = 6))
                End If
                If BitState(BitData(22), 14) Then
                    al.Add(GetStrWithSensor(UseStr.可编程传感器6低警告, Monitor_string.传感器6字符串, Monitor_string.传感器6其他字符串, 3, BigConfig_1300.ConfigList(390).IndataValue = 6, BigConfig_1300.ConfigList(407).IndataValue = 6, BigConfig_1300.ConfigList(424).IndataValue = 6))
                End If
                If BitState(BitData(22), 15) Then
                    al.Add(GetStrWithSensor(UseStr.可编程传感器6错误, Monitor_string.传感器6字符串, Monitor_string.传感器6其他字符串, 4, BigConfig_1300.ConfigList(390).IndataValue = 6, BigConfig_1300.ConfigList(407).IndataValue = 6, BigConfig_1300.ConfigList(424).IndataValue = 6))
                End If
                '*****************************************************************
                If BitState(BitData(25), 0) Then
                    ' Maintenance warnings use bits 0 to 9 of word 25, one per timer in the same
                    ' order as the timers above. Each passes mode 5 and the timer's label texts,
                    ' so the warning names the same item as its caption.
                    al.Add(GetStr(UseStr.维护1维护时间到, Monitor_string.维护1标签, Monitor_string.维护1扩展标签, 5))
                End If
                If BitState(BitData(25), 1) Then
                    al.Add(GetStr(UseStr.维护2维护时间到, Monitor_string.维护2标签, Monitor_string.维护2扩展标签, 5))
                End If
                If BitState(BitData(25), 2) Then
                    al.Add(GetStr(UseStr.维护3维护时间到, Monitor_string.维护3标签, Monitor_string.维护3扩展标签, 5))
                End If
                If BitState(BitData(25), 3) Then
                    al.Add(GetStr(UseStr.维护4维护时间到, Monitor_string.维护4标签, Monitor_string.维护4扩展标签, 5))
                End If
                If BitState(BitData(25), 4) Then
                    al.Add(GetStr(UseStr.维护5维护时间到, Monitor_string.维护5标签, Monitor_string.维护5扩展标签, 5))
                End If
                If BitState(BitData(25), 5) Then
                    al.Add(GetStr(UseStr.维护6维护时间到, Monitor_string.维护6标签, Monitor_string.维护6扩展标签, 5))
                End If
                If BitState(BitData(25), 6) Then
                    al.Add(GetStr(UseStr.维护7维护时间到, Monitor_string.维护7标签, Monitor_string.维护7扩展标签, 5))
                End If
                If BitState(BitData(25), 7) Then
                    al.Add(GetStr(UseStr.维护8维护时间到, Monitor_string.维护8标签, Monitor_string.维护8扩展标签, 5))
                End If
                If BitState(BitData(25), 8) Then
                    al.Add(GetStr(UseStr.维护9维护时间到, Monitor_string.维护9标签, Monitor_string.维护9扩展标签, 5))
                End If
                If BitState(BitData(25), 9) Then
                    al.Add(GetStr(UseStr.维护10维护时间到, Monitor_string.维护10标签, Monitor_string.维护10扩展标签, 5))
                End If
                '*****************************************************************
                If al.Count <> ListBox4.Items.Count Then
                    ListBox4.Items.Clear()
                    ListBox4.Items.AddRange(al.ToArray)
                Else
                    For Each s As String In al
                        ' Each new text is looked up among the existing items. The first missing
                        ' one triggers a full rebuild, and Exit For stops the scan, since that
                        ' rebuild already brings the box in line with the list.
                        If ListBox4.Items.Contains(s) = False Then
                            ListBox4.Items.Clear()
                            ListBox4.Items.AddRange(al.ToArray)
                            Exit For
                        End If
                    Next s
                End If

                ' While any warning is shown, the header ends with the count; three warnings give
                ' '(3)' after the warning text. Its background swaps between yellow and white on
                ' each tick, so it flashes at the timer interval, and any colour other than yellow
                ' is replaced by yellow.
                If ListBox4.Items.Count > 0 Then
                    Lbl_Alarm4.Visible = True
                    ListBox4.Visible = True
                    ' The count is read from ListBox4 after the update above, so it matches the
                    ' number of warnings collected this tick.
                    Lbl_Alarm4.Text = GetStr(UseStr.警告报警, "", "", 0) & "(" & ListBox4.Items.Count & ")"
                    If Lbl_Alarm4.BackColor <> Color.Yellow Then
                        Lbl_Alarm4.BackColor = Color.Yellow
                    Else
                        Lbl_Alarm4.BackColor = Color.White
                    End If
                Else
                    ' With no warnings, the header text is set to a count of 0 and both the header
                    ' and the list are hidden. The background colour is left as it was.
                    Lbl_Alarm4.Text = GetStr(UseStr.警告报警, "", "", 0) & "(0)"
                    Lbl_Alarm4.Visible = False
                    ListBox4.Visible = False
                End If
                al.Clear()
            End If

        Catch ex As Exception
        Finally
            ' This runs after a normal finish, after an exception and after the error branch, so
            ' polling continues on the next interval whatever happened in this tick.
            Timer1.Enabled = True
        End Try
    End Sub

End Class
