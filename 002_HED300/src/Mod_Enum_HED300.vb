''' <summary>
''' The register layout of this part's pages is HED200's: these are the members of HED200's
''' Mod_Enum_HED200 that this part uses, with the same names and values.
''' </summary>
Friend Module Mod_Enum_HED300
    Public Addr_Config_1200 As UInt16 = 1200
    Public Addr_Config_1100 As UInt16 = 1100
    Public Addr_Config_1300 As UInt16 = 1300
    Public Addr_Config_1900 As UInt16 = 1900
    Public Addr_Config_2000 As UInt16 = 2000
    Public Addr_Config_1700 As UInt16 = 1700
    Public Addr_Config_2100 As UInt16 = 2100

    Public Enum Config_1300
        传感器1类型 = 0
        传感器1曲线类型 = 1
        传感器1显示单位 = 3
        传感器2类型 = 38
        传感器2曲线类型 = 39
        传感器2显示单位 = 41
    End Enum

    Public Enum JianKong
        传感器1数值 = 41
        传感器2数值 = 43
    End Enum
End Module
