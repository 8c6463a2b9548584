' Carries out request and reply exchanges with the controller over either a serial port (COM) or a
' USB HID link, and turns the replies into display text for the forms. ReadWriteData and
' ReadWritePic each build a request frame, append a CRC computed through the shared CRCH/CRCL
' pair, and wait for the reply under the Tmr_Rxd timeout. They then check the reply's CRC, make up
' to three attempts per chunk, and split large reads and byte transfers into chunks. ReadWriteData
' leaves register words in the shared InData array, or bit-read bytes in RealTimeData, and callers
' such as ReadEventlog, ClearEvent and ReadModulePassword read them straight after a successful
' call. Both transfer routines raise Com_Hold while they run and set ComData_Err from the outcome.
' The other helpers pick strings by the current Language, decode 16- and 32-bit register values
' with their 32767/32766 sentinels, format durations and units, drive LED and switch pictures from
' bits, and write the debug logs.
Imports System.Timers
Imports SmartGen.Common

Module Common_HED300
    ''' <summary>
    ''' Raised from ReadEventlog's Finally block, so listeners hear it after every read attempt,
    ''' whether the read filled EventRecord, found no events or failed part way.
    ''' </summary>
    Event ReadOverEvent()
    ''' <summary>
    ''' Raised by ClearEvent only after both of its clearing writes were acknowledged with a valid
    ''' reply.
    ''' </summary>
    Event Clear_Event()

    ''' <summary>
    ''' Outcome of ReadModulePassword: 通讯失败 when the password register cannot be read, 密码正确 when the
    ''' stored password matches or the password dialog is confirmed with OK, and 密码错误 when the
    ''' dialog is closed any other way.
    ''' </summary>
    Public Enum ReadPWResult
        通讯失败
        密码正确
        密码错误
    End Enum

    ''' <summary>
    ''' One-shot receive timeout shared by both transfer routines: each sets an interval and enables
    ''' it just before waiting for a reply, and Tmr_Rxd_Tick sets Tmr_Rxd_Flag and disables it when
    ''' it elapses. As a System.Timers.Timer its Elapsed event runs on a thread-pool thread, so the
    ''' wait loops only poll the flag and never block on the timer itself.
    ''' </summary>
    Public WithEvents Tmr_Rxd As New Timers.Timer
    ''' <summary>
    ''' These three switches are read by this module's debugPrint: debugFlag gates ordinary
    ''' messages, debugLogFile also lets them reach Log.txt, and debugException routes messages
    ''' flagged as exceptions to Error.txt.
    ''' </summary>
    Public debugFlag As Boolean = True                                      '打印出错信息   调式为真
    Public debugLogFile As Boolean = True                                   '通信日志 log.txt    调式为真
    Public debugException As Boolean = True                                 '打印出异常信息，Error.txt   调式为真

    ''' <summary>
    ''' Sends one or more register requests and collects the replies, returning True only when every
    ''' chunk passed its CRC check. FunNum 1 stores the reply bytes in RealTimeData; every other
    ''' code stores big-endian words in InData from index 0, so InData(k) holds register StartAddr +
    ''' k. For FunNum 6 the DataLeng argument travels in the count field and is therefore the value
    ''' written. ByteNum, when given, is the exact reply size in bytes; when left at 0 it is derived
    ''' from the function code.
    ''' </summary>
    Public Function ReadWriteData(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As Integer, ByVal DataLeng As UInt16, Optional ByVal ByteNum As UInt16 = 0) As Boolean   '读写参数
        ' Ts counts the attempts left for the current chunk, Ds is the reply offset where data
        ' bytes begin, Len is the number of data bytes in the reply, and LL is the register count
        ' sent in this chunk.
        Dim Data() As Byte, Len As UInt16, LL As UInt16, L As UInt16, Result As Boolean, Ts As Int16, Ds As Byte
        ' startAddr2 is the register offset already transferred: it is added to StartAddr in the
        ' request and used as the write position into InData. lengthMax is the largest register
        ' count one request may ask for.
        Dim startAddr2 As UInt16, lengthMax As UInt16
        ' Both trace lines go to the Common library's debugPrint, not the one defined in this
        ' module, so this module's debug switches do not silence them.
        SmartGen.Common.debugPrint("#############880 波特率" & COM.BaudRate & "停止位" & CInt(COM.StopBits), False)
        SmartGen.Common.debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ReadWriteData功能码" & FunNum & "起始地址" & vbTab & StartAddr & "长度" & DataLeng, False)
        startAddr2 = 0
        Len = 0
        Ts = 3
        Ds = 3
        ' Any runtime error from here on, such as a port or array fault, jumps to ErrH with Result
        ' still False, so the caller sees a failure and ComData_Err is set.
        On Error GoTo ErrH
        ' Com_Hold stays True for the whole exchange and is cleared at ErrH, the common exit for
        ' success, failure and errors.
        Com_Hold = True

        ' Outer loop: one pass per chunk. Only function 3 reads are ever split, and startAddr2 and
        ' DataLeng advance at the bottom of the loop.
        Do
            ' Over USB the address byte carries a rolling code instead of Addr: YzCode runs from 1
            ' to 255 and wraps from 255 back to 1, so consecutive requests differ. A USB request
            ' is limited to 93 registers.
            If USB_Com Then
                lengthMax = 93
                If YzCode = 255 Then YzCode = 0
                YzCode = YzCode + 1
                Addr = YzCode
            Else
                ' On serial, 2400 and 4800 baud limit a request to 40 registers, and every other
                ' rate allows 120.
                If _BaudRate = 2400 Or _BaudRate = 4800 Then
                    lengthMax = 40
                Else
                    lengthMax = 120
                End If
            End If

            ' Example at 9600 baud with DataLeng 250: LL is 120 for the first two chunks and 10
            ' for the last, so three requests are sent. Function 4 and the write codes always send
            ' the full DataLeng in one request.
            If DataLeng > lengthMax And FunNum = 3 Then '读的时候才会用到，写的时候只需要考虑一字节所能表达的数量即可(以及RTU通讯协议中所保证的字节即可)
                LL = lengthMax
            Else
                LL = DataLeng
            End If
            ' Inner loop: up to three attempts at the same chunk. Continue Do repeats the attempt,
            ' and Exit Do leaves after a success or after the last failure.
            Do
                Result = False              '读写不成功
                ' Com_Err is checked before every attempt, so a fault flagged elsewhere aborts the
                ' transfer through ErrH.
                If Com_Err Then GoTo ErrH   '收发数据出错,退出

                ' ByteNum is the expected reply length, derived here from the function code and LL
                ' when the caller gave none. It stays set after the first attempt, so retries take
                ' the Else branch below; it is reset to 0 before each new chunk.
                If ByteNum = 0 Then     '根据不同的功能码来定义提升传输的长度
                    ' Bit reads: the reply holds address, function, byte count, ceil(LL/8) data
                    ' bytes and two CRC bytes. For LL 20 that is 3 data bytes, so ByteNum is 8 and
                    ' Len is 3; LL up to 8 gives 6 and LL 9 to 16 gives 7.
                    If FunNum = 1 Then
                        If LL <= 8 Then
                            ByteNum = 6
                        ElseIf LL > 8 And LL <= 16 Then
                            ByteNum = 7
                        Else
                            ByteNum = LL \ 8 + IIf(LL Mod 8 <> 0, 1, 0) + 5
                        End If
                        Len = ByteNum - 5
                        Ds = 3
                    ElseIf FunNum = 3 Or FunNum = 4 Then
                        ByteNum = LL * 2 + 5
                        Len = ByteNum - 5
                        Ds = 3
                    ElseIf FunNum = 5 Then
                        ByteNum = 8
                        Len = ByteNum - 6
                        Ds = 4
                    ElseIf FunNum = 6 Then
                        ByteNum = 8
                        Len = ByteNum - 6
                        Ds = 4
                    End If
                Else
                    ' With a caller-supplied ByteNum, function 12 replies are read with a two-byte
                    ' header, so data starts at byte 2. Every other code uses a three-byte header.
                    ' In both cases Len is what remains after the header and the two CRC bytes.
                    If FunNum = 12 Then       '写
                        Len = ByteNum - 4
                        Ds = 2
                    Else
                        Len = ByteNum - 5
                        Ds = 3
                    End If
                End If

                ' The request is always 8 bytes: address, function, start register high and low,
                ' count (or value) high and low, then the CRC low and high bytes.
                ReDim Data(7)
                Data(0) = Addr   '地址
                Data(1) = FunNum   '功能码
                ' Example: StartAddr 10002 with startAddr2 120 gives register 10122, sent as 0x27
                ' then 0x8A.
                Data(2) = (StartAddr + startAddr2) >> 8 '起始高八位
                Data(3) = (StartAddr + startAddr2) And 255   '起始低八位
                Data(4) = LL >> 8                      '长度高八位
                Data(5) = LL And 255                 '长度低八位
                ' Calc_CRC folds one byte into the shared CRCH/CRCL pair, so both must be reset to
                ' 0xFF before each frame. The low byte is placed first in the frame.
                CRCH = &HFF
                CRCL = &HFF
                Calc_CRC(Data(0))    '循环计算CRC码
                Calc_CRC(Data(1))
                Calc_CRC(Data(2))
                Calc_CRC(Data(3))
                Calc_CRC(Data(4))
                Calc_CRC(Data(5))
                Data(6) = CRCL
                Data(7) = CRCH

                ' A failed USB write is tried once more after 5 ms before the transfer is
                ' abandoned through ErrH.
                If USB_Com Then
                    If USB_HID_HED300.WriteReport(Data) = 0 Then    '发送数据
                        System.Threading.Thread.Sleep(5)
                        If USB_HID_HED300.WriteReport(Data) = 0 Then   '再发一次
                            GoTo ErrH
                        End If
                    End If
                Else
                    ' Both buffers are discarded so leftover bytes from an earlier exchange cannot
                    ' be counted as part of this reply.
                    COM.WriteTimeout = 1000
                    COM.ReadTimeout = 2000
                    COM.DiscardOutBuffer()   '发送之前先清空发送缓冲
                    COM.DiscardInBuffer() '发送之前先清空接收缓冲
                    COM.Write(Data, 0, 8)        '写入数据
                End If

                ' With no reply length known (a function code outside 1, 3, 4, 5 and 6 and no
                ' ByteNum), the method returns right after sending and reports False.
                If ByteNum = 0 Then Return Result                '无返回数据
                ' Reuses Data as the receive buffer, sized to exactly ByteNum bytes and
                ' zero-filled.
                ReDim Data(ByteNum - 1)

                ' The flag is cleared before the timer is enabled, so an elapsed event from the
                ' previous wait cannot end this one early. The wait lasts 2 s.
                Tmr_Rxd_Flag = False
                Tmr_Rxd.Interval = 2000
                Tmr_Rxd.Enabled = True

                ' USB: a HID report read is tried repeatedly until one succeeds or the timer
                ' fires. DoEvents lets UI events run while polling.
                If USB_Com Then '读取数据
                    Do While Not Tmr_Rxd_Flag
                        If USB_HID_HED300.ReadReport(Data) Then Exit Do
                        Application.DoEvents()
                    Loop
                    Tmr_Rxd.Enabled = False
                Else    '读取数据
                    ' Serial: waits until exactly ByteNum bytes are buffered. A shorter or longer
                    ' reply never matches, so the loop runs to the timeout and nothing is read,
                    ' leaving Data zeroed for the CRC check.
                    Do While Not Tmr_Rxd_Flag
                        Application.DoEvents()
                        If COM.BytesToRead = ByteNum Then Exit Do
                        Application.DoEvents()
                    Loop
                    Tmr_Rxd.Enabled = False

                    If COM.BytesToRead = ByteNum Then
                        COM.Read(Data, 0, ByteNum)      '从串口接收数据
                    End If
                End If

                '****************计算CRC值****************
                CRCH = &HFF
                CRCL = &HFF
                ' The CRC covers everything but the last two bytes. The reply is accepted only if
                ' those two bytes equal CRCL and then CRCH.
                For L = 0 To ByteNum - 3        '计算CRC值: 从地址码到数据的最后一位
                    Calc_CRC(Data(L))   '循环计算CRC码
                    Application.DoEvents()
                Next
                '========================================
                ReDim Preserve InData(Len / 2 - 1 + startAddr2)       '根据LL重新定义InData长度
                If Data(ByteNum - 2) = CRCL And Data(ByteNum - 1) = CRCH Then    'CRC校验
                    ' Bit reads copy the raw packed bytes into RealTimeData(0 .. Len-1); InData is
                    ' not filled for them.
                    If FunNum = 1 Then
                        For L = 0 To Len - 1
                            RealTimeData(L) = Data(L + Ds)
                        Next
                    Else
                        ' Each register arrives high byte first: the bytes 0x01 and 0x2C become
                        ' 300 in InData(startAddr2 + L/2).
                        For L = 0 To Len - 1 Step 2
                            InData(L / 2 + startAddr2) = Data(L + Ds)   '合成数据
                            InData(L / 2 + startAddr2) = (InData(L / 2 + startAddr2) << 8) + Data(L + Ds + 1)
                        Next
                    End If
                    Result = True
                End If
                '****************通讯故障*****************
                If Result = False Then      '通讯出错
                    Ts = Ts - 1     '通讯出错时所重复读写寄存器的次数
                    If Ts > 0 Then Continue Do '如果没有通讯完成
                End If

                Exit Do
            Loop
            ' A chunk that failed all its attempts ends the transfer. Words from earlier chunks
            ' stay in InData, but the call returns False.
            If Result = False Then Exit Do

            ' Only function 3 reads ever need another chunk. A remaining DataLeng at or below
            ' lengthMax, or one of the single-shot codes, finishes the transfer here.
            If DataLeng <= lengthMax Or FunNum = 1 Or FunNum = 5 Or FunNum = 6 Then Exit Do '判断是否已传输完成(功能码1 5 6一次传输完)
            '数据太大，多次传输处理
            startAddr2 = startAddr2 + lengthMax
            DataLeng = DataLeng - lengthMax  '更新剩余的数据长度 
            ByteNum = 0
        Loop

' Common exit for success, failure and runtime errors: ComData_Err mirrors the result and Com_Hold
' is released.
ErrH:       '通信出错
        If Result = False Then   '如果没有通讯完成
            ComData_Err = True
            debugConnectionPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ComData_Err = True", False)
        Else
            ComData_Err = False

        End If
        Com_Hold = False

        ReadWriteData = Result
    End Function

    ''' <summary>
    ''' Transfers a block with one of two function codes. Function 9 sends a 10-byte request with a
    ''' 32-bit address and a 16-bit length; function 10 sends a request carrying one chunk of bytes
    ''' from ByteDatas. Chunks are 64 bytes over USB and 93 over serial. Each chunk must be answered
    ''' by a CRC-valid reply of 10 bytes for function 9 or 8 bytes for function 10, with three
    ''' attempts allowed per chunk. When startProgressBar is given, the shared ProgressBar moves
    ''' from it towards endProgressBar after each chunk.
    ''' </summary>
    Public Function ReadWritePic(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As ULong, ByVal DataLeng As Integer, Optional ByVal ByteDatas() As Byte = Nothing, Optional ByVal startProgressBar As Integer = -1, Optional ByVal endProgressBar As Integer = -1) As Boolean   '读写参数
        ' Ts allows three attempts per chunk, and i indexes frame bytes.
        Dim Data(0) As Byte, Len As UInt16 = 0, LL As UInt16, i As UInt16, Result As Boolean, Ts As Byte = 3, Ds As Byte = 3
        Dim startAddr16 As UInt16, lengthMax As UInt16, progressBarAllCount As Int16
        startAddr16 = 0
        ' StartAddr2 is the byte offset already sent. It is added to StartAddr for the device
        ' address and also indexes ByteDatas for the payload.
        Dim StartAddr2 As ULong = 0
        Dim LL2 As Integer = DataLeng
        On Error GoTo ErrH
        Com_Hold = True
        ' 64 is the USB chunk size and the size used to compute the progress step count. Serial
        ' transfers switch to 93 on the first pass of the loop.
        lengthMax = 64
        ' progressBarAllCount is the number of chunks, ceil(DataLeng/64): the 261120-byte picture
        ' gives 4080, which fits the Int16.
        If startProgressBar <> -1 Then progressBarAllCount = IIf(DataLeng <= lengthMax, 1, Math.Ceiling(DataLeng / lengthMax))
        Do

            ' As in ReadWriteData, USB requests carry the rolling YzCode instead of Addr.
            If USB_Com Then
                If YzCode = 255 Then YzCode = 0
                YzCode = YzCode + 1
                Addr = YzCode
            Else
                lengthMax = 93
            End If

            If DataLeng > lengthMax Then
                LL = lengthMax
            Else
                LL = DataLeng
            End If

            Do
                Result = False      '读写不成功
                If Com_Err Then GoTo ErrH    '收发数据出错,退出
                ' Function 9 frame: address, function, the 32-bit address high byte first, a
                ' 16-bit length, then the CRC low and high bytes, 10 bytes in all.
                If FunNum = 9 Then
                    ReDim Data(9)
                    Data(0) = Addr   '地址
                    Data(1) = FunNum   '功能码
                    Data(2) = (StartAddr + StartAddr2) >> 24   '地址高
                    Data(3) = ((StartAddr + StartAddr2) >> 16) And &HFF   '地址
                    Data(4) = ((StartAddr + StartAddr2) >> 8) And &HFF   '地址
                    Data(5) = ((StartAddr + StartAddr2)) And &HFF   '地址
                    Data(6) = LL >> 8
                    Data(7) = LL And &HFF
                    CRCH = &HFF
                    CRCL = &HFF
                    For i = 0 To 7 '循环计算CRC码
                        Calc_CRC(Data(i))
                    Next i
                    Data(8) = CRCL
                    Data(9) = CRCH
                ElseIf FunNum = 10 Then
                    ' An empty payload returns True at once without sending anything.
                    If LL = 0 Then Return True
                    ReDim Data(7 + LL + 1)
                    Data(0) = Addr   '地址
                    Data(1) = FunNum   '功能码
                    Data(2) = (StartAddr + StartAddr2) >> 24   '地址高
                    Data(3) = ((StartAddr + StartAddr2) >> 16) And &HFF   '地址
                    Data(4) = ((StartAddr + StartAddr2) >> 8) And &HFF   '地址
                    Data(5) = ((StartAddr + StartAddr2)) And &HFF   '地址
                    Data(6) = LL
                    For i = 0 To LL - 1
                        ' The payload for this chunk is ByteDatas(StartAddr2 .. StartAddr2 + LL -
                        ' 1), so ByteDatas must hold at least the DataLeng bytes passed in.
                        Data(7 + i) = ByteDatas(i + StartAddr2)
                    Next
                    CRCH = &HFF
                    CRCL = &HFF
                    ' The CRC covers the header and the payload, bytes 0 through 6 + LL, and is
                    ' written after them, low byte first.
                    For i = 0 To 6 + LL '循环计算CRC码
                        Calc_CRC(Data(i))
                    Next i
                    Data(7 + LL) = CRCL
                    Data(8 + LL) = CRCH
                End If

                If USB_Com Then
                    ' A failed USB report send goes straight to ErrH; unlike ReadWriteData it is
                    ' not tried a second time.
                    If USB_HID_HED300.WriteReport(Data) = 0 Then    '发送数据
                        GoTo ErrH
                    End If
                Else
                    COM.WriteTimeout = 1000
                    COM.ReadTimeout = 2000
                    COM.DiscardOutBuffer()   '发送之前先清空发送缓冲
                    COM.DiscardInBuffer() '发送之前先清空接收缓冲
                    ' The whole frame is written, because its length depends on the function code
                    ' and LL.
                    COM.Write(Data, 0, Data.Length)        '写入数据
                End If

                ' The expected reply size is 10 bytes for function 9 and 8 for function 10. The
                ' serial wait below matches on Data.Length.
                If FunNum = 9 Then
                    ReDim Data(9)
                ElseIf FunNum = 10 Then
                    ReDim Data(7)
                End If

                Tmr_Rxd_Flag = False
                ' Replies here get 1 s, rather than the 2 s used by ReadWriteData.
                Tmr_Rxd.Interval = 1000
                Tmr_Rxd.Enabled = True

                If USB_Com Then '读取数据
                    Do While Not Tmr_Rxd_Flag
                        If USB_HID_HED300.ReadReport(Data) Then Exit Do
                        If Tmr_Rxd_Flag Then Exit Do
                        Application.DoEvents()
                    Loop
                    Tmr_Rxd.Enabled = False
                Else    '读取数据
                    Do While Not Tmr_Rxd_Flag
                        ' Exact-length match as in ReadWriteData: only a reply of Data.Length
                        ' bytes is read; anything else leaves the zeroed buffer to the CRC check.
                        If COM.BytesToRead = Data.Length Then Exit Do
                        Application.DoEvents()
                    Loop
                    Tmr_Rxd.Enabled = False

                    If COM.BytesToRead = Data.Length Then
                        COM.Read(Data, 0, Data.Length)      '从串口接收数据
                    End If
                End If

                '****************计算CRC值****************
                CRCH = &HFF
                CRCL = &HFF
                ' The CRC covers all but the last two bytes. No reply data is used here, so
                ' passing the check is the whole success test.
                For i = 0 To Data.Length - 3        '计算CRC值
                    Calc_CRC(Data(i))   '循环计算CRC码
                    Application.DoEvents()
                Next
                '========================================
                If Data(Data.Length - 2) = CRCL And Data(Data.Length - 1) = CRCH Then    'CRC校验
                    Result = True
                End If
                '****************通讯故障*****************
                If Result = False Then      '通讯出错
                    ' Unlike ReadWriteData, the third failure jumps straight to ErrH instead of
                    ' leaving the loops.
                    Ts = Ts - 1     '通讯出错时所重复读写寄存器的次数
                    If Ts > 0 Then Continue Do '如果没有通讯完成
                    GoTo ErrH
                End If


                Exit Do
            Loop

            If startProgressBar <> -1 Then
                ' Example with the range 10 to 90 over 4080 chunks: after chunk k (StartAddr2 =
                ' 64k) the bar shows 10 + floor((k + 1) * 80 / 4080), reaching 90 on the last
                ' chunk.
                SmartGen.Common.ProgressBar.Value = CInt(startProgressBar + Math.Floor(((StartAddr2 \ lengthMax) + 1) * (endProgressBar - startProgressBar) / progressBarAllCount))
            End If
            ' The loop stops once the remaining length fits in one chunk. Otherwise StartAddr2
            ' moves on and DataLeng shrinks by one chunk.
            If DataLeng <= lengthMax Then Exit Do  '判断是否已传输完成
            StartAddr2 = StartAddr2 + lengthMax
            DataLeng = DataLeng - lengthMax  '更新剩余的数据长度 
        Loop

' Same exit as ReadWriteData: ComData_Err follows Result and Com_Hold is released.
ErrH:       '通信出错
        If Result = False Then   '如果没有通讯完成
            ComData_Err = True
        Else
            ComData_Err = False
        End If
        Com_Hold = False

        ReadWritePic = Result
    End Function

    ''' <summary>
    ''' Returns the entry at Index from the table matching the current Language, or "******" when
    ''' Index is past the end of Str_C. Only Str_C's length is checked, and the return type is left
    ''' as Object.
    ''' </summary>
    Public Function GetDisplayStr(ByVal Str_C() As String, ByVal Str_TW() As String, ByVal Str_E() As String, ByVal Index As Integer)
        If Index > Str_C.Length - 1 Then Return "******"
        If Language = _Language.Chinese Then
            Return Str_C(Index)
        ElseIf Language = _Language.ChineseTraditional Then
            Return Str_TW(Index)
        Else
            Return Str_E(Index)
        End If
    End Function

    ''' <summary>
    ''' Reads bit N1 of the word BitData(N). A set bit shows the box with the lit LED image. A clear
    ''' bit either swaps in the unlit image (IsShow) or hides the box. The IsShow branch does not
    ''' touch Visible, so a box hidden earlier stays hidden.
    ''' </summary>
    Public Sub SetLed(ByVal N As UInt16, ByVal N1 As UInt16, ByRef Pic As PictureBox, Optional ByVal IsShow As Boolean = False)
        If BitState(BitData(N), N1) Then
            Pic.Visible = True
            Pic.Image = My.Resources.LED亮
        ElseIf IsShow Then
            Pic.Image = My.Resources.Green_Ulight
        Else
            Pic.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the closed or open switch image from bit N1 of BitData(N); the box's visibility is
    ''' left as it is in both cases.
    ''' </summary>
    Public Sub SetInput(ByVal N As UInt16, ByVal N1 As UInt16, ByRef Pic As PictureBox)
        If BitState(BitData(N), N1) Then
            Pic.Image = My.Resources.开关_合
        Else
            Pic.Image = My.Resources.开关_断
        End If
    End Sub

    ''' <summary>
    ''' Returns bit D of Data, taking D modulo 16. Data 5 (binary 101) gives True for D 0 and 2 and
    ''' False for D 1, and D 18 reads the same bit as D 2.
    ''' </summary>
    Public Function BitState(ByVal Data As UInt16, ByVal D As UInt16) As Boolean
        Return IIf(((Data >> (D Mod 16)) And 1) = 1, True, False)   '获取指定位的状态
    End Function

    ''' <summary>
    ''' Loads the picture held in PicData onto the controller through ReadWritePic at one base
    ''' address. It sends three function 9 commands, one function 10 transfer of the pixel bytes,
    ''' and a closing function 9 command with the value 2, moving the shared ProgressBar from 0 to
    ''' 100. It returns False as soon as any command reports failure.
    ''' </summary>
    Public Function WritePicture(Optional ByVal startBar As Integer = -1, Optional ByVal stopBar As Integer = -1) As Boolean
        SmartGen.Common.ProgressBar.Value = 0
        ' The three setup commands send function 9 with the length values 0, 1 and 1, the last one
        ' at a second address. They cover the bar ranges 0 to 5, 5 to 7 and 7 to 10.
        If Not ReadWritePic(0, 9, 2155085824, 0, Nothing, 0, 5) Then Return False  '擦除44 46
        If Not ReadWritePic(0, 9, 2155085824, 1, Nothing, 5, 7) Then Return False  '擦除44 46
        If Not ReadWritePic(0, 9, 2155216896, 1, Nothing, 7, 10) Then Return False

        ' Flattens the 272 x 480 array row by row, each 16-bit pixel as its low byte then its high
        ' byte, giving 272 * 480 * 2 = 261120 bytes.
        Dim data As New List(Of Byte)
        For i = 0 To 271
            For j = 0 To 479
                data.Add(PicData(i, j) Mod 256)
                data.Add(PicData(i, j) >> 8)
            Next
        Next

        ' An exception raised during the pixel transfer is swallowed and the closing command still
        ' runs, while a False result from ReadWritePic ends the method.
        Try
            If Not ReadWritePic(0, 10, 2155085824, data.Count, data.ToArray(), 10, 90) Then Return False

        Catch ex As Exception
        End Try
        SmartGen.Common.ProgressBar.Value = 90
        ' The closing command is sent without progress arguments, so the bar is set to 90 and 100
        ' directly around it.
        If Not ReadWritePic(0, 9, 2155085824, 2, Nothing) Then Return False  '擦除44 46
        SmartGen.Common.ProgressBar.Value = 100
        Return True
    End Function
    ''' <summary>
    ''' Marks the current receive wait as timed out and stops the timer, so it fires once per
    ''' arming.
    ''' </summary>
    Public Sub Tmr_Rxd_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tmr_Rxd.Elapsed
        Tmr_Rxd_Flag = True
        Tmr_Rxd.Enabled = False
    End Sub

    ''' <summary>
    ''' Looks up a message by its info_Text key. languageType 0 follows the current Language, 1
    ''' forces the simplified Chinese table, and any other value selects the English one.
    ''' </summary>
    Public Function Info(ByVal inftxt As ParaSet_HED300.info_Text, Optional ByVal languageType As UInt32 = 0) As String
        Select Case languageType
            Case 0
                If Language = _Language.Chinese Then
                    Return ParaSet_HED300.info_Text_C(inftxt)
                ElseIf Language = _Language.ChineseTraditional Then
                    Return ParaSet_HED300.info_Text_TW(inftxt)
                Else
                    Return ParaSet_HED300.info_Text_E(inftxt)
                End If
            Case 1
                Return ParaSet_HED300.info_Text_C(inftxt)
            Case Else
                Return ParaSet_HED300.info_Text_E(inftxt)
        End Select
    End Function

    ''' <summary>
    ''' Replaces the combo box items with the array for the current Language; languages other than
    ''' the two Chinese ones get Str_E.
    ''' </summary>
    Public Sub AddComboItem(ByRef Combo As ComboBox, ByVal Str_C() As String, ByVal Str_TW() As String, ByVal Str_E() As String)
        Combo.Items.Clear()
        If Language = _Language.Chinese Then
            Combo.Items.AddRange(Str_C)
        ElseIf Language = _Language.ChineseTraditional Then
            Combo.Items.AddRange(Str_TW)
        Else
            Combo.Items.AddRange(Str_E)
        End If
    End Sub
    ''' <summary>
    ''' Formats Sec * multiple as a duration, leaving out zero minute or second parts below one day.
    ''' Examples: 45 gives "45s", 3605 gives "1h 5s", 3725 gives "1h 2min 5s" and 90061 gives "1d 1h
    ''' 1min 1s"; with multiple 0.1, 125 gives "12.5s".
    ''' </summary>
    Public Function DisTime(ByVal Sec As UInt32, Optional ByVal multiple As Decimal = 1) As String
        Dim D As Decimal
        D = multiple * Sec
        ' Below a minute the value is shown as it is, so fractional seconds produced by multiple
        ' keep their decimals.
        If D < 60 Then
            DisTime = D & "s"
        ElseIf D < 3600 Then
            ' Whole minutes end with "min " and a trailing space, so 120 gives "2min ".
            If D Mod 60 = 0 Then
                DisTime = Int(D) \ 60 & "min "
            Else
                DisTime = Int(D) \ 60 & "min " & D Mod 60 & "s"
            End If
        ElseIf D < 24 * 3600 Then
            ' Between one hour and one day, the remainder within the hour decides which of minutes
            ' and seconds appear; Int drops any fraction before the whole-hour and whole-minute
            ' divisions.
            If Int(D Mod 3600) \ 60 = 0 Then
                If (D Mod 3600) Mod 60 = 0 Then
                    DisTime = Int(D) \ 3600 & "h "
                Else
                    DisTime = Int(D) \ 3600 & "h " & (D Mod 3600) Mod 60 & "s"
                End If
            Else
                If (D Mod 3600) Mod 60 = 0 Then
                    DisTime = Int(D) \ 3600 & "h " & Int(D Mod 3600) \ 60 & "min "
                Else
                    DisTime = Int(D) \ 3600 & "h " & Int(D Mod 3600) \ 60 & "min " & ((D Mod 3600) Mod 60) & "s"
                End If
            End If
        Else
            ' From one day up, all four parts are always shown, zeros included: 86400 gives "1d 0h
            ' 0min 0s".
            DisTime = Int(D) \ (24 * 3600) & "d " & Int(D Mod (24 * 3600)) \ 3600 & "h " & Int(D Mod (24 * 3600) Mod 3600) \ 60 & "min " & (D Mod (24 * 3600) Mod 3600 Mod 60) & "s"
        End If

    End Function

    ''' <summary>
    ''' Maps a code to its paired value depending on selected. When selected, 0 becomes 2, 3 becomes
    ''' 5 and 6 becomes 4; when not selected, 1 and 2 become 0, 4 becomes 6 and 5 becomes 3. Any
    ''' other code is returned unchanged, typed as Object.
    ''' </summary>
    Public Function SetStartValue(ByVal num As UInt16, ByVal selected As Boolean)
        If selected Then
            Select Case num
                Case 0
                    Return 2
                Case 3
                    Return 5
                Case 6
                    Return 4
                Case Else
                    Return num
            End Select
        Else
            Select Case num
                Case 1
                    Return 0
                Case 2
                    Return 0
                Case 4
                    Return 6
                Case 5
                    Return 3
                Case Else
                    Return num
            End Select
        End If
    End Function

    ''' <summary>
    ''' Reads the controller's event history into EventRecord. It reads a count header at register
    ''' 10000, takes label strings from the configuration blocks already loaded, then reads eight
    ''' registers per event from 10002. Each event is decoded into a description, a time stamp and
    ''' either a value or a pair of fault codes. Returns True on success or when there are no
    ''' events, and False on a failed read or any exception. ReadOverEvent is raised from Finally on
    ''' every path.
    ''' </summary>
    Public Function ReadEventlog() As Boolean
        Try
            Dim tmpInt As Byte
            Const eventLogBeginAddress As Integer = 10000     '判断有事件的首地址

            ' yesEventNums, taken from InData(1), splits the records into two runs when they are
            ' reordered at the end. JS is the EventRecord index and always equals i / 8.
            Dim yesEventNums As Int16, JS As Int16
            Dim eventTotalNums As Int16             '历史事件总数

            Dim Mok As Double
            Dim iek360 As Integer
            Dim hour As Object

            ' Progress moves through 40, 60, 85 and 95 across the header read, the history read
            ' and the decoding.
            SmartGen.Common.ProgressBar.Value = 40
            If Not ReadWriteData(ModAddr, 3, eventLogBeginAddress, 2) Then Return False '通信不成功，读取失败
            SmartGen.Common.ProgressBar.Value = 60
            ' The header words must be taken straight after the call, because the next
            ' ReadWriteData overwrites and resizes InData.
            eventTotalNums = InData(0)
            yesEventNums = InData(1)

            ' With no events, EventRecord becomes an empty array and True is returned; the Finally
            ' block still raises ReadOverEvent.
            If eventTotalNums = 0 Then
                ReDim EventRecord(-1)
                Return True
            End If

            ReDim EventRecord(eventTotalNums - 1)
            ' Each label comes from a fixed offset in BigConfig_1800, BigConfig_1300,
            ' BigConfig_2100 or BigConfig_1000. Input labels are spaced 36 apart, sensor labels 65
            ' and maintenance labels 44. The plain labels are used when Language is Chinese, and
            ' the 扩展/其他 variants for every other language.
            Monitor_string.输入口1字符串 = stringFromConfig(BigConfig_1800, 6, 15, False)
            Monitor_string.输入口2字符串 = stringFromConfig(BigConfig_1800, 42, 15, False)
            Monitor_string.输入口3字符串 = stringFromConfig(BigConfig_1800, 78, 15, False)
            Monitor_string.输入口1扩展字符串 = stringFromConfig(BigConfig_1800, 21, 15, False)
            Monitor_string.输入口2扩展字符串 = stringFromConfig(BigConfig_1800, 57, 15, False)
            Monitor_string.输入口3扩展字符串 = stringFromConfig(BigConfig_1800, 93, 15, False)
            Monitor_string.传感器1字符串 = stringFromConfig(BigConfig_1300, 35, 15, False)
            Monitor_string.传感器2字符串 = stringFromConfig(BigConfig_1300, 100, 15, False)
            Monitor_string.传感器3字符串 = stringFromConfig(BigConfig_1300, 165, 15, False)
            Monitor_string.传感器4字符串 = stringFromConfig(BigConfig_1300, 230, 15, False)
            Monitor_string.传感器5字符串 = stringFromConfig(BigConfig_1300, 295, 15, False)
            Monitor_string.传感器6字符串 = stringFromConfig(BigConfig_1300, 360, 15, False)
            Monitor_string.传感器1其他字符串 = stringFromConfig(BigConfig_1300, 50, 15, False)
            Monitor_string.传感器2其他字符串 = stringFromConfig(BigConfig_1300, 115, 15, False)
            Monitor_string.传感器3其他字符串 = stringFromConfig(BigConfig_1300, 180, 15, False)
            Monitor_string.传感器4其他字符串 = stringFromConfig(BigConfig_1300, 245, 15, False)
            Monitor_string.传感器5其他字符串 = stringFromConfig(BigConfig_1300, 310, 15, False)
            Monitor_string.传感器6其他字符串 = stringFromConfig(BigConfig_1300, 375, 15, False)


            ' Maintenance labels 1 to 10 supply the names for event codes 80 to 89.
            Monitor_string.维护1标签 = stringFromConfig(BigConfig_2100, 14, 15, False)
            Monitor_string.维护2标签 = stringFromConfig(BigConfig_2100, 58, 15, False)
            Monitor_string.维护3标签 = stringFromConfig(BigConfig_2100, 102, 15, False)
            Monitor_string.维护4标签 = stringFromConfig(BigConfig_2100, 146, 15, False)
            Monitor_string.维护5标签 = stringFromConfig(BigConfig_2100, 190, 15, False)
            Monitor_string.维护6标签 = stringFromConfig(BigConfig_2100, 234, 15, False)
            Monitor_string.维护7标签 = stringFromConfig(BigConfig_2100, 278, 15, False)
            Monitor_string.维护8标签 = stringFromConfig(BigConfig_2100, 322, 15, False)
            Monitor_string.维护9标签 = stringFromConfig(BigConfig_2100, 366, 15, False)
            Monitor_string.维护10标签 = stringFromConfig(BigConfig_2100, 410, 15, False)

            Monitor_string.维护1扩展标签 = stringFromConfig(BigConfig_2100, 29, 15, False)
            Monitor_string.维护2扩展标签 = stringFromConfig(BigConfig_2100, 73, 15, False)
            Monitor_string.维护3扩展标签 = stringFromConfig(BigConfig_2100, 117, 15, False)
            Monitor_string.维护4扩展标签 = stringFromConfig(BigConfig_2100, 161, 15, False)
            Monitor_string.维护5扩展标签 = stringFromConfig(BigConfig_2100, 205, 15, False)
            Monitor_string.维护6扩展标签 = stringFromConfig(BigConfig_2100, 249, 15, False)
            Monitor_string.维护7扩展标签 = stringFromConfig(BigConfig_2100, 293, 15, False)
            Monitor_string.维护8扩展标签 = stringFromConfig(BigConfig_2100, 337, 15, False)
            Monitor_string.维护9扩展标签 = stringFromConfig(BigConfig_2100, 381, 15, False)
            Monitor_string.维护10扩展标签 = stringFromConfig(BigConfig_2100, 425, 15, False)

            Monitor_string.公司电话 = stringFromConfig(BigConfig_1000, 25, 15, False)
            Monitor_string.售后电话 = stringFromConfig(BigConfig_1000, 40, 15, False)

            ' Each event occupies 8 registers, so 99 events request 792 registers, which
            ' ReadWriteData splits into seven chunks at 9600 baud.
            If Not ReadWriteData(ModAddr, 3, 10002, 8 * eventTotalNums) Then Return False        '读历史记录
            SmartGen.Common.ProgressBar.Value = 85
            JS = 0
            Dim sye As Integer
            ' i steps through InData in records of 8 words. Word i is the event code, i+1 and i+2
            ' the hour field, i+3 the two-byte time field and i+4 the value; i+5 to i+7 hold the
            ' fault code pair for codes 15 and 20.
            For i As Int16 = 0 To eventTotalNums * 8 - 1 Step 8
                tmpInt = InData(i)
                ' Codes 24 to 47 come in groups of four per sensor, 24-27 for sensor 1 up to 44-47
                ' for sensor 6, in the order open, high, low, error. When config item 390, 407 or
                ' 424 equals the sensor number, the fixed water temperature, oil pressure or fuel
                ' level wording is used. Otherwise the sensor's own label plus a suffix is used,
                ' or the History table entry when the label is blank.
                Select Case CByte(tmpInt)
                    ' Sensor 1, open (code 24): the configuration items are compared with 1 and
                    ' the 传感器1 labels are used.
                    Case 24
                        If BigConfig_1300.ConfigList(390).IndataValue = 1 Then
                            ' Only Chinese gets Chinese text here; traditional Chinese falls
                            ' through to the English strings.
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度开路警告"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. Open Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 1 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压开路警告"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. Open Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 1 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位开路警告"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level Open Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器1字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器1字符串 & "开路警告"
                                Else
                                    ' GetDisplayStr is given History_C for both Chinese tables, so
                                    ' traditional Chinese would also get the simplified text. A
                                    ' code past the end of the table gives "******".
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器1其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器1其他字符串 & "Open Warn"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            End If
                        End If

                    ' Sensor 1, high (code 25): same source selection as code 24, with 高警告 or High
                    ' Warn appended.
                    Case 25
                        If BigConfig_1300.ConfigList(390).IndataValue = 1 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度高警告"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. High Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 1 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压高警告"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. High Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 1 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位高警告"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level High Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器1字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器1字符串 & "高警告"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器1其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器1其他字符串 & "High Warn"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            End If
                        End If

                    ' Sensor 1, low (code 26): 低警告 or Low Warn is appended to the label.
                    Case 26
                        If BigConfig_1300.ConfigList(390).IndataValue = 1 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度低警告"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. Low Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 1 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压低警告"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. Low Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 1 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位低警告"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level Low Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器1字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器1字符串 & "低警告"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器1其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器1其他字符串 & "Low Warn"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            End If
                        End If

                    ' Sensor 1, error (code 27): the fixed English texts end in "Err Warn", while
                    ' the label form appends "Error".
                    Case 27
                        If BigConfig_1300.ConfigList(390).IndataValue = 1 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度传感器错误"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. Err Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 1 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压传感器错误"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. Err Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 1 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位传感器错误"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level Err Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器1字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器1字符串 & "错误"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器1其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器1其他字符串 & "Error"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            End If
                        End If

                    ' Sensor 2 group, codes 28 to 31: the configuration items are compared with 2
                    ' and the 传感器2 labels are used.
                    Case 28
                        If BigConfig_1300.ConfigList(390).IndataValue = 2 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度开路警告"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. Open Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 2 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压开路警告"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. Open Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 2 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位开路警告"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level Open Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器2字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器2字符串 & "开路警告"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器2其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器2其他字符串 & "Open Warn"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If

                            End If
                        End If

                    ' Sensor 2, high (code 29): same pattern as code 25 with the value 2.
                    Case 29
                        If BigConfig_1300.ConfigList(390).IndataValue = 2 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度高警告"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. High Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 2 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压高警告"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. High Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 2 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位高警告"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level High Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器2字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器2字符串 & "高警告"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器2其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器2其他字符串 & "High Warn"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            End If

                        End If


                    ' Sensor 2, low (code 30): same pattern as code 26 with the value 2.
                    Case 30
                        If BigConfig_1300.ConfigList(390).IndataValue = 2 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度低警告"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. Low Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 2 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压低警告"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. Low Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 2 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位低警告"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level Low Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器2字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器2字符串 & "低警告"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器2其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器2其他字符串 & "Low Warn"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            End If

                        End If

                    ' Sensor 2, error (code 31): same pattern as code 27 with the value 2.
                    Case 31
                        If BigConfig_1300.ConfigList(390).IndataValue = 2 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度传感器错误"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. Err Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 2 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压传感器错误"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. Err Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 2 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位传感器错误"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level Err Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器2字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器2字符串 & "错误"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器2其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器2其他字符串 & "Error"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            End If

                        End If

                    ' Sensor 3 group, codes 32 to 35: the configuration items are compared with 3
                    ' and the 传感器3 labels are used.
                    Case 32
                        If BigConfig_1300.ConfigList(390).IndataValue = 3 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度开路警告"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. Open Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 3 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压开路警告"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. Open Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 3 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位开路警告"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level Open Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器3字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器3字符串 & "开路警告"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器3其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器3其他字符串 & "Open Warn"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If

                            End If
                        End If

                    ' Sensor 3, high (code 33).
                    Case 33
                        If BigConfig_1300.ConfigList(390).IndataValue = 3 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度高警告"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. High Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 3 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压高警告"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. High Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 3 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位高警告"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level High Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器3字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器3字符串 & "高警告"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器3其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器3其他字符串 & "High Warn"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            End If
                        End If

                    ' Sensor 3, low (code 34).
                    Case 34
                        If BigConfig_1300.ConfigList(390).IndataValue = 3 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度低警告"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. Low Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 3 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压低警告"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. Low Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 3 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位低警告"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level Low Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器3字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器3字符串 & "低警告"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器3其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器3其他字符串 & "Low Warn"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            End If
                        End If

                    ' Sensor 3, error (code 35).
                    Case 35

                        If BigConfig_1300.ConfigList(390).IndataValue = 3 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度传感器错误"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. Err Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 3 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压传感器错误"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. Err Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 3 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位传感器错误"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level Err Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器3字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器3字符串 & "错误"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器3其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器3其他字符串 & "Error"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            End If
                        End If


                    ' Sensor 4 group, codes 36 to 39: the configuration items are compared with 4
                    ' and the 传感器4 labels are used.
                    Case 36
                        If BigConfig_1300.ConfigList(390).IndataValue = 4 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度开路警告"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. Open Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 4 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压开路警告"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. Open Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 4 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位开路警告"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level Open Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器4字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器4字符串 & "开路警告"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器4其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器4其他字符串 & "Open Warn"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            End If
                        End If

                    ' Sensor 4, high (code 37).
                    Case 37
                        If BigConfig_1300.ConfigList(390).IndataValue = 4 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度高警告"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. High Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 4 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压高警告"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. High Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 4 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位高警告"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level High Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器4字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器4字符串 & "高警告"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器4其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器4其他字符串 & "High Warn"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            End If
                        End If

                    ' Sensor 4, low (code 38).
                    Case 38
                        If BigConfig_1300.ConfigList(390).IndataValue = 4 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度低警告"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. Low Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 4 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压低警告"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. Low Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 4 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位低警告"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level Low Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器4字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器4字符串 & "低警告"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器4其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器4其他字符串 & "Low Warn"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            End If
                        End If

                    ' Sensor 4, error (code 39).
                    Case 39
                        If BigConfig_1300.ConfigList(390).IndataValue = 4 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度传感器错误"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. Err Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 4 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压传感器错误"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. Err Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 4 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位传感器错误"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level Err Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器4字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器4字符串 & "错误"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器4其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器4其他字符串 & "Error"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            End If
                        End If

                    ' Sensor 5 group, codes 40 to 43: the configuration items are compared with 5
                    ' and the 传感器5 labels are used.
                    Case 40
                        If BigConfig_1300.ConfigList(390).IndataValue = 5 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度开路警告"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. Open Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 5 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压开路警告"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. Open Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 5 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位开路警告"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level Open Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器5字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器5字符串 & "开路警告"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器5其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器5其他字符串 & "Open Warn"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            End If
                        End If

                    ' Sensor 5, high (code 41).
                    Case 41
                        If BigConfig_1300.ConfigList(390).IndataValue = 5 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度高警告"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. High Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 5 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压高警告"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. High Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 5 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位高警告"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level High Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器5字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器5字符串 & "高警告"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器5其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器5其他字符串 & "High Warn"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            End If
                        End If


                    ' Sensor 5, low (code 42).
                    Case 42
                        If BigConfig_1300.ConfigList(390).IndataValue = 5 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度低警告"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. Low Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 5 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压低警告"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. Low Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 5 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位低警告"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level Low Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器5字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器5字符串 & "低警告"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器5其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器5其他字符串 & "Low Warn"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            End If

                        End If

                    ' Sensor 5, error (code 43).
                    Case 43
                        If BigConfig_1300.ConfigList(390).IndataValue = 5 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度传感器错误"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. Err Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 5 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压传感器错误"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. Err Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 5 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位传感器错误"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level Err Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器5字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器5字符串 & "错误"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器5其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器5其他字符串 & "Error"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            End If
                        End If

                    ' Sensor 6 group, codes 44 to 47: the configuration items are compared with 6
                    ' and the 传感器6 labels are used.
                    Case 44
                        If BigConfig_1300.ConfigList(390).IndataValue = 6 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度开路警告"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. Open Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 6 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压开路警告"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. Open Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 6 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位开路警告"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level Open Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器6字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器6字符串 & "开路警告"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器6其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器6其他字符串 & "Open Warn"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            End If
                        End If

                    ' Sensor 6, high (code 45).
                    Case 45
                        If BigConfig_1300.ConfigList(390).IndataValue = 6 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度高警告"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. High Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 6 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压高警告"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. High Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 6 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位高警告"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level High Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器6字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器6字符串 & "高警告"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器6其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器6其他字符串 & "High Warn"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            End If
                        End If


                    ' Sensor 6, low (code 46).
                    Case 46
                        If BigConfig_1300.ConfigList(390).IndataValue = 6 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度低警告"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. Low Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 6 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压低警告"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. Low Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 6 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位低警告"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level Low Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器6字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器6字符串 & "低警告"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器6其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器6其他字符串 & "Low Warn"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            End If
                        End If

                    ' Sensor 6, error (code 47), the last of the sensor codes.
                    Case 47
                        If BigConfig_1300.ConfigList(390).IndataValue = 6 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机温度传感器错误"
                            Else
                                EventRecord(JS).EventItem = "Water Temp. Err Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(407).IndataValue = 6 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "发动机油压传感器错误"
                            Else
                                EventRecord(JS).EventItem = "Oil Pres. Err Warn"
                            End If
                        ElseIf BigConfig_1300.ConfigList(424).IndataValue = 6 Then
                            If Language = _Language.Chinese Then
                                EventRecord(JS).EventItem = "燃油位传感器错误"
                            Else
                                EventRecord(JS).EventItem = "Fuel Level Err Warn"
                            End If
                        Else
                            If Language = _Language.Chinese Then
                                If Monitor_string.传感器6字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器6字符串 & "错误"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            Else
                                If Monitor_string.传感器6其他字符串.Trim.Length > 0 Then
                                    EventRecord(JS).EventItem = Monitor_string.传感器6其他字符串 & "Error"
                                Else
                                    EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                                End If
                            End If
                        End If

                    ' Codes 64 to 66 name input ports 1 to 3 from their labels, with 警告 or Warn
                    ' appended, or fall back to the History table when the label is blank.
                    Case 64
                        If Language = _Language.Chinese Then
                            If Monitor_string.输入口1字符串.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.输入口1字符串 & "警告"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        Else
                            If Monitor_string.输入口1扩展字符串.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.输入口1扩展字符串 & "Warn"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        End If


                    ' Input port 2 (code 65).
                    Case 65
                        If Language = _Language.Chinese Then
                            If Monitor_string.输入口2字符串.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.输入口2字符串 & "警告"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        Else
                            If Monitor_string.输入口2扩展字符串.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.输入口2扩展字符串 & "Warn"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        End If

                    ' Input port 3 (code 66).
                    Case 66
                        If Language = _Language.Chinese Then
                            If Monitor_string.输入口3字符串.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.输入口3字符串 & "警告"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        Else
                            If Monitor_string.输入口3扩展字符串.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.输入口3扩展字符串 & "Warn"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        End If

                    ' Codes 80 to 89 name maintenance items 1 to 10, appending 维护时间到 or Warn to
                    ' the label, or fall back to the History table.
                    Case 80
                        If Language = _Language.Chinese Then
                            If Monitor_string.维护1标签.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.维护1标签 & "维护时间到"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        Else
                            If Monitor_string.维护1扩展标签.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.维护1扩展标签 & "Warn"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        End If

                    ' Maintenance item 2 (code 81).
                    Case 81
                        If Language = _Language.Chinese Then
                            If Monitor_string.维护2标签.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.维护2标签 & "维护时间到"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        Else
                            If Monitor_string.维护2扩展标签.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.维护2扩展标签 & "Warn"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        End If

                    ' Maintenance item 3 (code 82).
                    Case 82
                        If Language = _Language.Chinese Then
                            If Monitor_string.维护3标签.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.维护3标签 & "维护时间到"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        Else
                            If Monitor_string.维护3扩展标签.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.维护3扩展标签 & "Warn"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        End If

                    ' Maintenance item 4 (code 83).
                    Case 83
                        If Language = _Language.Chinese Then
                            If Monitor_string.维护4标签.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.维护4标签 & "维护时间到"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        Else
                            If Monitor_string.维护4扩展标签.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.维护4扩展标签 & "Warn"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        End If

                    ' Maintenance item 5 (code 84).
                    Case 84
                        If Language = _Language.Chinese Then
                            If Monitor_string.维护5标签.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.维护5标签 & "维护时间到"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        Else
                            If Monitor_string.维护5扩展标签.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.维护5扩展标签 & "Warn"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        End If

                    ' Maintenance item 6 (code 85).
                    Case 85
                        If Language = _Language.Chinese Then
                            If Monitor_string.维护6标签.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.维护6标签 & "维护时间到"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        Else
                            If Monitor_string.维护6扩展标签.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.维护6扩展标签 & "Warn"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        End If

                    ' Maintenance item 7 (code 86).
                    Case 86
                        If Language = _Language.Chinese Then
                            If Monitor_string.维护7标签.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.维护7标签 & "维护时间到"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        Else
                            If Monitor_string.维护7扩展标签.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.维护7扩展标签 & "Warn"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        End If

                    ' Maintenance item 8 (code 87).
                    Case 87
                        If Language = _Language.Chinese Then
                            If Monitor_string.维护8标签.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.维护8标签 & "维护时间到"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        Else
                            If Monitor_string.维护8扩展标签.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.维护8扩展标签 & "Warn"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        End If

                    ' Maintenance item 9 (code 88).
                    Case 88
                        If Language = _Language.Chinese Then
                            If Monitor_string.维护9标签.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.维护9标签 & "维护时间到"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        Else
                            If Monitor_string.维护9扩展标签.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.维护9扩展标签 & "Warn"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        End If

                    ' Maintenance item 10 (code 89).
                    Case 89
                        If Language = _Language.Chinese Then
                            If Monitor_string.维护10标签.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.维护10标签 & "维护时间到"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        Else
                            If Monitor_string.维护10扩展标签.Trim.Length > 0 Then
                                EventRecord(JS).EventItem = Monitor_string.维护10扩展标签 & "Warn"
                            Else
                                EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)
                            End If
                        End If

                    ' Any other code is shown from the History table, indexed by the code itself.
                    Case Else
                        EventRecord(JS).EventItem = GetDisplayStr(ParaSet_HED300.History_C, ParaSet_HED300.History_C, ParaSet_HED300.History_E, tmpInt)

                End Select

                ' When word i+2 is anything but 0xFFFF, the hour field is 32 bits, with word i+2
                ' high and word i+1 low; 0xFFFF means only word i+1 counts. Each word has its two
                ' bytes swapped first, so 0x0A00 in i+1 with 0 in i+2 gives 10.
                If Not InData(i + 2) = &HFFFF Or InData(i + 2) = &H0 Then
                    hour = (CLng((InData(i + 2) Mod &H100) * &H100 + (InData(i + 2) >> 8)) << 16) + (InData(i + 1) Mod &H100) * &H100 + (InData(i + 1) >> 8)
                Else
                    hour = (InData(i + 1) Mod &H100) * &H100 + (InData(i + 1) >> 8)
                End If

                ' The value 0x7FFF0000 is shown as "####h" instead of a time.
                If hour = &H7FFF0000 Then
                    EventRecord(JS).EventDate = "####h"
                Else
                    ' Word i+3 gives the next two fields, high byte then low byte, two digits
                    ' each: hour 10 with the word 0x051E prints "10:05:30".
                    EventRecord(JS).EventDate = Format(hour, "00") & ":" & Format((InData(i + 3) >> 8), "00") & ":" & Format((InData(i + 3) Mod &H100), "00")
                End If

                EventRecord(JS).EventTime = ""

                ' Codes 15 and 20 carry no value. Words i+6 (high) and i+5 (low) form a 32-bit
                ' code, and word i+7 gives the second code.
                If InData(i) = 15 Or InData(i) = 20 Then    'OBD
                    EventRecord(JS).EventValue = "---"
                    EventRecord(JS).EventSPN = CU16ToUInt32(InData(i + 6), InData(i + 5))
                    EventRecord(JS).EventFMI = (InData(i + 7))
                Else
                    Select Case tmpInt
                        ' Codes 9 to 11: the byte-swapped value has one implied decimal, so the
                        ' word 0xE304 becomes 1251 and is shown as 125.1.
                        Case 9, 10, 11         '新标0.1
                            sye = (InData(i + 4) Mod 256) * 256 + (InData(i + 4) >> 8)
                            Mok = System.Math.Round((sye / 10), 1)

                            EventRecord(JS).EventValue = CStr(Mok)
                        Case 24, 25, 26, 27, 28, 29, 30, 31, 32, 33, 34, 35, 36, 37, 38, 39, 40, 41, 42, 43, 44, 45, 46, 47         '新标 大于或小于||数据类型
                            ' Sensor codes: the byte-swapped value is signed, so 0x9CFF becomes
                            ' 0xFF9C and shows -100. A swapped value of 32767 or 0 shows "---".
                            iek360 = (InData(i + 4) Mod 256) * 256 + (InData(i + 4) >> 8)
                            If iek360 = 32767 Or iek360 = 0 Then
                                EventRecord(JS).EventValue = "---"
                            Else
                                EventRecord(JS).EventValue = CInt(Cint16(iek360))
                            End If
                        Case Else
                            ' Any other code shows the byte-swapped value as an unsigned number.
                            EventRecord(JS).EventValue = ((InData(i + 4) Mod &H100) * &H100 + (InData(i + 4) >> 8))
                    End Select

                    EventRecord(JS).EventSPN = "---"
                    EventRecord(JS).EventFMI = "---"
                End If

                JS = JS + 1
            Next
            SmartGen.Common.ProgressBar.Value = 95
            ' The device order is reversed for display. Below 99 events the whole list is
            ' reversed. At 99 or more with a nonzero yesEventNums n, records 0 to n-1 and n to the
            ' end are each reversed in place, so with 99 events and n 30 the first 30 and the last
            ' 69 are reversed separately.
            If eventTotalNums < 99 Then
                Array.Reverse(EventRecord)
            Else
                If yesEventNums = 0 Then Array.Reverse(EventRecord) Else Array.Reverse(EventRecord, 0, yesEventNums) : Array.Reverse(EventRecord, yesEventNums, eventTotalNums - yesEventNums)
            End If

            Return True

        Catch ex As Exception
            ' Any exception, including a bad index or conversion while decoding, makes the whole
            ' read return False with EventRecord only partly filled.
            Return False
        Finally
            RaiseEvent ReadOverEvent()
        End Try
    End Function
    ''' <summary>
    ''' Joins two words with H16 as the high half: (1, 2) gives 65538.
    ''' </summary>
    Public Function CU16ToUInt32(ByVal H16 As UInt16, ByVal L16 As UInt16) As UInt32
        Return (CUInt(H16) << &H10) + L16
    End Function

    ''' <summary>
    ''' Picks one of three strings by Language, returning the English one for every language other
    ''' than the two Chinese ones.
    ''' </summary>
    Private Function GetString(ByVal str_C As String, ByVal str_TW As String, ByVal str_E As String) As String
        '获取指定语言
        If Language = _Language.Chinese Then
            Return str_C

        ElseIf Language = _Language.ChineseTraditional Then
            Return str_TW
        Else
            Return str_E
        End If
    End Function

    ''' <summary>
    ''' Writes 0 with function 6 to register 10000 and then to 10001, and raises Clear_Event only if
    ''' both succeed. A failure on the first write skips the second.
    ''' </summary>
    Public Function ClearEvent() As Boolean
        If Not ReadWriteData(ModAddr, 6, 10000, 0) Then Return False   '0x2710清空当前事件
        If Not ReadWriteData(ModAddr, 6, 10001, 0) Then Return False   '0x2711清除历史记录
        RaiseEvent Clear_Event()
        Return True
    End Function

    ''' <summary>
    ''' Reads the register after Addr_Config_1000 into ContrPassword and compares it with
    ''' SoftPassword. A match returns 密码正确 without a prompt; otherwise the InPW dialog decides, with
    ''' OK meaning 密码正确.
    ''' </summary>
    Public Function ReadModulePassword() As ReadPWResult
        If Not ReadWriteData(ModAddr, 3, Mod_Enum_HED300.Addr_Config_1000 + 1, 1) Then Return ReadPWResult.通讯失败
        ContrPassword = InData(0)
        If Not ContrPassword = SoftPassword Then
            Dim pwForm As New InPW
            If pwForm.ShowDialog() = DialogResult.OK Then Return ReadPWResult.密码正确 Else Return ReadPWResult.密码错误
        End If
        Return ReadPWResult.密码正确
    End Function

    ''' <summary>
    ''' Trims the Text of a late-bound control so that its byte count under Encoding.Default fits
    ''' MaxByte, then puts the caret back at its old position. sender is Object, so Text and
    ''' SelectionStart are resolved at run time.
    ''' </summary>
    Public Sub ChkTxtMaxByte(ByVal sender As Object, Optional ByVal MaxByte As Integer = 16)
        Dim SelectStart As Integer
        Dim ii As Integer, n As Integer

        ' Nothing happens while the text already fits.
        If System.Text.Encoding.Default.GetBytes(sender.Text).Length > MaxByte Then
            SelectStart = sender.SelectionStart
            ' The scan starts at MaxByte/2 characters and stops at the first prefix whose byte
            ' count reaches MaxByte exactly or passes it. With MaxByte 16, 20 ASCII letters are
            ' cut to 16. Where each non-ASCII character takes two bytes, "A" followed by nine of
            ' them gives 15 bytes at 8 characters and 17 at 9, so 8 characters are kept.
            For ii = CInt(Int(MaxByte / 2)) To MaxByte
                n = System.Text.Encoding.Default.GetBytes(Left(sender.Text, ii)).Length
                If n = MaxByte Then
                    sender.Text = Left(sender.Text, ii)
                    sender.SelectionStart = SelectStart
                    Exit Sub
                ElseIf n > MaxByte Then
                    sender.Text = Left(sender.Text, ii - 1)
                    sender.SelectionStart = SelectStart
                    Exit Sub
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Collects the ASCII digits of str into an Integer by string concatenation and returns it as
    ''' Object. "a1b2" gives 12, "x07" gives 7 because the leading zero vanishes in the conversion,
    ''' and a string without digits gives 0.
    ''' </summary>
    Public Function GetsNumber(ByVal str As String)
        Dim i As Integer
        Dim k As String, t As Integer
        Dim numberValue As Integer
        t = Len(str)
        For i = 1 To t
            k = Mid(str, i, 1)
            If Asc(k) <= Asc("9") And Asc(k) >= Asc("0") Then
                numberValue = numberValue & Val(k)
            End If
        Next i
        Return numberValue
    End Function

    ''' <summary>
    ''' Reinterprets a 16-bit word as two's complement: 0x7FFF stays 32767, 0x8000 becomes -32768
    ''' and 0xFFFF becomes -1.
    ''' </summary>
    Public Function Cint16(ByVal Data As UInt16) As Int16
        If Data >= &H8000 Then '0x8000
            Cint16 = Data - &H10000
        Else
            Cint16 = Data
        End If
    End Function

    ''' <summary>
    ''' Formats a signed 16-bit register. Unless OnlyValue is set, 32767 shows "++++" and 32766
    ''' shows "####". Otherwise the value is divided by 10, 100 or 1000 for Point 1, 2 or 3, so
    ''' 0xFF9C with Point 1 gives "-10.0".
    ''' </summary>
    Public Function GetMonitorValue(ByVal monitorValue As UInt16, Optional ByVal Point As Integer = -1, Optional ByVal OnlyValue As Boolean = False) As String
        Dim sys_string As String
        If monitorValue = 32767 And Not OnlyValue Then
            sys_string = "++++"
        ElseIf monitorValue = 32766 And Not OnlyValue Then
            sys_string = "####"
        Else
            If Point = 1 Then
                sys_string = Format((Cint16(monitorValue) / 10), "0.0")
            ElseIf Point = 2 Then
                sys_string = Format((Cint16(monitorValue) / 100), "0.00")
            ElseIf Point = 3 Then
                sys_string = Format((Cint16(monitorValue) / 1000), "0.000")
            Else
                sys_string = Cint16(monitorValue)
            End If
        End If
        Return sys_string
    End Function

    ''' <summary>
    ''' Same as GetMonitorValue but takes an Int32. The sentinels are tested on the 32-bit input
    ''' before Cint16 narrows it, so 65436 with Point 2 gives "-1.00".
    ''' </summary>
    Public Function GetMonitorValueU(ByVal monitorValue As Int32, Optional ByVal Point As Integer = -1, Optional ByVal OnlyValue As Boolean = False) As String
        Dim sys_string As String
        If monitorValue = 32767 And Not OnlyValue Then
            sys_string = "++++"
        ElseIf monitorValue = 32766 And Not OnlyValue Then
            sys_string = "####"
        Else
            monitorValue = Cint16(monitorValue)
            If Point = 1 Then
                sys_string = Format((monitorValue / 10), "0.0")
            ElseIf Point = 2 Then
                sys_string = Format((monitorValue / 100), "0.00")
            ElseIf Point = 3 Then
                sys_string = Format((monitorValue / 1000), "0.000")
            Else
                sys_string = monitorValue
            End If
        End If
        Return sys_string

    End Function

    ''' <summary>
    ''' Unsigned variant with no sign conversion: 65436 with Point 1 gives "6543.6". The 32767 and
    ''' 32766 sentinels still apply.
    ''' </summary>
    Public Function GetMonitorValueUC(ByVal monitorValue As UInt16, Optional ByVal Point As Integer = -1, Optional ByVal OnlyValue As Boolean = False) As String
        Dim sys_string As String
        If monitorValue = 32767 And Not OnlyValue Then
            sys_string = "++++"
        ElseIf monitorValue = 32766 And Not OnlyValue Then
            sys_string = "####"
        ElseIf Point = 1 Then
            sys_string = Format((monitorValue / 10), "0.0")
        ElseIf Point = 2 Then
            sys_string = Format((monitorValue / 100), "0.00")
        ElseIf Point = 3 Then
            sys_string = Format((monitorValue / 1000), "0.000")
        Else
            sys_string = (monitorValue)
        End If
        Return sys_string
    End Function

    ''' <summary>
    ''' Flag 1 gives degrees Celsius only. Otherwise both Celsius and Fahrenheit are shown, the
    ''' latter as 32 + value * 1.8 with no decimals, so 100 gives "100°C , 212°F". A sentinel is
    ''' repeated in both places, and the raw value is taken as whole degrees because no Point is
    ''' passed.
    ''' </summary>
    Public Function GetTempValue(ByVal TempValue As UInt16, Optional ByVal Flag As Byte = 0) As String
        If Flag = 1 Then   '1，温度单位为摄氏度
            Return GetMonitorValue(TempValue) & " °C"
        Else
            If GetMonitorValue(TempValue) = "++++" Or GetMonitorValue(TempValue) = "####" Then
                Return GetMonitorValue(TempValue) & "°C , " & GetMonitorValue(TempValue) & "°F"
            Else
                Return GetMonitorValue(TempValue) & "°C , " & Format((32 + Cint16(TempValue) * 1.8), "###") & "°F"
            End If
        End If
    End Function

    ''' <summary>
    ''' Flag 1 gives kPa only. Otherwise kPa, bar (value / 100) and psi (value * 0.145) are shown,
    ''' with two decimals or with one when ShortFlag is set: 250 gives "250kPa , 2.50 bar , 36.25
    ''' psi". A sentinel is repeated in all three units.
    ''' </summary>
    Public Function GetPressValue(ByVal PressValue As UInt16, Optional ByVal Flag As Byte = 0, Optional ByVal ShortFlag As Boolean = False) As String
        If Flag = 1 Then
            Return GetMonitorValue(PressValue) & " kPa"
        ElseIf GetMonitorValue(PressValue) = "++++" Or GetMonitorValue(PressValue) = "####" Then
            Return GetMonitorValue(PressValue) & "kPa , " & GetMonitorValue(PressValue) & " bar , " & GetMonitorValue(PressValue) & " psi"
        Else
            If ShortFlag Then
                Return GetMonitorValue(PressValue) & "kPa , " & Format((PressValue / 100), "0.0") & " bar , " & Format((PressValue * 0.145), "0.0") & " psi"
            Else
                Return GetMonitorValue(PressValue) & "kPa , " & Format((PressValue / 100), "0.00") & " bar , " & Format((PressValue * 0.145), "0.00") & " psi"
            End If
        End If
    End Function

    ''' <summary>
    ''' Joins two words into a 32-bit value with H16 high and returns it as text. Unless OnlyValue
    ''' is set, 0x7FFFFFFF shows "++++" and 0x7FFFFFFE shows "####"; (1, 0) gives "65536".
    ''' </summary>
    Public Function CU16toInt32(ByVal H16 As UInt16, ByVal L16 As UInt16, Optional ByVal OnlyValue As Boolean = False) As String
        If (CInt(H16) << &H10) + L16 = &H7FFFFFFF And Not OnlyValue Then
            CU16toInt32 = "++++"
        ElseIf (CInt(H16) << &H10) + L16 = &H7FFFFFFE And Not OnlyValue Then
            CU16toInt32 = "####"
        Else
            CU16toInt32 = (CInt(H16) << &H10) + L16
        End If
    End Function

    ''' <summary>
    ''' Inverse of Cint16 for negative input: -1 gives 65535 and -100 gives 65436, while 0 to 65535
    ''' pass through unchanged.
    ''' </summary>
    Public Function Cuint16(ByVal Data As Int32) As UInt16
        If Data < 0 Then
            Cuint16 = &HFFFF + 1 + Data
        Else
            Cuint16 = Data
        End If
    End Function

    '动态设置下拉框长度
    Public Sub SetCombobox_DroplistWidth(ByVal Com As ComboBox)
        '把当前的宽度扣除下来
        Dim int_maxWidth As Int16 = Com.DropDownWidth
        ' Starts from the current DropDownWidth, so the list only ever widens, up to the widest
        ' measured item text.
        Dim int_currWidth As Int16 = 0
        Dim currFont As Font = Com.Font
        Dim newsize As Integer
        Dim grpaghics As Graphics = Com.CreateGraphics
        ' The scroll bar width is added to each measurement when there are more items than
        ' MaxDropDownItems shows at once.
        newsize = IIf(Com.Items.Count > Com.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)
        Try
            ' Items are read as String. If one fails to convert, the Catch still applies the
            ' widest width found so far, and Finally disposes the Graphics in every case.
            For Each Strmess As String In Com.Items
                If Strmess IsNot Nothing Then
                    Dim sizef As SizeF = grpaghics.MeasureString(Strmess.ToString().Trim(), currFont)
                    int_currWidth = CShort(sizef.Width + newsize)
                    If int_maxWidth < int_currWidth Then
                        int_maxWidth = int_currWidth
                    End If

                End If
            Next
            Com.DropDownWidth = int_maxWidth
        Catch ex As Exception
            Com.DropDownWidth = int_maxWidth
        Finally
            grpaghics.Dispose()
        End Try
    End Sub

    '=========================================
    Public Function BitDataN(ByVal D As UInt16, ByVal d1 As UInt16) As Boolean
        ' Same bit test as BitState, but on a word passed in directly rather than one looked up in
        ' BitData.
        BitDataN = IIf(((D >> (d1 Mod 16)) And 1) = 1, True, False)
    End Function

    ''' <summary>
    ''' Closed or open switch image from bit bit1 of the word Bit; the direct-word counterpart of
    ''' SetInput.
    ''' </summary>
    Public Sub DigitalDisplayN(ByRef Pbox As PictureBox, ByVal Bit As UInt16, ByVal bit1 As UInt16)
        If BitDataN(Bit, bit1) Then
            Pbox.Image = My.Resources.开关_合
        Else
            Pbox.Image = My.Resources.开关_断
        End If
    End Sub

    ''' <summary>
    ''' Lit or unlit LED image from bit bit1 of Bit; unlike SetLed it never hides the box.
    ''' </summary>
    Public Sub LedDisplayN1(ByRef Pbox As PictureBox, ByVal Bit As UInt16, ByVal bit1 As UInt16)
        If BitDataN(Bit, bit1) Then
            Pbox.Image = My.Resources.LED亮
        Else
            Pbox.Image = My.Resources.Green_Ulight
        End If
    End Sub

    ''' <summary>
    ''' This module's logger. A message flagged as an exception goes to the debug output and
    ''' Error.txt when debugException is on, and also to Log.txt if that file exists. Any other
    ''' message needs debugFlag to be printed and debugLogFile to be appended to Log.txt. Log.txt is
    ''' only ever appended to, never created here, and file errors are swallowed.
    ''' </summary>
    Public Sub debugPrint(ByVal msg As String, Optional ByVal exceptionFlag As Boolean = False)
        Dim filePath As String = "", errorPath As String = ""

        '*******************如果日志文件大于512kb，则备份并重新开始************

        If exceptionFlag Or debugLogFile Then
            ' Both files sit in the all-users application data folder. The paths stay empty when
            ' neither flag is set, and in that case the ordinary branch exits before any write.
            filePath = My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData & "\Log.txt"
            errorPath = My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData & "\Error.txt"
        End If   '写入日志文件

        ' With exceptionFlag set but debugException off, the message is handled as an ordinary one
        ' in the Else branch.
        If exceptionFlag And debugException Then     '异常输出error.txt  调式为真
            Debug.Print(msg)                            '打印
            Try
                ' Past 512 KB a file is copied to its own name with a yyyyMMddHHmmss stamp and
                ' ".txt" appended, then recreated empty before the new line is appended.
                If System.IO.File.Exists(errorPath) AndAlso FileLen(errorPath) > (512 * 1024) Then       '文件太大备份、删除
                    FileCopy(errorPath, errorPath & Format(Now(), "yyyyMMddHHmmss").ToString & ".txt")
                    System.IO.File.Create(errorPath).Dispose()
                End If
                System.IO.File.AppendAllText(errorPath, msg & vbNewLine)        '发生的异常输出error.txt

                If System.IO.File.Exists(filePath) Then     '日志文件已存在，写入拼接到后面
                    If FileLen(filePath) > (512 * 1024) Then    '文件太大备份、删除
                        FileCopy(filePath, filePath & Format(Now(), "yyyyMMddHHmmss").ToString & ".txt")
                        System.IO.File.Create(filePath).Dispose()
                    End If
                    System.IO.File.AppendAllText(filePath, msg & vbNewLine)
                End If
            Catch ex As Exception
            End Try

        Else
            ' Ordinary messages need debugFlag just to reach the debug output, and debugLogFile as
            ' well to be written to Log.txt.
            If Not debugFlag Then Exit Sub          '调式为假不打印
            Debug.Print(msg)                        '打印
            If Not debugLogFile Then Exit Sub
            Try
                If System.IO.File.Exists(filePath) Then     '日志文件已存在，写入拼接到后面
                    If FileLen(filePath) > (512 * 1024) Then    '文件太大备份、删除
                        FileCopy(filePath, filePath & Format(Now(), "yyyyMMddHHmmss").ToString & ".txt")
                        System.IO.File.Create(filePath).Dispose()
                    End If
                    System.IO.File.AppendAllText(filePath, msg & vbNewLine)
                End If
            Catch ex As Exception
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Writes two uppercase hex digits per byte, each preceded by a space, so {&amp;H0A, &amp;HFF}
    ''' gives " 0A FF". Nothing or an empty array gives an empty string.
    ''' </summary>
    Public Function ByteArray2HexString(data As Byte()) As String
        Dim str As String = ""
        Dim tempStr As String = ""
        If data IsNot Nothing AndAlso data.Length > 0 Then
            For Each item In data
                tempStr = Hex(item)
                If tempStr.Length = 1 Then
                    tempStr = "0" & tempStr
                End If
                str = str & " " & tempStr
            Next
        End If
        Return str
    End Function
End Module
