' Holds the alarm-name enumeration and the caption-localising routine for the Frm_GensState form.
' Linguister reads Common.Language once and takes a single branch, writing fixed Chinese or
' English text into the Text property of the form's group boxes and labels. The OTHER setting
' leaves every caption untouched. The captions cover engine, sensor, maintenance, module,
' input/output and extended ECU readings, and the blocks marked Frm_GensState1 and Frm_GensState2
' are filled in the same pass. Each branch lists its controls on its own, so a new label needs its
' text added to both the Chinese and the English branch.
Imports SmartGen
Partial Public Class Frm_GensState
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Names for alarm and warning states, written as Chinese identifiers and visible only inside
    ''' this class. No explicit values are given, so members are numbered from 0 in declaration
    ''' order: 警告报警 is 0, 停机报警 is 1, and the last member, ECU后处理警告, is 84. Inserting, removing or
    ''' reordering a member shifts the value of every member after it.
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
        ''' The ECU and DPF/DEF members run consecutively from 24 (ECU警告) to 33 (DEF液位低警告). They
        ''' follow the five 维护 shutdown entries, which end at 23.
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
        可编程传感器1开路警告
        可编程传感器1高警告
        可编程传感器1低警告
        可编程传感器1错误

        可编程传感器2开路警告
        可编程传感器2高警告
        可编程传感器2低警告
        可编程传感器2错误
        可编程传感器3开路警告
        可编程传感器3高警告
        可编程传感器3低警告
        可编程传感器3错误
        可编程传感器4开路警告
        可编程传感器4高警告

        可编程传感器4低警告
        可编程传感器4错误
        可编程传感器5开路警告
        可编程传感器5高警告
        可编程传感器5低警告
        可编程传感器5错误
        可编程传感器6开路警告
        可编程传感器6高警告
        可编程传感器6低警告
        可编程传感器6错误
        输入口3警告

        速度信号丢失警告
        请手动再生
        ''' <summary>
        ''' NCD错误 has the value 67, between 请手动再生 (66) and 充电失败警告 (68).
        ''' </summary>
        NCD错误
        充电失败警告

        冷却液温度ECU高
        冷却液温度ECU低
        发动机油压ECU高
        发动机油压ECU低

        授权时间到警告
        维护1维护时间到
        维护2维护时间到

        维护3维护时间到

        维护4维护时间到
        维护5维护时间到
        维护6维护时间到
        维护7维护时间到
        维护8维护时间到
        维护9维护时间到
        维护10维护时间到
        ''' <summary>
        ''' As the final member, at 84, a new entry can be added after this one without renumbering
        ''' any existing member.
        ''' </summary>
        ECU后处理警告
    End Enum

    ''' <summary>
    ''' Sets display captions from the current language setting; it only assigns Text properties and
    ''' reads no other state besides Common.Language.
    ''' </summary>
    Private Sub Linguister()
        ' Only the CHN value selects Chinese captions. OTHER returns early, and any other value
        ' falls through to the English branch.
        If Common.Language = Common._Language.CHN Then
            GroupBox1.Text = "发动机信息"
            GroupBox2.Text = "传感器信息"
            GroupBox5.Text = "运行"
            GroupBox12.Text = "维护倒计时"
            GroupBox10.Text = "模块和日期"
            GroupBox3.Text = "增强信息"
            GroupBox15.Text = "报警"

            ' Label13 is set first in the Chinese branch but after the sensor rows in the English
            ' branch. The order of these assignments affects nothing except which text each
            ' control ends up holding.
            Label13.Text = "EGR阀门"
            LblC_11.Text = "发动机转速"
            LblC_12.Text = "充电机电压"
            LblC_13.Text = "电池电压"
            Label5.Text = "发动机温度"
            Label8.Text = "发动机油压"
            LblC_22.Text = "可编程传感器1"
            LblC_23.Text = "可编程传感器2"
            LblC_24.Text = "可编程传感器3"
            LblC_25.Text = "可编程传感器4"
            LblC_26.Text = "可编程传感器5"
            LblC_27.Text = "可编程传感器6"
            LblC_51.Text = "发动机运行"
            LblC_52.Text = "累计运行时间"
            LblC_1201.Text = "维护1"
            LblC_1202.Text = "维护2"
            LblC_1203.Text = "维护3"
            LblC_1204.Text = "维护4"
            LblC_1205.Text = "维护5"
            LblC_1206.Text = "维护6"
            LblC_1207.Text = "维护7"
            LblC_1208.Text = "维护8"
            LblC_1209.Text = "维护9"
            LblC_1210.Text = "维护10"
            LblC_101.Text = "日期"
            LblC_102.Text = "时间"

            LblC_1301.Text = "发动机负载率"
            LblC_1302.Text = "冷却液温度"
            LblC_1303.Text = "机油压力"
            LblC_1304.Text = "燃油消耗"
            LblC_1306.Text = "进气口温度"
            LblC_1305.Text = "进气压力"
            LblC_1307.Text = "累计燃油消耗"
            LblC_1308.Text = "油门开度"
            LblC_1310.Text = "燃油含水"
            LblC_1313.Text = "曲轴箱压力"
            ' LblC_1320 is assigned again later in this branch with 齿轮箱滑油压力. The later assignment
            ' overwrites this one, so that later text is what appears in Chinese.
            LblC_1320.Text = "齿轮箱压力"
            LblC_1326.Text = "尿素液位"

            ' LblC_1338 receives this same text again in the Frm_GensState1 block, so either line
            ' alone gives the same result.
            LblC_1338.Text = "右排温"

            GroupBox4.Text = "模块信息"
            Label4.Text = "软件版本"
            Label2.Text = "硬件版本"
            Label6.Text = "发布日期"

            GroupBox17.Text = "输入口"
            Label56.Text = "输入口 1"
            Label66.Text = "输入口 2"
            Label3.Text = "输入口 3"

            LblC_Start.Text = "输出口1"
            Label7.Text = "输出口2"
            Label9.Text = "输出口3"
            Label10.Text = "CAN匹配电阻"
            Label11.Text = "485匹配电阻"
            GroupBox6.Text = "输出口"


            'Frm_GensState1

            LblC_1501.Text = "电池电压"
            LblC_1502.Text = "充电机电压"
            LblC_1503.Text = "冷却液压力"

            LblC_1504.Text = "冷却液位"
            LblC_1506.Text = "燃油温度"
            LblC_1505.Text = "燃油压力"

            LblC_1507.Text = "机油温度"
            LblC_1508.Text = "涡轮压力"
            LblC_1509.Text = "排气口温度"

            LblC_1510.Text = "燃油位"
            LblC_1512.Text = "DPF碳载量"
            LblC_1511.Text = "扭矩百分比"

            LblC_1513.Text = "尿素温度"
            LblC_1514.Text = "DPF烟尘负载率"
            LblC_1515.Text = "SCR进气温度"

            LblC_1516.Text = "SCR出口温度"
            LblC_1518.Text = "DOC进气温度"
            LblC_1519.Text = "大气压力"

            LblC_1520.Text = "环境温度"
            LblC_1522.Text = "左排温"
            LblC_1338.Text = "右排温"

            ' This replaces the 齿轮箱压力 caption set in the first block, so in Chinese the label ends
            ' up with this gear-oil wording.
            LblC_1320.Text = "齿轮箱滑油压力"

            LblC_1523.Text = "齿轮箱滑油温度"
            LblC_1524.Text = "ECU累计运行时间"


            'Frm_GensState2
            LblC_1601.Text = "绝对进气压力"
            LblC_1602.Text = "空滤压差右"
            LblC_1603.Text = "空滤压差左"
            LblC_1604.Text = "涡轮进气温度"
            LblC_1605.Text = "燃油滤压差"
            LblC_1606.Text = "滑油滤压差"
            LblC_1607.Text = "中冷温度"
            LblC_1608.Text = "油门百分比"
            LblC_1609.Text = "排气口1温度"
            LblC_1610.Text = "排气口2温度"
            LblC_1611.Text = "排气口3温度"
            LblC_1612.Text = "排气口4温度"
            LblC_1613.Text = "排气口5温度"
            LblC_1614.Text = "排气口6温度"
            LblC_1615.Text = "排气口7温度"
            LblC_1616.Text = "排气口8温度"
            LblC_1617.Text = "排气口9温度"
            LblC_1618.Text = "排气口10温度"
            LblC_1619.Text = "排气口11温度"
            LblC_1620.Text = "排气口12温度"
            LblC_1621.Text = "排气口13温度"
            LblC_1622.Text = "排气口14温度"
            LblC_1623.Text = "排气口15温度"
            LblC_1624.Text = "排气口16温度"
            LblC_1625.Text = "排气口17温度"
            LblC_1626.Text = "排气口18温度"
            LblC_1627.Text = "排气口19温度"
            LblC_1628.Text = "排气口20温度"
            LblC_1629.Text = "车速"
            LblC_1630.Text = "摩擦扭矩"
            LblC_1631.Text = "流量"
            LblC_1632.Text = "辊速"
        ElseIf Common.Language = Common._Language.OTHER Then
            ' Returning here leaves every control with the text it already carried, so no caption
            ' is changed for this language setting.
            Exit Sub
        Else
            ' Default branch: English captions for every language value that is neither CHN nor
            ' OTHER.
            GroupBox1.Text = "Engine Info"
            GroupBox2.Text = "Sensor Info"
            GroupBox5.Text = "Run"
            GroupBox12.Text = "Maintain Clock"
            GroupBox10.Text = "Data & Time"
            GroupBox3.Text = "Other Ino"
            GroupBox15.Text = "Alarm"


            LblC_11.Text = "Engine Speed"
            LblC_12.Text = "Charge Volt"
            LblC_13.Text = "Battery Volt"
            Label5.Text = "Engine Temperature"
            Label8.Text = "Engine Oil Pressure"
            Label13.Text = "EGRValve"
            LblC_22.Text = "Sensor 1"
            LblC_23.Text = "Sensor 2"
            LblC_24.Text = "Sensor 3"
            LblC_25.Text = "Sensor 4"
            LblC_26.Text = "Sensor 5"
            LblC_27.Text = "Sensor 6"
            LblC_51.Text = "Engine Run"
            LblC_52.Text = "Total Run Time"
            LblC_1201.Text = "Maintain 1"
            LblC_1202.Text = "Maintain 2"
            LblC_1203.Text = "Maintain 3"
            LblC_1204.Text = "Maintain 4"
            LblC_1205.Text = "Maintain 5"
            LblC_1206.Text = "Maintain 6"
            LblC_1207.Text = "Maintain 7"
            LblC_1208.Text = "Maintain 8"
            LblC_1209.Text = "Maintain 9"
            LblC_1210.Text = "Maintain 10"
            LblC_101.Text = "Data"
            LblC_102.Text = "Time"

            LblC_1301.Text = "Engine Load Ratio"
            LblC_1302.Text = "Engine Coolant Temp"
            LblC_1303.Text = "Oil Pressure"
            LblC_1304.Text = "Fuel Consume"
            LblC_1306.Text = "Intake Temperature"
            LblC_1305.Text = "Intake Pressure"
            LblC_1307.Text = "Total Fuel Consume"
            LblC_1308.Text = "Accelerator Pedal"
            LblC_1310.Text = "Water in Fuel"
            LblC_1313.Text = "Crankcase Pressure"
            ' Unlike the Chinese branch, this block sets neither LblC_1320 nor LblC_1338. Both get
            ' their English text only in the Frm_GensState1 block below.
            LblC_1326.Text = "DEF Level"


            GroupBox4.Text = "Module Info"
            Label4.Text = "Software Version"
            Label2.Text = "Hardware Version"
            Label6.Text = "Issue Date"

            GroupBox17.Text = "Inputs"
            Label56.Text = "Input 1"
            Label66.Text = "Input 2"
            Label3.Text = "Input 3"

            LblC_Start.Text = "Output 1"
            Label7.Text = "Output 2"
            Label9.Text = "Output 3"
            ' The trailing space inside these two captions is part of the displayed text.
            Label10.Text = "CAN Match RES. "
            Label11.Text = "485Match RES. "
            GroupBox6.Text = "Output"


            'Frm_GensState1
            LblC_1501.Text = "Battery Rated Voltage"
            LblC_1502.Text = "Charger Voltage"
            LblC_1503.Text = "Coolant Pressure"
            LblC_1504.Text = "Coolant Level"
            LblC_1505.Text = "Fuel Pressure"
            LblC_1506.Text = "Fuel Temperature"
            LblC_1507.Text = "Oil Temperature"
            LblC_1508.Text = "Turbo Pressure"
            LblC_1509.Text = "Exhaust Temperature"
            LblC_1510.Text = "Fuel Level"
            LblC_1511.Text = "Torque Precent"
            LblC_1512.Text = "DPF Carbon Load"
            LblC_1513.Text = "DEF Temperature"
            LblC_1514.Text = "DPF SootLoad"
            LblC_1515.Text = "SCR Intake Temp."
            LblC_1516.Text = "SCR Exhaust Temp."
            LblC_1518.Text = "DOC Intake Temp."
            LblC_1519.Text = "Barometric Pressure"
            LblC_1520.Text = "Ambient Air Temp."
            LblC_1522.Text = "Left Exhaust Temp."
            LblC_1338.Text = "Right Exhaust Temp."
            LblC_1320.Text = "Gear Oil Pressure"
            LblC_1523.Text = "Gear Oil Temp."
            LblC_1524.Text = "ECU Total Run"


            'Frm_GensState2
            LblC_1601.Text = "Absolute IntakePress"
            LblC_1602.Text = "AirFilterDiffR"
            LblC_1603.Text = "AirFilterDiffL"
            LblC_1604.Text = "TurboIntakeTemp"
            LblC_1605.Text = "FuelFilter"
            LblC_1606.Text = "OilFilter"
            LblC_1607.Text = "EngineTemp3"
            LblC_1608.Text = "GasPedalP"
            LblC_1609.Text = "Exhaust Port 1Temp"
            LblC_1610.Text = "Exhaust Port 2Temp"
            LblC_1611.Text = "Exhaust Port 3Temp"
            LblC_1612.Text = "Exhaust Port 4Temp"
            LblC_1613.Text = "Exhaust Port 5Temp"
            LblC_1614.Text = "Exhaust Port 6Temp"
            LblC_1615.Text = "Exhaust Port 7Temp"
            LblC_1616.Text = "Exhaust Port 8Temp"
            LblC_1617.Text = "Exhaust Port 9Temp"
            LblC_1618.Text = "Exhaust Port 10Temp"
            LblC_1619.Text = "Exhaust Port 11Temp"
            LblC_1620.Text = "Exhaust Port 12Temp"
            LblC_1621.Text = "Exhaust Port 13Temp"
            LblC_1622.Text = "Exhaust Port 14Temp"
            LblC_1623.Text = "Exhaust Port 15Temp"
            LblC_1624.Text = "Exhaust Port 16Temp"
            LblC_1625.Text = "Exhaust Port 17Temp"
            LblC_1626.Text = "Exhaust Port 18Temp"
            LblC_1627.Text = "Exhaust Port 19Temp"
            LblC_1628.Text = "Exhaust Port 20Temp"
            LblC_1629.Text = "Vehicle Speed"
            LblC_1630.Text = "Fric. Torque"
            LblC_1631.Text = "Flow"
            LblC_1632.Text = "Roll Speed"

        End If

    End Sub

    ''' <summary>
    ''' The Handles clause attaches this handler to LblC_1628.Click. The body has no statements, so
    ''' clicking that label has no effect here.
    ''' </summary>
    Private Sub LblC_1628_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblC_1628.Click

    End Sub
End Class
