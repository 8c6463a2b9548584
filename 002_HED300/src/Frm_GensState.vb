' Form that holds public buffers of alarm text and two alarm-name tables, one Chinese and one
' English, in the same order. The constructor runs the designer's InitializeComponent. Dispose
' releases the components container before calling the base form's Dispose.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_GensState
    Inherits System.Windows.Forms.Form

    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit dispose, when disposing is True, and
            ' only if the container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form still releases its resources if
            ' components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的

    Public Alarms1Str(20) As String   '记录警告报警信息
    ''' <summary>
    ''' Each alarm buffer has upper bound 20, giving 21 slots indexed 0 through 20.
    ''' </summary>
    Public Alarms2Str(20) As String    '记录停机报警信息
    Public Alarms3Str(20) As String
    Public Alarms4Str(20) As String
    Public Alarms5Str(20) As String

    Private ConfigSensorStr(7) As String
    Private InputStr(5) As String
    Private OutputStr(5) As String
    Private WHStr(5) As String
    Private AlarmLbl(4) As String
    Private FlexibleFlowUnit As String
    Private tmpStr As String

    ''' <summary>
    ''' Both tables hold 41 entries with matching indices, so index 17 is the overspeed warning in
    ''' each. Add or remove an entry at the same position in both tables.
    ''' </summary>
    Private UseStr_C() As String = {"警告报警", "停机报警", _
      "传感器1开路警告", "传感器1高警告", "传感器1低警告", "传感器1错误", _
    "传感器2开路警告", "传感器2高警告", "传感器2低警告", "传感器2错误", _
    "维护1警告", "维护2警告", "维护3警告", "维护4警告", "维护5警告", _
    "电池欠压警告", "电池过压警告", "发动机超速警告", "发动机欠速警告", _
    "维护1停机", "维护2停机", "维护3停机", "维护4停机", "维护5停机", _
    "ECU警告", "ECU停机", "DPF再生警告", _
    "DPF-EGR系统故障", "DPF故障", "DPF请求", "DPF禁止灯", "DPF排温灯", "DPF应答灯", _
    "DEF液位低警告", "冷却液温度高警告", "冷却液温度低警告", _
    "油压高警告", "油压低警告", "输入口1警告", "输入口2警告", "紧急停机报警"}

    Private UseStr_E() As String = {"Warning Alarm", "Shutdown Alarm", _
    "Sensor 1 Open", "Sensor 1 High", "Sensor 1 Low", "Sensor 1 Error", _
    "Sensor 2 Open", "Sensor 2 High", "Sensor 2 Low", "Sensor 2 Error", _
    "Maint.1 Warn", "Maint.2 Warn", "Maint.3 Warn", "Maint.4 Warn", "Maint.5 Warn", _
    "Bat. Undervoltage", "Bat. Overvoltage", "Over Speed Warn", "Under Speed Warn", _
    "Maint.1 Stop", "Maint.2 Stop", "Maint.3 Stop", "Maint.4 Stop", "Maint.5 Stop", _
    "ECU Warn", "ECU Stop", "Regen Warn", _
    "EGR Fault", "DPF Fault", "DPF Regen", "DPF Inhibit", "DPF Lamp", "DPF ACK", _
    "DEF level Low", "Over Coolant Temp", "Under Coolant Temp", _
    "Over Oil Press", "Under Oil Press", "Input 1 Warn", "Input 2 Warn", "Emergency Stop"}

End Class
