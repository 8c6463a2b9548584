' Holds the program's shared state as public module members: password values and write flags,
' real-time, bit and calibration buffers, configuration objects, unit and curve selections, label
' strings, font-library addresses and flags, and event records. There are no methods here, so any
' code in the project can read or overwrite these values at any time. Only the field initialisers
' set anything at startup.
Imports System.Globalization.CultureInfo


Module Define_HED200
    
    Public IFWriteContrPassword As Boolean
    Public IFWriteWHPassword As Boolean
    Public ContrPassword As UInt16
    ''' <summary>
    ''' SoftPassword is the only password value with a starting value; ContrPassword starts at 0
    ''' until something assigns it.
    ''' </summary>
    Public SoftPassword As UInt16 = &H13E
    Public IFWritePassword As Boolean
    Public ReadValueFlag As Boolean = False
    Public SensorIndex As UInt16 = 0
    ''' <summary>
    ''' This array is declared without bounds, so it is Nothing until it is sized, and indexing it
    ''' earlier throws.
    ''' </summary>
    Public InData() As UInt16


    Public Tmr_Rxd_Flag As Boolean
    Public WorkNum As Byte

    ''' <summary>
    ''' VB array bounds are upper indices, so this holds 90 elements (0–89), BitData holds 15 and
    ''' JZSJData holds 40.
    ''' </summary>
    Public RealTimeData(89) As UInt16  '实时数据
    Public BitData(14) As UInt16  '位信息
    Public JZSJData(39) As UInt16   '校准系数

    Public ReadModdataCount As Integer  '读记录每条的轮流次数  
    Public JZDataBuf() As Int64
    Public JZAddrDataBuf() As Int64
    Public JZAddrUsed As Boolean

    Public BigConfig_1200 As BigConfig
    Public BigConfig_1100 As BigConfig
    Public BigConfig_1300 As BigConfig
    Public BigConfig_2000 As BigConfig
    Public BigConfig_1700 As BigConfig
    Public BigConfig_2100 As BigConfig
    Public BigConfig_1900 As BigConfig
    Public BigConfig_2300 As BigConfig
    ''' <summary>
    ''' Members after kPa count up from 0, so bar = 1, psi = 2 and MPa = 3. Each unit fits in the
    ''' Byte base type.
    ''' </summary>
    Enum Pressure_Unit As Byte
        kPa = 0
        bar
        psi
        MPa
    End Enum
    Public PressureUnit As Pressure_Unit = Pressure_Unit.kPa

    Public RemoteContorlFlag As Byte = 1

    ''' <summary>
    ''' Thirteen string fields: four sensor, five maintenance and four input labels, each Nothing
    ''' until set. This is a value type, so assigning it copies every field.
    ''' </summary>
    Public Structure _Monitor_string  '1300监控 20个 16个字符串
        Dim 传感器1字符串 As String
        Dim 传感器2字符串 As String
        Dim 传感器3字符串 As String
        Dim 传感器4字符串 As String
        Dim 维护1标签 As String
        Dim 维护2标签 As String
        Dim 维护3标签 As String
        Dim 维护4标签 As String
        Dim 维护5标签 As String
        Dim 输入口1字符串 As String
        Dim 输入口2字符串 As String
        Dim 输入口3字符串 As String
        Dim 输入口4字符串 As String
    End Structure
    Public Monitor_string As _Monitor_string

    ''' <summary>
    ''' This has the same fields as _Monitor_string but is a separate type, so one cannot be
    ''' assigned to the other directly.
    ''' </summary>
    Public Structure _Config_string  '1300配置 20个 16个字符串
        Dim 传感器1字符串 As String
        Dim 传感器2字符串 As String
        Dim 传感器3字符串 As String
        Dim 传感器4字符串 As String
        Dim 维护1标签 As String
        Dim 维护2标签 As String
        Dim 维护3标签 As String
        Dim 维护4标签 As String
        Dim 维护5标签 As String
        Dim 输入口1字符串 As String
        Dim 输入口2字符串 As String
        Dim 输入口3字符串 As String
        Dim 输入口4字符串 As String
    End Structure
    Public Config_string As _Config_string


    ''' <summary>
    ''' Every member except Reserve is Shared, so all ZK instances see one set of flags and strings.
    ''' Chinese_Addr_V17 and MainotherString_Addr hold the same value.
    ''' </summary>
    Structure ZK
        Public Shared WStrWordUcodeFlag As Boolean '先找到UniCode的地址，再转化为找文字对应的16进制地址
        Public Shared StrWordUcode, StrWord, OtherStrWord, OtherStrWordUcode As String
        Public Shared ByteNum As String = ""
        Public Shared WriteZiKuFlag As Boolean = True
        Public Shared OtherStrAsc, OtherStrAscUcode As String
        Public Const Other_Addr As ULong = &H803E800
        Public Const MainotherString_Addr As ULong = &H8038000
        Public Const Chinese_Addr As ULong = &H803C800
        Public Const Chinese_Addr_V17 As ULong = &H8038000
        Public Const ChineseUcode_Addr As ULong = &H4E20
        Public Shared WriteChinese, WriteOther, WritingLang, WritingZK, WriteChineseFail As Boolean
        Public Shared LanguagePath, LanguageNameStr As String
        Public Shared ZK_Num_HZ, ZK_Num_OHZ, ZK_Num_OASC, ZK_Num_Label As Integer
        Public Reserve As Integer
        Public Shared MenuString, LabelStrWord, LabelStrWordUcode As String
    End Structure


#Region "曲线结构"
    ''' <summary>
    ''' Points is Nothing until assigned. Copying a Curve copies only the array reference, so both
    ''' copies share the same points.
    ''' </summary>
    Structure Curve
        Public Points() As Point
    End Structure

    Public DisCurve As Curve

#End Region
    Public FlowUnit As Integer
    Public ConfigFlowUnit As Integer
    Enum _Curve_DefineName As Integer
        自定义电阻曲线
        自定义4_20mA
        自定义0_5V
    End Enum

    Structure _CurveDefine
        Dim Sensor_Type As _Sensor_Type
        Dim Sensor_Type_Specific As _Sensor_Type
        Dim Curve_User As Boolean
        Dim Curve_DefineName As _Curve_DefineName
        Dim Curve_Index As Byte
        Dim Curve_Name As String
        Dim Curve_Caption As String
        Dim Sensor_ID As Integer
    End Structure

    Public CurveDefine As _CurveDefine
    ''' <summary>
    ''' Members count from 0, so MPa曲线 = 4 and 流量曲线_出水压力 = 6.
    ''' </summary>
    Enum CurveType As Integer
        温度曲线
        油压曲线
        液位曲线
        流量曲线_常规
        MPa曲线
        水压曲线
        流量曲线_出水压力
    End Enum
    Public Curve_MPa As Boolean
    Public is_MPa As Boolean
    Public Curve_M As Boolean
    Enum _Curve_Type As Integer
        温度
        油压
        液位
    End Enum

    ''' <summary>
    ''' These fields are Byte, not enums, so a value such as _Curve_Type.液位 (2) is stored as a plain
    ''' number.
    ''' </summary>
    Public Curve_Type As Byte
    Public Curve_Sensor As Byte
    ''' <summary>
    ''' 可编程 is 3, after the three fixed sensor kinds numbered 0–2.
    ''' </summary>
    Enum _Sensor_Type As Integer
        温度
        油压
        液位
        可编程
    End Enum

    Public Curve_Caption As String
    ''' <summary>
    ''' This holds a reference to a ComboBox and is Nothing until assigned.
    ''' </summary>
    Public Curve_CommBox As ComboBox


#Region "事件记录结构"
    Structure _EventRecord
        Dim EventType As String
        Dim EventItem As String
        Dim EventDate As String
        Dim EventTime As String
        Dim EventValue As String
        Dim EventSpeed As String
        Dim EventWaterTemp As String
        Dim EventPress As String
        Dim EventAI1 As String
        Dim EventAI2 As String
        Dim EventAI3 As String
        Dim EventBatter As String
        Dim EventLoad As String
        Dim EventSPN As String
        Dim EventFMI As String
    End Structure
    Public Const EventAddr As UInt32 = 10000
    ''' <summary>
    ''' Unsized until something allocates it; every record field is a string.
    ''' </summary>
    Public EventRecord() As _EventRecord

#End Region


    ''' <summary>
    ''' 33 lowercase letters including ё, then the same 33 in uppercase, so the uppercase form of
    ''' index i is at i + 33.
    ''' </summary>
    Public Russian_Str As String = "абвгдеёжзийклмнопрстуфхцчшщъыьэюяАБВГДЕЁЖЗИЙКЛМНОПРСТУФХЦЧШЩЪЫЬЭЮЯ"
End Module
