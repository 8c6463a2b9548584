' Reads the controller's event history through ReadWriteData and turns it into display text.
' ReadMoreEventlog_Big starts with the record count and slot pointer at MoreEventAddr. It then
' reads three configuration blocks and the monitor labels, and decodes each 124-register record
' into MoreEventRecord_Big. Each event is named either from a user label plus a suffix built by
' GetStr, or from the History tables. The array is then reordered and ReadMoreOverEvent_Big is
' raised. ReadMoreEventlog_Small takes one record's MoreEvent_SmallAddr and fills
' MoreEventRecord_Small with that record's 20 samples of six values. ClearMoreEvent zeroes both
' index registers, so the next big read returns an empty list.
Imports NorleNix.Common
Imports NorleNix.SharedFun

Module Mod_MoreEvent
    '索引表：30000单元表示事件总数，30001单元表示最新记录指针

    Public selectID As Integer
    Public Const MoreEventAddr As UInteger = 30000             '更多保护记录基地址

    ''' <summary>
    ''' Raised from the Finally block of ReadMoreEventlog_Big, so handlers get it after success, an
    ''' empty log, a failed read or an exception alike, and cannot assume MoreEventRecord_Big was
    ''' refreshed.
    ''' </summary>
    Public Event ReadMoreOverEvent_Big() '更多事件大记录刷新消息

    Public Structure _MoreEventRecord_Big   '更多事件记录大间隔
        Dim EventType As String                     '事件类型
        Dim EventDate As String                     '事件时间
        Dim EventTime As String
        ''' <summary>
        ''' Holds the first register of the record itself, header included; ReadMoreEventlog_Small
        ''' skips the four header registers by reading from this address plus 4.
        ''' </summary>
        Dim MoreEvent_SmallAddr As UInteger         '对应小记录存放地址
    End Structure

    ''' <summary>
    ''' Filled by ReadMoreEventlog_Big in display order, and emptied (upper bound -1) when the
    ''' device reports no records.
    ''' </summary>
    Public MoreEventRecord_Big() As _MoreEventRecord_Big           '更多事件大间隔数组

    Public Enum enum_MoreEventRecord_Big            '5项，事件大记录顺序
        事件
        年月
        日时
        分秒
        总数
    End Enum

    Public Structure _MoreEventRecord_Small    '小间隔
        Dim 转速 As String
        Dim 传感器1 As String
        Dim 传感器2 As String
        Dim 水温 As String
        Dim 油压 As String
        Dim 电池 As String
    End Structure

    ''' <summary>
    ''' Redimensioned to 20 entries, 0 to 19, by each ReadMoreEventlog_Small call whose read
    ''' succeeds.
    ''' </summary>
    Public MoreEventRecord_Small() As _MoreEventRecord_Small           '数组
    Public Enum enum_MoreEventRecord_Small       '6项,小间隔记录顺序
        转速 = 0
        传感器1
        传感器2
        水温
        油压
        电池
        总数
    End Enum
    Public MoreEventRecord_SmallAddr As UInteger

    ''' <summary>
    ''' Nine start and stop names per language, kept at the same positions across the three arrays.
    ''' </summary>
    Public MoreEvent_C() As String = {"手动开机", "手动停机", "自动停机", "远程开机", "调度开机", "保留", "远程停机", "保留", "保留"}
    Public MoreEvent_TW() As String = {"手動開機", "手動停機", "自動停機", "遠程開機", "調度開機", "保留", "遠程停機", "保留", "保留"}
    Public MoreEvent_E() As String = {"Manual Start", "Manual Stop", "Auto Stop", "Remote Start", "Scheduled Run", "Reserved", "Remote Stop", "Reserved", "Reserved"}


    Event Clear_MoreEvent() '清除更多事件记录事件

    ''' <summary>
    ''' Six labels per language, in the same order as the fields of _MoreEventRecord_Small and
    ''' enum_MoreEventRecord_Small up to 电池.
    ''' </summary>
    Public Display_Item_C() As String = {"转速", "传感器1", "传感器2", "水温", "油压", "电池电压"}
    Public Display_Item_TW() As String = {"轉速", "感測器1", "感測器2", "水溫", "油壓", "電池電壓"}
    Public Display_Item_E() As String = {"Speed", "Sensor 1", "Sensor 2", "Temp.", "Oil Press", "Battery"}



    Public Function ReadMoreEventlog_Big() As Boolean
        Try
            ' Progress goes to 20 at start and 40 after the index read. It then runs from 40 to 90
            ' across the records and reaches 95 after decoding; ReadMoreEventlog_Small sets 100.
            ProgressBar.Visible = True
            ProgressBar.Value = 20
            Dim n As Short
            Dim addressUInt64, controlWorde, controlByte As UShort
            ' Each record spans 124 registers: 4 header words (event code, date and time) followed
            ' by 20 samples of 6 values. Record n therefore starts at MoreEventAddr + 2 + 124 * n,
            ' so record 2 starts at 30250.
            Dim inNum As Integer = 124
            Dim tackEventPoint As Short '已完成的记录数
            Dim startNo As Short    '最新记录  
            ' Reads the two index registers: InData(0) is the number of stored records and
            ' InData(1) is the slot used below to reorder them.
            If Not ReadWriteData(ModAddr, 3, MoreEventAddr, 2, 0) Then Return False

            ProgressBar.Value = 40
            tackEventPoint = InData(0)
            startNo = InData(1)
            If tackEventPoint = 0 Then  '无记录                       

                ' With no records the array is emptied and True returned; the Finally block still
                ' raises ReadMoreOverEvent_Big.
                ReDim MoreEventRecord_Big(-1)
                Return True
            End If
            '9个实际输入口
            If Not BigConfig_1300.ReadModValue(-1) Then
                ' Each of the three configuration reads fails the same way: WorkNum and the ComCmd
                ' flag are cleared, the bar is hidden and the failure message shown. Exit Function
                ' then returns the Boolean default False, and the event is still raised.
                WorkNum = 0
                ComCmd.ReadMoreEventLog_Big = False
                ProgressBar.Visible = False

                MsgBox(Info(ParaSet_HED200.info_Text.读历史记录失败), vbInformation, Info(ParaSet_HED200.info_Text.提示))
                Exit Function
            End If
            '延时定时
            If Not BigConfig_1900.ReadModValue(-1) Then
                WorkNum = 0
                ComCmd.ReadMoreEventLog_Big = False
                ProgressBar.Visible = False

                MsgBox(Info(ParaSet_HED200.info_Text.读历史记录失败), vbInformation, Info(ParaSet_HED200.info_Text.提示))
                Exit Function
            End If
            '模拟量传感器设置
            If Not BigConfig_2100.ReadModValue(-1) Then
                WorkNum = 0
                ComCmd.ReadMoreEventLog_Big = False
                ProgressBar.Visible = False

                MsgBox(Info(ParaSet_HED200.info_Text.读历史记录失败), vbInformation, Info(ParaSet_HED200.info_Text.提示))
                Exit Function
            End If

            ' Runs after the three configuration reads and before the loop, whose label checks
            ' read Monitor_string.
            Get_Monitor_string()
            ReDim MoreEventRecord_Big(0 To tackEventPoint - 1)

            For n = 0 To tackEventPoint - 1
                ' Only the 4 header registers of each record are read here; a failed read on any
                ' record returns False with the array partly filled.
                If Not ReadWriteData(ModAddr, 3, MoreEventAddr + 2 + inNum * n, 4, 0) Then Return False

                ' The multiply happens before the integer division. With 9 records, n = 0 gives 40
                ' + 50 \ 9 = 45, and n = 8 gives 40 + 450 \ 9 = 90.
                ProgressBar.Value = 40 + 50 * (n + 1) \ tackEventPoint
                controlWorde = InData(0)
                controlByte = CType(controlWorde \ 256, UInt16)  '较高字节
                ' The low byte of the first header word is the event code. Its values equal the
                ' UseStr numbers and the History indices, so code 22 is 输入口1报警 and code 42 is
                ' 输入口1停机.
                addressUInt64 = controlWorde Mod 256
                ' When the matching input, maintenance or sensor label is non-blank after
                ' trimming, the name is that label plus a suffix picked by GetStr's type. The
                ' types are 1 open, 2 high, 3 low, 4 error, 5 warning, 6 shutdown, 7 high shutdown
                ' and 8 low shutdown.
                If addressUInt64 = 22 And Monitor_string.输入口1字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.输入口1报警, Monitor_string.输入口1字符串, 5)
                ElseIf addressUInt64 = 23 And Monitor_string.输入口2字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.输入口2报警, Monitor_string.输入口2字符串, 5)
                ElseIf addressUInt64 = 18 And Monitor_string.输入口3字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.输入口3报警, Monitor_string.输入口3字符串, 5)
                ElseIf addressUInt64 = 19 And Monitor_string.输入口4字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.输入口4报警, Monitor_string.输入口4字符串, 5)
                ElseIf addressUInt64 = 42 And Monitor_string.输入口1字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.输入口1停机, Monitor_string.输入口1字符串, 6)
                ElseIf addressUInt64 = 43 And Monitor_string.输入口2字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.输入口2停机, Monitor_string.输入口2字符串, 6)
                ElseIf addressUInt64 = 44 And Monitor_string.输入口3字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.输入口3停机, Monitor_string.输入口3字符串, 6)
                ElseIf addressUInt64 = 45 And Monitor_string.输入口4字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.输入口4停机, Monitor_string.输入口4字符串, 6)
                ElseIf addressUInt64 = 9 And Monitor_string.维护1标签.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.维护1警告, Monitor_string.维护1标签, 5)
                ElseIf addressUInt64 = 10 And Monitor_string.维护2标签.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.维护2警告, Monitor_string.维护2标签, 5)
                ElseIf addressUInt64 = 11 And Monitor_string.维护3标签.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.维护3警告, Monitor_string.维护3标签, 5)
                ElseIf addressUInt64 = 12 And Monitor_string.维护4标签.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.维护4警告, Monitor_string.维护4标签, 5)
                ElseIf addressUInt64 = 13 And Monitor_string.维护5标签.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.维护5警告, Monitor_string.维护5标签, 5)

                ElseIf addressUInt64 = 1 And Monitor_string.传感器1字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.传感器1开路警告, Monitor_string.传感器1字符串, 1)
                ElseIf addressUInt64 = 5 And Monitor_string.传感器2字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.传感器2开路警告, Monitor_string.传感器2字符串, 1)
                ElseIf addressUInt64 = 29 And Monitor_string.传感器3字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.冷却液温度开路警告, Monitor_string.传感器3字符串, 1)
                ElseIf addressUInt64 = 32 And Monitor_string.传感器4字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.油压开路警告, Monitor_string.传感器4字符串, 1)
                ElseIf addressUInt64 = 2 And Monitor_string.传感器1字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.传感器1高警告, Monitor_string.传感器1字符串, 2)
                ElseIf addressUInt64 = 6 And Monitor_string.传感器2字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.传感器2高警告, Monitor_string.传感器2字符串, 2)
                ElseIf addressUInt64 = 27 And Monitor_string.传感器3字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.冷却液温度高警告, Monitor_string.传感器3字符串, 2)
                ElseIf addressUInt64 = 30 And Monitor_string.传感器4字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.油压高警告, Monitor_string.传感器4字符串, 2)
                ElseIf addressUInt64 = 3 And Monitor_string.传感器1字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.传感器1低警告, Monitor_string.传感器1字符串, 3)
                ElseIf addressUInt64 = 7 And Monitor_string.传感器2字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.传感器2低警告, Monitor_string.传感器2字符串, 3)
                ElseIf addressUInt64 = 28 And Monitor_string.传感器3字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.冷却液温度低警告, Monitor_string.传感器3字符串, 3)
                ElseIf addressUInt64 = 31 And Monitor_string.传感器4字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.油压低警告, Monitor_string.传感器4字符串, 3)

                ElseIf controlWorde = 4 And Monitor_string.传感器1字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.传感器1错误, Monitor_string.传感器1字符串, 4)
                ElseIf controlWorde = 8 And Monitor_string.传感器2字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.传感器2错误, Monitor_string.传感器2字符串, 4)
                ElseIf addressUInt64 = 34 And Monitor_string.传感器1字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.传感器1高停机, Monitor_string.传感器1字符串, 7)
                ElseIf addressUInt64 = 36 And Monitor_string.传感器2字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.传感器2高停机, Monitor_string.传感器2字符串, 7)
                ElseIf addressUInt64 = 38 And Monitor_string.传感器3字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.冷却液温度高停机, Monitor_string.传感器3字符串, 7)
                ElseIf addressUInt64 = 40 And Monitor_string.传感器4字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.油压高停机, Monitor_string.传感器4字符串, 7)
                ElseIf addressUInt64 = 35 And Monitor_string.传感器1字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.传感器1低停机, Monitor_string.传感器1字符串, 8)
                ElseIf addressUInt64 = 37 And Monitor_string.传感器2字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.传感器2低停机, Monitor_string.传感器2字符串, 8)
                ElseIf addressUInt64 = 39 And Monitor_string.传感器3字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.冷却液温度低停机, Monitor_string.传感器3字符串, 8)
                ElseIf addressUInt64 = 41 And Monitor_string.传感器4字符串.Trim.Length > 0 Then
                    MoreEventRecord_Big(n).EventType = GetStr(UseStr.油压低停机, Monitor_string.传感器4字符串, 8)


                Else
                    ' Codes with no label branch, or whose label is blank, go to GetDisplayStr
                    ' with the History tables and the code as index, the same index GetStr uses
                    ' for its fallback.
                    MoreEventRecord_Big(n).EventType = GetDisplayStr(History_C, History_C, History_E, addressUInt64) '事件描述

                End If

                ' When RealTimeData(51) is 0 or at least 21, no date is shown and the third word
                ' is taken whole as the hour. Otherwise word 2 holds year and month and word 3
                ' holds day and hour. Minutes and seconds always come from the low and high bytes
                ' of word 4.
                If RealTimeData(51) >= 21 Or RealTimeData(51) = 0 Then  '0是开机之前的日期
                    MoreEventRecord_Big(n).EventDate = ""
                    MoreEventRecord_Big(n).EventTime = Format(InData(2), "00") + ":" + Format(InData(3) Mod 256, "00") + ":" + Format(CType(InData(3) \ 256, UInt16), "00")
                Else

                    ' Bytes are split with Mod 256 and \ 256, so a word of 2053 gives low byte 5
                    ' and high byte 8, formatted "05" and "08". Right(..., 2) keeps two digits,
                    ' and "20" is put before the year.
                    MoreEventRecord_Big(n).EventDate = "20" + Microsoft.VisualBasic.Right(Format(InData(1) Mod 256, "00"), 2) + "-" + Microsoft.VisualBasic.Right(Format(CType(InData(1) \ 256, UInt16), "00"), 2) + "-" + Microsoft.VisualBasic.Right(Format(InData(2) Mod 256, "00"), 2)
                    MoreEventRecord_Big(n).EventTime = Format(CType(InData(2) \ 256, UInt16), "00") + ":" + Format(InData(3) Mod 256, "00") + ":" + Format(CType(InData(3) \ 256, UInt16), "00")

                End If

                ' Keeps the record's base address so a later ReadMoreEventlog_Small call can fetch
                ' its samples without recomputing the stride.
                MoreEventRecord_Big(n).MoreEvent_SmallAddr = MoreEventAddr + 2 + inNum * n    '对应小记录的起始地址

            Next
            ProgressBar.Value = 95

            ' Records are read in slot order and reordered here. With fewer than 5 records or a
            ' zero pointer, the whole array is reversed. Otherwise each side of startNo is
            ' reversed separately: with 9 records and startNo 3, slots 0..8 become
            ' 2,1,0,8,7,6,5,4,3. That counts down from startNo - 1 and wraps to the last slot.
            If tackEventPoint < 5 Then
                Array.Reverse(MoreEventRecord_Big)  '全部反向
            ElseIf startNo = 0 Then
                Array.Reverse(MoreEventRecord_Big)
            Else
                Array.Reverse(MoreEventRecord_Big, 0, startNo)
                Array.Reverse(MoreEventRecord_Big, startNo, tackEventPoint - startNo)
            End If

            Return True
        Catch ex As Exception
            Return False
        Finally
            RaiseEvent ReadMoreOverEvent_Big()
        End Try

    End Function

    ''' <summary>
    ''' Values start at 1 and match the event codes decoded in ReadMoreEventlog_Big, so each one is
    ''' also the index of its text in History_C and History_E, whose element 0 is empty.
    ''' </summary>
    Private Enum UseStr
        传感器1开路警告 = 1
        传感器1高警告
        传感器1低警告
        传感器1错误
        传感器2开路警告
        传感器2高警告
        传感器2低警告
        传感器2错误
        维护1警告
        维护2警告
        维护3警告
        维护4警告
        维护5警告 '13
        电池欠压警告
        电池过压警告
        发动机超速警告
        充电失败
        输入口3报警
        输入口4报警
        保留
        保留1
        输入口1报警
        输入口2报警
        冷却液温度高输入警告
        油压低输入警告
        车速超速警告
        冷却液温度高警告
        冷却液温度低警告
        冷却液温度开路警告
        油压高警告
        油压低警告
        油压开路警告 '32
        超速停机
        传感器1高停机
        传感器1低停机
        传感器2高停机
        传感器2低停机
        冷却液温度高停机
        冷却液温度低停机
        油压高停机
        油压低停机
        输入口1停机
        输入口2停机
        输入口3停机
        输入口4停机
        车速超速停机 '46
    End Enum

    ''' <summary>
    ''' Chinese suffixes are used only when Language is 中文; any other value gets English ones. A
    ''' non-empty Str gets the suffix chosen by Type, and any Type outside 1 to 8 returns Str
    ''' unchanged. Types 7 and 8 give the same English words as 2 and 3. An empty Str falls back to
    ''' the History entry indexed by _UseStr.
    ''' </summary>
    Private Function GetStr(ByVal _UseStr As UseStr, Optional ByVal Str As String = "", Optional ByVal Type As UInt16 = 0) As String
        If Language = _Language.中文 Then
            If Str.Length > 0 Then
                If Type = 1 Then
                    Return Str + " 开路警告"
                ElseIf Type = 2 Then
                    Return Str + " 高警告"
                ElseIf Type = 3 Then
                    Return Str + " 低警告"
                ElseIf Type = 4 Then
                    Return Str + " 错误"
                ElseIf Type = 5 Then
                    Return Str + " 警告"
                ElseIf Type = 6 Then
                    Return Str + " 停机"
                ElseIf Type = 7 Then
                    Return Str + " 高停机"
                ElseIf Type = 8 Then
                    Return Str + " 低停机"
                Else
                    Return Str
                End If
            Else
                Return History_C(_UseStr)
            End If
        Else
            If Str.Length > 0 Then
                If Type = 1 Then
                    Return Str + " Open"
                ElseIf Type = 2 Then
                    Return Str + " High"
                ElseIf Type = 3 Then
                    Return Str + " Low"
                ElseIf Type = 4 Then
                    Return Str + " Error"
                ElseIf Type = 5 Then
                    Return Str + " Warn"
                ElseIf Type = 6 Then
                    Return Str + " Shutdown"
                ElseIf Type = 7 Then
                    Return Str + " High"
                ElseIf Type = 8 Then
                    Return Str + " Low"
                Else
                    Return Str
                End If
            Else
                Return History_E(_UseStr)
            End If
        End If

    End Function

    ''' <summary>
    ''' One entry per UseStr value plus an empty element 0; a new event code needs an enum member
    ''' and an entry at the same position in both arrays.
    ''' </summary>
    Public History_C() As String = {"", "传感器1开路警告", "传感器1高警告", "传感器1低警告", "传感器1错误", "传感器2开路警告", "传感器2高警告", "传感器2低警告", "传感器2错误", "维护1警告",
"维护2警告", "维护3警告", "维护4警告", "维护5警告", "电池欠压警告", "电池过压警告", "发动机超速警告",
"充电失败", "输入口3报警", "输入口4报警", "保留", "保留", "输入口1报警", "输入口2报警", "冷却液温度高输入警告", "油压低输入警告", "车速超速警告", "冷却液温度高警告",
"冷却液温度低警告", "冷却液温度开路警告", "油压高警告", "油压低警告", "油压开路警告", "超速停机", "传感器1高停机", "传感器1低停机", "传感器2高停机", "传感器2低停机", "冷却液温度高停机",
"冷却液温度低停机", "油压高停机", "油压低停机", "输入口1停机", "输入口2停机", "输入口3停机", "输入口4停机", "车速超速停机"}
    Public History_E() As String = {"", "Sensor 1 Open", "Sensor 1 High", "Sensor 1 Low", "Sensor 1 Error", "Sensor 2 Open", "Sensor 2 High", "Sensor 2 Low", "Sensor 2 Error", "Maint.1 Warn",
"Maint.2 Warn", "Maint.3 Warn", "Maint.4 Warn", "Maint.5 Warn", "Bat. Undervoltage", "Bat. Overvoltage", "Over Speed Warn", "Charge Fail",
"Input 3 Warn", "Input 4 Warn", "", "", "Input 1 Warn", "Input 2 Warn", "Water High Temp Input", "Oil Press Low Input ", "Car Over Speed Warn", "Over Coolant Temp", "Under Coolant Temp",
 "Open Coolant Temp", "Over Oil Press", "Under Oil Press", "Open Oil Press", "Over Speed Shutdown", "Sensor 1 High", "Sensor 1 Low", "Sensor 2 High", "Sensor 2 Low",
  "Over Coolant Temp", "Under Coolant Temp", "Over Oil Press", "Under Oil Press", "Input 1 Shutdown", "Input 2 Shutdown", "Input 3 Shutdown", "Input 4 Shutdown", "Car Over Speed Shutdown"}

    ''' <summary>
    ''' startAddr is a record's MoreEvent_SmallAddr. The 4 header registers are skipped and 120
    ''' registers (20 samples of 6) are read in one request.
    ''' </summary>
    Public Function ReadMoreEventlog_Small(ByVal startAddr As UInt32) As Boolean
        Dim n As Short
        Dim num2 As Integer
        Dim inNum As Integer = 6
        Try
            If Not ReadWriteData(ModAddr, 3, startAddr + 4, CUShort(inNum * 20), 0) Then Return False
            '标准信息，去掉事件信息，所以不是一条事件占3个信息，而是4个信息，08-12 05：00：08'懂得如何通过事件找到相应的事件信息：比如搜索30000，读到的是9，然后30001是1，然后读出30002-30005，说明30005是最新的一条，如果30001是0，则读取30050-30053，这表示30053是最新的一条。
            ReDim MoreEventRecord_Small(0 To 19)
            For n = 0 To 19
                ' Each sample occupies six consecutive words in the order speed, sensor 1, sensor
                ' 2, water temperature, oil pressure, battery; the assignments below pick them by
                ' offset, not in line order.
                num2 = n * inNum
                ' A raw 65535 marks an empty value and is shown as 0; any other value is passed to
                ' GetMonitorValue1.
                MoreEventRecord_Small(n).转速 = IIf(InData(num2 + 0) <> 65535, GetMonitorValue1(InData(num2 + 0)), 0)
                MoreEventRecord_Small(n).水温 = IIf(InData(num2 + 3) <> 65535, GetMonitorValue1(InData(num2 + 3)), 0)
                MoreEventRecord_Small(n).传感器1 = IIf(InData(num2 + 1) <> 65535, GetMonitorValue1(InData(num2 + 1)), 0)
                MoreEventRecord_Small(n).传感器2 = IIf(InData(num2 + 2) <> 65535, GetMonitorValue1(InData(num2 + 2)), 0)
                MoreEventRecord_Small(n).油压 = IIf(InData(num2 + 4) <> 65535, GetMonitorValue1(InData(num2 + 4)), 0)

                ' Battery is stored in tenths: a raw 245 shows as "24.5", and 65535 becomes 0 and
                ' shows as "0.0".
                MoreEventRecord_Small(n).电池 = Format(IIf(InData(num2 + 5) <> 65535, InData(num2 + 5), 0) / 10, "0.0")


            Next
            ' Completes the progress bar started by ReadMoreEventlog_Big; this function neither
            ' hides it nor raises any event.
            ProgressBar.Value = 100
            Return True
        Catch ex As Exception
            Return False
        Finally
        End Try
    End Function

    ''' <summary>
    ''' Writes 0 to the record count first, then to the slot pointer. If either write fails it
    ''' returns False without raising Clear_MoreEvent, and the count may already be zero. After
    ''' success, ReadMoreEventlog_Big reads a count of 0 and returns an empty list.
    ''' </summary>
    Public Function ClearMoreEvent() As Boolean
        If Not ReadWriteData(ModAddr, 6, MoreEventAddr, 0, 0) Then Return False
        If Not ReadWriteData(ModAddr, 6, MoreEventAddr + 1, 0, 0) Then Return False

        RaiseEvent Clear_MoreEvent()
        Return True
    End Function
End Module
