''' <summary>
''' Register addresses of the controller's tables and the offsets the pages name.
''' </summary>
Friend Module Mod_Enum_HED300
    Public Addr_Config_1000 As UInt16 = 1000
    Public Addr_Config_1100 As UInt16 = 1100
    Public Addr_Config_1200 As UInt16 = 1200
    Public Addr_Config_1300 As UInt16 = 1300
    Public Addr_Config_1800 As UInt16 = 1800
    Public Addr_Config_2000 As UInt16 = 2000
    Public Addr_Config_2100 As UInt16 = 2100
    Public Addr_Config_3500 As UInt16 = 3500

    ''' <summary>The 144 monitor registers (RealTimeData) start here.</summary>
    Public JianKongAddr As UInt16 = 100
    ''' <summary>The 52 calibration registers (JZSJData) start here.</summary>
    Public CompanyJZAddr As UInt16 = 3000

    ''' <summary>
    ''' Each flexible sensor takes 65 registers of table 1300: type, curve type, open action and
    ''' display unit first, its two 15-register names at 35 and 50.
    ''' </summary>
    Public Enum Config_1300
        传感器1类型 = 0
        传感器1曲线类型 = 1
        传感器1显示单位 = 3
        传感器2类型 = 65
        传感器2曲线类型 = 66
        传感器2显示单位 = 68
        传感器3类型 = 130
        传感器3曲线类型 = 131
        传感器3显示单位 = 133
        传感器4类型 = 195
        传感器4曲线类型 = 196
        传感器4显示单位 = 198
        传感器5类型 = 260
        传感器5曲线类型 = 261
        传感器5显示单位 = 263
        传感器6类型 = 325
        传感器6曲线类型 = 326
        传感器6显示单位 = 328
    End Enum

    ''' <summary>
    ''' Offsets in RealTimeData. Each flexible sensor's value follows its resistance (17, 19 ... 27).
    ''' </summary>
    Public Enum JianKong
        传感器1数值可编程1 = 18
        传感器2数值可编程2 = 20
        传感器3数值可编程3 = 22
        传感器4数值可编程4 = 24
        传感器5数值可编程5 = 26
        传感器6数值可编程6 = 28
    End Enum
End Module
