' Moves data between this program and a device over either a serial port (COM) or USB reports, and
' turns the raw words into localized UI text. ReadWriteData and ReadWritePic build framed requests
' with a CRC kept in the shared CRCH/CRCL pair, send them in chunks, wait for each reply on the
' one-shot Tmr_Rxd timer, and set ComData_Err from the outcome while Com_Hold is raised.
' ReadWriteData leaves register words in InData, so ReadEventlog, ClearEvent and
' ReadModulePassword call it and read InData straight afterwards. WritePicture drives ReadWritePic
' through a fixed sequence of block commands. The other helpers pick Simplified Chinese,
' Traditional Chinese or English strings, test bits to switch PictureBox images, scale signed and
' unsigned values with the 32767/32766 sentinels, and write the debug logs.
Imports SmartGen.Common
Imports System.IO
Imports System.Threading

Module Common_HED200

    ''' <summary>
    ''' Raised from the Finally block of ReadEventlog, so listeners hear it after every attempt:
    ''' success, the empty-log early return, a failed transfer or a caught exception.
    ''' </summary>
    Public Event ReadOverEvent()

    ''' <summary>
    ''' Raised by ClearEvent only after both of its clearing writes have returned True.
    ''' </summary>
    Public Event Clear_Event()

#Region "窗体通用函数"
    ''' <summary>
    ''' Sends one request per chunk, waits for the reply and verifies its CRC. It returns True only
    ''' when every chunk passes. Register replies land as big-endian words in InData from index 0,
    ''' and function 1 replies land as raw bytes in RealTimeData. ByteNum is the expected reply
    ''' length in bytes; when left at 0 it is derived from FunNum and the chunk size. At the L1
    ''' exit, ComData_Err is set to the opposite of the result.
    ''' </summary>
    Public Function ReadWriteData(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As Integer, ByVal DataLeng As UShort, Optional ByVal ByteNum As UShort = 0) As Boolean
        SmartGen.Common.debugPrint("#############880 波特率" & SmartGen.Common.COM.BaudRate & "停止位" & SmartGen.Common.COM.StopBits)
        Dim SendBuf() As Byte
        ' readaddr counts the words already transferred and is added to StartAddr for each chunk.
        ' StartIndex is the number of data bytes expected in the reply, and startBit is the offset
        ' of the first data byte within it.
        Dim StartIndex, Indexs, N, MaxByte, readaddr As UShort
        Dim findCheck As Boolean = False
        Dim ReStatus As Short
        Dim startBit As Byte
        SmartGen.Common.debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ReadWriteData功能码" & FunNum & "起始地址" & vbTab & StartAddr & "长度" & DataLeng)
        readaddr = 0
        StartIndex = 0
        ' ReStatus is set once, outside the chunk loop, so its three failed attempts are a budget
        ' for the whole call rather than per chunk. startBit 3 skips the address, function code
        ' and byte-count bytes.
        ReStatus = 3
        startBit = 3
        ' Any runtime error, such as a port exception or an index out of range, jumps to L1. L1
        ' reports the current findCheck instead of letting the exception escape. Com_Hold stays
        ' True from here until L1 resets it.
        On Error GoTo L1
        Com_Hold = True
        Do
            ' Over USB the caller's Addr is replaced by a rolling counter, YzCode. It runs from 1
            ' to 255 and wraps from 255 back to 1, so each chunk request carries a new value. USB
            ' chunks are capped at 93.
            If USB_Com Then
                MaxByte = 93
                If YzCode = 255 Then YzCode = 0
                YzCode += 1
                Addr = YzCode
            Else
                ' The serial chunk cap depends on the baud rate: 40 at 2400 or 4800 baud, and 120
                ' otherwise.
                If _BaudRate = 2400 Or _BaudRate = 4800 Then
                    MaxByte = 40
                Else
                    MaxByte = 120
                End If
            End If

            ' Only function 3 is split by MaxByte here; for other codes N is the full DataLeng.
            ' Example: 250 registers at 9600 baud give N = 120 for the first chunk.
            If DataLeng > MaxByte And FunNum = 3 Then
                N = MaxByte
            Else
                N = DataLeng
            End If
            Do
                findCheck = False
                If Com_Err Then
                    GoTo L1
                End If
                ' When the caller gives no reply length, it is derived. The five extra bytes are
                ' the address, function code, byte count and two CRC bytes, and StartIndex is the
                ' data part alone.
                If ByteNum = 0 Then
                    If FunNum = 1 Then
                        ' Function 1 packs eight bits per byte. N = 8 gives 6 bytes and N = 12
                        ' gives 7. N = 20 gives 20\8 + 1 + 5 = 8 bytes, with StartIndex 3.
                        If N <= 8 Then
                            ByteNum = 6
                        Else
                            If N > 8 And N <= 16 Then
                                ByteNum = 7
                            Else
                                ByteNum = N \ 8 + IIf((N Mod 8) <> 0, 1, 0) + 5
                            End If
                        End If
                        StartIndex = ByteNum - 5
                        startBit = 3
                    Else
                        If FunNum = 3 Or FunNum = 4 Then
                            ' Functions 3 and 4 return two bytes per register. N = 2 gives ByteNum
                            ' 9 and StartIndex 4, with the data at bytes 3 to 6.
                            ByteNum = N * 2 + 5
                            StartIndex = ByteNum - 5
                            startBit = 3
                        Else
                            ' Functions 5 and 6 expect an eight-byte reply. StartIndex 2 and
                            ' startBit 4 take the word at bytes 4 and 5 into InData(0).
                            If FunNum = 5 Then
                                ByteNum = 8
                                StartIndex = ByteNum - 6
                                startBit = 4
                            Else
                                If FunNum = 6 Then
                                    ByteNum = 8
                                    StartIndex = ByteNum - 6
                                    startBit = 4
                                End If
                            End If
                        End If
                    End If
                Else
                    ' A caller-supplied length is used as given. Function 12 replies are treated
                    ' as having no byte-count byte, so the data starts at byte 2 and only four
                    ' bytes are overhead.
                    If FunNum = 12 Then
                        StartIndex = ByteNum - 4
                        startBit = 2
                    Else
                        StartIndex = ByteNum - 5
                        startBit = 3
                    End If

                End If

                ' The eight-byte request is: address, function code, start address high and low,
                ' count high and low, then CRC low and high. For function 6 the count field
                ' carries the value, so ClearEvent's DataLeng of 0 goes out in bytes 4 and 5.
                ReDim SendBuf(7)
                SendBuf(0) = Addr : SendBuf(1) = FunNum
                SendBuf(2) = (StartAddr + readaddr) \ 256 : SendBuf(3) = (StartAddr + readaddr) Mod 256
                SendBuf(4) = N \ 256 : SendBuf(5) = N Mod 256
                ' CRCH and CRCL are module-wide accumulators that Calc_CRC updates byte by byte.
                ' Both are reset to FF before each frame because the same pair is reused for the
                ' reply check.
                CRCH = &HFF : CRCL = &HFF
                Calc_CRC(SendBuf(0))
                Calc_CRC(SendBuf(1))
                Calc_CRC(SendBuf(2))
                Calc_CRC(SendBuf(3))
                Calc_CRC(SendBuf(4))
                Calc_CRC(SendBuf(5))
                SendBuf(6) = CRCL : SendBuf(7) = CRCH
                ' A USB write that returns 0 is retried once after 5 ms. A second 0 abandons the
                ' call through L1.
                If USB_Com Then
                    If WriteReport(SendBuf) = 0 Then
                        Thread.Sleep(5)
                        If WriteReport(SendBuf) = 0 Then
                            GoTo L1
                        End If
                    End If
                Else
                    ' Both buffers are discarded before writing, so leftover bytes from an earlier
                    ' exchange cannot satisfy the exact byte count awaited below.
                    COM.WriteTimeout = 1000
                    COM.ReadTimeout = 2000
                    COM.DiscardOutBuffer()
                    COM.DiscardInBuffer()
                    COM.Write(SendBuf, 0, 8)
                End If
                ' With no reply length (a function code outside 1, 3, 4, 5 and 6, and no ByteNum),
                ' the request is only sent, and False is returned without waiting.
                If ByteNum = 0 Then Return findCheck
                ' The send buffer is reused as the reply buffer, resized to the expected length
                ' and cleared by ReDim.
                ReDim SendBuf(ByteNum - 1)
                ' Tmr_Rxd gives a one-shot 1-second timeout. Its Elapsed handler sets
                ' Tmr_Rxd_Flag, which ends either wait loop below.
                Tmr_Rxd_Flag = False : Tmr_Rxd.Interval = 1000 : Tmr_Rxd.Enabled = True
                If USB_Com Then
                    ' Polls ReadReport until it returns True or the timeout flag is set. DoEvents
                    ' keeps the UI responsive while waiting.
                    Do Until Tmr_Rxd_Flag
                        If ReadReport(SendBuf) Then
                            Exit Do
                        Else
                            Application.DoEvents()
                        End If
                    Loop
                    Tmr_Rxd.Enabled = False
                Else
                    ' The serial wait ends early only when BytesToRead equals ByteNum exactly. A
                    ' shorter or longer reply runs on to the timeout and is then not read, so the
                    ' cleared buffer goes to the CRC comparison.
                    Do Until Tmr_Rxd_Flag
                        Application.DoEvents()
                        If COM.BytesToRead = ByteNum Then
                            Exit Do
                        Else
                            Application.DoEvents()
                        End If
                    Loop
                    Tmr_Rxd.Enabled = False
                    If COM.BytesToRead = ByteNum Then
                        COM.Read(SendBuf, 0, ByteNum)
                    End If
                End If
                ' The CRC is recomputed over every byte except the last two, then compared with
                ' those two, low byte first.
                CRCH = &HFF : CRCL = &HFF
                For Indexs = 0 To ByteNum - 3
                    Calc_CRC(SendBuf(Indexs))
                    Application.DoEvents()
                Next
                ' InData is grown, keeping earlier chunks, to hold readaddr plus this chunk's
                ' words. For 250 registers in chunks of 120, the upper bound goes 119, 239, 249.
                ReDim Preserve InData(StartIndex \ 2 - 1 + readaddr)

                If SendBuf(ByteNum - 2) = CRCL And SendBuf(ByteNum - 1) = CRCH Then
                    If FunNum = 1 Then
                        ' Function 1 data is copied byte for byte into RealTimeData from index 0;
                        ' InData is not filled with data.
                        For Indexs = 0 To StartIndex - 1
                            RealTimeData(Indexs) = SendBuf(Indexs + startBit)
                        Next
                    Else
                        ' Each high/low byte pair becomes one word at InData(readaddr + i). Reply
                        ' bytes 3 to 6 of 01 02 00 0A give InData(0) = 258 and InData(1) = 10.
                        For Indexs = 0 To StartIndex - 1 Step 2
                            InData(Indexs \ 2 + readaddr) = SendBuf(Indexs + startBit)
                            InData(Indexs \ 2 + readaddr) = (InData(Indexs \ 2 + readaddr) << 8) + SendBuf(Indexs + startBit + 1)
                        Next
                    End If
                    findCheck = True
                End If
                If findCheck Then Exit Do
                ' A failed check resends the same chunk until the shared budget runs out.
                ReStatus -= 1
                If ReStatus <= 0 Then Exit Do
            Loop
            ' Once a chunk has used up the retries, the outer loop stops and L1 reports failure.
            If Not findCheck Then Exit Do
            ' Only multi-register requests continue. readaddr moves on by MaxByte words, and
            ' ByteNum is reset so the next reply length is derived from the new N. Example: 250 at
            ' MaxByte 120 becomes chunks of 120, 120 and 10 at offsets 0, 120 and 240.
            If DataLeng > MaxByte And FunNum <> 1 And FunNum <> 5 And FunNum <> 6 Then
                readaddr += MaxByte
                DataLeng -= MaxByte
                ByteNum = 0
            Else
                Exit Do
            End If
        Loop
' Single exit for success, failure and runtime errors: ComData_Err mirrors the outcome and
' Com_Hold is released.
L1:
        If Not CBool(findCheck) Then
            ComData_Err = True
            debugConnectionPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ComData_Err = True")
        Else
            ComData_Err = False
        End If
        Com_Hold = False
        Return findCheck
    End Function
    ''' <summary>
    ''' Block transfer for functions 9 and 10, which carry a four-byte start address. Function 9
    ''' sends the address and a two-byte length. Function 10 also carries up to 48 data bytes taken
    ''' from ByteNum, which here is a hex string with two characters per byte. When startProgressBar
    ''' is given, ProgressBar advances after each chunk toward endProgressBar. ComData_Err and
    ''' Com_Hold behave as in ReadWriteData.
    ''' </summary>
    Public Function ReadWritePic(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As ULong, ByVal DataLeng As Integer,
                                 Optional ByVal ByteNum As String = "0", Optional ByVal startProgressBar As Integer = -1,
                                    Optional ByVal endProgressBar As Integer = -1) As Boolean
        SmartGen.Common.debugPrint("#######开机界面操作")
        Dim SendBuf(0) As Byte
        Dim StartIndex, Indexs, readaddr, N, MaxByte As UShort
        Dim ReStatus, refDataLeng As Integer
        Dim ReFindCount As Byte
        Dim findCheck As Boolean = False
        Dim refCount As Short
        SmartGen.Common.debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ReadWritePic功能码" & FunNum & "起始地址" & vbTab & StartAddr & "长度" & DataLeng & "内容" & ByteNum)
        StartIndex = 0
        ReStatus = 3
        ' ReFindCount is set once for the whole call, so three failed attempts across all chunks
        ' end the transfer. MaxByte fixes the chunk at 48 bytes on every link.
        ReFindCount = 3
        readaddr = 0
        MaxByte = 48
        refDataLeng = DataLeng
        On Error GoTo L1
        Com_Hold = True
        If startProgressBar <> -1 Then
            ' refCount is the number of chunks: DataLeng 100 gives Ceiling(100 / 48) = 3.
            refCount = IIf(DataLeng <= MaxByte, 1, Math.Ceiling(DataLeng / MaxByte))
        End If
        Do
            ' As in ReadWriteData, USB requests use the next YzCode value as the address. A retry
            ' of the same chunk reuses that value, because the counter only advances here.
            If USB_Com Then
                If YzCode = 255 Then YzCode = 0
                YzCode += 1
                Addr = YzCode
            End If

            If DataLeng > MaxByte Then
                N = MaxByte
            Else
                N = DataLeng
            End If
            Do
                findCheck = False
                If Com_Err Then
                    GoTo L1
                End If

                '----------------------
                If FunNum = 9 Then
                    ' The function 9 frame has ten bytes: address, function, start address
                    ' big-endian in four bytes, length in two bytes, then CRC low and high.
                    ReDim SendBuf(9)
                    SendBuf(0) = Addr : SendBuf(1) = FunNum
                    '      place address bytes
                    SendBuf(2) = (StartAddr + readaddr) \ &H1000000 : SendBuf(3) = ((StartAddr + readaddr) \ &H10000) Mod 256
                    SendBuf(4) = ((StartAddr + readaddr) \ &H100) Mod 256 : SendBuf(5) = ((StartAddr + readaddr)) Mod 256
                    '     place length bytes
                    SendBuf(6) = N \ 256 : SendBuf(7) = N Mod 256
                    CRCH = &HFF : CRCL = &HFF
                    For Indexs = 0 To 7
                        Calc_CRC(SendBuf(Indexs))
                    Next
                    SendBuf(8) = CRCL : SendBuf(9) = CRCH
                ElseIf FunNum = 10 Then
                    ' The function 10 frame is 9 + N bytes: seven header bytes with a one-byte
                    ' length, N data bytes, then the CRC over everything before it.
                    ReDim SendBuf(7 + N + 1)
                    SendBuf(0) = Addr : SendBuf(1) = FunNum
                    '      place address bytes
                    SendBuf(2) = (StartAddr + readaddr) \ &H1000000 : SendBuf(3) = ((StartAddr + readaddr) \ &H10000) Mod 256
                    SendBuf(4) = ((StartAddr + readaddr) \ &H100) Mod 256 : SendBuf(5) = ((StartAddr + readaddr)) Mod 256
                    '     place length bytes
                    SendBuf(6) = CByte(N)
                    '   place data
                    If DataLeng = 0 Then
                        SendBuf(7) = CByte("&h" & ByteNum.Substring(2 * readaddr, 2))
                    Else
                        If DataLeng >= 1 Then
                            ' Data byte i of this chunk comes from the hex characters at 2 *
                            ' (readaddr + i) in ByteNum; readaddr counts bytes here, not words.
                            ' "0A1B" with N = 2 gives 10 and 27.
                            For Indexs = 0 To N - 1
                                SendBuf(7 + Indexs) = CByte("&h" & ByteNum.Substring(2 * Indexs + readaddr * 2, 2))
                            Next
                        End If
                    End If
                    '      place CRC bytes
                    CRCH = &HFF : CRCL = &HFF
                    For Indexs = 0 To 8 + N - 2
                        Calc_CRC(SendBuf(Indexs))
                    Next
                    SendBuf(7 + N) = CRCL : SendBuf(8 + N) = CRCH
                End If
                SmartGen.Common.debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ReadWritePic发送数据" & vbTab & ByteArray2HexString(SendBuf))
                If USB_Com Then
                    ' Unlike ReadWriteData, a failed USB write is not retried.
                    If WriteReport(SendBuf) = 0 Then
                        GoTo L1
                    End If
                Else
                    COM.WriteTimeout = 1000
                    COM.ReadTimeout = 2000
                    COM.DiscardOutBuffer()
                    COM.DiscardInBuffer()
                    COM.Write(SendBuf, 0, SendBuf.Length)
                End If

                ' The expected reply is 10 bytes for function 9 and 9 bytes for function 10. It is
                ' 11 bytes for either when RealTimeData(51) is at least 15.
                If FunNum = 9 Then
                    ReDim SendBuf(9)
                ElseIf FunNum = 10 Then
                    ReDim SendBuf(8)
                End If
                If RealTimeData(51) >= 15 Then
                    ReDim SendBuf(10)
                End If
                ' Uses the same one-second Tmr_Rxd wait as ReadWriteData. On the serial path the
                ' reply must match SendBuf.Length exactly.
                Tmr_Rxd_Flag = False : Tmr_Rxd.Interval = 1000 : Tmr_Rxd.Enabled = True
                If USB_Com Then
                    Do Until Tmr_Rxd_Flag
                        If ReadReport(SendBuf) = True Then
                            Exit Do
                        End If
                        If Tmr_Rxd_Flag Then
                            Exit Do
                        End If
                        Application.DoEvents()
                    Loop
                    Tmr_Rxd.Enabled = False
                Else
                    Do Until Tmr_Rxd_Flag
                        If COM.BytesToRead = SendBuf.Length Then
                            Exit Do
                        End If
                        Application.DoEvents()
                    Loop
                    Tmr_Rxd.Enabled = False
                    If COM.BytesToRead = SendBuf.Length Then
                        COM.Read(SendBuf, 0, SendBuf.Length)
                    End If
                End If
                SmartGen.Common.debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff").ToString & "ReadWriteData收到数据" & vbTab & ByteArray2HexString(SendBuf))
                CRCH = &HFF : CRCL = &HFF
                For Indexs = 0 To SendBuf.Length - 3
                    Calc_CRC(SendBuf(Indexs))
                    Application.DoEvents()
                Next

                ' When RealTimeData(51) is below 15, function 10 counts as acknowledged whatever
                ' arrives, and function 9 needs a matching CRC. From 15 up, bytes 6, 7 and 8 of
                ' the 11-byte reply must be 2, 85 and 170, and the CRC is not compared.
                If RealTimeData(51) < 15 Then
                    If (FunNum = 10 Or ((SendBuf(SendBuf.Length - 2) = CRCL) And (SendBuf(SendBuf.Length - 1) = CRCH))) Then findCheck = True
                Else
                    If (SendBuf(6) = 2 And SendBuf(7) = 85 And SendBuf(8) = 170) Then findCheck = True
                End If
                ' A failed chunk is resent. When the budget reaches 0, the call leaves through L1
                ' with findCheck False.
                If Not findCheck Then
                    ReFindCount -= 1
                    If ReFindCount > 0 Then Continue Do
                    GoTo L1
                Else

                    Exit Do
                End If
            Loop
            If startProgressBar <> -1 Then
                ' Progress after each chunk is start + Floor((chunk index + 1) * (end - start) /
                ' refCount). With DataLeng 100, start 10 and end 90, the bar reads 36, then 63,
                ' then 90.
                ProgressBar.Value = startProgressBar + Math.Floor((((CUInt((readaddr) / MaxByte)) + 1) * (endProgressBar - startProgressBar)) / refCount)
            End If
            ' readaddr advances in bytes, so it both offsets the device address and indexes the
            ' hex string.
            If DataLeng > MaxByte Then
                readaddr += MaxByte
                DataLeng -= MaxByte
            Else
                Exit Do
            End If
        Loop
' Same exit as in ReadWriteData: the outcome sets ComData_Err and Com_Hold is cleared.
L1:
        If Not CBool(findCheck) Then
            ComData_Err = True
            ComData_Err = True
        Else
            ComData_Err = False
            ComData_Err = False
        End If
        Com_Hold = False
        Return findCheck
    End Function
#End Region

    ''' <summary>
    ''' Picks the entry for the current language. Index is checked only against Str_C, and an index
    ''' past its end returns "******". Any language other than the two Chinese ones uses the English
    ''' array.
    ''' </summary>
    Public Function GetDisplayStr(ByVal Str_C() As String, ByVal Str_TW() As String, ByVal Str_E() As String, ByVal Index As Integer)
        If Index > Str_C.Length - 1 Then
            Return "******"
        End If
        If Language = _Language.简体中文 Then
            Return Str_C(Index)
        ElseIf Language = _Language.繁體中文 Then
            Return Str_TW(Index)
        Else
            Return Str_E(Index)
        End If
    End Function

    ''' <summary>
    ''' Tests bit N1 of word BitData(N). If the bit is set, it shows the lit image and makes the box
    ''' visible. If it is clear, it shows the unlit image when IsShow is True (visibility unchanged)
    ''' and otherwise hides the box.
    ''' </summary>
    Public Sub SetLed(ByVal N As UShort, ByVal N1 As UShort, ByRef Pic As PictureBox, Optional ByVal IsShow As Boolean = False)
        If (BitState(BitData(N), N1)) Then
            Pic.Visible = True
            Pic.Image = My.Resources.LED亮
        ElseIf IsShow Then
            Pic.Image = My.Resources.Green_Ulight
        Else
            Pic.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same bit test as SetLed, mapped to the closed and open switch images; the box is never
    ''' hidden.
    ''' </summary>
    Public Sub SetInput(ByVal N As UShort, ByVal N1 As UShort, ByRef Pic As PictureBox)
        If (BitState(BitData(N), N1)) Then
            Pic.Image = My.Resources.开关_合
        Else
            Pic.Image = My.Resources.开关_断
        End If
    End Sub

    ''' <summary>
    ''' D is taken modulo 16, so D = 17 tests bit 1. A Data of 0x0004 with D = 2 gives True.
    ''' </summary>
    Public Function BitState(ByVal Data As UInt16, ByVal D As UInt16) As Boolean
        BitState = IIf(((Data >> (D Mod 16)) And &H1) = &H1, True, False)
    End Function

    ''' <summary>
    ''' Uploads the PicData table through ReadWritePic in a fixed order, and the first step that
    ''' fails returns False at once. The order is: function 9 with length 0, function 9 with length
    ''' 1, a two-second pause, the function 10 data write with progress between startBar and
    ''' stopBar, then function 9 with length 2.
    ''' </summary>
    Public Function WritePicture(Optional ByVal startBar As Integer = -1, Optional ByVal stopBar As Integer = -1) As Boolean
        ProgressBar.Value = 10
        Dim Data As String = ""
        ' Every element becomes two hex digits, row by row. Right keeps only the last two digits,
        ' so the byte count is half the string length.
        For m = 0 To SmartGen.PicDefine.PicData.GetLength(0) - 1
            For n = 0 To SmartGen.PicDefine.PicData.GetLength(1) - 1
                Data &= Right("0" & Hex(SmartGen.PicDefine.PicData(m, n)), 2)

            Next
        Next
        If Not ReadWritePic(ModAddr, 9, &H803F000, 0) Then
            Return False
        End If
        If Not ReadWritePic(ModAddr, 9, &H803F000, 1) Then
            Return False
        End If
        System.Threading.Thread.Sleep(2000)
        ' Len(Data) / 2 is the number of bytes; ReadWritePic splits them into 48-byte chunks.
        If Not ReadWritePic(ModAddr, 10, &H803F000, Len(Data) / 2, Data, startBar, stopBar) Then
            Return False
        End If
        If Not ReadWritePic(ModAddr, 9, &H803F000, 2) Then
            Return False
        End If
        ProgressBar.Value = 100
        Return True
    End Function

    ''' <summary>
    ''' Shared by both transfer functions. A System.Timers timer raises Elapsed on a pool thread,
    ''' and the handler disables it, so each arming gives a single timeout.
    ''' </summary>
    Public WithEvents Tmr_Rxd As New System.Timers.Timer
    Sub Tmr_Rxd_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tmr_Rxd.Elapsed
        Tmr_Rxd_Flag = True : Tmr_Rxd.Enabled = False
    End Sub

    ''' <summary>
    ''' Looks up the message for inftxt in the language arrays of ParaSet_HED200, using the enum
    ''' value as the index; any language other than the two Chinese ones gets English.
    ''' </summary>
    Public Function Info(ByVal inftxt As ParaSet_HED200.info_Text) As String

        If Language = _Language.简体中文 Then
            Info = ParaSet_HED200.info_Text_C(inftxt)
        ElseIf Language = _Language.繁體中文 Then
            Info = ParaSet_HED200.info_Text_TW(inftxt)
        Else
            Info = ParaSet_HED200.info_Text_E(inftxt)
        End If
    End Function

    ''' <summary>
    ''' Replaces all items with the array for the current language, with English as the fallback for
    ''' any other language.
    ''' </summary>
    Public Sub AddComboItem(ByRef Combo As ComboBox, ByVal Str_C() As String, ByVal Str_TW() As String, ByVal Str_E() As String)
        Combo.Items.Clear()
        If Language = _Language.简体中文 Then
            Combo.Items.AddRange(Str_C)
        ElseIf Language = _Language.繁體中文 Then
            Combo.Items.AddRange(Str_TW)
        Else
            Combo.Items.AddRange(Str_E)
        End If
    End Sub

    ''' <summary>
    ''' Formats multiple * Sec in the largest units needed, dropping zero minutes or seconds below a
    ''' day. 45 gives "45s", 125 gives "2min 5s", 3605 gives "1h 5s" and 3720 gives "1h 2min ". From
    ''' a day up all four units appear, so 90061 gives "1d 1h 1min 1s". Sec 3 with multiple 0.5
    ''' gives "1.5s".
    ''' </summary>
    Public Function DisTime(ByVal Sec As UInteger, Optional ByVal multiple As Decimal = 1) As String
        Dim t As Decimal = multiple * Sec
        If t < 60 Then
            Return t & "s"
        ElseIf t < 3600 Then
            If (t Mod 60 = 0) Then
                Return Int((t)) \ 60 & "min "
            Else
                Return Int((t)) \ 60 & "min " & t Mod 60 & "s"
            End If
        ElseIf t < 86400 Then
            If ((Int(t Mod 3600)) \ 60 = 0) Then
                If (t Mod 3600) Mod 60 = 0 Then
                    Return Int((t)) \ 3600 & "h "
                Else
                    Return Int((t)) \ 3600 & "h " & (t Mod 3600) Mod 60 & "s"
                End If
            Else
                If (t Mod 3600) Mod 60 = 0 Then
                    Return Int((t)) \ 3600 & "h " & Int(t Mod 3600) \ 60 & "min "
                Else
                    Return Int((t)) \ 3600 & "h " & Int(t Mod 3600) \ 60 & "min " & (t Mod 3600) Mod 60 & "s"
                End If
            End If

        Else
            Return Int((t)) \ 86400 & "d " & Int(t Mod 86400) \ 3600 & "h " & Int(t Mod 86400 Mod 3600) \ 60 & "min " & t Mod 86400 Mod 3600 Mod 60 & "s"
        End If
    End Function

    ''' <summary>
    ''' When selected is True, maps 0 to 2, 3 to 5 and 6 to 4. When it is False, maps 1 and 2 to 0,
    ''' 4 to 6 and 5 to 3. Every other value passes through, so selecting and then clearing 0
    ''' returns 0.
    ''' </summary>
    Public Function SetStartValue(ByVal num As UShort, ByVal selected As Boolean)
        If selected = True Then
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
                Case 1, 2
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

    '历史记录
    '事件代码历史记录
    Public History_C() As String = {"", "传感器1开路警告", "传感器1高警告", "传感器1低警告", "传感器1错误",
                          "传感器2开路警告", "传感器2高警告", "传感器2低警告", "传感器2错误",
                          "维护1警告", "维护2警告", "维护3警告", "维护4警告", "维护5警告",
                          "电池欠压警告", "电池过压警告", "发动机超速警告", "充电失败",
                          "输入口3报警", "输入口4报警", "保留", "保留", "输入口1报警", "输入口2报警",
                          "冷却液温度高输入警告", "油压低输入警告", "车速超速警告",
                          "冷却液温度高警告", "冷却液温度低警告", "冷却液温度开路警告",
                          "油压高警告", "油压低警告", "油压开路警告",
                          "超速停机",
                          "传感器1高停机", "传感器1低停机", "传感器2高停机", "传感器2低停机",
                          "冷却液温度高停机", "冷却液温度低停机",
                          "油压高停机", "油压低停机",
                         "输入口1停机", "输入口2停机", "输入口3停机", "输入口4停机",
                         "车速超速停机"}
    ''' <summary>
    ''' History_C and History_E are indexed by event code. Entry 0 is blank, codes 1 to 46 follow
    ''' the order of UseStr, and each array holds 47 entries.
    ''' </summary>
    Public History_E() As String = {"", "Sensor 1 Open", "Sensor 1 High", "Sensor 1 Low", "Sensor 1 Error",
                          "Sensor 2 Open", "Sensor 2 High", "Sensor 2 Low", "Sensor 2 Error",
                          "Maint.1 Warn", "Maint.2 Warn", "Maint.3 Warn", "Maint.4 Warn", "Maint.5 Warn",
                          "Bat. Undervoltage", "Bat. Overvoltage", "Over Speed Warn",
                          "Charge Fail", "Input 3 Warn", "Input 4 Warn", "", "", "Input 1 Warn", "Input 2 Warn",
                          "Water High Temp Input", "Oil Press Low Input ", "Car Over Speed Warn",
                          "Over Coolant Temp", "Under Coolant Temp", "Open Coolant Temp", "Over Oil Press", "Under Oil Press", "Open Oil Press",
                          "Over Speed Shutdown",
                          "Sensor 1 High", "Sensor 1 Low", "Sensor 2 High", "Sensor 2 Low",
                          "Over Coolant Temp", "Under Coolant Temp",
                          "Over Oil Press", "Under Oil Press", "Input 1 Shutdown", "Input 2 Shutdown", "Input 3 Shutdown", "Input 4 Shutdown",
                          "Car Over Speed Shutdown"}

    ''' <summary>
    ''' Values equal the event codes 1 to 46 and index the history arrays directly in GetStr. The
    ''' two reserved slots need distinct enum names, hence 保留 and 保留1.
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
        维护5警告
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
        油压开路警告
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
        车速超速停机
    End Enum

    '读取历史记录
    ''' <returns>true读取成功，false 调用后续的UI函数，直接提示读失败</returns>
    Public Function ReadEventlog() As Boolean
        ' Reads the log in two transfers: a two-word header at 2710 hex, then five words per
        ' record from 2712 hex. Any exception returns False. The Finally block runs on every exit,
        ' so ReadOverEvent is raised even after the early Return statements.
        Try
            ProgressBar.Value = 40
            If Not ReadWriteData(ModAddr, 3, &H2710, 2) Then Return False
            ProgressBar.Value = 60
            Dim N, N1 As Short
            Dim Index, Index1 As Short
            Dim Data As Integer
            ' InData(0) is the record count N. InData(1) is N1, used only at the end to reorder a
            ' log of 99 or more records. Both are copied out before the next transfer reuses
            ' InData.
            N = InData(0) : N1 = InData(1)
            ' An empty log leaves EventRecord as a zero-length array and still counts as success.
            If N = 0 Then
                ReDim EventRecord(-1)
                Return True
            End If
            ReDim EventRecord(N - 1)
            ' A failure here shows the read-failure message box before returning False. The
            ' transfer failures above and below return False without a message.
            If Not BigConfig_1900.ReadModValue(-1) Then
                MsgBox(Info(ParaSet_HED200.info_Text.读历史记录失败), MsgBoxStyle.Information, Info(ParaSet_HED200.info_Text.提示))
                Return False
            End If
            ' Called before the record loop, which reads the custom labels in Monitor_string.
            RWWords_HED200.Get_Monitor_string()
            ' Requests 5 * N words in one call. ReadWriteData splits them into chunks, and
            ' InData(0 .. 5N - 1) receives them in order.
            If Not ReadWriteData(ModAddr, 3, &H2712, 5 * N, 0) Then Return False '读写参数
            ProgressBar.Value = 85
            Index = 0
            ' Each record is five words: word 0 is the event code, words 1 to 3 the time stamp,
            ' and word 4 the value. Index counts records while Index1 steps through InData by 5.
            For Index1 = 0 To (N * 5 - 1) Step 5
                Dim EventcodeData As Byte = CByte(InData(Index1))
                ' Input, maintenance and sensor codes use the configured label when its trimmed
                ' text is not empty, with a suffix chosen by GetStr's third argument. Otherwise
                ' they drop to the fixed history text.
                If EventcodeData = 22 And Monitor_string.输入口1字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.输入口1报警, Monitor_string.输入口1字符串, 5)
                ElseIf EventcodeData = 23 And Monitor_string.输入口2字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.输入口2报警, Monitor_string.输入口2字符串, 5)
                ElseIf EventcodeData = 18 And Monitor_string.输入口3字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.输入口3报警, Monitor_string.输入口3字符串, 5)
                ElseIf EventcodeData = 19 And Monitor_string.输入口4字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.输入口4报警, Monitor_string.输入口4字符串, 5)
                ElseIf EventcodeData = 42 And Monitor_string.输入口1字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.输入口1停机, Monitor_string.输入口1字符串, 6)
                ElseIf EventcodeData = 43 And Monitor_string.输入口2字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.输入口2停机, Monitor_string.输入口2字符串, 6)
                ElseIf EventcodeData = 44 And Monitor_string.输入口3字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.输入口3停机, Monitor_string.输入口3字符串, 6)
                ElseIf EventcodeData = 45 And Monitor_string.输入口4字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.输入口4停机, Monitor_string.输入口4字符串, 6)
                ElseIf EventcodeData = 9 And Monitor_string.维护1标签.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.维护1警告, Monitor_string.维护1标签, 5)
                ElseIf EventcodeData = 10 And Monitor_string.维护2标签.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.维护2警告, Monitor_string.维护2标签, 5)
                ElseIf EventcodeData = 11 And Monitor_string.维护3标签.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.维护3警告, Monitor_string.维护3标签, 5)
                ElseIf EventcodeData = 12 And Monitor_string.维护4标签.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.维护4警告, Monitor_string.维护4标签, 5)
                ElseIf EventcodeData = 13 And Monitor_string.维护5标签.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.维护5警告, Monitor_string.维护5标签, 5)
                ElseIf EventcodeData = 1 And Monitor_string.传感器1字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.传感器1开路警告, Monitor_string.传感器1字符串, 1)
                ElseIf EventcodeData = 5 And Monitor_string.传感器2字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.传感器2开路警告, Monitor_string.传感器2字符串, 1)
                ElseIf EventcodeData = 29 And Monitor_string.传感器3字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.冷却液温度开路警告, Monitor_string.传感器3字符串, 1)
                ElseIf EventcodeData = 32 And Monitor_string.传感器4字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.油压开路警告, Monitor_string.传感器4字符串, 1)
                ElseIf EventcodeData = 2 And Monitor_string.传感器1字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.传感器1高警告, Monitor_string.传感器1字符串, 2)
                ElseIf EventcodeData = 6 And Monitor_string.传感器2字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.传感器2高警告, Monitor_string.传感器2字符串, 2)
                ElseIf EventcodeData = 27 And Monitor_string.传感器3字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.冷却液温度高警告, Monitor_string.传感器3字符串, 2)
                ElseIf EventcodeData = 30 And Monitor_string.传感器4字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.油压高警告, Monitor_string.传感器4字符串, 2)
                ElseIf EventcodeData = 3 And Monitor_string.传感器1字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.传感器1低警告, Monitor_string.传感器1字符串, 3)
                ElseIf EventcodeData = 7 And Monitor_string.传感器2字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.传感器2低警告, Monitor_string.传感器2字符串, 3)

                ElseIf EventcodeData = 28 And Monitor_string.传感器3字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.冷却液温度低警告, Monitor_string.传感器3字符串, 3)
                ElseIf EventcodeData = 31 And Monitor_string.传感器4字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.油压低警告, Monitor_string.传感器4字符串, 3)

                ElseIf EventcodeData = 4 And Monitor_string.传感器1字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.传感器1错误, Monitor_string.传感器1字符串, 4)
                ElseIf EventcodeData = 8 And Monitor_string.传感器2字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.传感器2错误, Monitor_string.传感器2字符串, 4)
                ElseIf EventcodeData = 34 And Monitor_string.传感器1字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.传感器1高停机, Monitor_string.传感器1字符串, 7)
                ElseIf EventcodeData = 36 And Monitor_string.传感器2字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.传感器2高停机, Monitor_string.传感器2字符串, 7)
                ElseIf EventcodeData = 38 And Monitor_string.传感器3字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.冷却液温度高停机, Monitor_string.传感器3字符串, 7)
                ElseIf EventcodeData = 40 And Monitor_string.传感器4字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.油压高停机, Monitor_string.传感器4字符串, 7)
                ElseIf EventcodeData = 35 And Monitor_string.传感器1字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.传感器1低停机, Monitor_string.传感器1字符串, 8)
                ElseIf EventcodeData = 37 And Monitor_string.传感器2字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.传感器2低停机, Monitor_string.传感器2字符串, 8)
                ElseIf EventcodeData = 39 And Monitor_string.传感器3字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.冷却液温度低停机, Monitor_string.传感器3字符串, 8)
                ElseIf EventcodeData = 41 And Monitor_string.传感器4字符串.Trim.Length > 0 Then
                    EventRecord(Index).EventItem = GetStr(UseStr.油压低停机, Monitor_string.传感器4字符串, 8)
                Else
                    ' Fallback for every other code or a blank label. Traditional Chinese also
                    ' gets History_C here, and codes above 46 show "******".
                    EventRecord(Index).EventItem = GetDisplayStr(History_C, History_C, History_E, EventcodeData)
                End If
                ' When RealTimeData(51) is 0 or at least 21, the record has no date. Word 2 is the
                ' hour, and word 3 holds minutes in its high byte and seconds in its low byte.
                ' Word 2 = 14 and word 3 = 0x1E05 give "14:30:05".
                If RealTimeData(51) >= 21 Or (RealTimeData(51) = 0) Then
                    EventRecord(Index).EventDate = ""
                    EventRecord(Index).EventTime = Format(InData(Index1 + 2), "00") & ":" & Format(CUShort(InData(Index1 + 3)) >> 8, "00") & ":" & Format(InData(Index1 + 3) Mod 256, "00")
                Else
                    ' Otherwise the date text is "20" followed by the high byte of word 1, then
                    ' the low byte of word 1 and the high byte of word 2, joined by dashes. The
                    ' time is the low byte of word 2 followed by the two bytes of word 3.
                    EventRecord(Index).EventDate = "20" & Right(Format(CUShort(InData(Index1 + 1)) >> 8, "00"), 2) & "-" & Right(Format(InData(Index1 + 1) Mod 256, "00"), 2) & "-" & Right(Format(InData(Index1 + 2) >> 8, "00"), 2)
                    EventRecord(Index).EventTime = Format(InData(Index1 + 2) Mod 256, "00") & ":" & Format(CUShort(InData(Index1 + 3)) >> 8, "00") & ":" & Format(InData(Index1 + 3) Mod 256, "00")
                End If
                ' Word 4 is read with its bytes exchanged: 0x0C05 becomes 0x050C = 1292.
                Data = ((InData(Index1 + 4) And &HFF) * 256) + (InData(Index1 + 4) >> 8)
                ' The unit follows the event code: 16 and 33 rpm; 14 and 15 volts with one decimal
                ' (125 gives "12.5V"); 27, 28, 38 and 39 °C; 30, 31, 40 and 41 kPa; 26 and 46
                ' km/h. The sensor 1 and 2 high/low codes keep the bare number, and all other
                ' codes show "---".
                Select Case InData(Index1)
                    Case 16, 33
                        EventRecord(Index).EventValue = Data & "rpm"
                    Case 2, 3, 34, 35
                        EventRecord(Index).EventValue = Data
                    Case 6, 7, 36, 37
                        EventRecord(Index).EventValue = Data
                    Case 14, 15
                        EventRecord(Index).EventValue = Format(Data / 10, "0.0") & "V"
                    Case 27, 28, 38, 39
                        EventRecord(Index).EventValue = Data & "℃"
                    Case 30, 31, 40, 41
                        EventRecord(Index).EventValue = Data & "kPa"
                    Case 17
                        EventRecord(Index).EventValue = "---"
                    Case 26, 46
                        EventRecord(Index).EventValue = Data & "km/h"
                    Case Else
                        EventRecord(Index).EventValue = "---"
                End Select
                Index += 1
            Next
            ProgressBar.Value = 95
            ' Records are reversed relative to device order. With 99 or more records and N1 not 0,
            ' the two parts are reversed separately. For example, N = 99 and N1 = 30 reverses
            ' entries 0 to 29 and 30 to 98 in place, without swapping the parts.
            If N < 99 Then
                Array.Reverse(EventRecord)
            Else
                If N1 = 0 Then
                    Array.Reverse(EventRecord)
                Else
                    Array.Reverse(EventRecord, 0, N1) : Array.Reverse(EventRecord, N1, N - N1)
                End If
            End If
            Return True
        Catch ex As Exception
            Return False
        Finally
            RaiseEvent ReadOverEvent()
        End Try

    End Function

    ''' <summary>
    ''' Builds the text for a labelled item: the label plus a suffix picked by Type 1 to 8, in
    ''' Simplified Chinese or otherwise English. Any other Type returns the label alone. In English,
    ''' Types 7 and 8 give the same suffixes as 2 and 3. An empty label falls back to the history
    ''' entry for _UseStr.
    ''' </summary>
    Private Function GetStr(ByVal _UseStr As UseStr, Optional ByVal Str As String = "", Optional ByVal Type As UInt16 = 0) As String
        If Language = _Language.简体中文 Then
            If Str.Length > 0 Then
                If Type = 1 Then Return Str & " 开路警告"
                If Type = 2 Then Return Str & " 高警告"
                If Type = 3 Then Return Str & " 低警告"
                If Type = 4 Then Return Str & " 错误"
                If Type = 5 Then Return Str & " 警告"
                If Type = 6 Then Return Str & " 停机"
                If Type = 7 Then Return Str & " 高停机"
                If Type = 8 Then Return Str & " 低停机"
                Return Str
            Else
                Return History_C(_UseStr)
            End If
        Else
            If Str.Length > 0 Then
                If Type = 1 Then Return Str & " Open"
                If Type = 2 Then Return Str & " High"
                If Type = 3 Then Return Str & " Low"
                If Type = 4 Then Return Str & " Error"
                If Type = 5 Then Return Str & " Warn"
                If Type = 6 Then Return Str & " Shutdown"
                If Type = 7 Then Return Str & " High"
                If Type = 8 Then Return Str & " Low"
                Return Str
            Else
                Return History_E(_UseStr)
            End If

        End If

    End Function
    ''' <summary>
    ''' Returns whichever of the three strings matches the current language, with English for any
    ''' other language.
    ''' </summary>
    Private Function GetString(ByVal str_C As String, ByVal str_TW As String, ByVal str_E As String) As String
        If Language = _Language.简体中文 Then
            Return str_C
        ElseIf Language = _Language.繁體中文 Then
            Return str_TW
        Else
            Return str_E
        End If
    End Function

    '清除事件
    Public Function ClearEvent() As Boolean

        ' Two function 6 writes of value 0, to 2710 and 2711 hex. If the first fails, the second
        ' is skipped and Clear_Event is not raised.
        If Not ReadWriteData(ModAddr, 6, &H2710, 0, 0) Then Return False ' 原来的清除指令 清除2字节
        If Not ReadWriteData(ModAddr, 6, &H2711, 0, 0) Then Return False ' 清除4字节

        RaiseEvent Clear_Event()
        Return True
    End Function

    '密码读取
    Public Enum ReadPWResult
        通讯失败
        密码正确
        密码错误
    End Enum
    ''' <summary>
    ''' 读取密码
    ''' </summary>
    ''' <returns>1 密码正确 0 通讯失败 2密码错误</returns>
    Public Function ReadModulePassword() As ReadPWResult
        ' Reads one word at Addr_Config_1200 + 2 into ContrPassword. When it differs from
        ' SoftPassword, the InPW dialog decides: OK counts as correct and any other result as
        ' wrong. When it matches, no dialog is shown.
        If Not ReadWriteData(ModAddr, 3, Mod_Enum_HED200.Addr_Config_1200 + 2, 1, 0) Then
            Return ReadPWResult.通讯失败
        End If
        ContrPassword = InData(0)
        If ContrPassword <> SoftPassword Then
            Dim Ini As InPW = New InPW()
            If Ini.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                Return ReadPWResult.密码正确
            Else
                Return ReadPWResult.密码错误
            End If
        End If
        Return ReadPWResult.密码正确
    End Function

    ''' <summary>
    ''' Trims sender.Text to at most MaxByte bytes in the system default encoding, keeping the caret
    ''' position. It tries prefixes from MaxByte / 2 characters up. It keeps the first prefix of
    ''' exactly MaxByte bytes, or one character less than the first prefix that exceeds it. With
    ''' MaxByte 16, one single-byte character plus nine double-byte ones give 15 bytes at 8
    ''' characters and 17 at 9, so 8 are kept.
    ''' </summary>
    Public Sub ChkTxtMaxByte(ByVal sender As Object, Optional ByVal MaxByte As Integer = 16)
        Dim nStart, nLen, tCount As Integer
        If System.Text.Encoding.Default.GetBytes(sender.Text).Length > MaxByte Then
            nStart = sender.SelectionStart
            For tCount = Int(MaxByte / 2) To MaxByte
                nLen = System.Text.Encoding.Default.GetBytes(Left(sender.Text, tCount)).Length
                If nLen = MaxByte Then
                    sender.Text = Left(sender.Text, tCount)
                    sender.SelectionStart = nStart
                    Exit For
                ElseIf nLen > MaxByte Then
                    sender.Text = Left(sender.Text, tCount - 1)
                    sender.SelectionStart = nStart
                    Exit For
                End If
            Next
        End If
    End Sub
    '从字符串中提取数字
    Public Function GetsNumber(ByVal str As String)
        ' Collects the decimal digits of str in order and joins them as text into the Integer.
        ' "a1b20" gives 120, and a string with no digits gives 0.
        Dim number As Integer
        Dim tStr As String
        For tCount = 1 To Len(str)
            tStr = Mid(str, tCount, 1)
            If Asc(tStr) <= &H39 And Asc(tStr) >= &H30 Then
                number &= Val(tStr)
            End If
        Next
        GetsNumber = number
    End Function

    '把16位无符号数转换成有符号数
    Public Function Cint16(ByVal Data As UInt16) As Int16
        ' Reads a 16-bit pattern as two's complement: 65535 gives -1 and 40000 gives -25536;
        ' values below 32768 are unchanged.
        Return If(Data < 32768, Data, Data - 65536)
    End Function

    ''' <summary>
    ''' 32767 and 32766 are shown as "++++" and "####" unless OnlyValue is True. Other values are
    ''' read as signed and scaled by Point decimals. 65526 with Point 1 gives "-1.0", and without
    ''' Point it gives "-10".
    ''' </summary>
    Public Function GetMonitorValue(ByVal monitorValue As UInt16, Optional ByVal Point As Integer = -1, Optional ByVal OnlyValue As Boolean = False) As String
        If monitorValue = 32767 And OnlyValue = False Then
            Return "++++"
        End If
        If monitorValue = 32766 And OnlyValue = False Then
            Return "####"
        End If
        If Point = 1 Then
            Return Format((Cint16(monitorValue)) / 10, "0.0")
        End If
        If Point = 2 Then
            Return Format((Cint16(monitorValue)) / 100, "0.00")
        End If
        If Point = 3 Then
            Return Format((Cint16(monitorValue)) / 1000, "0.000")
        End If
        Return Cint16(monitorValue)
    End Function

    ''' <summary>A black-box sample: the signed value with no decimals, as GetMonitorValue.</summary>
    Public Function GetMonitorValue1(ByVal monitorValue As UInt16) As String
        Return GetMonitorValue(monitorValue)
    End Function

    ''' <summary>
    ''' Same as GetMonitorValue for an Integer argument. The sentinels are tested before the signed
    ''' conversion, and the argument must lie between 0 and 65535 to pass into Cint16.
    ''' </summary>
    Public Function GetMonitorValueU(ByVal monitorValue As Integer, Optional ByVal Point As Integer = -1, Optional ByVal OnlyValue As Boolean = False) As String
        If monitorValue = 32767 And OnlyValue = False Then
            Return "++++"
        End If
        If monitorValue = 32766 And OnlyValue = False Then
            Return "####"
        End If
        monitorValue = Cint16(monitorValue)
        If Point = 1 Then
            Return Format(monitorValue / 10, "0.0")
        End If
        If Point = 2 Then
            Return Format(monitorValue / 100, "0.00")
        End If
        If Point = 3 Then
            Return Format(monitorValue / 1000, "0.000")
        End If

        Return monitorValue

    End Function
    ''' <summary>
    ''' Unsigned variant with no sign conversion, so 65526 with Point 1 gives "6552.6". The same two
    ''' sentinels apply.
    ''' </summary>
    Public Function GetMonitorValueUC(ByVal monitorValue As UInt16, Optional ByVal Point As Integer = -1, Optional ByVal OnlyValue As Boolean = False) As String
        If monitorValue = 32767 And OnlyValue = False Then
            Return "++++"
        End If
        If monitorValue = 32766 And OnlyValue = False Then
            Return "####"
        End If
        If Point = 1 Then
            Return Format(monitorValue / 10, "0.0")
        End If
        If Point = 2 Then
            Return Format(monitorValue / 100, "0.00")
        End If
        If Point = 3 Then
            Return Format(monitorValue / 1000, "0.000")
        End If
        Return CType(monitorValue, UInt32)
    End Function

    ''' <summary>
    ''' Flag 1 gives Celsius only. Otherwise both units are shown, with F = 32 + 1.8 * signed value
    ''' rounded to whole degrees, so 25 gives "25°C , 77°F". A sentinel is repeated in both units.
    ''' </summary>
    Public Function GetTempValue(ByVal TempValue As UInt16, Optional ByVal Flag As Byte = 0) As String
        If Flag = 1 Then
            Return GetMonitorValue(TempValue) & " °C"
        Else
            If GetMonitorValue(TempValue) = "++++" Or GetMonitorValue(TempValue) = "####" Then
                Return GetMonitorValue(TempValue) & "°C , " & GetMonitorValue(TempValue) & "°F"
            Else
                Return GetMonitorValue(TempValue) & "°C , " & Format(32 + Cint16(TempValue) * 1.8, "###") & "°F"
            End If
        End If
    End Function

    '出厂设置的时候，压力单位统一 kPa
    Public Function GetPressValue(ByVal PressValue As UInt16, Optional ByVal Flag As Byte = 0, Optional ByVal ShortFlag As Boolean = False) As String
        ' Flag 1 gives kPa only. Otherwise it shows kPa, bar as raw / 100 and psi as raw * 0.145,
        ' with one decimal when ShortFlag is True and two otherwise. 200 gives "200kPa , 2.00 bar
        ' , 29.00 psi". The kPa part is signed through GetMonitorValue, while bar and psi use the
        ' raw unsigned value.
        If Flag = 1 Then
            Return GetMonitorValue(PressValue) & " kPa"
        Else
            If GetMonitorValue(PressValue) = "++++" Or GetMonitorValue(PressValue) = "####" Then
                Return GetMonitorValue(PressValue) & "kPa , " & GetMonitorValue(PressValue) & " bar , " & GetMonitorValue(PressValue) & " psi"
            Else
                If ShortFlag Then
                    Return GetMonitorValue(PressValue) & "kPa , " & Format(PressValue / 100, "0.0") & " bar , " & Format(PressValue * 0.145, "0.0") & " psi"
                Else
                    Return GetMonitorValue(PressValue) & "kPa , " & Format(PressValue / 100, "0.00") & " bar , " & Format(PressValue * 0.145, "0.00") & " psi"
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Joins two words into a signed 32-bit value, high word first. H16 = 1 and L16 = 2 give 65538,
    ''' and both 65535 give -1. Unless OnlyValue is True, 2147483647 and 2147483646 become the
    ''' sentinels.
    ''' </summary>
    Public Function CU16toInt32(ByVal H16 As UInt16, ByVal L16 As UInt16, Optional ByVal OnlyValue As Boolean = False) As String
        If ((CInt(H16) << 16) + L16) = Integer.MaxValue And OnlyValue = False Then
            Return "++++"
        End If
        If ((CInt(H16) << 16) + L16) = Integer.MaxValue - 1 And OnlyValue = False Then
            Return "####"
        End If
        Return CStr((CInt(H16) << 16) + L16)
    End Function

    '把有符号数转换成无符号数
    Public Function Cuint16(ByVal Data As Int16) As UInt16
        ' Inverse of Cint16: -1 gives 65535, and non-negative values are unchanged.
        Return If(Data < 0, 65536 + Data, Data)
    End Function

    ''' <summary>
    ''' Widens the drop-down to the widest trimmed item text, plus the scrollbar width when there
    ''' are more items than MaxDropDownItems. The width is never reduced. Any exception still
    ''' applies the widest value found so far, and the Graphics object is disposed in every case.
    ''' </summary>
    Public Sub SetCombobox_DroplistWidth(ByVal Com As ComboBox)
        Dim OldW As Short = Com.DropDownWidth
        Dim NewW As Short = 0
        Dim myFont As Font = Com.Font
        Dim g As Graphics = Com.CreateGraphics()
        Dim vertScrbarVisible As Integer = IIf(Com.Items.Count > Com.MaxDropDownItems, SystemInformation.VerticalScrollBarWidth, 0)
        Try
            For Each StrBuf As String In Com.Items
                If Not StrBuf Is Nothing Then
                    NewW = g.MeasureString(StrBuf.ToString().Trim(), myFont).Width + vertScrbarVisible
                    If OldW < NewW Then
                        OldW = NewW
                    End If
                End If

            Next
            Com.DropDownWidth = OldW
        Catch ex As Exception
            Com.DropDownWidth = OldW
        Finally
            g.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Tests bit d1 of D using only the low four bits of d1, like BitState's Mod 16. Unlike
    ''' SetInput and SetLed, the word is passed in rather than looked up in BitData.
    ''' </summary>
    Public Function BitDataN(ByVal D As UInt16, ByVal d1 As UInt16) As Boolean
        Return IIf(((D >> (d1 And &HF)) And &H1) = &H1, True, False)
    End Function
    Public Sub DigitalDisplayN(ByRef Pbox As PictureBox, ByVal Bit As UInt16, ByVal bit1 As UInt16)
        If BitDataN(Bit, bit1) Then
            Pbox.Image = My.Resources.开关_合
        Else
            Pbox.Image = My.Resources.开关_断
        End If
    End Sub
    ''' <summary>
    ''' LED counterpart of DigitalDisplayN: the box is never hidden, only switched between the lit
    ''' and unlit images.
    ''' </summary>
    Public Sub LedDisplayN1(ByRef Pbox As PictureBox, ByVal Bit As UInt16, ByVal bit1 As UInt16)
        If BitDataN(Bit, bit1) Then
            Pbox.Image = My.Resources.LED亮
        Else
            Pbox.Image = My.Resources.Green_Ulight
        End If
    End Sub

    ''' <summary>
    ''' Switches for debugPrint: debugFlag gates ordinary messages, debugLogFile also gates writing
    ''' them to Log.txt, and debugException gates the exception path.
    ''' </summary>
    Public debugFlag As Boolean = True
    Public debugLogFile As Boolean = True
    Public debugException As Boolean = True
    ''' <summary>
    ''' 调试窗口输出、写日志
    ''' </summary>
    Public Sub debugPrint(ByVal msg As String, Optional ByVal exceptionFlag As Boolean = False)
        ' Both logs live in the all-users application data folder; the paths are built only when a
        ' file may be written.
        Dim LogFile = ""
        Dim errorFile = ""
        If exceptionFlag Or debugLogFile Then
            LogFile = My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData & "\Log.txt"
            errorFile = My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData & "\Error.txt"
        End If
        ' Exception messages go to Error.txt, which is created if missing, and are copied to
        ' Log.txt only when that file already exists. With exceptionFlag set but debugException
        ' False, the message takes the ordinary path below.
        If exceptionFlag And debugException Then
            Debug.Print(msg)
            Try
                ' A file over 512 KB is copied to its own name plus a timestamp and ".txt", then
                ' emptied before the new line is appended. Any file error is swallowed.
                If File.Exists(errorFile) AndAlso FileLen(errorFile) > 512 * 1024 Then
                    FileCopy(errorFile, errorFile & Format(Now, "yyyyMMddHHmmss").ToString & ".txt")
                    File.Create(errorFile).Dispose()
                End If
                File.AppendAllText(errorFile, msg & vbCrLf)


                If File.Exists(LogFile) Then
                    If FileLen(LogFile) > 512 * 1024 Then
                        FileCopy(LogFile, LogFile & Format(Now, "yyyyMMddHHmmss").ToString & ".txt")
                        File.Create(LogFile).Dispose()
                    End If
                    File.AppendAllText(LogFile, msg & vbCrLf)
                End If
            Catch ex As Exception

            End Try

        Else
            ' Ordinary messages never create Log.txt; they are appended only if it already exists.
            If Not debugFlag Then Return
            Debug.Print(msg)
            If Not debugLogFile Then Return
            Try
                If File.Exists(LogFile) Then

                    If FileLen(LogFile) > 512 * 1024 Then
                        FileCopy(LogFile, LogFile & Format(Now, "yyyyMMddHHmmss").ToString & ".txt")
                        File.Create(LogFile).Dispose()
                    End If
                    File.AppendAllText(LogFile, msg & vbCrLf)
                End If

            Catch ex As Exception

            End Try
        End If

    End Sub


    ''' <summary>
    ''' Each byte becomes two uppercase hex digits preceded by a space, so {1, 171} gives " 01 AB".
    ''' Nothing or an empty array gives an empty string.
    ''' </summary>
    Public Function ByteArray2HexString(ByVal data() As Byte) As String
        Dim hexstring As String = ""
        Dim hexStr As String = ""
        If (Not data Is Nothing) AndAlso data.Length > 0 Then
            For Each item As Byte In data
                hexStr = Hex(item)
                If (hexStr.Length = 1) Then
                    hexStr = "0" & hexStr
                End If
                hexstring &= " " & hexStr
            Next
        End If
        Return hexstring
    End Function
End Module
