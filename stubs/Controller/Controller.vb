' Stand-in for the generator controller device: a Modbus RTU slave on a serial line.
' It answers functions 1, 3, 4, 5, 6, 9 and 10 from its memories, which keep what is written:
' 65536 registers (3, 4 read and 6 writes), 65536 coils (1 reads and 5 writes) and a byte memory
' at 32-bit addresses (10 writes and 9 reads). Frames with a bad CRC or another address (other than
' address 0 with function 9 or 10) get no reply.
' Usage: mono Controller.exe PORT [ADDRESS=1] [BAUD=9600] [SEEDFILE of decimal "address value" lines]
' With CONTROLLER_LOG set, each request is logged to stderr in one line.
Imports System.Collections.Generic
Imports System.IO.Ports

Module Controller
    Dim Regs(65535) As UShort
    Dim Coils(65535) As Boolean
    Dim Bytes As New Dictionary(Of UInteger, Byte)
    Dim SlaveAddr As Byte = 1

    Sub Main(ByVal args() As String)
        If args.Length > 1 Then SlaveAddr = CByte(args(1))
        Dim port As New SerialPort(args(0), If(args.Length > 2, CInt(args(2)), 9600), Parity.None, 8, StopBits.One)
        If args.Length > 3 Then
            For Each line In IO.File.ReadAllLines(args(3))
                Dim f = line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
                If f.Length = 2 Then Regs(CInt(f(0))) = CUShort(f(1))
            Next
        End If
        port.ReadTimeout = 100
        port.Open()
        Dim buf As New List(Of Byte), chunk(511) As Byte
        Do
            Try
                Dim n = port.Read(chunk, 0, chunk.Length)
                For i = 0 To n - 1
                    buf.Add(chunk(i))
                Next
            Catch ex As TimeoutException
                buf.Clear()     ' a pause on the line ends any partial frame
                Continue Do
            End Try
            Do
                Dim need = FrameLength(buf)
                If need < 0 Then buf.Clear()
                If need <= 0 OrElse buf.Count < need Then Exit Do
                Dim frame = buf.GetRange(0, need).ToArray()
                buf.RemoveRange(0, need)
                Dim reply = Answer(frame)
                If Environment.GetEnvironmentVariable("CONTROLLER_LOG") IsNot Nothing Then
                    Console.Error.WriteLine("addr {0} fn {1} {2}, {3} bytes -> {4}", frame(0), frame(1), BitConverter.ToString(frame, 2, 4),
                                            need, If(reply Is Nothing, "no reply", reply.Length & " bytes"))
                End If
                If reply IsNot Nothing Then port.Write(reply, 0, reply.Length)
            Loop
        Loop
    End Sub

    ' Frame length from the function code: 0 while too few bytes are in, -1 for an unknown code.
    Function FrameLength(ByVal b As List(Of Byte)) As Integer
        If b.Count < 2 Then Return 0
        Select Case b(1)
            Case 1, 3, 4, 5, 6 : Return 8
            Case 9 : Return 10
            Case 10 : Return If(b.Count < 7, 0, 9 + b(6))
        End Select
        Return -1
    End Function

    Function Answer(ByVal f() As Byte) As Byte()
        Dim c = Crc(f, f.Length - 2)
        If f(f.Length - 2) <> (c And 255) OrElse f(f.Length - 1) <> (c >> 8) Then Return Nothing
        Dim fn = f(1)
        ' The HED400 module sends its picture frames (9, 10) to address 0 and expects a reply.
        If f(0) <> SlaveAddr AndAlso Not (f(0) = 0 AndAlso fn >= 9) Then Return Nothing
        Dim a As Integer = f(2) * 256 + f(3), n As Integer = f(4) * 256 + f(5)
        Dim r As New List(Of Byte)(New Byte() {f(0), fn})
        Select Case fn
            Case 1
                Dim bits(((n + 7) \ 8) - 1) As Byte
                For i = 0 To n - 1
                    If Coils((a + i) And &HFFFF) Then bits(i \ 8) = bits(i \ 8) Or CByte(1 << (i Mod 8))
                Next
                r.Add(CByte(bits.Length And 255)) : r.AddRange(bits)
            Case 3, 4
                r.Add(CByte((2 * n) And 255))
                For i = 0 To n - 1
                    Dim v = Regs((a + i) And &HFFFF)
                    r.Add(CByte(v >> 8)) : r.Add(CByte(v And 255))
                Next
            Case 5, 6
                If fn = 5 Then Coils(a) = (n = &HFF00) Else Regs(a) = CUShort(n)
                r.AddRange(New Byte() {f(2), f(3), f(4), f(5)})
            Case 9, 10
                ' Frames carry a 32-bit byte address high first. Replies: Addr, fn, the four address
                ' bytes, then what the caller expects. Address 0 (HED400): 10 bytes for 9 (two bytes
                ' read back), 8 for 10. Own address (HED200), firmware in register 66 below 15: 10
                ' for 9 as above, 9 for 10 (the count echoed); 15 and up: the status 2, 55h, AAh.
                Dim fa As UInteger = (CUInt(f(2)) << 24) Or (CUInt(f(3)) << 16) Or (CUInt(f(4)) << 8) Or f(5)
                r.AddRange(New Byte() {f(2), f(3), f(4), f(5)})
                If fn = 10 Then
                    For i = 0 To f(6) - 1
                        Bytes(fa + CUInt(i)) = f(7 + i)
                    Next
                End If
                If f(0) <> 0 AndAlso Regs(66) >= 15 Then
                    r.AddRange(New Byte() {2, &H55, &HAA})
                ElseIf fn = 9 Then
                    r.Add(ReadByte(fa)) : r.Add(ReadByte(fa + 1UI))
                ElseIf f(0) <> 0 Then
                    r.Add(f(6))
                End If
        End Select
        c = Crc(r.ToArray(), r.Count)
        r.Add(CByte(c And 255)) : r.Add(CByte(c >> 8))
        Return r.ToArray()
    End Function

    Function ReadByte(ByVal at As UInteger) As Byte
        Dim v As Byte = 0
        Bytes.TryGetValue(at, v)
        Return v
    End Function

    ' CRC-16 Modbus: start FFFF, polynomial A001, sent low byte first.
    Function Crc(ByVal b() As Byte, ByVal len As Integer) As Integer
        Dim c = &HFFFF
        For i = 0 To len - 1
            c = c Xor b(i)
            For k = 1 To 8
                c = If((c And 1) <> 0, (c >> 1) Xor &HA001, c >> 1)
            Next
        Next
        Return c
    End Function
End Module
