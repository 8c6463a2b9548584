' Refreshes the Frm_GensState display from shared register arrays on each Timer1 tick. Values come
' from RealTimeData, flag bits from BitData and options from the BigConfig and Config tables, and
' they become label text, input pictures, sensor captions, hour counters and an alarm list. Each
' tick stops the timer and sets ReadMonitorData from WConfig. If a communication error flag is up,
' it resets the view and leaves; otherwise it fills the form top to bottom. RealTimeData(51),
' shown as a V-number on LblV_5, is a threshold that decides which fields are filled. The reserved
' codes 32767 and 32766 (2147483647 and 2147483646 for 32-bit pairs) appear as "++++" and "####"
' instead of numbers.
Imports System.Runtime.InteropServices

Partial Public Class Frm_GensState
    Inherits System.Windows.Forms.Form

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer stays stopped while the handler runs, so the next interval starts only after
        ' this refresh ends. The Finally block turns it back on on every exit path.
        Timer1.Enabled = False

        ' ReadMonitorData is set on every tick to the opposite of WConfig, so it follows that flag
        ' with at most one timer interval of delay.
        If NorleNix.Common.ComCmd.WConfig = True Then
            NorleNix.Common.ComCmd.ReadMonitorData = False
        Else
            NorleNix.Common.ComCmd.ReadMonitorData = True
        End If

        ' The four clock labels are shown only when RealTimeData(51) is from 1 to 34; at 0 or at
        ' 35 and above they are hidden. Their text is still written further down while they are
        ' hidden.
        If (RealTimeData(51) >= 35) Or (RealTimeData(51) = 0) Then
            LblC_101.Visible = False
            LblV_101.Visible = False
            LblC_102.Visible = False
            LblV_102.Visible = False
        Else
            LblC_101.Visible = True
            LblV_101.Visible = True
            LblC_102.Visible = True
            LblV_102.Visible = True
        End If

        Try

            ' On either error flag the view is reset, GroupBox3 is greyed and both input pictures
            ' show the off image. Exit Sub inside Try still runs Finally, so the timer restarts.
            If NorleNix.Common.ComData_Err = True Or NorleNix.Common.Com_Err = True Then
                InitView()
                GroupBox3.Enabled = False
                PictureBox1.Image = My.Resources.开关_断
                PictureBox2.Image = My.Resources.开关_断
                Exit Sub
            End If

            ' Bits 14 and 15 of the first flag word drive the two input pictures.
            SetInputPic(BitData(0), 14, PictureBox1)
            SetInputPic(BitData(0), 15, PictureBox2)

            ' This call comes before the first read of Monitor_string, which the input captions,
            ' sensor captions, maintenance captions and alarm texts below all use.
            Get_Monitor_string()

            ' From threshold 17 the input captions use configuration. A custom string is shown
            ' only when ModValue is 0 and the string is not blank. Otherwise ModValue indexes a
            ' language table; for example ModValue 3 in Chinese gives Input_1_C(3). Below 17,
            ' fixed generic captions are used.
            If RealTimeData(51) >= 17 Then
                If BigConfig_1900.ConfigList(0).ModValue = 0 And Monitor_string.输入口1字符串.Trim.Length > 0 Then
                    Label56.Text = Monitor_string.输入口1字符串
                Else
                    If NorleNix.Common.Language = NorleNix.Common._Language.Chinese Then
                        Label56.Text = Input_1_C(BigConfig_1900.ConfigList(0).ModValue)
                    ElseIf NorleNix.Common.Language = NorleNix.Common._Language.TW Then
                        Label56.Text = Input_1_TW(BigConfig_1900.ConfigList(0).ModValue)
                    Else
                        Label56.Text = Input_1_E(BigConfig_1900.ConfigList(0).ModValue)
                    End If
                End If

                ' The second input caption takes its mode from ConfigList(15) and looks it up in
                ' the same Input_1 tables as the first input.
                If BigConfig_1900.ConfigList(15).ModValue = 0 And Monitor_string.输入口2字符串.Trim.Length > 0 Then
                    Label66.Text = Monitor_string.输入口2字符串
                Else
                    If NorleNix.Common.Language = NorleNix.Common._Language.Chinese Then
                        Label66.Text = Input_1_C(BigConfig_1900.ConfigList(15).ModValue)
                    ElseIf NorleNix.Common.Language = NorleNix.Common._Language.TW Then
                        Label66.Text = Input_1_TW(BigConfig_1900.ConfigList(15).ModValue)
                    Else
                        Label66.Text = Input_1_E(BigConfig_1900.ConfigList(15).ModValue)
                    End If
                End If
            Else
                ' The Chinese and TW branches assign the same text.
                If NorleNix.Common.Language = NorleNix.Common._Language.Chinese Then
                    Label56.Text = "输入口1"
                    Label66.Text = "输入口2"
                ElseIf NorleNix.Common.Language = NorleNix.Common._Language.TW Then
                    Label56.Text = "输入口1"
                    Label66.Text = "输入口2"
                Else
                    Label56.Text = "Input 1"
                    Label66.Text = "Input 2"
                End If
            End If


            ' Each single-word reading follows this pattern: 32767 shows "++++", 32766 shows
            ' "####", and any other value is formatted with its unit. The speed word is printed
            ' unscaled.
            If RealTimeData(0) = 32767 Then
                LblV_11.Text = "++++ r/min "
            ElseIf RealTimeData(0) = 32766 Then
                LblV_11.Text = "#### r/min "
            Else
                LblV_11.Text = RealTimeData(0) & " r/min "
            End If
            If RealTimeData(4) = 32767 Then
                LblV_12.Text = "++++ V"
            ElseIf RealTimeData(4) = 32766 Then
                LblV_12.Text = "#### V"
            Else
                ' The value is in tenths; for example 245 gives "24.5 V". The "###0.0" format
                ' keeps at least one integer digit.
                LblV_12.Text = Format((RealTimeData(4) / 10), "###0.0") & " V "
            End If
            If RealTimeData(3) = 32767 Then
                LblV_13.Text = "++++ V"
            ElseIf RealTimeData(3) = 32766 Then
                LblV_13.Text = "#### V"
            Else
                LblV_13.Text = Format((RealTimeData(3) / 10), "###0.0") & " V"
            End If
            If RealTimeData(56) = 32767 Then
                LblV_14.Text = "++++℃,++++℉"
            ElseIf RealTimeData(56) = 32766 Then
                LblV_14.Text = "####℃,####℉"
            Else
                ' The value passes through Cint16 before display, and °F is 32 + °C × 1.8 with no
                ' decimals. For example, if Cint16 yields 25, the label reads "25℃,77℉".
                LblV_14.Text = Cint16(RealTimeData(56)) & "℃," & Format(32 + (Cint16(RealTimeData(56)) * 1.8), "###") & "℉"
            End If

            If RealTimeData(64) = 32767 Then
                LblV_15.Text = "++++kPa,++++bar,++++psi"
            ElseIf RealTimeData(64) = 32766 Then
                LblV_15.Text = "####kPa,####bar,####psi"
            Else
                ' One kPa value is shown three ways: bar is kPa / 100 and psi is kPa × 0.145. For
                ' example, 300 gives "300kPa,3.00bar,43.50psi".
                LblV_15.Text = Cint16(RealTimeData(64)) & "kPa," & Format(Cint16(RealTimeData(64)) / 100, "0.00") & "bar," & Format(Cint16(RealTimeData(64)) * 0.145, "0.00") & "psi"
            End If


            ' When ModValue of the first BigConfig_1100 entry is 0, the whole GroupBox3 block is
            ' skipped. Every label in it whose name starts with "LblV" shows dashes, and caption
            ' labels keep their text.
            If BigConfig_1100.ConfigList(0).ModValue = 0 Then
                GroupBox3.Enabled = False
                ' The loop variable is typed Label, so each control in GroupBox3.Controls is
                ' treated as a Label.
                For Each LBL As Label In GroupBox3.Controls
                    If LBL.Name.StartsWith("LblV") = True Then
                        LBL.Text = "- - -"
                    End If
                Next
            Else
                GroupBox3.Enabled = True

                If RealTimeData(5) = 32767 Then
                    LblV_1301.Text = "++++%"
                ElseIf RealTimeData(5) = 32766 Then
                    LblV_1301.Text = "####%"
                Else
                    ' Some channels go through Cint16 and others, such as RealTimeData(7) below,
                    ' are concatenated raw. Changing a channel's path can change how its values
                    ' display.
                    LblV_1301.Text = Cint16(RealTimeData(5)) & "%"
                End If
                If RealTimeData(6) = 32767 Then
                    LblV_1302.Text = "++++℃,++++℉"
                ElseIf RealTimeData(6) = 32766 Then
                    LblV_1302.Text = "####℃,####℉"
                Else
                    LblV_1302.Text = Cint16(RealTimeData(6)) & "℃," & Format(32 + (Cint16(RealTimeData(6)) * 1.8), "###") & "℉"
                End If
                If RealTimeData(7) = 32767 Then
                    LblV_1303.Text = "++++kPa"
                ElseIf RealTimeData(7) = 32766 Then
                    LblV_1303.Text = "####kPa"
                Else
                    LblV_1303.Text = RealTimeData(7) & "kPa"
                End If
                If RealTimeData(8) = 32767 Then
                    LblV_1304.Text = "++++L/h"
                ElseIf RealTimeData(8) = 32766 Then
                    LblV_1304.Text = "####L/h"
                Else
                    ' The value is in tenths; for example 125 gives "12.5L/h".
                    LblV_1304.Text = Format(Cint16(RealTimeData(8)) / 10, "0.0") & "L/h"
                End If
                If RealTimeData(9) = 32767 Then
                    LblV_1305.Text = "++++kPa"
                ElseIf RealTimeData(9) = 32766 Then
                    LblV_1305.Text = "####kPa"
                Else
                    LblV_1305.Text = RealTimeData(9) & "kPa"
                End If
                If RealTimeData(10) = 32767 Then
                    LblV_1306.Text = "++++℃,++++℉"
                ElseIf RealTimeData(10) = 32766 Then
                    LblV_1306.Text = "####℃,####℉"
                Else
                    LblV_1306.Text = Cint16(RealTimeData(10)) & "℃," & Format(32 + (Cint16(RealTimeData(10)) * 1.8), "###") & "℉"
                End If
                ' The 32-bit total combines two words: RealTimeData(12) is the high word shifted
                ' left 16 bits and RealTimeData(11) is the low word. For example, high 1 and low
                ' 500 give 65536 + 500 = 66036 L. The 32-bit reserved codes are Int32.MaxValue and
                ' one less.
                If (CInt(RealTimeData(12)) << 16) + RealTimeData(11) = 2147483647 Then
                    LblV_1307.Text = "++++ L"
                ElseIf (CInt(RealTimeData(12)) << 16) + RealTimeData(11) = 2147483646 Then
                    LblV_1307.Text = "#### L"
                Else
                    LblV_1307.Text = (CInt(RealTimeData(12)) << 16) + RealTimeData(11) & " L"
                End If
                If RealTimeData(13) = 32767 Then
                    LblV_1308.Text = "++++%"
                ElseIf RealTimeData(13) = 32766 Then
                    LblV_1308.Text = "####%"
                Else
                    LblV_1308.Text = RealTimeData(13) & "%"
                End If
                If RealTimeData(14) = 32767 Then
                    LblV_1309.Text = "++++kPa"
                ElseIf RealTimeData(14) = 32766 Then
                    LblV_1309.Text = "####kPa"
                Else
                    LblV_1309.Text = RealTimeData(14) & "kPa"
                End If
                ' This channel is a yes/no flag rather than a measurement. Both reserved codes
                ' show "Err", 1 shows "YES", and every other value, including 0, shows "NO".
                If RealTimeData(15) = 32767 Then
                    LblV_1310.Text = "Err"
                ElseIf RealTimeData(15) = 32766 Then
                    LblV_1310.Text = "Err"
                ElseIf RealTimeData(15) = 1 Then
                    LblV_1310.Text = "YES"
                Else
                    LblV_1310.Text = "NO"
                End If
                If RealTimeData(16) = 32767 Then
                    LblV_1311.Text = "++++%"
                ElseIf RealTimeData(16) = 32766 Then
                    LblV_1311.Text = "####%"
                Else
                    LblV_1311.Text = Cint16(RealTimeData(16)) & "%"
                End If
                If RealTimeData(17) = 32767 Then
                    LblV_1312.Text = "++++kPa"
                ElseIf RealTimeData(17) = 32766 Then
                    LblV_1312.Text = "####kPa"
                Else
                    LblV_1312.Text = RealTimeData(17) & "kPa"
                End If
                If RealTimeData(18) = 32767 Then
                    LblV_1313.Text = "++++kPa"
                ElseIf RealTimeData(18) = 32766 Then
                    LblV_1313.Text = "####kPa"
                Else
                    LblV_1313.Text = Cint16(RealTimeData(18)) & "kPa"
                End If
                If RealTimeData(19) = 32767 Then
                    LblV_1314.Text = "++++kPa"
                ElseIf RealTimeData(19) = 32766 Then
                    LblV_1314.Text = "####kPa"
                Else
                    LblV_1314.Text = RealTimeData(19) & "kPa"
                End If
                If RealTimeData(20) = 32767 Then
                    LblV_1315.Text = "++++℃,++++℉"
                ElseIf RealTimeData(20) = 32766 Then
                    LblV_1315.Text = "####℃,####℉"
                Else
                    LblV_1315.Text = Cint16(RealTimeData(20)) & "℃," & Format(32 + (Cint16(RealTimeData(20)) * 1.8), "###") & "℉"
                End If
                If RealTimeData(21) = 32767 Then
                    LblV_1316.Text = "++++℃,++++℉"
                ElseIf RealTimeData(21) = 32766 Then
                    LblV_1316.Text = "####℃,####℉"
                Else
                    LblV_1316.Text = Cint16(RealTimeData(21)) & "℃," & Format(32 + (Cint16(RealTimeData(21)) * 1.8), "###") & "℉"
                End If
                If RealTimeData(22) = 32767 Then
                    LblV_1317.Text = "++++kPa"
                ElseIf RealTimeData(22) = 32766 Then
                    LblV_1317.Text = "####kPa"
                Else
                    LblV_1317.Text = RealTimeData(22) & "kPa"
                End If
                If RealTimeData(23) = 32767 Then
                    LblV_1318.Text = "++++%"
                ElseIf RealTimeData(23) = 32766 Then
                    LblV_1318.Text = "####%"
                Else
                    LblV_1318.Text = RealTimeData(23) & "%"
                End If
                If RealTimeData(24) = 32767 Then
                    LblV_1319.Text = "++++kPa"
                ElseIf RealTimeData(24) = 32766 Then
                    LblV_1319.Text = "####kPa"
                Else
                    LblV_1319.Text = RealTimeData(24) & "kPa"
                End If
                If RealTimeData(25) = 32767 Then
                    LblV_1320.Text = "++++kPa"
                ElseIf RealTimeData(25) = 32766 Then
                    LblV_1320.Text = "####kPa"
                Else
                    LblV_1320.Text = RealTimeData(25) & "kPa"
                End If
                If RealTimeData(26) = 32767 Then
                    LblV_1321.Text = "++++MPa"
                ElseIf RealTimeData(26) = 32766 Then
                    LblV_1321.Text = "####MPa"
                Else
                    ' The value is in tenths of MPa; for example 15 gives "1.5MPa".
                    LblV_1321.Text = Format(Cint16(RealTimeData(26)) / 10, "0.0") & "MPa"
                End If
                If RealTimeData(27) = 32767 Then
                    LblV_1322.Text = "++++℃,++++℉"
                ElseIf RealTimeData(27) = 32766 Then
                    LblV_1322.Text = "####℃,####℉"
                Else
                    LblV_1322.Text = Cint16(RealTimeData(27)) & "℃," & Format(32 + (Cint16(RealTimeData(27)) * 1.8), "###") & "℉"
                End If
                If RealTimeData(48) = 32767 Then
                    LblV_1323.Text = "++++℃,++++℉"
                ElseIf RealTimeData(48) = 32766 Then
                    LblV_1323.Text = "####℃,####℉"
                Else
                    ' The word holds hundredths of a degree. Int truncates it to whole °C before
                    ' °F is computed as (C × 18 + 320) / 10 and rounded. For example, 2550 gives
                    ' 25℃ and (450 + 320) / 10 = 77℉.
                    LblV_1323.Text = Format(Int(Cint16(RealTimeData(48)) / 100), "0") & "℃," & Math.Round(((Int(Cint16(RealTimeData(48)) / 100) * 18 + 320) / 10)) & "℉"
                End If
                If RealTimeData(49) = 32767 Then
                    LblV_1324.Text = "++++℃,++++℉"
                ElseIf RealTimeData(49) = 32766 Then
                    LblV_1324.Text = "####℃,####℉"
                Else
                    ' The same conversion is used with tenths of a degree: 255 truncates to 25℃
                    ' and gives 77℉.
                    LblV_1324.Text = Format(Int(Cint16(RealTimeData(49)) / 10), "0") & "℃," & Math.Round(((Int(Cint16(RealTimeData(49)) / 10) * 18 + 320) / 10)) & "℉"
                End If
                If RealTimeData(28) = 32767 Then
                    LblV_1325.Text = "++++℃,++++℉"
                ElseIf RealTimeData(28) = 32766 Then
                    LblV_1325.Text = "####℃,####℉"
                Else
                    LblV_1325.Text = Cint16(RealTimeData(28)) & "℃," & Format(32 + (Cint16(RealTimeData(28)) * 1.8), "###") & "℉"
                End If
                If RealTimeData(29) = 32767 Then
                    LblV_1326.Text = "++++%"
                ElseIf RealTimeData(29) = 32766 Then
                    LblV_1326.Text = "####%"
                Else
                    LblV_1326.Text = RealTimeData(29) & "%"
                End If

                ' Labels 1327 to 1334 are filled only from threshold 19. Below it they keep
                ' whatever text they already had.
                If RealTimeData(51) >= 19 Then
                    ' These are two more 32-bit totals, with the high word in the odd index and
                    ' the low word in the even index just below it. They use the same reserved
                    ' codes as the litre total.
                    If (CInt(RealTimeData(31)) << 16) + RealTimeData(30) = 2147483647 Then
                        LblV_1327.Text = "++++ kg"
                    ElseIf (CInt(RealTimeData(31)) << 16) + RealTimeData(30) = 2147483646 Then
                        LblV_1327.Text = "#### kg"
                    Else
                        LblV_1327.Text = (CInt(RealTimeData(31)) << 16) + RealTimeData(30) & " kg"
                    End If
                    If (CInt(RealTimeData(33)) << 16) + RealTimeData(32) = 2147483647 Then
                        LblV_1328.Text = "++++ m³"
                    ElseIf (CInt(RealTimeData(33)) << 16) + RealTimeData(32) = 2147483646 Then
                        LblV_1328.Text = "#### m³"
                    Else
                        LblV_1328.Text = (CInt(RealTimeData(33)) << 16) + RealTimeData(32) & " m³"
                    End If
                    If RealTimeData(34) = 32767 Then
                        LblV_1329.Text = "++++kg/h"
                    ElseIf RealTimeData(34) = 32766 Then
                        LblV_1329.Text = "####kg/h"
                    Else
                        LblV_1329.Text = RealTimeData(34) & "kg/h"
                    End If
                    If RealTimeData(35) = 32767 Then
                        LblV_1330.Text = "++++m³/h"
                    ElseIf RealTimeData(35) = 32766 Then
                        LblV_1330.Text = "####m³/h"
                    Else
                        LblV_1330.Text = RealTimeData(35) & "m³/h"
                    End If
                    If RealTimeData(36) = 32767 Then
                        LblV_1331.Text = "++++km/h"
                    ElseIf RealTimeData(36) = 32766 Then
                        LblV_1331.Text = "####km/h"
                    Else
                        LblV_1331.Text = RealTimeData(36) & "km/h"
                    End If
                    If RealTimeData(37) = 32767 Then
                        LblV_1332.Text = "++++kPa"
                    ElseIf RealTimeData(37) = 32766 Then
                        LblV_1332.Text = "####kPa"
                    Else
                        LblV_1332.Text = RealTimeData(37) & "kPa"
                    End If
                    If RealTimeData(38) = 32767 Then
                        LblV_1333.Text = "++++%"
                    ElseIf RealTimeData(38) = 32766 Then
                        LblV_1333.Text = "####%"
                    Else
                        LblV_1333.Text = RealTimeData(38) & "%"
                    End If
                    If RealTimeData(39) = 32767 Then
                        LblV_1334.Text = "++++%"
                    ElseIf RealTimeData(39) = 32766 Then
                        LblV_1334.Text = "####%"
                    Else
                        LblV_1334.Text = RealTimeData(39) & "%"
                    End If
                End If

                ' From threshold 29 the last block reads words 84 to 89. The temperature labels
                ' 1337 to 1340 map to indices 87, 88, 86 and 89, not in index order.
                If RealTimeData(51) >= 29 Then
                    If RealTimeData(84) = 32767 Then
                        LblV_1335.Text = "++++kPa"
                    ElseIf RealTimeData(84) = 32766 Then
                        LblV_1335.Text = "####kPa"
                    Else
                        ' Both pressures here are in tenths of kPa; for example 35 gives "3.5kPa".
                        LblV_1335.Text = Format(Cint16(RealTimeData(84)) / 10, "0.0") & "kPa"
                    End If
                    If RealTimeData(85) = 32767 Then
                        LblV_1336.Text = "++++kPa"
                    ElseIf RealTimeData(85) = 32766 Then
                        LblV_1336.Text = "####kPa"
                    Else
                        LblV_1336.Text = Format(Cint16(RealTimeData(85)) / 10, "0.0") & "kPa"
                    End If
                    If RealTimeData(87) = 32767 Then
                        LblV_1337.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(87) = 32766 Then
                        LblV_1337.Text = "####℃,####℉"
                    Else
                        LblV_1337.Text = Cint16(RealTimeData(87)) & "℃," & Format(32 + (Cint16(RealTimeData(87)) * 1.8), "###") & "℉"
                    End If
                    If RealTimeData(88) = 32767 Then
                        LblV_1338.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(88) = 32766 Then
                        LblV_1338.Text = "####℃,####℉"
                    Else
                        LblV_1338.Text = Cint16(RealTimeData(88)) & "℃," & Format(32 + (Cint16(RealTimeData(88)) * 1.8), "###") & "℉"
                    End If
                    If RealTimeData(86) = 32767 Then
                        LblV_1339.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(86) = 32766 Then
                        LblV_1339.Text = "####℃,####℉"
                    Else
                        LblV_1339.Text = Cint16(RealTimeData(86)) & "℃," & Format(32 + (Cint16(RealTimeData(86)) * 1.8), "###") & "℉"
                    End If
                    If RealTimeData(89) = 32767 Then
                        LblV_1340.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(89) = 32766 Then
                        LblV_1340.Text = "####℃,####℉"
                    Else
                        LblV_1340.Text = Cint16(RealTimeData(89)) & "℃," & Format(32 + (Cint16(RealTimeData(89)) * 1.8), "###") & "℉"
                    End If
                End If

            End If


            ' A blank or whitespace-only sensor string falls back to the ConfigSensorStr entry.
            ' The caption is set before ReadConfigSensor, which receives both the caption label
            ' and the value label.
            If Trim(Monitor_string.传感器1字符串) = "" Then
                LblC_22.Text = ConfigSensorStr(0)
            Else
                LblC_22.Text = Monitor_string.传感器1字符串
            End If
            ' Sensor 1 is passed as index 1 with its type, curve type, display unit and current
            ' value from Config_1300 and JianKong.
            ReadConfigSensor(1, Config_1300.传感器1类型, Config_1300.传感器1曲线类型, Config_1300.传感器1显示单位, JianKong.传感器1数值, LblC_22, LblV_22)

            If Trim(Monitor_string.传感器2字符串) = "" Then
                LblC_23.Text = ConfigSensorStr(1)
            Else
                LblC_23.Text = Monitor_string.传感器2字符串
            End If
            ' Sensor 2 follows the same steps, using index 2 and ConfigSensorStr(1).
            ReadConfigSensor(2, Config_1300.传感器2类型, Config_1300.传感器2曲线类型, Config_1300.传感器2显示单位, JianKong.传感器2数值, LblC_23, LblV_23)

            ' This 32-bit counter is built by multiplying the high word by 65536 instead of
            ' shifting. The display depends on the threshold: below 31 it prints the integer, and
            ' from 31 it prints tenths. For example, 12345 shows "12345" or "1234.5".
            Dim SysRate As Integer = RealTimeData(2) * 65536 + RealTimeData(1)
            If SysRate = 2147483647 Then
                LblV_51.Text = "++++"
            ElseIf SysRate = 2147483646 Then
                LblV_51.Text = "####"
            ElseIf RealTimeData(51) < 31 Then
                LblV_51.Text = SysRate
            Else
                LblV_51.Text = Format(SysRate / 10, "0.0")
            End If


            ' The status text has a priority order. Bit 2 (communication failure) wins over bit 3
            ' (running), and neither bit means stop mode. Only Chinese gets Chinese text here; TW
            ' falls through to English.
            If BitState(BitData(0), 2) = True Then
                If NorleNix.Common.Language = NorleNix.Common._Language.Chinese Then
                    LblV_53.Text = "ECU通信失败"
                Else
                    LblV_53.Text = "ECU COM Fail"
                End If
            Else
                If BitState(BitData(0), 3) = True Then
                    If NorleNix.Common.Language = NorleNix.Common._Language.Chinese Then
                        LblV_53.Text = "正常运行"
                    Else
                        LblV_53.Text = "Running"
                    End If
                Else
                    If NorleNix.Common.Language = NorleNix.Common._Language.Chinese Then
                        LblV_53.Text = "停机模式"
                    Else
                        LblV_53.Text = "Stop Mode"
                    End If
                End If
            End If

            ' Hours, minutes and seconds come from three separate words. The hours are unpadded,
            ' with at least one digit, and the other two are padded to two digits; for example
            ' 1234, 5 and 9 give "1234:05:09".
            LblV_52.Text = Format(RealTimeData(45), "######0:") & Format(RealTimeData(46), "00:") & Format(RealTimeData(47), "00")

            ' The five maintenance counters are enabled by BigConfig_2100 entries 0, 20, 40, 60
            ' and 80, a stride of 20. Each reads its own triple of words from 65 to 79, and a
            ' ModValue of 0 shows dashes instead.
            If BigConfig_2100.ConfigList(0).ModValue = 0 Then
                LblV_1201.Text = "- - -"
            Else
                LblV_1201.Text = Format(RealTimeData(65), "######0:") & Format(RealTimeData(66), "00:") & Format(RealTimeData(67), "00")
            End If

            If BigConfig_2100.ConfigList(20).ModValue = 0 Then
                LblV_1202.Text = "- - -"
            Else
                LblV_1202.Text = Format(RealTimeData(68), "######0:") & Format(RealTimeData(69), "00:") & Format(RealTimeData(70), "00")
            End If

            If BigConfig_2100.ConfigList(40).ModValue = 0 Then
                LblV_1203.Text = "- - -"
            Else
                LblV_1203.Text = Format(RealTimeData(71), "######0:") & Format(RealTimeData(72), "00:") & Format(RealTimeData(73), "00")
            End If

            If BigConfig_2100.ConfigList(60).ModValue = 0 Then
                LblV_1204.Text = "- - -"
            Else
                LblV_1204.Text = Format(RealTimeData(74), "######0:") & Format(RealTimeData(75), "00:") & Format(RealTimeData(76), "00")
            End If

            If BigConfig_2100.ConfigList(80).ModValue = 0 Then
                LblV_1205.Text = "- - -"
            Else
                LblV_1205.Text = Format(RealTimeData(77), "######0:") & Format(RealTimeData(78), "00:") & Format(RealTimeData(79), "00")
            End If

            ' Each maintenance caption falls back to its WHStr entry when the custom label is
            ' blank or whitespace.
            If Trim(Monitor_string.维护1标签) = "" Then
                LblC_1201.Text = WHStr(0)
            Else
                LblC_1201.Text = Monitor_string.维护1标签
            End If

            If Trim(Monitor_string.维护2标签) = "" Then
                LblC_1202.Text = WHStr(1)
            Else
                LblC_1202.Text = Monitor_string.维护2标签
            End If

            If Trim(Monitor_string.维护3标签) = "" Then
                LblC_1203.Text = WHStr(2)
            Else
                LblC_1203.Text = Monitor_string.维护3标签
            End If

            If Trim(Monitor_string.维护4标签) = "" Then
                LblC_1204.Text = WHStr(3)
            Else
                LblC_1204.Text = Monitor_string.维护4标签
            End If

            If Trim(Monitor_string.维护5标签) = "" Then
                LblC_1205.Text = WHStr(4)
            Else
                LblC_1205.Text = Monitor_string.维护5标签
            End If

            ' Mod 100 keeps only the last two digits of each field, so the year prints with the
            ' fixed "20" prefix whether the word holds two or four digits. RealTimeData(60) is
            ' appended in parentheses, unformatted.
            LblV_101.Text = "20" & Format(RealTimeData(57) Mod 100, "00") & "-" & Format(RealTimeData(58) Mod 100, "00") & "-" & Format(RealTimeData(59) Mod 100, "00") & "(" & RealTimeData(60) & ")"
            LblV_102.Text = Format(RealTimeData(61) Mod 100, "00") & ":" & Format(RealTimeData(62) Mod 100, "00") & ":" & Format(RealTimeData(63) Mod 100, "00")
            ' Both version words are stored as tenths; for example 35 shows "V3.5".
            ' RealTimeData(51) here is the same word that sets the thresholds throughout this
            ' handler.
            LblV_5.Text = "V" & Format(RealTimeData(51) / 10, "0.0")
            LblV_3.Text = "V" & Format(RealTimeData(52) / 10, "0.0")

            ' Unlike the clock above, this date does not apply Mod 100 to its fields.
            LblV_7.Text = "20" & Format(RealTimeData(53), "00") & "-" & Format(RealTimeData(54), "00") & "-" & Format(RealTimeData(55), "00")

            ' The alarm list is rebuilt from scratch on every tick. Entries are added in code
            ' order, not bit order: the two BitData(2) input alarms come before BitData(1) bit 15,
            ' and BitData(2) bit 8 is added last.
            Dim TempAlarmList As List(Of String)
            TempAlarmList = New List(Of String)()

            If BitState(BitData(1), 0) = True Then
                ' The sensor alarms pass the matching custom sensor string with codes 1 to 4, one
                ' per condition bit. All other alarms pass 0, and the alarms with no custom label
                ' pass an empty string.
                TempAlarmList.Add(GetStr(UseStr.传感器1开路警告, Monitor_string.传感器1字符串, 1))
            End If
            If BitState(BitData(1), 1) = True Then
                TempAlarmList.Add(GetStr(UseStr.传感器1高警告, Monitor_string.传感器1字符串, 2))
            End If
            If BitState(BitData(1), 2) = True Then
                TempAlarmList.Add(GetStr(UseStr.传感器1低警告, Monitor_string.传感器1字符串, 3))
            End If
            If BitState(BitData(1), 3) = True Then
                TempAlarmList.Add(GetStr(UseStr.传感器1错误, Monitor_string.传感器1字符串, 4))
            End If

            If BitState(BitData(1), 4) = True Then
                TempAlarmList.Add(GetStr(UseStr.传感器2开路警告, Monitor_string.传感器2字符串, 1))
            End If
            If BitState(BitData(1), 5) = True Then
                TempAlarmList.Add(GetStr(UseStr.传感器2高警告, Monitor_string.传感器2字符串, 2))
            End If
            If BitState(BitData(1), 6) = True Then
                TempAlarmList.Add(GetStr(UseStr.传感器2低警告, Monitor_string.传感器2字符串, 3))
            End If
            If BitState(BitData(1), 7) = True Then
                TempAlarmList.Add(GetStr(UseStr.传感器2错误, Monitor_string.传感器2字符串, 4))
            End If

            If BitState(BitData(1), 8) = True Then
                ' Bits 8 to 12 are the five maintenance warnings, each paired with its custom
                ' maintenance label.
                TempAlarmList.Add(GetStr(UseStr.维护1警告, Monitor_string.维护1标签, 0))
            End If
            If BitState(BitData(1), 9) = True Then
                TempAlarmList.Add(GetStr(UseStr.维护2警告, Monitor_string.维护2标签, 0))
            End If
            If BitState(BitData(1), 10) = True Then
                TempAlarmList.Add(GetStr(UseStr.维护3警告, Monitor_string.维护3标签, 0))
            End If
            If BitState(BitData(1), 11) = True Then
                TempAlarmList.Add(GetStr(UseStr.维护4警告, Monitor_string.维护4标签, 0))
            End If
            If BitState(BitData(1), 12) = True Then
                TempAlarmList.Add(GetStr(UseStr.维护5警告, Monitor_string.维护5标签, 0))
            End If

            If BitState(BitData(1), 13) = True Then
                TempAlarmList.Add(GetStr(UseStr.电池欠压警告, "", 0))
            End If
            If BitState(BitData(1), 14) = True Then
                TempAlarmList.Add(GetStr(UseStr.电池过压警告, "", 0))
            End If
            If BitState(BitData(2), 5) = True Then
                TempAlarmList.Add(GetStr(UseStr.输入口1警告, Monitor_string.输入口1字符串, 0))
            End If

            If BitState(BitData(2), 6) = True Then
                TempAlarmList.Add(GetStr(UseStr.输入口2警告, Monitor_string.输入口2字符串, 0))
            End If


            If BitState(BitData(1), 15) = True Then
                TempAlarmList.Add(GetStr(UseStr.发动机超速警告, "", 0))
            End If
            If BitState(BitData(2), 0) = True Then
                TempAlarmList.Add(GetStr(UseStr.ECU警告, "", 0))
            End If
            If BitState(BitData(2), 1) = True Then
                TempAlarmList.Add(GetStr(UseStr.ECU停机, "", 0))
            End If
            If BitState(BitData(2), 2) = True Then
                TempAlarmList.Add(GetStr(UseStr.DPF再生警告, "", 0))
            End If
            If BitState(BitData(2), 4) = True Then
                TempAlarmList.Add(GetStr(UseStr.DPF故障, "", 0))
            End If
            If BitState(BitData(2), 9) = True Then
                TempAlarmList.Add(GetStr(UseStr.DEF液位低警告, "", 0))
            End If
            If BitState(BitData(2), 10) = True Then
                TempAlarmList.Add(GetStr(UseStr.冷却液温度高警告, "", 0))
            End If
            If BitState(BitData(2), 11) = True Then
                TempAlarmList.Add(GetStr(UseStr.冷却液温度低警告, "", 0))
            End If
            If BitState(BitData(2), 12) = True Then
                TempAlarmList.Add(GetStr(UseStr.油压高警告, "", 0))
            End If
            If BitState(BitData(2), 13) = True Then
                TempAlarmList.Add(GetStr(UseStr.油压低警告, "", 0))
            End If
            If BitState(BitData(2), 8) = True Then
                TempAlarmList.Add(GetStr(UseStr.紧急停机报警, "", 0))
            End If

            ' The ListBox is rebuilt only when the alarm count changes or an alarm is missing from
            ' it. When the same set is present, its items, selection and scroll position stay
            ' untouched. The check is by membership only, so the same alarms in a new order do not
            ' cause a rebuild.
            If TempAlarmList.Count <> ListBox4.Items.Count Then
                ListBox4.Items.Clear()
                ListBox4.Items.AddRange(TempAlarmList.ToArray)
            Else
                For Each lst As String In TempAlarmList
                    If Not ListBox4.Items.Contains(lst) Then
                        ListBox4.Items.Clear()
                        ListBox4.Items.AddRange(TempAlarmList.ToArray)
                        Exit For
                    End If
                Next
            End If
            If ListBox4.Items.Count > 0 Then
                Lbl_Alarm4.Visible = True
                ListBox4.Visible = True
                Lbl_Alarm4.Text = GetStr(UseStr.警告报警, "", 0) & "(" & ListBox4.Items.Count & ")"
                ' Each tick swaps the header between yellow and white, so it flashes with a period
                ' of two timer intervals while any alarm is present.
                If Lbl_Alarm4.BackColor <> Color.Yellow Then
                    Lbl_Alarm4.BackColor = Color.Yellow
                Else
                    Lbl_Alarm4.BackColor = Color.White
                End If
            Else
                ' With no alarms the count is still written as "(0)" before the header and list
                ' are hidden.
                Lbl_Alarm4.Text = GetStr(UseStr.警告报警, "", 0) & "(0)"
                Lbl_Alarm4.Visible = False
                ListBox4.Visible = False
            End If

            ' The same compare-and-refresh routine is applied to ListBox1 using the current
            ' contents of TempAlarmList.
            TempAlarmList.Clear()
            If TempAlarmList.Count <> ListBox1.Items.Count Then
                ListBox1.Items.Clear()
                ListBox1.Items.AddRange(TempAlarmList.ToArray)
            Else
                For Each lst As String In TempAlarmList
                    If Not ListBox1.Items.Contains(lst) Then
                        ListBox1.Items.Clear()
                        ListBox1.Items.AddRange(TempAlarmList.ToArray)
                        Exit For
                    End If
                Next
            End If
            ' This handles the 停机报警 header the same way as the warning header: it shows the count
            ' and flashes yellow and white when items are present, and is hidden otherwise.
            If ListBox1.Items.Count > 0 Then
                Lbl_Alarm1.Visible = True
                ListBox1.Visible = True
                Lbl_Alarm1.Text = GetStr(UseStr.停机报警, "", 0) & "(" & ListBox1.Items.Count & ")"
                If Lbl_Alarm1.BackColor <> Color.Yellow Then
                    Lbl_Alarm1.BackColor = Color.Yellow
                Else
                    Lbl_Alarm1.BackColor = Color.White
                End If
            Else
                Lbl_Alarm1.Text = GetStr(UseStr.停机报警, "", 0) & "(0)"
                Lbl_Alarm1.Visible = False
                ListBox1.Visible = False
            End If

        Catch ex As Exception
        Finally
            ' Finally runs after a normal finish, after the early Exit Sub on a communication
            ' error, and after any exception caught above. The timer therefore always resumes
            ' polling.
            Timer1.Enabled = True
        End Try
    End Sub
End Class
