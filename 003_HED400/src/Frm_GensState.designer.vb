Partial Class Frm_GensState
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public Alarms1Str(20), Alarms2Str(20), Alarms3Str(20), Alarms4Str(20), Alarms5Str(20) As String
    Private ConfigSensorStr(7), InputStr(5), OutputStr(5), WHStr(10), AlarmLbl(4) As String
    Private UseStr_C() As String = {"警告报警", "停机报警", "传感器1开路警告", "传感器1高警告", "传感器1低警告", "传感器1错误", _
        "传感器2开路警告", "传感器2高警告", "传感器2低警告", "传感器2错误", _
        "维护1警告", "维护2警告", "维护3警告", "维护4警告", "维护5警告", _
        "电池欠压警告", "电池过压警告", "发动机超速警告", "发动机欠速警告", _
        "维护1停机", "维护2停机", "维护3停机", "维护4停机", "维护5停机", _
        "ECU警告", "ECU停机", "DPF再生警告", "DPF-EGR系统故障", "DPF故障", "DPF请求", "DPF禁止灯", "DPF排温灯", "DPF应答灯", _
        "DEF液位低警告", "冷却液温度高警告", "冷却液温度低警告", "油压高警告", "油压低警告", "输入口1警告", "输入口2警告", _
        "可编程传感器1开路警告", "可编程传感器1高警告", "可编程传感器1低警告", "可编程传感器1错误", _
        "可编程传感器2开路警告", "可编程传感器2高警告", "可编程传感器2低警告", "可编程传感器2错误", _
        "可编程传感器3开路警告", "可编程传感器3高警告", "可编程传感器3低警告", "可编程传感器3错误", _
        "可编程传感器4开路警告", "可编程传感器4高警告", "可编程传感器4低警告", "可编程传感器4错误", _
        "可编程传感器5开路警告", "可编程传感器5高警告", "可编程传感器5低警告", "可编程传感器5错误", _
        "可编程传感器6开路警告", "可编程传感器6高警告", "可编程传感器6低警告", "可编程传感器6错误", _
        "输入口3警告", "速度信号丢失警告", "请手动再生", "NCD错误", "充电失败警告", _
        "冷却液温度(ECU)高", "冷却液温度(ECU)低", "发动机油压(ECU)高", "发动机油压(ECU)低", "授权时间到警告", _
        "维护1维护时间到", "维护2维护时间到", "维护3维护时间到", "维护4维护时间到", "维护5维护时间到", _
        "维护6维护时间到", "维护7维护时间到", "维护8维护时间到", "维护9维护时间到", "维护10维护时间到", _
        "ECU后处理警告"}
    Private UseStr_E() As String = {"Warning Alarm", "Shutdown Alarm", "Sensor 1 Open", "Sensor 1 High", "Sensor 1 Low", "Sensor 1 Error", _
        "Sensor 2 Open", "Sensor 2 High", "Sensor 2 Low", "Sensor 2 Error", _
        "Maint.1 Warn", "Maint.2 Warn", "Maint.3 Warn", "Maint.4 Warn", "Maint.5 Warn", _
        "Battery Undervoltage", "Battery Overvoltage", "Over Speed Warn", "Under Speed Warn", _
        "Maint.1 Stop", "Maint.2 Stop", "Maint.3 Stop", "Maint.4 Stop", "Maint.5 Stop", _
        "ECU Warn", "ECU Stop", "Regen Warn", "EGR Fault", "DPF Fault", "DPF Regen", "DPF Inhibit", "DPF Lamp", "DPF ACK", _
        "DEF level Low", "Over Coolant Temp", "Under Coolant Temp", "Over Oil Press", "Under Oil Press", "Input 1 Warn", "Input 2 Warn", _
        "FlexSensor 1 Open Warn", "FlexSensor 1 High Warn", "FlexSensor 1 Low Warn", "FlexSensor 1 Error", _
        "FlexSensor 2 Open Warn", "FlexSensor 2 High Warn", "FlexSensor 2 Low Warn", "FlexSensor 2 Error", _
        "FlexSensor 3 Open Warn", "FlexSensor 3 High Warn", "FlexSensor 3 Low Warn", "FlexSensor 3 Error", _
        "FlexSensor 4 Open Warn", "FlexSensor 4 High Warn", "FlexSensor 4 Low Warn", "FlexSensor 4 Error", _
        "FlexSensor 5 Open Warn", "FlexSensor 5 High Warn", "FlexSensor 5 Low Warn", "FlexSensor 5 Error", _
        "FlexSensor 6 Open Warn", "FlexSensor 6 High Warn", "FlexSensor 6 Low Warn", "FlexSensor 6 Error", _
        "Input 3 Warn", "Loss of Speed Signal", "Manual Regen Required", "NCD Error", "Charge Alt Fail", _
        "Cooltant Temp(ECU) High", "Cooltant Temp(ECU) Low", "Oil Pressure(ECU) High", "Oil Pressure(ECU) Low", "End Of Author.Warn", _
        "Maint.1 Warn", "Maint.2 Warn", "Maint.3 Warn", "Maint.4 Warn", "Maint.5 Warn", _
        "Maint.6 Warn", "Maint.7 Warn", "Maint.8 Warn", "Maint.9 Warn", "Maint.10 Warn", _
        "ECU Aftertreatment Warn"}
End Class
