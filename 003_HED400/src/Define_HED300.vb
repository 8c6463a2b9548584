Imports SmartGen.Commctr
Module Define_HED300
  ''' <summary>
  ''' pic_W and pic_H size PicData below as (rows = height, columns = width), so changing either
  ''' constant resizes that array and every loop that walks it.
  ''' </summary>
  Public Const pic_W As Integer = 480               '图片宽度    
  Public Const pic_H As Integer = 272               '图片高度
  ''' <summary>
  ''' The UI suffix keeps this literal unsigned; without it &amp;H80740000 has its top bit set,
  ''' reads as a negative Integer, and cannot become a UInt32 constant.
  ''' </summary>
  Public Const StartPic_Addr As UInt32 = &H80740000UI
  Public isLoadPicture As Boolean
  Public ReadValueFlag As Boolean = False
  Public SoftPassword As UInt16 = 318
  Public SensorIndex As UInt16 = 0
  ''' <summary>
  ''' VB array bounds are inclusive, so 143 gives 144 elements (0 to 143); likewise BitData holds 50
  ''' and JZSJData holds 52, and indexing past those ends throws.
  ''' </summary>
  Public RealTimeData() As UInt16 = New UInt16(143) {}
  Public BitData() As UInt16 = New UInt16(49) {}
  Public JZSJData() As UInt16 = New UInt16(51) {}
  ''' <summary>
  ''' These password flags have no initialiser, so they start False, and ContrPassword starts at 0
  ''' until something assigns it.
  ''' </summary>
  Public IFWriteWHPassword As Boolean               '保存时写入维护密码

  Public IFProtectedPassword As Boolean               '保存时写入保护密码
  Public IFDevicePassword As Boolean
  Public ContrPassword As UInt16             '保存时写入设备密码
  Public IFWriteContrPassword As Boolean
  ''' <summary>
  ''' InData, JZDataBuf and JZAddrDataBuf are declared without a size, so they are Nothing until
  ''' allocated; indexing them first throws a NullReferenceException.
  ''' </summary>
  Public InData() As UInt16
  Public Tmr_Rxd_Flag As Boolean
  Public ReadModdataCount As Integer
  Public JZDataBuf() As Long
  Public JZAddrDataBuf() As Long
  Public JZAddrUsed As Boolean
  ''' <summary>
  ''' WorkNum is a Byte, so it holds 0 to 255 and starts at 1.
  ''' </summary>
  Public WorkNum As Byte = &H1
  ''' <summary>
  ''' With bounds pic_H - 1 and pic_W - 1 this is 272 rows by 480 columns, 130560 UInt16 values,
  ''' indexed as PicData(y, x) with y first.
  ''' </summary>
  Public PicData(pic_H - 1, pic_W - 1) As UInt16              '图片数据  480*272大小
  ''' <summary>
  ''' Created with New, so the list starts empty rather than Nothing and can be added to at once.
  ''' </summary>
  Public ListPicDataStr As New List(Of UInt32)
  ''' <summary>
  ''' These module-level strings are separate storage from the Shared fields of the same names
  ''' inside ZK; an unqualified StrWord reaches this field, while ZK.StrWord is a different
  ''' variable.
  ''' </summary>
  Public StrWord As String                   '汉字字库字符串
  Public StrWordUcode As String                   '汉字字库字符串
  Public MenuString As String                  '菜单字符串
  Public OtherStrWordUcode As String                     'othe字符串
  ''' <summary>
  ''' Apart from constants, every ZK member but Reserve is Shared, so there is one copy program-wide
  ''' no matter how many ZK values exist; Reserve is the only instance field, and VB requires a
  ''' Structure to have at least one.
  ''' </summary>
  Public Structure ZK

    Public Const Chinese_Addr As UInt64 = &H803C800
    ''' <summary>
    ''' Chinese_Addr_V17 and MainotherString_Addr hold the same value, so both name one address.
    ''' </summary>
    Public Const Chinese_Addr_V17 As UInt64 = &H8038000
    Public Const Other_Addr As UInt64 = &H803E800
    Public Const MainotherString_Addr As UInt64 = &H8038000
    Public Const ChineseUcode_Addr As UInt64 = &H4E20       '  20000
    ''' <summary>
    ''' These shared counters have no initialiser and start at 0.
    ''' </summary>
    Public Shared ZK_Num_HZ As Integer
    Public Shared ZK_Num_OHZ As Integer
    Public Shared ZK_Num_OASC As Integer
    Public Shared ZK_Num_Label As Integer
    ''' <summary>
    ''' These flags start False, except WriteZiKuFlag, which starts True.
    ''' </summary>
    Public Shared WStrWordUcodeFlag As Boolean
    Public Shared WriteChinese As Boolean  '写汉字
    Public Shared WriteOther As Boolean        '写其他字符
    Public Shared WritingLang As Boolean       '正在写 其他文字
    Public Shared WritingZK As Boolean       '正在写 字库
    Public Shared WriteChineseFail As Boolean
    Public Reserve As Integer
    Public Shared WriteZiKuFlag As Boolean = True
    Public Shared ByteNum As String = ""
    '备注 英语 泰语 波兰语   用Ascii + Ucode    antiasciifile+anitZiKuucode

    '中文、英语
    Public Shared LanguagePath As String
    Public Shared LanguageNameStr As String
    ''' <summary>
    ''' These Shared strings belong to ZK and do not alias the module-level MenuString, StrWord,
    ''' StrWordUcode or OtherStrWordUcode.
    ''' </summary>
    Public Shared MenuString As String                  '菜单字符串
    Public Shared StrWord As String                   '汉字字库字符串
    Public Shared StrWordUcode As String                   '汉字字库字符串
    Public Shared OtherStrWordUcode As String                     'othe字符串
    Public Shared OtherStrWord As String                     'othe字符串
    Public Shared OtherStrAscUcode As String                     'othe字符串
    Public Shared OtherStrAsc As String                     'othe字符串
    Public Shared LabelStrWord As String
    Public Shared LabelStrWordUcode As String
  End Structure
#Region "曲线相关数据"
  ''' <summary>
  ''' Points inside DisCurve is Nothing until an array is assigned.
  ''' </summary>
  Public DisCurve As Curve
#End Region
#Region " 修改版 "
  ''' <summary>
  ''' Each member carries an explicit value, so the numbers 0 to 8 stay fixed even if members are
  ''' reordered.
  ''' </summary>
  Public Enum CurveType
    温度曲线 = 0
    油压曲线 = 1
    液位曲线 = 2
    流量曲线_常规 = 3
    MPa曲线 = 4
    水压曲线 = 5
    流量曲线_出水压力 = 6
    位移曲线 = 7
    角度曲线 = 8
  End Enum
  ''' <summary>
  ''' Backed by Byte with values 0 to 3; PressureUnit below starts at kPa, which is 0.
  ''' </summary>
  Public Enum Pressure_Unit As Byte
    kPa = 0
    bar = 1
    psi = 2
    MPa = 3
  End Enum
  Public PressureUnit As Pressure_Unit = Pressure_Unit.kPa
  Public Structure Curve
    Public Points As Point()
  End Structure
  ''' <summary>
  ''' With no explicit values these members number 0 to 3 in declaration order, so inserting one
  ''' shifts the numbers of all that follow; _Curve_Type and _Curve_DefineName behave the same way.
  ''' </summary>
  Public Enum _Sensor_Type
    温度
    油压
    液位
    可编程
  End Enum
  ''' <summary>
  ''' Sensor_Type and Sensor_Type_Specific share the _Sensor_Type enum; Curve_Index is a Byte and
  ''' cannot exceed 255.
  ''' </summary>
  Public Structure _CurveDefine
    Public Sensor_Type As _Sensor_Type
    Public Sensor_Type_Specific As _Sensor_Type
    Public Curve_User As Boolean
    Public Curve_DefineName As _Curve_DefineName
    Public Curve_Index As Byte    '索引
    Public Curve_Name As String
    Public Curve_Caption As String
    Public Sensor_ID As Integer   '传感器ID
  End Structure
  Public Enum _Curve_Type
    温度
    油压
    液位
  End Enum
  Public Enum _Curve_DefineName
    自定义电阻曲线
    自定义4_20mA
    自定义0_5V
  End Enum
  Public CurveDefine As _CurveDefine
#End Region
#Region "事件记录界面信息"
  ''' <summary>
  ''' Every field is a String, so each event value is kept as text rather than as a number.
  ''' </summary>
  Public Structure _EventRecord
    Public EventType As String
    Public EventItem As String
    Public EventDate As String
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
  ''' <summary>
  ''' EventRecord has no size, so it is Nothing until an array is assigned.
  ''' </summary>
  Public Const EventAddr As UInt32 = 10000
  Public EventRecord() As _EventRecord
#End Region
#Region "曲线相关数据"
  Public Curve_MPa As Boolean
  Public Curve_M As Boolean
  Public Curve_Type As Byte
  Public Curve_Sensor As Byte
  Public Curve_Unit As Byte
  Public Curve_Caption As String
  ''' <summary>
  ''' Curve_CommBox holds a reference to a Windows Forms ComboBox and is Nothing until one is
  ''' assigned.
  ''' </summary>
  Public Curve_CommBox As ComboBox
#End Region
#Region "设定值单位"
  ''' <summary>
  ''' FlowUnit and ConfigFlowUnit are separate integers; changing one does not change the other.
  ''' </summary>
  Public FlowUnit As Integer
#End Region
#Region "配置参数界面相关数据"

  '1.  传感器1-3扩展标签 
  '2.  手动、半自动维护1-3扩展标签 
  '3.  自动维护1-3扩展标签 
  '4.  输入口1-2-3扩展标签
  '5.  SPN代码扩展标签
  Public ConfigFlowUnit As Integer   '流量单位
  ''' <summary>
  ''' Each sensor, maintenance, input and SPN entry is a separate named field, so code must reach
  ''' them by name and cannot loop over them by index; the SPN pairs run from 1 to 50.
  ''' </summary>
  Public Structure _Config_string
    Public 传感器1字符串 As String
    Public 传感器2字符串 As String
    Public 传感器3字符串 As String
    Public 传感器4字符串 As String
    Public 传感器5字符串 As String
    Public 传感器6字符串 As String
    Public 传感器1其他字符串 As String
    Public 传感器2其他字符串 As String
    Public 传感器3其他字符串 As String
    Public 传感器4其他字符串 As String
    Public 传感器5其他字符串 As String
    Public 传感器6其他字符串 As String
    Public 维护1标签 As String
    Public 维护2标签 As String
    Public 维护3标签 As String
    Public 维护4标签 As String
    Public 维护5标签 As String
    Public 维护6标签 As String
    Public 维护7标签 As String
    Public 维护8标签 As String
    Public 维护9标签 As String
    Public 维护10标签 As String
    Public 维护1扩展标签 As String
    Public 维护2扩展标签 As String
    Public 维护3扩展标签 As String
    Public 维护4扩展标签 As String
    Public 维护5扩展标签 As String
    Public 维护6扩展标签 As String
    Public 维护7扩展标签 As String
    Public 维护8扩展标签 As String
    Public 维护9扩展标签 As String
    Public 维护10扩展标签 As String
    Public 输入口1字符串 As String
    Public 输入口2字符串 As String
    Public 输入口3字符串 As String
    Public 输入口4字符串 As String
    Public 输入口5字符串 As String
    Public 输入口6字符串 As String

    Public 输入口1扩展字符串 As String
    Public 输入口2扩展字符串 As String
    Public 输入口3扩展字符串 As String
    Public 输入口4扩展字符串 As String
    Public 输入口5扩展字符串 As String
    Public 输入口6扩展字符串 As String

    Public SPN1中文字符串 As String
    Public SPN1其他字符串 As String

    Public SPN2中文字符串 As String
    Public SPN2其他字符串 As String

    Public SPN3中文字符串 As String
    Public SPN3其他字符串 As String

    Public SPN4中文字符串 As String
    Public SPN4其他字符串 As String

    Public SPN5中文字符串 As String
    Public SPN5其他字符串 As String

    Public SPN6中文字符串 As String
    Public SPN6其他字符串 As String

    Public SPN7中文字符串 As String
    Public SPN7其他字符串 As String

    Public SPN8中文字符串 As String
    Public SPN8其他字符串 As String

    Public SPN9中文字符串 As String
    Public SPN9其他字符串 As String

    Public SPN10中文字符串 As String
    Public SPN10其他字符串 As String

    Public SPN11中文字符串 As String
    Public SPN11其他字符串 As String

    Public SPN12中文字符串 As String
    Public SPN12其他字符串 As String

    Public SPN13中文字符串 As String
    Public SPN13其他字符串 As String

    Public SPN14中文字符串 As String
    Public SPN14其他字符串 As String

    Public SPN15中文字符串 As String
    Public SPN15其他字符串 As String

    Public SPN16中文字符串 As String
    Public SPN16其他字符串 As String

    Public SPN17中文字符串 As String
    Public SPN17其他字符串 As String

    Public SPN18中文字符串 As String
    Public SPN18其他字符串 As String

    Public SPN19中文字符串 As String
    Public SPN19其他字符串 As String

    Public SPN20中文字符串 As String
    Public SPN20其他字符串 As String

    Public SPN21中文字符串 As String
    Public SPN21其他字符串 As String

    Public SPN22中文字符串 As String
    Public SPN22其他字符串 As String

    Public SPN23中文字符串 As String
    Public SPN23其他字符串 As String

    Public SPN24中文字符串 As String
    Public SPN24其他字符串 As String

    Public SPN25中文字符串 As String
    Public SPN25其他字符串 As String

    Public SPN26中文字符串 As String
    Public SPN26其他字符串 As String

    Public SPN27中文字符串 As String
    Public SPN27其他字符串 As String

    Public SPN28中文字符串 As String
    Public SPN28其他字符串 As String

    Public SPN29中文字符串 As String
    Public SPN29其他字符串 As String

    Public SPN30中文字符串 As String
    Public SPN30其他字符串 As String

    '最多50个

    Public SPN31中文字符串 As String
    Public SPN31其他字符串 As String

    Public SPN32中文字符串 As String
    Public SPN32其他字符串 As String

    Public SPN33中文字符串 As String
    Public SPN33其他字符串 As String

    Public SPN34中文字符串 As String
    Public SPN34其他字符串 As String

    Public SPN35中文字符串 As String
    Public SPN35其他字符串 As String

    Public SPN36中文字符串 As String
    Public SPN36其他字符串 As String

    Public SPN37中文字符串 As String
    Public SPN37其他字符串 As String

    Public SPN38中文字符串 As String
    Public SPN38其他字符串 As String

    Public SPN39中文字符串 As String
    Public SPN39其他字符串 As String

    Public SPN40中文字符串 As String
    Public SPN40其他字符串 As String
    Public SPN41中文字符串 As String
    Public SPN41其他字符串 As String

    Public SPN42中文字符串 As String
    Public SPN42其他字符串 As String

    Public SPN43中文字符串 As String
    Public SPN43其他字符串 As String

    Public SPN44中文字符串 As String
    Public SPN44其他字符串 As String

    Public SPN45中文字符串 As String
    Public SPN45其他字符串 As String

    Public SPN46中文字符串 As String
    Public SPN46其他字符串 As String

    Public SPN47中文字符串 As String
    Public SPN47其他字符串 As String

    Public SPN48中文字符串 As String
    Public SPN48其他字符串 As String

    Public SPN49中文字符串 As String
    Public SPN49其他字符串 As String

    Public SPN50中文字符串 As String
    Public SPN50其他字符串 As String
    Public 售后电话 As String
    Public 公司电话 As String

  End Structure
  ''' <summary>
  ''' _Config_string is a Structure, so assigning Config_string to another variable copies all its
  ''' fields, and changes to that copy do not reach this module field.
  ''' </summary>
  Public Config_string As _Config_string
#End Region
#Region "主界面相关数据"
  Public BigConfig_1000 As BigConfig
  Public BigConfig_1200 As BigConfig
  Public BigConfig_1100 As BigConfig
  Public BigConfig_1300 As BigConfig
  Public BigConfig_2000 As BigConfig
  Public BigConfig_1800 As BigConfig
  Public BigConfig_2100 As BigConfig
  Public BigConfig_1900 As BigConfig
  Public BigConfig_3500 As BigConfig

  ''' <summary>
  ''' Holds the same sensor, maintenance, input and phone fields as _Config_string but no SPN
  ''' entries, and it is a separate type, so filling Config_string leaves Monitor_string unchanged.
  ''' </summary>
  Public Structure _Monitor_string

    Public 传感器1字符串 As String
    Public 传感器2字符串 As String
    Public 传感器3字符串 As String
    Public 传感器4字符串 As String
    Public 传感器5字符串 As String
    Public 传感器6字符串 As String
    Public 传感器1其他字符串 As String
    Public 传感器2其他字符串 As String
    Public 传感器3其他字符串 As String
    Public 传感器4其他字符串 As String
    Public 传感器5其他字符串 As String
    Public 传感器6其他字符串 As String

    Public 维护1标签 As String
    Public 维护2标签 As String
    Public 维护3标签 As String
    Public 维护4标签 As String
    Public 维护5标签 As String
    Public 维护6标签 As String
    Public 维护7标签 As String
    Public 维护8标签 As String
    Public 维护9标签 As String
    Public 维护10标签 As String

    Public 维护1扩展标签 As String
    Public 维护2扩展标签 As String
    Public 维护3扩展标签 As String
    Public 维护4扩展标签 As String
    Public 维护5扩展标签 As String
    Public 维护6扩展标签 As String
    Public 维护7扩展标签 As String
    Public 维护8扩展标签 As String
    Public 维护9扩展标签 As String
    Public 维护10扩展标签 As String

    Public 输入口1字符串 As String
    Public 输入口2字符串 As String
    Public 输入口3字符串 As String
    Public 输入口4字符串 As String
    Public 输入口5字符串 As String
    Public 输入口6字符串 As String

    Public 输入口1扩展字符串 As String
    Public 输入口2扩展字符串 As String
    Public 输入口3扩展字符串 As String
    Public 输入口4扩展字符串 As String
    Public 输入口5扩展字符串 As String
    Public 输入口6扩展字符串 As String
    Public 公司电话 As String
    Public 售后电话 As String
  End Structure
  ''' <summary>
  ''' Like Config_string, this is a value-type field, so copies taken from it are independent of it.
  ''' </summary>
  Public Monitor_string As _Monitor_string
#End Region
  ''' <summary>
  ''' Starts at 1, while the Boolean flags above start False.
  ''' </summary>
  Public RemoteContorlFlag As Byte = &H1      '远程控制标志位

End Module
