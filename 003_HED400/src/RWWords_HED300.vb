Imports SmartGen.Common

''' <summary>
''' The texts the controller keeps in its configuration registers: 15 registers a text, two
''' bytes a register, high byte first, padded with spaces (&amp;H2020).
''' </summary>
Friend Module RWWords_HED300

    ''' <summary>The text held in Count registers of Big from index Start (their ModValue when FromModValue).</summary>
    Public Function stringFromConfig(ByVal Big As BigConfig, ByVal Start As Integer, ByVal Count As Integer, ByVal LowByteFirst As Boolean, Optional ByVal FromModValue As Boolean = False) As String
        Dim bytes(Count * 2 - 1) As Byte
        For i As Integer = 0 To Count - 1
            Dim v As UShort = IIf(FromModValue, Big.ConfigList(Start + i).ModValue, Big.ConfigList(Start + i).IndataValue)
            bytes(i * 2) = IIf(LowByteFirst, v And &HFF, v >> 8)
            bytes(i * 2 + 1) = IIf(LowByteFirst, v >> 8, v And &HFF)
        Next
        Return System.Text.Encoding.Default.GetString(bytes).TrimEnd(" "c, ChrW(0))
    End Function

    ''' <summary>Puts Str into Count registers of Big from index Start, padded with spaces.</summary>
    Public Sub stringToConfig(ByVal Big As BigConfig, ByVal Start As Integer, ByVal Count As Integer, ByVal Str As String)
        Dim bytes(Count * 2 - 1) As Byte
        Dim strBytes() As Byte = System.Text.Encoding.Default.GetBytes(Str)
        For i As Integer = 0 To bytes.Length - 1
            If i < strBytes.Length Then bytes(i) = strBytes(i) Else bytes(i) = &H20
        Next
        For i As Integer = 0 To Count - 1
            Big.ConfigList(Start + i).IndataValue = (CUShort(bytes(i * 2)) << 8) Or bytes(i * 2 + 1)
        Next
    End Sub

    Public Sub Get_Monitor_string()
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
        Dim s As ValueType = Monitor_string
        For n As Integer = 1 To 10
            s.GetType().GetField("维护" & n & "标签").SetValue(s, stringFromConfig(BigConfig_2100, 14 + 44 * (n - 1), 15, False))
            s.GetType().GetField("维护" & n & "扩展标签").SetValue(s, stringFromConfig(BigConfig_2100, 29 + 44 * (n - 1), 15, False))
        Next
        Monitor_string = s
        Monitor_string.公司电话 = stringFromConfig(BigConfig_1000, 25, 15, False)
        Monitor_string.售后电话 = stringFromConfig(BigConfig_1000, 40, 15, False)
    End Sub

    ''' <summary>Fills Config_string from the blocks just read: the same texts as Monitor_string and the SPN names.</summary>
    Public Sub Get_Config_string()
        Get_Monitor_string()
        Dim s As ValueType = Config_string
        For Each f As System.Reflection.FieldInfo In GetType(_Monitor_string).GetFields()
            s.GetType().GetField(f.Name).SetValue(s, f.GetValue(Monitor_string))
        Next
        For n As Integer = 1 To 50
            s.GetType().GetField("SPN" & n & "中文字符串").SetValue(s, stringFromConfig(BigConfig_3500, 32 * (n - 1) + 2, 15, False))
            s.GetType().GetField("SPN" & n & "其他字符串").SetValue(s, stringFromConfig(BigConfig_3500, 32 * (n - 1) + 17, 15, False))
        Next
        Config_string = s
    End Sub

    ''' <summary>
    ''' Brings the controller's font up to date after a configuration write. Only the font library
    ''' of firmware 15 and later is available here; ReWrite forces it to be written.
    ''' </summary>
    Public Function WriteFont(ByVal ReWrite As Boolean) As Boolean
        If ReWrite Or NewReadWriteFont.NewReWriteZK Then
            NewReadWriteFont.NewReWriteZK = Not NewReadWriteFont.NewZK_Write()
            Return Not NewReadWriteFont.NewReWriteZK
        End If
        Return True
    End Function
End Module
