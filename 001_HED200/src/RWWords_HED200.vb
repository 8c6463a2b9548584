Imports SmartGen.Common

''' <summary>
''' The label texts of the configuration and the font library of controllers below firmware 15. A
''' text takes 10 registers of two bytes each, high byte first, padded with spaces (8224 is two
''' spaces): sensors 1 to 4 in block 1300, maintenance 1 to 5 in 2100, inputs 1 to 4 in 1900.
''' </summary>
Module RWWords_HED200

    ''' <summary>The texts of the values last read from the module (ModValue).</summary>
    Public Sub Get_Monitor_string()
        Monitor_string.传感器1字符串 = stringFromConfig(BigConfig_1300, Config_1300.传感器1字符串1, 10, False, True)
        Monitor_string.传感器2字符串 = stringFromConfig(BigConfig_1300, Config_1300.传感器2字符串1, 10, False, True)
        Monitor_string.传感器3字符串 = stringFromConfig(BigConfig_1300, Config_1300.冷却液温度传感器字符串1, 10, False, True)
        Monitor_string.传感器4字符串 = stringFromConfig(BigConfig_1300, Config_1300.发动机油压传感器字符串1, 10, False, True)
        Monitor_string.维护1标签 = stringFromConfig(BigConfig_2100, Config_2100.维护1字符串1, 10, False, True)
        Monitor_string.维护2标签 = stringFromConfig(BigConfig_2100, Config_2100.维护2字符串1, 10, False, True)
        Monitor_string.维护3标签 = stringFromConfig(BigConfig_2100, Config_2100.维护3字符串1, 10, False, True)
        Monitor_string.维护4标签 = stringFromConfig(BigConfig_2100, Config_2100.维护4字符串1, 10, False, True)
        Monitor_string.维护5标签 = stringFromConfig(BigConfig_2100, Config_2100.维护5字符串1, 10, False, True)
        Monitor_string.输入口1字符串 = stringFromConfig(BigConfig_1900, Config_1900.输入口1字符串1, 10, False, True)
        Monitor_string.输入口2字符串 = stringFromConfig(BigConfig_1900, Config_1900.输入口2字符串1, 10, False, True)
        Monitor_string.输入口3字符串 = stringFromConfig(BigConfig_1900, Config_1900.输入口3字符串1, 10, False, True)
        Monitor_string.输入口4字符串 = stringFromConfig(BigConfig_1900, Config_1900.输入口4字符串1, 10, False, True)
    End Sub

    ''' <summary>The texts of the configuration read or loaded (IndataValue).</summary>
    Public Sub Get_Config_string()
        Config_string.传感器1字符串 = stringFromConfig(BigConfig_1300, Config_1300.传感器1字符串1, 10, False)
        Config_string.传感器2字符串 = stringFromConfig(BigConfig_1300, Config_1300.传感器2字符串1, 10, False)
        Config_string.传感器3字符串 = stringFromConfig(BigConfig_1300, Config_1300.冷却液温度传感器字符串1, 10, False)
        Config_string.传感器4字符串 = stringFromConfig(BigConfig_1300, Config_1300.发动机油压传感器字符串1, 10, False)
        Config_string.维护1标签 = stringFromConfig(BigConfig_2100, Config_2100.维护1字符串1, 10, False)
        Config_string.维护2标签 = stringFromConfig(BigConfig_2100, Config_2100.维护2字符串1, 10, False)
        Config_string.维护3标签 = stringFromConfig(BigConfig_2100, Config_2100.维护3字符串1, 10, False)
        Config_string.维护4标签 = stringFromConfig(BigConfig_2100, Config_2100.维护4字符串1, 10, False)
        Config_string.维护5标签 = stringFromConfig(BigConfig_2100, Config_2100.维护5字符串1, 10, False)
        Config_string.输入口1字符串 = stringFromConfig(BigConfig_1900, Config_1900.输入口1字符串1, 10, False)
        Config_string.输入口2字符串 = stringFromConfig(BigConfig_1900, Config_1900.输入口2字符串1, 10, False)
        Config_string.输入口3字符串 = stringFromConfig(BigConfig_1900, Config_1900.输入口3字符串1, 10, False)
        Config_string.输入口4字符串 = stringFromConfig(BigConfig_1900, Config_1900.输入口4字符串1, 10, False)
    End Sub

    ''' <summary>Puts the texts of Config_string into their registers before a write.</summary>
    Public Sub Set_Config_string_Position()
        stringToConfig(BigConfig_1300, Config_1300.传感器1字符串1, 10, Config_string.传感器1字符串)
        stringToConfig(BigConfig_1300, Config_1300.传感器2字符串1, 10, Config_string.传感器2字符串)
        stringToConfig(BigConfig_1300, Config_1300.冷却液温度传感器字符串1, 10, Config_string.传感器3字符串)
        stringToConfig(BigConfig_1300, Config_1300.发动机油压传感器字符串1, 10, Config_string.传感器4字符串)
        stringToConfig(BigConfig_2100, Config_2100.维护1字符串1, 10, Config_string.维护1标签)
        stringToConfig(BigConfig_2100, Config_2100.维护2字符串1, 10, Config_string.维护2标签)
        stringToConfig(BigConfig_2100, Config_2100.维护3字符串1, 10, Config_string.维护3标签)
        stringToConfig(BigConfig_2100, Config_2100.维护4字符串1, 10, Config_string.维护4标签)
        stringToConfig(BigConfig_2100, Config_2100.维护5字符串1, 10, Config_string.维护5标签)
        stringToConfig(BigConfig_1900, Config_1900.输入口1字符串1, 10, Config_string.输入口1字符串)
        stringToConfig(BigConfig_1900, Config_1900.输入口2字符串1, 10, Config_string.输入口2字符串)
        stringToConfig(BigConfig_1900, Config_1900.输入口3字符串1, 10, Config_string.输入口3字符串)
        stringToConfig(BigConfig_1900, Config_1900.输入口4字符串1, 10, Config_string.输入口4字符串)
    End Sub

    ''' <summary>Erases the font area, as WritePicture does for the logo.</summary>
    Public Sub ClrFlashZK()
        If Not ReadWritePic(ModAddr, 9, ZK.Chinese_Addr, 0) Then Return
        If ReadWritePic(ModAddr, 9, ZK.Chinese_Addr, 1) Then System.Threading.Thread.Sleep(2000)
    End Sub

    ''' <summary>Writes the font bytes of ZK.ByteNum (two hex characters a byte).</summary>
    Public Sub WriteFlashZK()
        If Not ReadWritePic(ModAddr, 10, ZK.Chinese_Addr, Len(ZK.ByteNum) / 2, ZK.ByteNum, 10, 90) OrElse
           Not ReadWritePic(ModAddr, 9, ZK.Chinese_Addr, 2) Then ZK.WriteChineseFail = True
    End Sub

    ''' <summary>
    ''' Writes the character table from ZK.ChineseUcode_Addr in the layout Case 13 of the cycle
    ''' reads it: four counts, then the codes of each part.
    ''' </summary>
    Public Sub WriteUcode()
        Dim Codes As String = ZK.StrWordUcode & ZK.OtherStrWordUcode & ZK.OtherStrAscUcode & ZK.LabelStrWordUcode
        Dim Counts() As Integer = {ZK.ZK_Num_HZ, ZK.ZK_Num_OHZ, ZK.ZK_Num_OASC, ZK.ZK_Num_Label}
        For i As Integer = 0 To 3
            If Not ReadWriteData(ModAddr, 6, ZK.ChineseUcode_Addr + i, Counts(i), 0) Then Return
        Next
        For i As Integer = 0 To Len(Codes) \ 4 - 1
            If Not ReadWriteData(ModAddr, 6, ZK.ChineseUcode_Addr + 4 + i, CUShort("&H" & Mid(Codes, i * 4 + 1, 4)), 0) Then Return
        Next
    End Sub

    ''' <summary>Writes the language texts of ZK.MenuString (two hex characters a byte).</summary>
    Public Sub WriteFlashString()
        If ReadWritePic(ModAddr, 9, ZK.MainotherString_Addr, 0) AndAlso ReadWritePic(ModAddr, 9, ZK.MainotherString_Addr, 1) AndAlso
           ReadWritePic(ModAddr, 10, ZK.MainotherString_Addr, Len(ZK.MenuString) / 2, ZK.MenuString) Then
            ReadWritePic(ModAddr, 9, ZK.MainotherString_Addr, 2)
        End If
    End Sub
End Module
