' Runs the host side of a polled exchange with a module as a state machine. Each call of
' Main_BigCycle advances WorkNum by one and runs only the case that matches, so it must be called
' repeatedly. Case 2 polls live data and, in a fixed priority, sets WorkNum to one below the case
' that serves a pending ComCmd request. The calls after that walk through the later cases, each of
' which does nothing unless its own flag is set, until Case Else returns to polling. A transfer
' failure sets WorkNum to 0, so the next call runs Case 1, which drops the pending requests and
' re-arms the ucode read.
Imports SmartGen.Common

Module WorkMain_HED300

    ''' <summary>
    ''' Runs one step per call. The increment comes before the Select, so a value a step stores in
    ''' WorkNum is one less than the case that will run next; the calibration jump below is the one
    ''' exception.
    ''' </summary>
    Public Sub Main_BigCycle()
        ''轮询 数据交换
        Dim I As Integer

        ' Example: a step that leaves WorkNum at 3 makes the next call run Case 4, and a failure
        ' that leaves 0 makes it run Case 1.
        WorkNum += CByte(1)

        ' Any nonzero calibration request overrides the increment and runs Case 9 in this same
        ' call, ahead of polling. The override lasts until Case 9 or Case 1 sets WriteJZData back
        ' to 0.
        If ComCmd.WriteJZData > 0 Then
            WorkNum = 9
        End If

        ' Baud rate and stop bits are brought in line with the shared values before this call's
        ' step transfers anything, so a change takes effect on the next exchange.
        If (COM.BaudRate <> _BaudRate) Then
            COM.BaudRate = _BaudRate
            debugPrint("切换了_BaudRate @@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@", False)
        End If

        If (COM.StopBits <> _StopBits) Then
            COM.StopBits = _StopBits
            debugPrint("切换了_StopBit @@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@", False)
        End If

        Select Case WorkNum

            ' Reached on the call after any failure, when WorkNum was 0. It clears every pending
            ' request and queues the LCD display, mode config and ucode reads, so a failed command
            ' is dropped rather than retried.
            Case 1

                ''发送模块下一个要操作的命令 指令顺序
                ComCmd.RConfig = False
                ComCmd.WConfig = False
                ComCmd.WriteClearFlash = False
                ComCmd.WriteChars = False
                ComCmd.RLCDDisPlay = True
                ComCmd.RModeConfig = True
                ComCmd.ReadUcode = True
                ComCmd.WriteJZData = CULng(0)
                ComCmd.RemoteControl = 0
                ComCmd.ReadEventLog = False
                ComCmd.ClrEventLog = False
                ComCmd.WriteLangString = False
                ComCmd.WritePicture = False
                AlarmType = _AlarmType.No
                ProgressBar.Visible = False
                ProgressBar.Value = 0
                ' A refresh is requested only when no communication error is flagged.
                If Com_Err = False Then
                    Com_Refresh = True
                End If

            ' This is the idle poll, which runs whenever no command is pending. It reads status
            ' and live data, then picks at most one pending command to run next.
            Case 2

                ''轮询 数据交换
                NewReadWriteFont.ModAddr = ModAddr  ''通讯 模块地址
                NewReadWriteFont.monitorCheck() ''监视 设备权限处理
                ' InData is overwritten by each ReadWriteData call, so each block is copied out
                ' before the next read: first 50 words from address 0, then 144 words from
                ' JianKongAddr.
                If ReadWriteData(ModAddr, 3, 0, 50, 0) = False Then
                    WorkNum = 0
                    Exit Select
                End If

                ''最先传送的 监控 重要数据
                For I = 0 To 49
                    BitData(I) = InData(I)
                Next

                '读取模块实时数据
                If ReadWriteData(ModAddr, 3, JianKongAddr, 144, 0) = False Then
                    WorkNum = 0
                    Exit Select
                End If

                'InData Into RealTimeData()
                For I = 0 To 143
                    RealTimeData(I) = InData(I)
                Next

                ''分析停车动作来自中断报警定义
                If BitByteN(BitData(0), 2) = True Then
                    AlarmType = _AlarmType.Shut
                Else
                    AlarmType = _AlarmType.No
                End If

                ''检测数据 降转数据
                If ComCmd.ReadJZData = True Then
                    If ReadWriteData(ModAddr, 3, CompanyJZAddr, 52, 0) = False Then
                        WorkNum = 0
                        Exit Select
                    End If

                    'Into JZSJData
                    For I = 0 To 51
                        JZSJData(I) = InData(I)
                    Next
                End If

                ''读取监控数据
                If ComCmd.ReadMonitorData = True Then
                    ' The counter skips three polls and reads on the fourth. Trace: 0→1, 1→2, 2→3,
                    ' then at 3 it is reset to 0 and the five blocks are read.
                    If ReadModdataCount <= 2 Then
                        ReadModdataCount += 1
                    Else
                        ReadModdataCount = 0
                        ' The blocks are read in a fixed order. The first failure abandons the
                        ' rest of this poll and goes back to Case 1.
                        If BigConfig_1100.ReadModValue(-1) = False Then
                            WorkNum = 0
                            Exit Select
                        End If
                        If BigConfig_1200.ReadModValue(-1) = False Then
                            WorkNum = 0
                            Exit Select
                        End If
                        If BigConfig_1300.ReadModValue(-1) = False Then
                            WorkNum = 0
                            Exit Select
                        End If
                        If BigConfig_2100.ReadModValue(-1) = False Then
                            WorkNum = 0
                            Exit Select
                        End If
                        If BigConfig_1800.ReadModValue(-1) = False Then
                            WorkNum = 0
                            Exit Select
                        End If
                    End If
                End If

                ' The order of these checks is the priority: remote control first, ucode read
                ' last. Only the first pending request is dispatched on this pass.
                If (ComCmd.RemoteControl <> 0) Then
                    WorkNum = 3
                    Exit Select
                End If
                If (ComCmd.RConfig = True) Then
                    WorkNum = 4
                    Exit Select
                End If
                If (ComCmd.WConfig = True) Then
                    WorkNum = 5
                    Exit Select
                End If
                If (ComCmd.ReadEventLog = True) Then
                    WorkNum = 6
                    Exit Select
                End If
                If (ComCmd.ClrEventLog = True) Then
                    WorkNum = 7
                    Exit Select
                End If
                If (ComCmd.WriteJZData = &HFFFFFFFF) Then
                    WorkNum = 8
                    Exit Select
                End If
                If (ComCmd.WriteClearFlash = True) Then
                    WorkNum = 9
                    Exit Select
                End If
                If (ComCmd.WriteChars = True) Then
                    WorkNum = 10
                    Exit Select
                End If
                If (ComCmd.WriteLangString = True) Then
                    WorkNum = 11
                    Exit Select
                End If
                If (ComCmd.ReadUcode = True) Then
                    WorkNum = 12
                    Exit Select
                End If


                ' Nothing is pending, so the next call increments WorkNum to 2 and polls again.
                WorkNum = 1

            Case 3

                ' Clears RModeConfig without making any transfer.
                If (ComCmd.RModeConfig = False) Then
                    Exit Select
                End If

                ComCmd.RModeConfig = False

            Case 4

                '发送遥控指令
                If (ComCmd.RemoteControl = 0) Then
                    Exit Select ''没有遥控指令
                End If

                ' RemoteContorlFlag is only ever set to 1 in this file. While it is 0 the command
                ' is written with value 0; after that it is written with &HFF00.
                If (RemoteContorlFlag = 0) Then
                    ' The target address is 15000 plus the command number minus one. For example,
                    ' RemoteControl = 3 writes to address 15002.
                    If ReadWriteData(ModAddr, 5, CInt(15000UI + ComCmd.RemoteControl - 1L), 0, 0) = False Then
                        WorkNum = 0
                        Exit Select
                    End If
                Else
                    If ReadWriteData(ModAddr, 5, CInt(15000UI + ComCmd.RemoteControl - 1L), &HFF00, 0) = False Then
                        WorkNum = 0
                        Exit Select
                    End If
                End If

                RemoteContorlFlag = 1 ''已发送遥控指令

                ' RemoteControl is cleared here only after a successful send. After a failure,
                ' Case 1 clears it on the next call.
                ComCmd.RemoteControl = 0

            Case 5

                ''读配置
                If (ComCmd.RConfig = False) Then
                    Exit Select
                End If

                ' While Com_Hold is set, the read request stays pending and this step is skipped.
                If (Com_Hold) Then
                    Exit Select
                End If

                ' A pending ucode read goes first: WorkNum 12 makes the next call run Case 13.
                ' RConfig stays set, so a later poll dispatches the configuration read again.
                If (ComCmd.ReadUcode = True) Then
                    WorkNum = 12
                    Exit Select
                End If


                ProgressBar.Value = 10
                ''顺序读取配置

                If BigConfig_1000.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(info_Text.读取数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                    Exit Select
                End If

                If BigConfig_1100.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(info_Text.读取数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                    Exit Select
                End If

                ProgressBar.Value = 20

                If BigConfig_1200.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(info_Text.读取数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                    Exit Select
                End If

                ProgressBar.Value = 30

                If BigConfig_1300.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(info_Text.读取数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                    Exit Select
                End If

                ProgressBar.Value = 40
                If BigConfig_1800.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(info_Text.读取数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                    Exit Select
                End If
                ProgressBar.Value = 60
                ProgressBar.Value = 65

                If BigConfig_2100.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(info_Text.读取数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                    Exit Select
                End If

                ProgressBar.Value = 70
                If BigConfig_3500.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(info_Text.读取数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                    Exit Select
                End If

                If BigConfig_2000.ReadConfig(-1) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(info_Text.读取数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                    Exit Select
                End If

                ProgressBar.Value = 90
                ' Get_Config_string is called once more after RestoreInitPassword has set entries
                ' 0–3 of block 1000 back to their initial values.
                Get_Config_string()
                RestoreInitPassword()

                ProgressBar.Value = 100
                Get_Config_string()

                ProgressBar.Visible = False
                ProgressBar.Value = 0
                ComCmd.RConfig = False
                ' ReadValueFlag is true only while fr is disabled and re-enabled, and it is false
                ' again before the title and message are updated.
                ReadValueFlag = True
                fr.Enabled = False
                fr.Enabled = True
                ReadValueFlag = False
                frmMain.Text = ModName & "  V" & Application.ProductVersion
                ' ReadOrNot is set only after every block has been read successfully.
                ReadOrNot = True
                MsgBox(Info(info_Text.读取配置完成, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))

            Case 6

                ''写配置
                If (ComCmd.WConfig = False) Then
                    Exit Select
                End If

                ' Unlike Case 5, this case does not redirect to Case 13. WConfig simply stays set
                ' while a ucode read is pending.
                If (ComCmd.ReadUcode = True) Then
                    Exit Select
                End If


                ' Exit Select inside this nested Select leaves only the inner Select. Case 6 then
                ' ends as well, so the effect is the same as leaving the step.
                Select Case ReadModulePassword()
                    Case 0    '未授权用户
                        ComCmd.WConfig = False
                        MsgBox(Info(info_Text.写入数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                        Exit Select
                    Case 2    '重复访问
                        ComCmd.WConfig = False
                        ProgressBar.Visible = False
                        Exit Select
                    Case Else
                        ReadValueFlag = False
                        fr.Enabled = False
                        fr.Enabled = True
                        If Com_Hold = True Then
                            ''-----------------------第页写入传送不传送-------------------------
                            Exit Select
                        Else
                            ' The pending font flag is handed over once and cleared before the
                            ' transfer starts.
                            If WriteZKFlag = True Then
                                ZK.WriteZiKuFlag = True
                                WriteZKFlag = False
                            End If
                            ProgressBar.Visible = True
                            ProgressBar.Value = 5
                            BtnCancel.Visible = True
                            ProgressBar.Visible = True

                            ProgressBar.Value = 5

                            ' Every block's module values are read first, in the same order as the
                            ' writes that follow. A failure at any point clears WConfig, hides the
                            ' bar and the cancel button, reports the error and leads to Case 1.
                            If BigConfig_1000.ReadModValue(-1) = False Then
                                WorkNum = 0
                                ComCmd.WConfig = False
                                ProgressBar.Visible = False
                                BtnCancel.Visible = False
                                MsgBox(Info(info_Text.写入数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                                Exit Select
                            End If
                            If BigConfig_1100.ReadModValue(-1) = False Then
                                WorkNum = 0
                                ComCmd.WConfig = False
                                ProgressBar.Visible = False
                                BtnCancel.Visible = False
                                MsgBox(Info(info_Text.写入数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                                Exit Select
                            End If
                            ProgressBar.Value = 10
                            If BigConfig_1200.ReadModValue(-1) = False Then
                                WorkNum = 0
                                ComCmd.WConfig = False
                                ProgressBar.Visible = False
                                BtnCancel.Visible = False
                                MsgBox(Info(info_Text.写入数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                                Exit Select
                            End If
                            ProgressBar.Value = 15
                            If BigConfig_1300.ReadModValue(-1) = False Then
                                WorkNum = 0
                                ComCmd.WConfig = False
                                ProgressBar.Visible = False
                                BtnCancel.Visible = False
                                MsgBox(Info(info_Text.写入数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                                Exit Select
                            End If
                            ProgressBar.Value = 20
                            If BigConfig_1800.ReadModValue(-1) = False Then
                                WorkNum = 0
                                ComCmd.WConfig = False
                                ProgressBar.Visible = False
                                BtnCancel.Visible = False
                                MsgBox(Info(info_Text.写入数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                                Exit Select
                            End If
                            ProgressBar.Value = 30
                            If BigConfig_2100.ReadModValue(-1) = False Then
                                WorkNum = 0
                                ComCmd.WConfig = False
                                ProgressBar.Visible = False
                                BtnCancel.Visible = False
                                MsgBox(Info(info_Text.写入数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                                Exit Select
                            End If
                            ProgressBar.Value = 35
                            If BigConfig_3500.ReadModValue(-1) = False Then
                                WorkNum = 0
                                ComCmd.WConfig = False
                                ProgressBar.Visible = False
                                BtnCancel.Visible = False
                                MsgBox(Info(info_Text.写入数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                                Exit Select
                            End If
                            If BigConfig_2000.ReadModValue(-1) = False Then
                                WorkNum = 0
                                ComCmd.WConfig = False
                                ProgressBar.Visible = False
                                BtnCancel.Visible = False
                                MsgBox(Info(info_Text.写入数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                                Exit Select
                            End If
                            '###############################写入客户配置#######################
                            ProgressBar.Value = 40
                            ' The first two WriteConfig arguments rise from 40,10 through 50,5,
                            ' 55,5, 60,5, 65,6 and 70,5 to 75,0, in step with the progress values.
                            ' WritePicture then continues from 75 to 100.
                            If BigConfig_1000.WriteConfig(40, 10, -1) = False Then
                                WorkNum = 0
                                ComCmd.WConfig = False
                                ProgressBar.Visible = False
                                BtnCancel.Visible = False
                                MsgBox(Info(info_Text.写入数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                                Exit Select
                            End If

                            If BigConfig_1100.WriteConfig(40, 10, -1) = False Then
                                WorkNum = 0
                                ComCmd.WConfig = False
                                ProgressBar.Visible = False
                                BtnCancel.Visible = False
                                MsgBox(Info(info_Text.写入数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                                Exit Select
                            End If


                            If BigConfig_1200.WriteConfig(50, 5, -1) = False Then
                                WorkNum = 0
                                ComCmd.WConfig = False
                                ProgressBar.Visible = False
                                BtnCancel.Visible = False
                                MsgBox(Info(info_Text.写入数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                                Exit Select
                            End If

                            If BigConfig_1300.WriteConfig(55, 5, -1) = False Then
                                WorkNum = 0
                                ComCmd.WConfig = False
                                ProgressBar.Visible = False
                                BtnCancel.Visible = False
                                MsgBox(Info(info_Text.写入数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                                Exit Select
                            End If

                            If BigConfig_1800.WriteConfig(60, 5, -1) = False Then
                                WorkNum = 0
                                ComCmd.WConfig = False
                                ProgressBar.Visible = False
                                BtnCancel.Visible = False
                                MsgBox(Info(info_Text.写入数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                                Exit Select
                            End If

                            If BigConfig_2100.WriteConfig(65, 6, -1) = False Then
                                WorkNum = 0
                                ComCmd.WConfig = False
                                ProgressBar.Visible = False
                                BtnCancel.Visible = False
                                MsgBox(Info(info_Text.写入数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                                Exit Select
                            End If
                            If BigConfig_3500.WriteConfig(70, 5, -1) = False Then
                                WorkNum = 0
                                ComCmd.WConfig = False
                                ProgressBar.Visible = False
                                BtnCancel.Visible = False
                                MsgBox(Info(info_Text.写入数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                                Exit Select
                            End If
                            If BigConfig_2000.WriteConfig(75, 0, -1) = False Then
                                WorkNum = 0
                                ComCmd.WConfig = False
                                ProgressBar.Visible = False
                                BtnCancel.Visible = False
                                MsgBox(Info(info_Text.写入数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                                Exit Select
                            End If

                            ' The picture is written only when requested. Its flag is cleared
                            ' before the attempt, so a failed picture write is not repeated on a
                            ' later pass.
                            If (ComCmd.WritePicture = True) Then
                                ComCmd.WritePicture = False
                                If WritePicture(75, 100) = False Then
                                    WorkNum = 0
                                    ComCmd.WConfig = False
                                    ProgressBar.Visible = False
                                    BtnCancel.Visible = False
                                    MsgBox(Info(info_Text.写入数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                                    Exit Select
                                End If
                            End If

                            '######################################################################
                            RestoreInitPassword()
                            ' The password flags and entries 0–3 of block 1000 are reset just
                            ' before WriteFont(False). The write is reported complete only if this
                            ' last call succeeds.
                            If WriteFont(False) = False Then
                                WorkNum = 0
                                ComCmd.WConfig = False
                                ProgressBar.Visible = False
                                MsgBox(Info(info_Text.写入数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                                BtnCancel.Visible = False
                                Exit Select
                            Else
                                ReadValueFlag = True
                                ' Ten entries spaced 44 apart are zeroed: 9, 53 (9+44), 97, and so
                                ' on up to 405 (9+9×44).
                                BigConfig_2100.ConfigList(9).IndataValue = 0
                                BigConfig_2100.ConfigList(53).IndataValue = 0
                                BigConfig_2100.ConfigList(97).IndataValue = 0
                                BigConfig_2100.ConfigList(141).IndataValue = 0
                                BigConfig_2100.ConfigList(185).IndataValue = 0
                                BigConfig_2100.ConfigList(229).IndataValue = 0
                                BigConfig_2100.ConfigList(273).IndataValue = 0
                                BigConfig_2100.ConfigList(317).IndataValue = 0
                                BigConfig_2100.ConfigList(361).IndataValue = 0
                                BigConfig_2100.ConfigList(405).IndataValue = 0
                                fr.Enabled = False
                                fr.Enabled = True

                                ComCmd.WConfig = False

                                ProgressBar.Visible = False
                                BtnCancel.Visible = False
                                MsgBox(Info(info_Text.模块配置写入完成, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                                ReadValueFlag = False
                            End If

                        End If
                        Exit Select
                End Select

            Case 7

                '读取历史记录
                If (ComCmd.ReadEventLog = False) Then
                    Exit Select
                End If

                ProgressBar.Value = 10
                ' On success WorkNum is left unchanged, so the walk goes on to Case 8. Only a
                ' failure leads back to Case 1.
                If (ReadEventlog()) Then
                    ProgressBar.Visible = False
                    ComCmd.ReadEventLog = False
                    MsgBox(Info(info_Text.读历史记录成功, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                Else
                    WorkNum = 0
                    ComCmd.ReadEventLog = False
                    ProgressBar.Visible = False
                    MsgBox(Info(info_Text.读历史记录失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                End If

            Case 8

                '清空历史记录
                If (ComCmd.ClrEventLog = False) Then
                    Exit Select
                End If

                ' Return value 0 reports a failure, 2 ends quietly, and any other value goes on to
                ' clear the log.
                Select Case ReadModulePassword()
                    Case 0    '未授权用户
                        ComCmd.ClrEventLog = False
                        MsgBox(Info(info_Text.清除历史记录失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                        Exit Select
                    Case 2    '重复访问
                        ComCmd.ClrEventLog = False
                        ProgressBar.Visible = False
                        Exit Select
                    Case Else
                        ' ClrEventLog is cleared on every branch, and a failed clear leaves
                        ' WorkNum unchanged.
                        If (ClearEvent() = False) Then
                            MsgBox(Info(info_Text.清除历史记录失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                            ComCmd.ClrEventLog = False
                            Exit Select
                        Else
                            MsgBox(Info(info_Text.清除历史记录成功, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                            ComCmd.ClrEventLog = False
                            Exit Select
                        End If
                End Select

            Case 9

                '写校正数据
                If (ComCmd.WriteJZData = 0) Then
                    Exit Select
                End If

                ' As in Case 6, return value 0 reports a failure, 2 drops the request quietly, and
                ' any other value goes on to write the calibration data.
                Select Case ReadModulePassword()
                    Case 0    '未授权用户
                        ComCmd.WriteJZData = 0
                        MsgBox(Info(info_Text.写入数据失败, 0), MsgBoxStyle.Information, Info(info_Text.提示, 0))
                        Exit Select
                    Case 2    '重复访问
                        ComCmd.WriteJZData = 0
                        ProgressBar.Visible = False
                        Exit Select
                    Case Else
                        Dim res As Boolean
                        Dim TimeADDR As UInt32
                        TimeADDR = ComCmd.WriteJZData
                        ' With JZAddrUsed set, each buffer entry goes to its own address, taken
                        ' from the low 16 bits of the matching JZAddrDataBuf entry.
                        If JZAddrUsed = True Then
                            For I = 0 To JZDataBuf.Length - 1
                                ' Entries equal to 65535 are skipped, and their addresses are left
                                ' unwritten.
                                If JZDataBuf(I) <> 65535 Then
                                    res = ReadWriteData(ModAddr, 6, CInt(JZAddrDataBuf(I) And &HFFFF), CUShort(JZDataBuf(I)), 0)
                                    ' A failed write stops the loop, so the remaining entries are
                                    ' not sent.
                                    If res = False Then
                                        WorkNum = 0
                                        ComCmd.WriteJZData = 0
                                        JZAddrUsed = False
                                        Exit For
                                    End If
                                End If
                            Next
                            JZAddrUsed = False
                        Else
                            ' Without JZAddrUsed, the entries go to consecutive addresses starting
                            ' at the low 16 bits of WriteJZData. Example: start &H1234 and buffer
                            ' {5, 65535, 7} write 5 to &H1234, skip &H1235 and write 7 to &H1236.
                            For I = 0 To JZDataBuf.Length - 1
                                If JZDataBuf(I) <> 65535 Then
                                    res = ReadWriteData(ModAddr, 6, CInt((ComCmd.WriteJZData And &HFFFF&) + I), CUShort(JZDataBuf(I)), 0)
                                    If res = False Then
                                        WorkNum = 0
                                        ComCmd.WriteJZData = 0
                                        Exit For
                                    End If
                                End If
                            Next

                        End If
                        ' Both the address mode and the request are cleared whatever the outcome.
                        ' Clearing WriteJZData also ends the forced jump to Case 9 at the top of
                        ' the cycle.
                        JZAddrUsed = False
                        ComCmd.WriteJZData = 0
                End Select

            Case 10
                '写汉字闪存
                If (ComCmd.WriteClearFlash = False) Then
                    Exit Select
                End If
                ' The module address is set on NewReadWriteFont before ClearZK runs. The flag is
                ' cleared once ClearZK returns, which lets Cases 11 and 12 go ahead.
                NewReadWriteFont.ModAddr = ModAddr
                NewReadWriteFont.ClearZK()
                ComCmd.WriteClearFlash = False

            Case 11
                '写字库汉字（字库中添加新汉字）
                ' Characters are written only after the flash clear in step 10 has finished.
                If (ComCmd.WriteChars = False Or ComCmd.WriteClearFlash = True) Then
                    Exit Select
                End If
                ' On failure WriteChars stays set, but WorkNum 0 makes the next call run Case 1,
                ' which clears it. The characters are therefore not rewritten without a new
                ' request.
                If NewReadWriteFont.NewZK_Write() = False Then
                    ZK.WriteZiKuFlag = False
                    WorkNum = 0
                    Exit Select
                End If
                ComCmd.WriteChars = False
                ZK.WriteZiKuFlag = False

            Case 12
                '写语言串
                If (ComCmd.WriteLangString = False Or ComCmd.WriteClearFlash = True Or ComCmd.WriteChars = True) Then
                    Exit Select
                End If
                NewReadWriteFont.writeLanguage()
                ComCmd.WriteLangString = False
            Case 13
                ''读ucode
                If (ComCmd.ReadUcode = False) Then
                    Exit Select
                End If
                ' Cleared before the transfer, so a failed read is not retried by itself.
                ComCmd.ReadUcode = False
                NewReadWriteFont.ModAddr = ModAddr
                If NewReadWriteFont.ReadUnicode() = False Then
                    WorkNum = 0
                End If
            ' Reached after Case 13, when WorkNum becomes 14, and for any other value without a
            ' case. It sets WorkNum to 1 so the next call polls in Case 2.
            Case Else
                WorkNum = 1
        End Select

    End Sub

    ''' <summary>
    ''' Clears the four password flags and sets entries 0–3 of block 1000 back to their InitValue.
    ''' It is called after a full configuration read and before the font write in Case 6.
    ''' </summary>
    Public Sub RestoreInitPassword()
        IFWriteContrPassword = False
        IFWriteWHPassword = False
        IFProtectedPassword = False
        IFDevicePassword = False
        BigConfig_1000.ConfigList(1).IndataValue = BigConfig_1000.ConfigList(1).InitValue
        BigConfig_1000.ConfigList(2).IndataValue = BigConfig_1000.ConfigList(2).InitValue
        BigConfig_1000.ConfigList(0).IndataValue = BigConfig_1000.ConfigList(0).InitValue
        BigConfig_1000.ConfigList(3).IndataValue = BigConfig_1000.ConfigList(3).InitValue
    End Sub

End Module
