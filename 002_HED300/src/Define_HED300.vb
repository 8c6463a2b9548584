' Gathers the program's shared state as module-level members. ZK holds write flags, counters,
' string buffers and flash address constants. Fixed-size UShort arrays buffer real-time, bit and
' calibration register values, while enums and structures describe curves, sensors, event records
' and pressure units. The BigConfig fields hold one object per configuration block. Being in a
' Module, every member has one copy for the whole process and is visible unqualified to any file
' that imports it, as InitValue_HED300 does.
Imports System.Drawing
Imports System.Windows.forms

Module Define_HED300
    ''' <summary>
    ''' Every field except Reserve is Shared, so the values belong to the type itself rather than to
    ''' any ZK instance, and code reads them as ZK.FieldName.
    ''' </summary>
    Public Structure ZK
        Public Shared WriteZiKuFlag As Boolean = True
        Public Shared LanguageNameStr As String
        Public Shared LanguagePath As String '用于存储当前文件所在目录
        Public Shared WriteChineseFail As Boolean '写文字库失败。
        Public Shared WritingZK As Boolean '正在写汉字库
        Public Shared WritingLang As Boolean
        Public Shared WriteChinese, WriteOther As Boolean
        Public Shared ZK_Num_HZ, ZK_Num_OHZ As Integer
        Public Shared ZK_Num_OASC As Integer
        Public Shared ZK_Num_Label As Integer  '标签编号（12个字节）
        Public Const Chinese_Addr As ULong = &H803C800
        Public Const Chinese_Addr_V17 As ULong = &H8038000
        Public Const Other_Addr As ULong = &H803E800
        ''' <summary>
        ''' Holds the same value as Chinese_Addr_V17, but the two are separate constants, so editing
        ''' one leaves the other unchanged.
        ''' </summary>
        Public Const MainotherString_Addr As ULong = &H8038000
        Public Const ChineseUcode_Addr As ULong = &H4E20
        Public Shared WStrWordUcodeFlag As Boolean
        Public Shared ByteNum As String = ""
        Public Shared MenuString, StrWord, StrWordUcode As String
        Public Shared OtherStrWordUcode As String
        Public Shared OtherStrWord As String
        Public Shared OtherStrAscUcode As String
        Public Shared OtherStrAsc As String
        Public Shared LabelStrWord, LabelStrWordUcode As String
        ''' <summary>
        ''' The only instance field. Visual Basic requires a structure to declare at least one
        ''' non-shared member, so without Reserve, ZK would not compile.
        ''' </summary>
        Public Reserve As Integer
    End Structure

    Public ReadValueFlag As Boolean = False  '读取过寄存器值标志
    Public SoftPassword As UShort = 318
    Public SensorIndex As UShort = 0
    Public ContrPassword As UShort
    Public Enum CurveType '曲线类型声明
        温度曲线 = 0
        油压曲线 = 1
        液位曲线 = 2
        流量曲线_常规 = 3
        MPa曲线 = 4
        水压曲线 = 5
        流量曲线_出水压力 = 6
    End Enum
    ''' <summary>
    ''' Upper bounds are inclusive, so RealTimeData has 90 elements, BitData 15 and JZSJData 40, all
    ''' indexed from zero.
    ''' </summary>
    Public RealTimeData(89) As UShort
    Public BitData(14) As UShort
    Public JZSJData(39) As UShort
    ''' <summary>
    ''' Declared without a size, so InData holds no array until code assigns or ReDims it, and
    ''' indexing before that throws.
    ''' </summary>
    Public InData() As UShort

    ''' <summary>
    ''' 输出电流与校准电阻曲线，最多十个点16位
    ''' </summary>
    ''' <remarks></remarks>
    Public Structure Curve
        ''' <summary>
        ''' Points is unsized, so the array must be created before DisCurve.Points can be indexed.
        ''' </summary>
        Public Points() As Point
    End Structure
    Public DisCurve As Curve

    ''' <summary>
    ''' Only the first member has an explicit value and the rest count up from it, so 油压 is 1 and 液位
    ''' is 2, the same numbers as the first three members of CurveType.
    ''' </summary>
    Public Enum _Curve_Type '曲线的类型
        温度 = 0
        油压
        液位
    End Enum
    Public Enum _Sensor_Type '传感器类型
        温度 = 0
        油压
        液位
        可编程
    End Enum

    Public Enum _Curve_DefineName '自定义曲线名称
        自定义电阻曲线 = 0
        自定义4_20mA
        自定义0_5V
    End Enum
    Public Structure _CurveDefine '自定义曲线结构

        ''' <summary>
        ''' Both fields use _Sensor_Type, so each ranges from 0 to 3, and a new _CurveDefine starts
        ''' both at 0 (温度).
        ''' </summary>
        Public Sensor_Type, Sensor_Type_Specific As _Sensor_Type '对应具体传感器的曲线,包括自带曲线Sensor_Type_Specific以及自定义曲线Sensor_Type
        Public Curve_User As Boolean  '自定义否
        Public Curve_DefineName As _Curve_DefineName  '自定义曲线名称
        Public Curve_Index As Byte  '自定义曲线编号
        Public Curve_Name As String        '曲线名称（中文）
        Public Curve_Caption As String    '显示曲线名称
        Public Sensor_ID As Integer    '传感器ID
    End Structure

    Public CurveDefine As _CurveDefine
    Public Const EventAddr As UInt32 = &H2710

    Public Structure _EventRecord  '历史事件记录
        Public EventType As String
        Public EventItem As String
        Public EventDate As String  '日期: &H19,即　2015年
        Public EventTime As String
        Public EventValue As String
        Public EventSpeed As String
        Public EventWaterTemp As String
        Public EventPress As String
        Public EventAI1 As String
        Public EventAI2 As String
        Public EventAI3 As String
        Public EventBatter As String
        Public EventLoad As String
        Public EventSPN As String
        Public EventFMI As String
    End Structure
    Public EventRecord() As _EventRecord   '事件记录结构数组

    Public Curve_MPa As Boolean
    Public Curve_M As Boolean
    Public Curve_Type As Byte
    Public Curve_Sensor As Byte    '存储曲线对应传感器
    Public Curve_Caption As String
    Public Curve_CommBox As ComboBox

    Public FlowUnit, ConfigFlowUnit As Integer '配置修改总量单位
    Public RemoteContorlFlag As Byte = 1

    ''' <summary>
    ''' Backed by Byte, so each unit converts to a single byte from 0 to 3. PressureUnit starts at
    ''' kPa.
    ''' </summary>
    Public Enum Pressure_Unit As Byte
        kPa = 0
        bar = 1
        psi = 2
        MPa = 3
    End Enum
    Public PressureUnit As Pressure_Unit = Pressure_Unit.kPa

    Public IFWriteContrPassword, IFWriteWHPassword As Boolean '是否写系统设置密码，与维护密码
    Public Config_string As _Config_string   '配置字符串变量
    Public Monitor_string As _Monitor_string  '监视器的字符串再定义

    ''' <summary>
    ''' _Config_string and _Monitor_string declare the same eleven fields but are distinct types, so
    ''' one cannot be assigned to the other directly and values must be copied field by field.
    ''' </summary>
    Public Structure _Config_string '配置字符串
        Public 传感器1字符串, 传感器2字符串 As String
        Public 维护1标签, 维护2标签, 维护3标签, 维护4标签, 维护5标签 As String
        Public 输入口1字符串, 输入口2字符串, 输入口3字符串, 输入口4字符串 As String
    End Structure

    Public Structure _Monitor_string '监视器状态，按文档所述，监视器的状态
        Public 传感器1字符串, 传感器2字符串 As String
        Public 维护1标签, 维护2标签, 维护3标签, 维护4标签, 维护5标签 As String
        Public 输入口1字符串, 输入口2字符串, 输入口3字符串, 输入口4字符串 As String
    End Structure

    Public Tmr_Rxd_Flag As Boolean   '通讯接收标志，记录是否收到
    Public WorkNum As Byte   '工作状态，1:监视器,2:监视器之后的工作状态,3:设置
    Public ReadModdataCount As Integer    '读模式标记计数，一段时间不动鼠标或者未储存配置， 则自动回到恢复模式

    Public JZDataBuf() As Long  '通讯校准数据缓冲数组，32位数据，每个数据占两个数组位置
    Public JZAddrDataBuf() As Long  '通讯校准数据插表时临时地址数组，32位数据，数据没写一个就相应加1
    Public JZAddrUsed As Boolean  '通讯校准插表时，地址是否使用了


    ''' <summary>
    ''' SetInitvalue builds the 1200, 1100, 1300, 2000, 1700, 2100 and 1900 objects, each from the
    ''' InitValue array with the same number.
    ''' </summary>
    Public BigConfig_1200 As BigConfig
    Public BigConfig_1000 As BigConfig
    Public BigConfig_1100 As BigConfig
    Public BigConfig_1300 As BigConfig
    Public BigConfig_2000 As BigConfig
    Public BigConfig_1700 As BigConfig
    Public BigConfig_2100 As BigConfig
    Public BigConfig_1900 As BigConfig
End Module
