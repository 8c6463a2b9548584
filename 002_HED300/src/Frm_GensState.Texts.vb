Partial Public Class Frm_GensState
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One member for each entry of UseStr_C and UseStr_E, in their order, so a member's value is
    ''' the index of its text in both lists.
    ''' </summary>
    Private Enum UseStr
        警告报警
        停机报警
        传感器1开路警告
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
        发动机欠速警告
        维护1停机
        维护2停机
        维护3停机
        维护4停机
        维护5停机
        ''' <summary>
        ''' Each member's value is its position, so inserting or removing one shifts every member
        ''' below it. UseStr_C and UseStr_E then need the matching text at the same index, or GetStr
        ''' returns the wrong fallback text.
        ''' </summary>
        ECU警告
        ECU停机
        DPF再生警告
        DPFEGR系统故障
        DPF故障
        DPF请求
        DPF禁止灯
        DPF排温灯
        DPF应答灯
        DEF液位低警告
        冷却液温度高警告
        冷却液温度低警告
        油压高警告
        油压低警告
        输入口1警告
        输入口2警告
        紧急停机报警
    End Enum

    ''' <summary>
    ''' Runs once when the form loads. WHStr filled here is what InitView later writes back to the
    ''' maintenance captions.
    ''' </summary>
    Private Sub Frm_GensState_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The label texts are captured after Linguister() runs, so the arrays hold the captions of
        ' the language in use.
        Linguister()
        Timer1.Enabled = True

        ' Index 0 is sensor 1 and index 1 is sensor 2, in the order of the LblC_22 and LblC_23
        ' captions.
        ConfigSensorStr(0) = LblC_22.Text
        ConfigSensorStr(1) = LblC_23.Text

        ' WHStr(0) to WHStr(4) hold the Maintain 1 to 5 captions in label order, and InitView
        ' copies them back to the same labels.
        WHStr(0) = LblC_1201.Text
        WHStr(1) = LblC_1202.Text
        WHStr(2) = LblC_1203.Text
        WHStr(3) = LblC_1204.Text
        WHStr(4) = LblC_1205.Text
    End Sub

    ''' <summary>
    ''' Type adds a suffix to the custom name Str: 1 open, 2 high, 3 low, 4 error. An empty name
    ''' falls back to the built-in text of _UseStr.
    ''' </summary>
    Private Function GetStr(ByVal _UseStr As UseStr, ByVal Str As String, ByVal Type As Integer) As String
        ' Only Chinese selects the Chinese suffixes; every other language takes the English
        ' branch, whose suffixes begin with a space. Example: Str "Fuel" with Type 3 gives "Fuel
        ' Low" in English and "Fuel低" in Chinese.
        If Common.Language = Common._Language.Chinese Then
            ' A name of only spaces counts as empty and falls back to the built-in text. Str must
            ' not be Nothing, because Trim is called on it. The suffix is appended to the
            ' untrimmed Str.
            If Str.Trim.Length > 0 Then
                If Type = 1 Then
                    Return Str + "开路"
                ElseIf Type = 2 Then
                    Return Str + "高"
                ElseIf Type = 3 Then
                    Return Str + "低"
                ElseIf Type = 4 Then
                    Return Str + "错误"
                Else
                    ' Any Type outside 1 to 4, such as 0, returns the custom name unchanged.
                    Return Str
                End If
            Else
                ' The enum value indexes the list directly. Type is ignored here, because each
                ' built-in entry already names its condition, e.g. 传感器1高警告.
                Return UseStr_C(_UseStr)
            End If
        Else
            If Str.Trim.Length > 0 Then
                If Type = 1 Then
                    Return Str + " Open"
                ElseIf Type = 2 Then
                    Return Str + " High"
                ElseIf Type = 3 Then
                    Return Str + " Low"
                ElseIf Type = 4 Then
                    Return Str + " Error"
                Else
                    Return Str
                End If
            Else
                ' This is the same fallback as the Chinese branch, taken from the English list at
                ' the same index.
                Return UseStr_E(_UseStr)
            End If
        End If
    End Function

    ''' <summary>
    ''' Fills one programmable sensor's caption and value labels from the settings last read into
    ''' BigConfig_1300 (ModValue) and the live reading in RealTimeData. The caller passes the
    ''' Config_1300 and JianKong entries of sensor 1 or sensor 2 together with that sensor's two
    ''' labels.
    ''' </summary>
    Private Sub ReadConfigSensor(ByVal AuxSensorNum As UShort, ByVal SensorType As Config_1300, ByVal CurveType As Config_1300, ByVal CurveUnit As Config_1300, ByVal SensorValue As JianKong, ByVal LblC As Label, ByVal LblV As Label)
        ' A sensor whose type or curve setting is 0 is not used: it is greyed out and shows
        ' "- - -". Otherwise the type (1 temperature, 2 pressure, 3 level) chooses the units.
        If BigConfig_1300.ConfigList(SensorType).ModValue = 0 Or BigConfig_1300.ConfigList(CurveType).ModValue = 0 Then
            LblC.Enabled = False
            LblV.Enabled = False
            LblV.Text = "- - -"
        Else
            LblC.Enabled = True
            LblV.Enabled = True
            ' A type other than 1, 2 or 3 leaves both labels enabled and leaves LblV's text as it
            ' was.
            Select Case BigConfig_1300.ConfigList(SensorType).ModValue
                Case 1
                    ' The raw reading is compared with 32767 and 32766 before any conversion.
                    ' These two values show "++++" or "####" in place of numbers.
                    If RealTimeData(SensorValue) = 32767 Then
                        LblV.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(SensorValue) = 32766 Then
                        LblV.Text = "####℃,####℉"
                    Else
                        ' Fahrenheit is 32 + C × 1.8, formatted without decimals; e.g. a reading
                        ' of 25 shows "25℃,77℉".
                        LblV.Text = Cint16(RealTimeData(SensorValue)) & "℃," & Format(32 + Cint16(RealTimeData(SensorValue)) * 1.8, "###") & "℉"
                    End If
                Case 2
                    If RealTimeData(SensorValue) = 32767 Then
                        LblV.Text = "++++kPa,++++bar,++++psi"
                    ElseIf RealTimeData(SensorValue) = 32766 Then
                        LblV.Text = "####kPa,####bar,####psi"
                    Else
                        ' kPa is shown as is, bar is kPa / 100 and psi is kPa × 0.145, both to two
                        ' decimals; e.g. 250 shows "250kPa,2.50bar,36.25psi".
                        LblV.Text = Cint16(RealTimeData(SensorValue)) & "kPa," & Format(Cint16(RealTimeData(SensorValue)) / 100, "0.00") & "bar," & Format(Cint16(RealTimeData(SensorValue)) * 0.145, "0.00") & "psi"
                    End If
                Case 3
                    ' Unit setting 0 is %, any other L.
                    If BigConfig_1300.ConfigList(CurveUnit).ModValue = 0 Then
                        If RealTimeData(SensorValue) = 32767 Then
                            LblV.Text = "++++%"
                        ElseIf RealTimeData(SensorValue) = 32766 Then
                            LblV.Text = "####%"
                        Else
                            LblV.Text = Cint16(RealTimeData(SensorValue)) & "%"
                        End If
                    Else
                        If RealTimeData(SensorValue) = 32767 Then
                            LblV.Text = "++++L"
                        ElseIf RealTimeData(SensorValue) = 32766 Then
                            LblV.Text = "####L"
                        Else
                            LblV.Text = Cint16(RealTimeData(SensorValue)) & "L"
                        End If
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Puts placeholder text in the value labels before live data arrives and restores the default
    ''' maintenance captions.
    ''' </summary>
    Private Sub InitView()
        ' Every control in these group boxes is a Label.
        Dim lbl As Label

        ' The loop variable is typed Label, so a control of any other type in these boxes would
        ' make the loop throw. Only names starting with LblV are changed, which leaves the LblC
        ' captions alone.
        For Each lbl In GroupBox1.Controls
            If lbl.Name.StartsWith("LblV") Then lbl.Text = "- - -"
        Next
        For Each lbl In GroupBox2.Controls
            If lbl.Name.StartsWith("LblV") Then lbl.Text = "- - -"
        Next
        For Each lbl In GroupBox3.Controls
            If lbl.Name.StartsWith("LblV") Then lbl.Text = "- - -"
        Next
        For Each lbl In GroupBox5.Controls
            If lbl.Name.StartsWith("LblV") Then lbl.Text = "- - -"
        Next
        For Each lbl In GroupBox12.Controls
            If lbl.Name.StartsWith("LblV") Then lbl.Text = "- - -"
        Next

        ' The date and time placeholders use X digits instead of the dashes used by the other
        ' labels.
        LblV_101.Text = "XX-XX-XX"
        LblV_102.Text = "XX:XX:XX"

        LblV_5.Text = "- - -"
        LblV_3.Text = "- - -"

        ' WHStr is filled in Frm_GensState_Load after Linguister, so these lines put back the
        ' captions of the language in use over any text the labels have received since.
        LblC_1201.Text = WHStr(0)
        LblC_1202.Text = WHStr(1)
        LblC_1203.Text = WHStr(2)
        LblC_1204.Text = WHStr(3)
        LblC_1205.Text = WHStr(4)

        ListBox4.Visible = False
        Lbl_Alarm4.Visible = False
    End Sub

    ''' <summary>
    ''' The custom names the controller holds: 10 registers each, two bytes a register, high byte
    ''' first, in the blocks as last read from the controller (ModValue).
    ''' </summary>
    Private Sub Get_Monitor_string()
        ' Each call reads 10 registers from the given offset of a block. The two sensor names are
        ' 38 registers apart, the same step as between the sensor 1 and sensor 2 entries of
        ' Config_1300 (0 and 38).
        Monitor_string.传感器1字符串 = stringFromConfig(BigConfig_1300, 28, 10, False, True)
        Monitor_string.传感器2字符串 = stringFromConfig(BigConfig_1300, 66, 10, False, True)
        ' The five maintenance labels sit every 20 registers of BigConfig_2100, starting at offset
        ' 10.
        Monitor_string.维护1标签 = stringFromConfig(BigConfig_2100, 10, 10, False, True)
        Monitor_string.维护2标签 = stringFromConfig(BigConfig_2100, 30, 10, False, True)
        Monitor_string.维护3标签 = stringFromConfig(BigConfig_2100, 50, 10, False, True)
        Monitor_string.维护4标签 = stringFromConfig(BigConfig_2100, 70, 10, False, True)
        Monitor_string.维护5标签 = stringFromConfig(BigConfig_2100, 90, 10, False, True)
        ' The two input names are 15 registers apart in BigConfig_1900.
        Monitor_string.输入口1字符串 = stringFromConfig(BigConfig_1900, 5, 10, False, True)
        Monitor_string.输入口2字符串 = stringFromConfig(BigConfig_1900, 20, 10, False, True)
    End Sub

    ''' <summary>
    ''' Sets every group and caption text for the current language. Chinese gets the Chinese texts,
    ''' and any other language gets the English ones.
    ''' </summary>
    Private Sub Linguister()
        If Common.Language = Common._Language.Chinese Then
            GroupBox1.Text = "发动机信息"
            GroupBox2.Text = "传感器信息"
            GroupBox5.Text = "运行"
            GroupBox12.Text = "维护倒计时"
            GroupBox3.Text = "增强信息"
            GroupBox15.Text = "报警"
            GroupBox4.Text = "模块信息"
            GroupBox17.Text = "输入口"

            LblC_11.Text = "发动机转速"
            LblC_12.Text = "充电机电压"
            LblC_13.Text = "电池电压"
            Label5.Text = "发动机温度"
            Label8.Text = "发动机油压"
            ' These two captions are what Frm_GensState_Load copies into ConfigSensorStr.
            LblC_22.Text = "可编程传感器1"
            LblC_23.Text = "可编程传感器2"
            LblC_51.Text = "发动机运行"
            LblC_52.Text = "累计运行时间"
            ' The five maintenance captions are what Load copies into WHStr and InitView restores.
            LblC_1201.Text = "维护1"
            LblC_1202.Text = "维护2"
            LblC_1203.Text = "维护3"
            LblC_1204.Text = "维护4"
            LblC_1205.Text = "维护5"
            LblC_101.Text = "日期"
            LblC_102.Text = "时间"

            LblC_1301.Text = "发动机负载率"
            LblC_1302.Text = "冷却液温度"
            LblC_1303.Text = "机油压力"
            LblC_1304.Text = "燃油消耗"
            LblC_1305.Text = "进气压力"
            LblC_1306.Text = "进气口温度"
            LblC_1307.Text = "累计燃油消耗"
            LblC_1308.Text = "油门开度"
            LblC_1310.Text = "燃油含水"
            LblC_1313.Text = "曲轴箱压力"
            LblC_1320.Text = "齿轮箱滑油压力"
            LblC_1326.Text = "尿素液位"
            LblC_1338.Text = "右排温"

            Label4.Text = "软件版本"
            Label2.Text = "硬件版本"
            Label6.Text = "发布日期"
            Label56.Text = "输入口1"
            Label66.Text = "输入口2"
        Else
            GroupBox1.Text = "Engine Info"
            GroupBox2.Text = "Sensor Info"
            GroupBox5.Text = "Run"
            GroupBox12.Text = "Maintain Clock"
            GroupBox3.Text = "Other Info"
            GroupBox15.Text = "Alarm"
            GroupBox4.Text = "Module Info"
            GroupBox17.Text = "Inputs"

            LblC_11.Text = "Engine Speed"
            LblC_12.Text = "Charge Volt"
            LblC_13.Text = "Battery Volt"
            Label5.Text = "Engine Temperature"
            Label8.Text = "Engine Oil Pressure"
            LblC_22.Text = "Sensor 1"
            LblC_23.Text = "Sensor 2"
            LblC_51.Text = "Engine Run"
            LblC_52.Text = "Total Run Time"
            LblC_1201.Text = "Maintain 1"
            LblC_1202.Text = "Maintain 2"
            LblC_1203.Text = "Maintain 3"
            LblC_1204.Text = "Maintain 4"
            LblC_1205.Text = "Maintain 5"
            LblC_101.Text = "Date"
            LblC_102.Text = "Time"

            LblC_1301.Text = "Engine Load Ratio"
            LblC_1302.Text = "Engine Coolant Temp"
            LblC_1303.Text = "Oil Pressure"
            LblC_1304.Text = "Fuel Consume"
            LblC_1305.Text = "Intake Pressure"
            LblC_1306.Text = "Intake Temperature"
            LblC_1307.Text = "Total Fuel Consume"
            LblC_1308.Text = "Accelerator Pedal"
            LblC_1310.Text = "Water in Fuel"
            LblC_1313.Text = "Crankcase Pressure"
            LblC_1320.Text = "Gear Oil Pressure"
            LblC_1326.Text = "DEF Level"
            LblC_1338.Text = "Right Exhaust Temp."

            Label4.Text = "Software Version"
            Label2.Text = "Hardware Version"
            Label6.Text = "Issue Date"
            Label56.Text = "Input 1"
            Label66.Text = "Input 2"
        End If
    End Sub
End Class
