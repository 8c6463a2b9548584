' Runs one step of a polling state machine that talks to a module at ModAddr over the serial port
' COM, one step per call of Main_BigCycle. The shared counter WorkNum picks the step. It is
' incremented on entry, case 2 polls live data and picks the next request from the ComCmd flags by
' fixed priority, and each request case clears its own flag when done. Failures set WorkNum to 0
' so the next call lands on case 1, which clears the request flags before polling resumes. The
' BigConfig_* groups are read and written in a fixed order, and RestoreInitPassword resets
' password state after a full read and after a full write.
Imports SmartGen.Common

Module WorkMain_HED200
    ''' <summary>
    ''' Works only when called repeatedly, and each call does the work of one case. WorkNum is
    ''' incremented before the Select, so a case that sets WorkNum to N makes the next call run case
    ''' N+1. A case that leaves WorkNum alone lets the next call fall to the following case, whose
    ''' flag guard normally exits at once.
    ''' </summary>
    Sub Main_BigCycle()
        Dim i As Integer
        ' Example: after case 2 sets WorkNum to 4 for a config read, the next call raises it to 5
        ' and runs case 5. The call after that runs case 6, which exits while WConfig is false,
        ' and so on up to 16, which Case Else turns back into 1 so the next call polls in case 2.
        WorkNum = WorkNum + 1

        ' Any positive WriteJZData skips the dispatcher: WorkNum becomes 9 after the increment, so
        ' case 9 runs in this same call.
        If ComCmd.WriteJZData > 0 Then
            WorkNum = 9
        End If
        ' Port settings are copied from _BaudRate and _StopBits on every call before any transfer,
        ' so a change made elsewhere takes effect on the next step.
        If COM.BaudRate <> _BaudRate Then
            COM.BaudRate = _BaudRate
            debugPrint("切换了_BaudRate @@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@", False)
        End If

        If COM.StopBits <> _StopBits Then
            COM.StopBits = _StopBits
            debugPrint("切换了_StopBit @@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@", False)
        End If



        Select Case WorkNum
            'Startup
            Case 1
                ' Case 1 runs when WorkNum was 0, at start and after any failure; clearing the
                ' request flags here means a failed request is dropped rather than retried.
                ComCmd.RConfig = False
                ComCmd.WConfig = False
                ComCmd.WriteClearFlash = False
                ComCmd.WriteChars = False

                ' RModeConfig and ReadUcode are raised so the first poll dispatches to case 3, and
                ' the steps after it fall through to case 13, which reads the character table.
                ' Cases 5 and 6 exit while ReadUcode is set, so a config read or write waits for
                ' that table.
                ComCmd.RLCDDisPlay = True
                ComCmd.RModeConfig = True
                ComCmd.ReadUcode = True

                ComCmd.WriteJZData = 0
                ComCmd.RemoteControl = 0
                ComCmd.ReadEventLog = False
                ComCmd.ClrEventLog = False

                ComCmd.WriteLangString = False
                ComCmd.WritePicture = False

                AlarmType = _AlarmType.非正常停机
                ProgressBar.Visible = False
                ProgressBar.Value = 0
                ' RealTimeData(51) is zeroed so the version checks in cases 5, 6, 12 and 13 see 0
                ' until case 2 or case 13 reads the real word from the module.
                RealTimeData(51) = 0
                ' Com_Refresh is raised only when no communication error is recorded.
                If Com_Err = False Then Com_Refresh = True

                ComCmd.ReadMoreEventLog_Big = False
                ComCmd.ReadMoreEventLog_Small = False
                ComCmd.ClrMoreEventLog = False

                '停机
            Case 2 'Stop
                ' Case 2 is the idle poll and repeats whenever no request flag is set.
                NewReadWriteFont.ModAddr = ModAddr
                Call NewReadWriteFont.monitorCheck()

                ' With mode 3 the call fills InData with the requested word count. Here 15 words
                ' from address 0 go to BitData, then 90 words from JianKongAddr go to
                ' RealTimeData, so RealTimeData(51) is the word at JianKongAddr + 51. A failed
                ' transfer sets WorkNum to 0, restarting through case 1.
                If Not ReadWriteData(ModAddr, 3, 0, 15, 0) Then
                    WorkNum = 0
                    Return
                End If
                For i = 0 To 14
                    BitData(i) = InData(i)
                Next i
                If Not ReadWriteData(ModAddr, 3, JianKongAddr, 90, 0) Then
                    WorkNum = 0
                    Return
                End If
                For i = 0 To 89
                    RealTimeData(i) = InData(i)
                Next i

                ' Bit 2 of the first status word is tested before bit 1, so when both are set
                ' AlarmType takes the first branch; with neither set it falls back to the third
                ' value.
                If BitByteN(BitData(0), 2) Then '紧急停机
                    AlarmType = _AlarmType.紧急停机
                ElseIf BitByteN(BitData(0), 1) Then '告警停机
                    AlarmType = _AlarmType.告警停机
                Else
                    AlarmType = _AlarmType.非正常停机
                End If
                ' The 40 words at CompanyJZAddr are copied into JZSJData only while ReadJZData is
                ' set.
                If ComCmd.ReadJZData Then
                    If Not ReadWriteData(ModAddr, 3, CompanyJZAddr, 40, 0) Then
                        WorkNum = 0
                        Return
                    End If
                    For i = 0 To 39
                        JZSJData(i) = InData(i)
                    Next i
                End If

                If ComCmd.ReadMonitorData Then
                    ' ReadModdataCount counts 0, 1, 2, 3, and the group reads run only on the pass
                    ' that finds it above 2. With ReadMonitorData set, the five groups are
                    ' refreshed on every fourth poll, and the counter restarts at 0.
                    If ReadModdataCount <= 2 Then
                        ReadModdataCount = ReadModdataCount + 1
                    Else
                        ReadModdataCount = 0
                        If Not BigConfig_1200.ReadModValue(-1) Then
                            WorkNum = 0
                            Return
                        End If
                        If Not BigConfig_1300.ReadModValue(-1) Then
                            WorkNum = 0
                            Return
                        End If
                        If Not BigConfig_1900.ReadModValue(-1) Then
                            WorkNum = 0
                            Return
                        End If

                        If Not BigConfig_2000.ReadModValue(-1) Then
                            WorkNum = 0
                            Return
                        End If
                        If Not BigConfig_2100.ReadModValue(-1) Then
                            WorkNum = 0
                            Return
                        End If

                    End If
                End If
                ' The first match wins, so a pending RModeConfig delays every other request by one
                ' step and the new-log clear comes last. Each value is one less than the case that
                ' will handle it, because of the increment on entry.
                If ComCmd.RModeConfig Then
                    WorkNum = 2
                ElseIf ComCmd.RemoteControl <> 0 Then
                    WorkNum = 3
                ElseIf ComCmd.RConfig Then
                    WorkNum = 4
                ElseIf ComCmd.WConfig Then
                    WorkNum = 5

                    'History
                ElseIf ComCmd.ReadEventLog Then
                    WorkNum = 6
                ElseIf ComCmd.ClrEventLog Then
                    WorkNum = 7

                    'JZ
                ElseIf ComCmd.WriteJZData = &HFFFFFFFF Then
                    WorkNum = 8

                    '写单个字符 + 打包
                    'CLEAR Flash
                ElseIf ComCmd.WriteClearFlash Then
                    WorkNum = 9
                ElseIf ComCmd.WriteChars Then
                    WorkNum = 10

                    'language
                ElseIf ComCmd.WriteLangString Then
                    WorkNum = 11

                    'UD
                ElseIf ComCmd.ReadUcode Then
                    WorkNum = 12

                ElseIf ComCmd.ReadMoreEventLog_Big Or ComCmd.ReadMoreEventLog_Small Then
                    WorkNum = 13

                ElseIf ComCmd.ClrMoreEventLog Then
                    WorkNum = 14

                Else
                    WorkNum = 1
                End If
                'Mute_OK1
            Case 3
                ' Case 3 only consumes the RModeConfig request.
                If ComCmd.RModeConfig = False Then Exit Sub
                ComCmd.RModeConfig = False

                '遥控
            Case 4
                ' The target address is 15000 + RemoteControl - 1, so RemoteControl 1 goes to
                ' 15000 and 3 goes to 15002. The value written is 0 while RemoteContorlFlag is 0
                ' and &HFF00 otherwise, and the flag is set to 1 after each command.
                If ComCmd.RemoteControl = 0 Then Exit Sub
                If RemoteContorlFlag = 0 Then  '开机
                    If Not ReadWriteData(ModAddr, 5, 15000 + ComCmd.RemoteControl - 1, 0, 0) Then
                        WorkNum = 0
                        Return
                    End If
                Else    '关机
                    If Not ReadWriteData(ModAddr, 5, 15000 + ComCmd.RemoteControl - 1, &HFF00, 0) Then
                        WorkNum = 0
                        Return
                    End If
                End If
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 0
                '读取配置
            Case 5 'Read Config
                ' Waits while a character table read or Com_Hold is pending. WorkNum is not reset
                ' and RConfig stays set, so the request is dispatched again by a later case 2
                ' poll.
                If Not ComCmd.RConfig Then Exit Sub
                If ComCmd.ReadUcode Then Exit Sub
                If Com_Hold Then Exit Sub

                ProgressBar.Value = 10
                ' Groups are read in the order 1100, 1200, 1300, 1700, 2000, 2100, 1900, then 2300
                ' only when RealTimeData(51) is 13 or more. The first failure clears RConfig,
                ' hides the progress bar, reports the error and skips the remaining groups.
                If Not BigConfig_1100.ReadConfig(-1) Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(Info_Text.读取数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If

                ProgressBar.Value = 20
                If Not BigConfig_1200.ReadConfig(-1) Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(Info_Text.读取数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If

                ProgressBar.Value = 30
                If Not BigConfig_1300.ReadConfig(-1) Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(Info_Text.读取数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If


                ProgressBar.Value = 40
                If Not BigConfig_1700.ReadConfig(-1) Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(Info_Text.读取数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If

                ProgressBar.Value = 60
                If Not BigConfig_2000.ReadConfig(-1) Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(Info_Text.读取数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If

                ProgressBar.Value = 70
                If Not BigConfig_2100.ReadConfig(-1) Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(Info_Text.读取数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If
                If Not BigConfig_1900.ReadConfig(-1) Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(Info_Text.读取数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If

                If RealTimeData(51) >= 13 Then
                    If Not BigConfig_2300.ReadConfig(-1) Then
                        WorkNum = 0
                        ComCmd.RConfig = False
                        ProgressBar.Visible = False
                        MsgBox(Info(Info_Text.读取数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                        Return
                    End If
                End If

                ProgressBar.Value = 90
                ' Reset after a full read so earlier password flags and values do not carry into
                ' later writes.
                RestoreInitPassword()

                ProgressBar.Value = 100
                ' Builds the configuration strings from the groups just read, so it must follow
                ' the reads.
                RWWords_HED200.Get_Config_string()
                ProgressBar.Visible = False
                ProgressBar.Value = 0

                ComCmd.RConfig = False
                ' fr.Enabled is switched off and on while ReadValueFlag is True, so any code
                ' reacting to that change sees the flag set; the flag is cleared straight after.
                ReadValueFlag = True
                fr.Enabled = False
                fr.Enabled = True
                ReadValueFlag = False
                frmMain.Text = ModName & "  V" & System.Windows.Forms.Application.ProductVersion
                ' ReadOrNot records that a full configuration read has completed.
                ReadOrNot = True

                MsgBox(Info(Info_Text.读取配置完成), MsgBoxStyle.Information, Info(Info_Text.提示))
                '写配置
            Case 6 'Write Config
                If Not ComCmd.WConfig Then Exit Sub
                If ComCmd.ReadUcode Then Exit Sub
                ' ReadModulePassword returning 0 shows a failure and 2 ends silently; any other
                ' value lets the write go on. In both stop cases WConfig is cleared, so the
                ' request is dropped.
                i = ReadModulePassword()
                If i = 0 Then
                    ComCmd.WConfig = False
                    MsgBox(Info(Info_Text.写入数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Exit Sub
                End If
                If i = 2 Then
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    Exit Sub
                End If

                ReadValueFlag = False
                fr.Enabled = False
                fr.Enabled = True

WR_Password_RestoreInit:
                If Com_Hold Then Exit Sub
                ' A pending WriteZKFlag is moved into ZK.WriteZiKuFlag, which the branch below
                ' uses to decide whether the character table must be rewritten first.
                If WriteZKFlag Then
                    ZK.WriteZiKuFlag = True
                    WriteZKFlag = False
                End If
                ' When the new-style table is flagged as wrong, the user chooses. OK rewrites it
                ' and continues with the config write; Cancel or a failed rewrite leaves
                ' NewReWriteZK True and drops the write.
                If NewReadWriteFont.NewReWriteZK Then
                    Select Case MsgBox(Info(Info_Text.字库不正确是否重写字库), MsgBoxStyle.OkCancel + MsgBoxStyle.Information, Info(Info_Text.提示))
                        Case MsgBoxResult.Ok
                            If NewReadWriteFont.NewZK_Write() = True Then
                                NewReadWriteFont.NewReWriteZK = False
                            Else
                                NewReadWriteFont.NewReWriteZK = True
                                MsgBox(Info(Info_Text.写字库失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                                ComCmd.WConfig = False
                                Return
                            End If

                        Case MsgBoxResult.Cancel
                            NewReadWriteFont.NewReWriteZK = True

                            ComCmd.WConfig = False
                            Return
                    End Select
                End If
                Call RWWords_HED200.Set_Config_string_Position()

                ' Below 15, when characters are waiting in ZK.ByteNum and WriteZiKuFlag is set,
                ' the flash clear and character write are queued and the step exits with WConfig
                ' still set. Cases 10 and 11 run next, case 11 clears WriteZiKuFlag, and the next
                ' dispatch returns here, empties ZK.ByteNum and proceeds with the write.
                If RealTimeData(51) < 15 Then
                    '写字库以及配置信息
                    If Len(ZK.ByteNum) = 0 Or ZK.WriteZiKuFlag = False Then
                        ZK.ByteNum = ""
                    ElseIf Len(ZK.ByteNum) <> 0 And ZK.WriteZiKuFlag = True Then
                        ComCmd.WriteClearFlash = True
                        ComCmd.WriteChars = True
                    End If
                    If ComCmd.WriteChars Then Exit Sub

                Else    '新字库
                    ' At 15 or more, an AddFontUum longer than AddFontUumMax makes ClearZK run and
                    ' the step end. On success WConfig stays set, so the config write is
                    ' dispatched again later. A failed clear drops the request and restarts
                    ' through case 1.
                    If Len(NewReadWriteFont.AddFontUum) > NewReadWriteFont.AddFontUumMax Then
                        If NewReadWriteFont.ClearZK() = False Then
                            WorkNum = 0
                            ComCmd.WConfig = False
                            Return
                        End If
                        Return
                    End If

                End If

                ProgressBar.Visible = True
                ProgressBar.Value = 5

                BtnCancel.Visible = True

                ProgressBar.Visible = True
                ProgressBar.Value = 5
                ' Every group is read back from the module before any group is written, so a read
                ' failure aborts the step before anything is sent. Group 2300 is included only
                ' when RealTimeData(51) is 13 or more, the same rule as case 5.
                If Not BigConfig_1100.ReadModValue(-1) Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    MsgBox(Info(Info_Text.写入数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If
                ProgressBar.Value = 10
                If Not BigConfig_1200.ReadModValue(-1) Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    MsgBox(Info(Info_Text.写入数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If
                ProgressBar.Value = 15
                If Not BigConfig_1300.ReadModValue(-1) Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    MsgBox(Info(Info_Text.写入数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If
                ProgressBar.Value = 20
                If Not BigConfig_1700.ReadModValue(-1) Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    MsgBox(Info(Info_Text.写入数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If
                ProgressBar.Value = 30
                If Not BigConfig_2000.ReadModValue(-1) Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    MsgBox(Info(Info_Text.写入数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If
                ProgressBar.Value = 35
                If Not BigConfig_2100.ReadModValue(-1) Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    MsgBox(Info(Info_Text.写入数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If
                If Not BigConfig_1900.ReadModValue(-1) Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    MsgBox(Info(Info_Text.写入数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If

                If RealTimeData(51) >= 13 Then
                    If Not BigConfig_2300.ReadModValue(-1) Then
                        WorkNum = 0
                        ComCmd.WConfig = False
                        ProgressBar.Visible = False
                        BtnCancel.Visible = False
                        MsgBox(Info(Info_Text.写入数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                        Return
                    End If

                End If

                ProgressBar.Value = 40
                ' The first two arguments follow the progress values 40, 50, 55, 60, 65, 70, 75
                ' and 80 across the calls. A failure stops the step with the earlier groups
                ' already written.
                If Not BigConfig_1100.WriteConfig(40, 10, -1) Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    MsgBox(Info(Info_Text.写入数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If
                If Not BigConfig_1200.WriteConfig(50, 5, -1) Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    MsgBox(Info(Info_Text.写入数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If
                If Not BigConfig_1300.WriteConfig(55, 5, -1) Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    MsgBox(Info(Info_Text.写入数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If
                If Not BigConfig_1700.WriteConfig(60, 5, -1) Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    MsgBox(Info(Info_Text.写入数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If

                If Not BigConfig_2000.WriteConfig(65, 6, -1) Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    MsgBox(Info(Info_Text.写入数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If
                If Not BigConfig_2100.WriteConfig(70, 5, -1) Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    MsgBox(Info(Info_Text.写入数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If

                If Not BigConfig_1900.WriteConfig(75, 0, -1) Then
                    WorkNum = 0
                    ComCmd.WConfig = False
                    ProgressBar.Visible = False
                    BtnCancel.Visible = False
                    MsgBox(Info(Info_Text.写入数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If

                If RealTimeData(51) >= 13 Then
                    If Not BigConfig_2300.WriteConfig(80, 0, -1) Then
                        WorkNum = 0
                        ComCmd.WConfig = False
                        ProgressBar.Visible = False
                        BtnCancel.Visible = False
                        MsgBox(Info(Info_Text.写入数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                        Return
                    End If
                End If

                ' WritePicture is cleared before the transfer, so a picture is sent at most once
                ' per request even if this write fails.
                If ComCmd.WritePicture Then
                    ComCmd.WritePicture = False
                    If Not WritePicture(80, 100) Then
                        WorkNum = 0
                        ComCmd.WConfig = False
                        ProgressBar.Visible = False
                        BtnCancel.Visible = False
                        MsgBox(Info(Info_Text.写入数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                        Return
                    End If
                End If


                ' Same password reset as after a config read.
                RestoreInitPassword()

                '写字库相关 ~~~~
                ReadValueFlag = True

                ' Entries 8, 28, 48, 68 and 88 of group 2100, twenty apart, are zeroed in memory
                ' after the write; nothing is sent to the module for them here.
                BigConfig_2100.ConfigList(8).IndataValue = 0
                BigConfig_2100.ConfigList(28).IndataValue = 0
                BigConfig_2100.ConfigList(48).IndataValue = 0
                BigConfig_2100.ConfigList(68).IndataValue = 0
                BigConfig_2100.ConfigList(88).IndataValue = 0

                ' At 15 or more, the character table is written now only when ZK.ByteNum holds
                ' data or NewReWriteZK is still set. A failure leaves NewReWriteZK True, but the
                ' config already written stays, and WConfig is cleared below either way.
                If RealTimeData(51) < 15 Then
                    MsgBox(Info(Info_Text.模块配置写入完成), MsgBoxStyle.Information, Info(Info_Text.提示))
                Else
                    If Len(ZK.ByteNum) = 0 And NewReadWriteFont.NewReWriteZK = False Then
                        MsgBox(Info(Info_Text.模块配置写入完成), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Else
                        '****************************************** 如果 NewReWriteZK 是true 那么就不提示 直接按原流程 写入
                        ProgressBar.Visible = True
                        ProgressBar.Value = 10
                        ProgressBar.Value = 0
                        If NewReadWriteFont.NewZK_Write() = True Then
                            ProgressBar.Visible = False
                            MsgBox(Info(Info_Text.模块配置写入完成), MsgBoxStyle.Information, Info(Info_Text.提示))
                        Else
                            ProgressBar.Visible = False

                            NewReadWriteFont.NewReWriteZK = True

                            MsgBox(Info(Info_Text.写字库失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                        End If

                    End If
                End If

                ' Same Enabled toggle as after a read, here with ReadValueFlag True until the form
                ' has been cycled.
                fr.Enabled = False
                fr.Enabled = True

                ComCmd.WConfig = False
                ProgressBar.Visible = False
                BtnCancel.Visible = False
                ReadValueFlag = False

                ' 读历史数据
            Case 7 'Read EventLog
                ' Groups 1300, 1900 and 2100 are refreshed before ReadEventlog; any failure clears
                ' the request and restarts through case 1.
                If Not ComCmd.ReadEventLog Then Exit Sub
                ProgressBar.Value = 10
                If Not BigConfig_1300.ReadModValue(-1) Then
                    WorkNum = 0
                    ComCmd.ReadEventLog = False
                    ProgressBar.Visible = False
                    MsgBox(Info(Info_Text.读历史记录失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If
                If Not BigConfig_1900.ReadModValue(-1) Then
                    WorkNum = 0
                    ComCmd.ReadEventLog = False
                    ProgressBar.Visible = False
                    MsgBox(Info(Info_Text.读历史记录失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If
                If Not BigConfig_2100.ReadModValue(-1) Then
                    WorkNum = 0
                    ComCmd.ReadEventLog = False
                    ProgressBar.Visible = False
                    MsgBox(Info(Info_Text.读历史记录失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Return
                End If

                If ReadEventlog() Then
                    ProgressBar.Visible = False
                    ComCmd.ReadEventLog = False
                    MsgBox(Info(Info_Text.读历史记录成功), MsgBoxStyle.Information, Info(Info_Text.提示))
                Else
                    WorkNum = 0
                    ComCmd.ReadEventLog = False
                    ProgressBar.Visible = False
                    MsgBox(Info(Info_Text.读历史记录失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                End If
                'ClearHistory
            Case 8 'Clear EventLog
                If Not ComCmd.ClrEventLog Then Exit Sub
                ' Same password rule as case 6: 0 reports a failure, 2 stops silently.
                i = ReadModulePassword()

                If i = 0 Then
                    ComCmd.ClrEventLog = False
                    MsgBox(Info(Info_Text.清除历史记录失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Exit Sub
                End If
                If i = 2 Then
                    ComCmd.ClrEventLog = False
                    ProgressBar.Visible = False
                    Exit Sub
                End If

                ' ClrEventLog is cleared on every path out of this case, so a failed clear is not
                ' retried.
                If Not ClearEvent() Then
                    MsgBox(Info(Info_Text.清除历史记录失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    ComCmd.ClrEventLog = False
                Else
                    MsgBox(Info(Info_Text.清除历史记录成功), MsgBoxStyle.Information, Info(Info_Text.提示))
                End If
                ComCmd.ClrEventLog = False
                'Jz
            Case 9 'More_Jz_Data
                If ComCmd.WriteJZData = 0 Then Exit Sub
                ' 003's Frm_Calibrate_DateTime fills 003's buffer.
                If TypeOf fr Is Frm_Calibrate_DateTime Then JZDataBuf = HED400.Define_HED300.JZDataBuf
                ' On password failure or cancel WriteJZData is zeroed, so the redirect at the top
                ' of Main_BigCycle stops sending calls here.
                i = ReadModulePassword()
                If i = 0 Then
                    ComCmd.WriteJZData = 0
                    MsgBox(Info(Info_Text.写入数据失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Exit Sub
                End If
                If i = 2 Then
                    ComCmd.WriteJZData = 0
                    ProgressBar.Visible = False
                    Exit Sub
                End If

                Dim addr As UInt32
                addr = ComCmd.WriteJZData
                ' There are two address layouts. With JZAddrUsed, each word goes to its own
                ' address, the low 16 bits of JZAddrDataBuf(i). Otherwise words go to consecutive
                ' addresses from the low 16 bits of WriteJZData, so &H10200 puts entry 3 at
                ' &H0203. Entries equal to &HFFFF are skipped in both, and a failed write zeroes
                ' WriteJZData and restarts through case 1.
                If JZAddrUsed Then
                    For i = 0 To JZDataBuf.Length - 1
                        If JZDataBuf(i) <> &HFFFF& Then
                            If Not ReadWriteData(ModAddr, 6, JZAddrDataBuf(i) And &HFFFF&, CUShort(JZDataBuf(i)), 0) Then
                                WorkNum = 0
                                ComCmd.WriteJZData = 0
                                JZAddrUsed = False
                                Exit Sub
                            End If
                        End If
                    Next i
                    JZAddrUsed = False
                Else
                    For i = 0 To JZDataBuf.Length - 1
                        If JZDataBuf(i) <> &HFFFF& Then
                            If Not ReadWriteData(ModAddr, 6, (addr And &HFFFF&) + i, CUShort(JZDataBuf(i)), 0) Then
                                WorkNum = 0
                                ComCmd.WriteJZData = 0
                                Exit Sub
                            End If
                        End If
                    Next i
                End If
                ' Both values are cleared after a full pass, so the following calls step through
                ' the later cases and back to normal polling.
                JZAddrUsed = False
                ComCmd.WriteJZData = 0
                'Clear Flash ZiKu
            Case 10 'Clear_Flash_ZK
                ' Clears the flash character area; case 11 waits until this flag is off.
                If Not ComCmd.WriteClearFlash Then Exit Sub
                Call RWWords_HED200.ClrFlashZK()
                ComCmd.WriteClearFlash = False
                'Write ZiKu
            Case 11 'Write_ZK
                If Not ComCmd.WriteChars Then Exit Sub
                ' The character write runs only after case 10 has cleared the flash.
                If ComCmd.WriteClearFlash Then Exit Sub
                Call RWWords_HED200.WriteFlashZK()
                ' On a failed character write both ZK flags are reset, and WorkNum 0 sends the
                ' next call to case 1, which also clears WriteChars.
                If ZK.WriteChineseFail = True Then
                    ZK.WriteChineseFail = False
                    ZK.WriteZiKuFlag = False
                    WorkNum = 0
                    Exit Sub
                End If
                ' Character codes are written only after the character data succeeded. Clearing
                ' WriteZiKuFlag here lets a pending config write in case 6 get past the table
                ' check.
                Call RWWords_HED200.WriteUcode()
                ComCmd.WriteChars = False
                ZK.WriteZiKuFlag = False
                'Write ZiKu
            Case 12 'Write_ZK
                ' Language strings wait for the flash clear and the character write; the method
                ' used depends on whether RealTimeData(51) is below 15.
                If ComCmd.WriteClearFlash Then Exit Sub
                If ComCmd.WriteChars Then Exit Sub
                If Not ComCmd.WriteLangString Then Exit Sub
                If RealTimeData(51) < 15 Then '老字库
                    Call RWWords_HED200.WriteFlashString()
                Else
                    '写语言
                    Call NewReadWriteFont.writeLanguage()

                End If
                ComCmd.WriteLangString = False
                'ReadUcode
            Case 13
                If Not ComCmd.ReadUcode Then Exit Sub
                ' The flag is cleared first, so a failed read is not retried unless ReadUcode is
                ' raised again, as case 1 does.
                ComCmd.ReadUcode = False
                'Read 51
                If ReadWriteData(ModAddr, 3, JianKongAddr + 51, 1, 0) Then RealTimeData(51) = InData(0)
                ' RealTimeData(51) was refreshed from the word at JianKongAddr + 51 just above; if
                ' that read failed, the previous value, possibly the 0 from case 1, decides the
                ' branch.
                If RealTimeData(51) < 15 Then    '老字库
                    If Not ReadWriteData(ModAddr, 3, 20000, 4, 0) Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    ' A first count above 1000 sets WStrWordUcodeFlag and leaves the ZK strings as
                    ' they were.
                    If InData(0) > 1000 Then
                        ZK.WStrWordUcodeFlag = True
                        Exit Sub
                    End If
                    ' The four counts at 20000 to 20003 size the sections read next.
                    ZK.ZK_Num_HZ = InData(0) '汉字
                    ZK.ZK_Num_OHZ = InData(1) '其他汉字
                    ZK.ZK_Num_OASC = InData(2) '其他ASC码
                    ZK.ZK_Num_Label = InData(3) 'Label
                    ' The four sections follow each other from address 20004 in the order counted
                    ' at 20000 to 20003: Chinese characters, other Chinese characters, other
                    ' ASCII, then labels. The loops below index InData with the same running
                    ' offsets.
                    ' An empty table has nothing to read.
                    If ZK.ZK_Num_HZ + ZK.ZK_Num_OHZ + ZK.ZK_Num_OASC + ZK.ZK_Num_Label > 0 AndAlso Not ReadWriteData(ModAddr, 3, 20004, CUShort(ZK.ZK_Num_HZ + ZK.ZK_Num_OHZ + ZK.ZK_Num_OASC + ZK.ZK_Num_Label), 0) Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    ' All eight strings are emptied before decoding, so a shorter table does not
                    ' keep characters from a previous read.
                    ZK.StrWord = ""
                    ZK.StrWordUcode = ""
                    ZK.OtherStrWord = ""
                    ZK.OtherStrWordUcode = ""
                    ZK.OtherStrAsc = ""
                    ZK.OtherStrAscUcode = ""
                    ZK.LabelStrWord = ""
                    ZK.LabelStrWordUcode = ""
                    Dim strAll As String
                    For i = 0 To ZK.ZK_Num_HZ - 1      '读取 汉字
                        ' Adding &H10000 makes Hex$ return five digits, and Mid$ keeps the last
                        ' four, giving a zero-padded code. InData &H41 becomes "10041", then
                        ' "0041", which goes into the Ucode string, and ChrW(&H41) appends "A" to
                        ' the text string.
                        strAll = Mid$(Hex$(InData(i) + &H10000), 2, 4)
                        ZK.StrWordUcode = ZK.StrWordUcode & strAll
                        ZK.StrWord = ZK.StrWord & ChrW(CInt("&h" & strAll))
                    Next i
                    For i = 0 To ZK.ZK_Num_OHZ - 1      '读取 其他汉字
                        ' Each later section starts in InData after the counts of the sections
                        ' before it.
                        strAll = Mid$(Hex$(InData(i + ZK.ZK_Num_HZ) + &H10000), 2, 4)
                        ZK.OtherStrWordUcode = ZK.OtherStrWordUcode & strAll
                        ZK.OtherStrWord = ZK.OtherStrWord & ChrW(CInt("&h" & strAll))
                    Next i
                    For i = 0 To ZK.ZK_Num_OASC - 1     '读取 其他ASC码
                        strAll = Mid$(Hex$(InData(i + ZK.ZK_Num_HZ + ZK.ZK_Num_OHZ) + &H10000), 2, 4)
                        ZK.OtherStrAscUcode = ZK.OtherStrAscUcode & strAll
                        ZK.OtherStrAsc = ZK.OtherStrAsc & ChrW(CInt("&h" & strAll))
                    Next i
                    For i = 0 To ZK.ZK_Num_Label - 1    '读取 Label
                        strAll = Mid$(Hex$(InData(i + ZK.ZK_Num_HZ + ZK.ZK_Num_OHZ + ZK.ZK_Num_OASC) + &H10000), 2, 4)
                        ZK.LabelStrWordUcode = ZK.LabelStrWordUcode & strAll
                        ZK.LabelStrWord = ZK.LabelStrWord & ChrW(CInt("&h" & strAll))
                    Next i
                Else
                    '新字库读取方式
                    NewReadWriteFont.ModAddr = ModAddr
                    ' The new-style table is read by NewReadWriteFont using the ModAddr set just
                    ' above; on failure the next call restarts through case 1.
                    If Not NewReadWriteFont.ReadUnicode Then
                        WorkNum = 0

                        Return
                    End If
                End If
                ComCmd.ReadUcode = False
                'More Log
            Case 14
                '读取数据
                If Not ComCmd.ReadMoreEventLog_Big And Not ComCmd.ReadMoreEventLog_Small Then Exit Sub
                ' Each read flag is cleared before its read, so neither is retried on failure. The
                ' big log is read first, and a failure there returns before the small one is
                ' tried.
                If ComCmd.ReadMoreEventLog_Big Then
                    ComCmd.ReadMoreEventLog_Big = False

                    If Mod_MoreEvent.ReadMoreEventlog_Big Then
                        ProgressBar.Visible = False
                        ProgressBar.Visible = False
                        ' The form view is refreshed only when the active form fr is a
                        ' Frm_DataAnalysis, checked with TypeOf before the cast.
                        If TypeOf fr Is Frm_DataAnalysis Then
                            Dim ff As Frm_DataAnalysis = fr
                            ff.UI_ReadLog()
                        End If
                        MsgBox(Info(Info_Text.读历史记录成功), MsgBoxStyle.Information, Info(Info_Text.提示))
                    Else
                        WorkNum = 0
                        ProgressBar.Visible = False
                        ComCmd.ReadMoreEventLog_Big = False
                        MsgBox(Info(Info_Text.读历史记录失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                        Return
                    End If
                End If
                If ComCmd.ReadMoreEventLog_Small Then
                    ComCmd.ReadMoreEventLog_Small = False
                    ' The small log is read from Mod_MoreEvent.MoreEventRecord_SmallAddr; success
                    ' refreshes the form and shows no message.
                    If Mod_MoreEvent.ReadMoreEventlog_Small(Mod_MoreEvent.MoreEventRecord_SmallAddr) Then
                        ProgressBar.Visible = False
                        If TypeOf fr Is Frm_DataAnalysis Then
                            Dim ff As Frm_DataAnalysis = fr
                            ff.ReadLog_Small()
                        End If
                    Else
                        WorkNum = 0
                        ProgressBar.Visible = False
                        MsgBox(Info(Info_Text.读历史记录失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                    End If
                Else


                End If
            Case 15 'JBD
                ' Unlike case 8, this clear asks for no module password. The flag is cleared
                ' before the attempt, so it runs once per request.
                If Not ComCmd.ClrMoreEventLog Then Exit Sub
                ComCmd.ClrMoreEventLog = False
                If Not Mod_MoreEvent.ClearMoreEvent() Then
                    MsgBox(Info(Info_Text.清除历史记录失败), MsgBoxStyle.Information, Info(Info_Text.提示))
                Else
                    MsgBox(Info(Info_Text.清除历史记录成功), MsgBoxStyle.Information, Info(Info_Text.提示))
                    If TypeOf fr Is Frm_DataAnalysis Then
                        Dim ff As Frm_DataAnalysis = fr
                        ff.ClearLog_Handler()
                    End If

                End If
                ComCmd.ClrMoreEventLog = False

            Case Else
                ' Reached after case 15 when WorkNum becomes 16, or with any unexpected value;
                ' setting 1 makes the next call return to the case 2 poll.
                WorkNum = 1
        End Select

    End Sub

    ''' <summary>
    ''' Clears the three password-write flags and puts entries 2 and 8 of group 1200 and entry 9 of
    ''' group 2300 back to their InitValue. Main_BigCycle calls it after each full configuration
    ''' read and write.
    ''' </summary>
    Sub RestoreInitPassword()
        IFWriteContrPassword = False
        IFWriteWHPassword = False
        IFWritePassword = False

        BigConfig_1200.ConfigList(2).IndataValue = BigConfig_1200.ConfigList(2).InitValue
        BigConfig_1200.ConfigList(8).IndataValue = BigConfig_1200.ConfigList(8).InitValue
        BigConfig_2300.ConfigList(9).IndataValue = BigConfig_2300.ConfigList(9).InitValue
    End Sub
End Module
