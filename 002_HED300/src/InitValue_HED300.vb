' Fills seven UInt16 arrays with default register values, one per configuration block, then clears
' the Config_string labels. It then wraps each array in a new BigConfig together with that block's
' address value, its word count and a name. Every array is filled before any BigConfig constructor
' receives it, because all construction comes after the assignments. Calling SetInitvalue again
' rewrites every default and assigns fresh objects to the seven BigConfig fields in Define_HED300.
' The arrays are Public, so other code can read or alter the defaults after the call.
Imports HED300.Define_HED300
Module InitValue_HED300
    ''' <summary>
    ''' Bounds are inclusive, so these arrays hold 16, 32, 96, 15, 61, 100 and 60 words, exactly the
    ''' counts passed to the matching BigConfig constructors below. A bound changed here without its
    ''' count leaves the two disagreeing.
    ''' </summary>
    Public InitValue_Config_1200(15) As UInt16
    Public InitValue_Config_1100(31) As UInt16
    Public InitValue_Config_1300(95) As UInt16
    Public InitValue_Config_2000(14) As UInt16
    ''' <summary>
    ''' Only words 0 to 21 are assigned in SetInitvalue. Words 22 to 60 keep the UInt16 default of 0
    ''' but still fall within the count of 61 given to BigConfig_1700.
    ''' </summary>
    Public InitValue_Config_1700(60) As UInt16
    Public InitValue_Config_2100(99) As UInt16
    Public InitValue_Config_1900(59) As UInt16

    '设置初始化值
    Public Sub SetInitvalue()
        '基本设置1
        InitValue_Config_1100(0) = 1   'ModEnum为1是卡口方式，另一个为汽车方式
        ' Words 0 to 31 are set in order with no gaps, so each of the 32 words gets an explicit
        ' default.
        InitValue_Config_1100(1) = 3
        InitValue_Config_1100(2) = 350
        InitValue_Config_1100(3) = 2000
        InitValue_Config_1100(4) = 1
        InitValue_Config_1100(5) = 1100
        InitValue_Config_1100(6) = 1080
        InitValue_Config_1100(7) = 5
        InitValue_Config_1100(8) = 240
        InitValue_Config_1100(9) = 1
        InitValue_Config_1100(10) = 120
        InitValue_Config_1100(11) = 115
        InitValue_Config_1100(12) = 60
        InitValue_Config_1100(13) = 1
        InitValue_Config_1100(14) = 85
        InitValue_Config_1100(15) = 90
        InitValue_Config_1100(16) = 60
        InitValue_Config_1100(17) = 800
        InitValue_Config_1100(18) = 0
        InitValue_Config_1100(19) = 0
        InitValue_Config_1100(20) = 0
        InitValue_Config_1100(21) = 0
        InitValue_Config_1100(22) = 1000
        InitValue_Config_1100(23) = 1500
        InitValue_Config_1100(24) = 0
        InitValue_Config_1100(25) = 0
        InitValue_Config_1100(26) = 0
        ' Words 27 to 31 are set to 65535, the largest value a UInt16 can hold, rather than being
        ' left at 0.
        InitValue_Config_1100(27) = 65535
        InitValue_Config_1100(28) = 65535
        InitValue_Config_1100(29) = 65535
        InitValue_Config_1100(30) = 65535
        InitValue_Config_1100(31) = 65535

        '基本设置2
        InitValue_Config_1200(0) = 1 'ThirteenEnum
        InitValue_Config_1200(1) = 0
        ' 318 is also the initializer of SoftPassword in Define_HED300. The two are separate
        ' values, so changing one default does not change the other.
        InitValue_Config_1200(2) = 318
        InitValue_Config_1200(3) = 0
        InitValue_Config_1200(4) = 0
        InitValue_Config_1200(5) = 5
        InitValue_Config_1200(6) = 5
        InitValue_Config_1200(7) = 5
        InitValue_Config_1200(8) = 1234
        InitValue_Config_1200(9) = 0
        InitValue_Config_1200(10) = 0
        InitValue_Config_1200(11) = 0
        InitValue_Config_1200(12) = 0
        InitValue_Config_1200(13) = 5
        InitValue_Config_1200(14) = 2
        InitValue_Config_1200(15) = 0
        '测速设置
        InitValue_Config_1300(0) = 3
        ' Words 0 to 4 (3, 11, 1, 0, 0) come before the first repeated run.
        InitValue_Config_1300(1) = 11
        InitValue_Config_1300(2) = 1
        InitValue_Config_1300(3) = 0
        InitValue_Config_1300(4) = 0
        ' Words 5 to 37 form a 33-word run that appears again unchanged at words 43 to 75. It runs
        ' 90, 80, 5, 0, 20, 30, 5, then 10 to 80 in steps of 10, twice over, then ten words of
        ' 8224.
        InitValue_Config_1300(5) = 90
        InitValue_Config_1300(6) = 80
        InitValue_Config_1300(7) = 5
        InitValue_Config_1300(8) = 0
        InitValue_Config_1300(9) = 20
        InitValue_Config_1300(10) = 30
        InitValue_Config_1300(11) = 5
        InitValue_Config_1300(12) = 10
        InitValue_Config_1300(13) = 20
        InitValue_Config_1300(14) = 30
        InitValue_Config_1300(15) = 40
        InitValue_Config_1300(16) = 50
        InitValue_Config_1300(17) = 60
        InitValue_Config_1300(18) = 70
        InitValue_Config_1300(19) = 80
        InitValue_Config_1300(20) = 10
        InitValue_Config_1300(21) = 20
        InitValue_Config_1300(22) = 30
        InitValue_Config_1300(23) = 40
        InitValue_Config_1300(24) = 50
        InitValue_Config_1300(25) = 60
        InitValue_Config_1300(26) = 70
        InitValue_Config_1300(27) = 80
        ' Words 28 to 37 all hold 8224. The same ten-word run recurs at 66 to 75 and in every
        ' entry of the 2100 and 1900 blocks, so a change made to one copy leaves the others as
        ' they were.
        InitValue_Config_1300(28) = 8224
        InitValue_Config_1300(29) = 8224
        InitValue_Config_1300(30) = 8224
        InitValue_Config_1300(31) = 8224
        InitValue_Config_1300(32) = 8224
        InitValue_Config_1300(33) = 8224
        InitValue_Config_1300(34) = 8224
        InitValue_Config_1300(35) = 8224
        InitValue_Config_1300(36) = 8224
        InitValue_Config_1300(37) = 8224
        ' Words 38 to 42 are explicit zeros between the two repeated runs.
        InitValue_Config_1300(38) = 0
        InitValue_Config_1300(39) = 0
        InitValue_Config_1300(40) = 0
        InitValue_Config_1300(41) = 0
        InitValue_Config_1300(42) = 0
        '水温设置
        InitValue_Config_1300(43) = 90
        ' Continues the copy of words 5 to 37 with an offset of 38: word 43 equals word 5, word 44
        ' equals word 6, and so on up to word 75.
        InitValue_Config_1300(44) = 80
        InitValue_Config_1300(45) = 5
        InitValue_Config_1300(46) = 0
        InitValue_Config_1300(47) = 20
        InitValue_Config_1300(48) = 30
        InitValue_Config_1300(49) = 5
        InitValue_Config_1300(50) = 10
        InitValue_Config_1300(51) = 20
        InitValue_Config_1300(52) = 30
        InitValue_Config_1300(53) = 40
        InitValue_Config_1300(54) = 50
        InitValue_Config_1300(55) = 60
        InitValue_Config_1300(56) = 70
        InitValue_Config_1300(57) = 80
        InitValue_Config_1300(58) = 10
        InitValue_Config_1300(59) = 20
        InitValue_Config_1300(60) = 30
        InitValue_Config_1300(61) = 40
        InitValue_Config_1300(62) = 50
        InitValue_Config_1300(63) = 60
        InitValue_Config_1300(64) = 70
        InitValue_Config_1300(65) = 80
        InitValue_Config_1300(66) = 8224
        InitValue_Config_1300(67) = 8224
        InitValue_Config_1300(68) = 8224
        InitValue_Config_1300(69) = 8224
        InitValue_Config_1300(70) = 8224
        InitValue_Config_1300(71) = 8224
        InitValue_Config_1300(72) = 8224
        InitValue_Config_1300(73) = 8224
        InitValue_Config_1300(74) = 8224
        InitValue_Config_1300(75) = 8224
        InitValue_Config_1300(76) = 0
        ' Words 76 to 78 (0, 600, 1) follow the second run. The pair 0, 600 appears again at words
        ' 86 and 87.
        InitValue_Config_1300(77) = 600
        InitValue_Config_1300(78) = 1
        '可编程设置
        InitValue_Config_1300(79) = 95
        ' Words 79 to 88 open like the repeated runs but with 95, 93 in place of 90, 80,
        ' continuing 5, 0, 20, 30, 5. They then end with 0, 600, 0 instead of the 10-to-80 series.
        InitValue_Config_1300(80) = 93
        InitValue_Config_1300(81) = 5
        InitValue_Config_1300(82) = 0
        InitValue_Config_1300(83) = 20
        InitValue_Config_1300(84) = 30
        InitValue_Config_1300(85) = 5
        InitValue_Config_1300(86) = 0
        InitValue_Config_1300(87) = 600
        InitValue_Config_1300(88) = 0
        '时钟设置
        InitValue_Config_1300(89) = 90
        ' Words 89 to 92 reuse the 90, 80, 5 start of the repeated runs and end with 1 where those
        ' runs have 0.
        InitValue_Config_1300(90) = 80
        InitValue_Config_1300(91) = 5
        InitValue_Config_1300(92) = 1
        '定时器设置
        InitValue_Config_1300(93) = 124
        InitValue_Config_1300(94) = 138
        ' Word 95 is the last index of InitValue_Config_1300, so all 96 words passed to
        ' BigConfig_1300 have explicit values.
        InitValue_Config_1300(95) = 10
        '开关量设置
        InitValue_Config_1700(0) = 4
        InitValue_Config_1700(1) = 4
        InitValue_Config_1700(2) = 258
        InitValue_Config_1700(3) = 772
        InitValue_Config_1700(4) = 4
        InitValue_Config_1700(5) = 2310
        InitValue_Config_1700(6) = 5383
        InitValue_Config_1700(7) = 2
        InitValue_Config_1700(8) = 2842
        ' From word 9 to word 21, only words 10 and 11 are non-zero.
        InitValue_Config_1700(9) = 0
        InitValue_Config_1700(10) = 1
        InitValue_Config_1700(11) = 1309
        InitValue_Config_1700(12) = 0
        InitValue_Config_1700(13) = 0
        InitValue_Config_1700(14) = 0
        InitValue_Config_1700(15) = 0
        InitValue_Config_1700(16) = 0
        InitValue_Config_1700(17) = 0
        InitValue_Config_1700(18) = 0
        InitValue_Config_1700(19) = 0
        InitValue_Config_1700(20) = 0
        InitValue_Config_1700(21) = 0
        '校准设置
        InitValue_Config_2000(0) = 0
        ' All 15 words of the 2000 block, indices 0 to 14, are assigned, matching the count of 15
        ' given to BigConfig_2000.
        InitValue_Config_2000(1) = 50
        InitValue_Config_2000(2) = 950
        InitValue_Config_2000(3) = 0
        InitValue_Config_2000(4) = 1
        InitValue_Config_2000(5) = 500
        InitValue_Config_2000(6) = 100
        InitValue_Config_2000(7) = 0
        InitValue_Config_2000(8) = 100
        InitValue_Config_2000(9) = 0
        InitValue_Config_2000(10) = 0
        InitValue_Config_2000(11) = 75
        InitValue_Config_2000(12) = 384
        InitValue_Config_2000(13) = 0
        InitValue_Config_2000(14) = 0
        '自定义曲线
        InitValue_Config_2100(0) = 0
        ' The 2100 block is five identical 20-word entries starting at indices 0, 20, 40, 60 and
        ' 80. Each entry runs 0, 30, 0, 10, 0, 2, then four zeros, then ten words of 8224, so
        ' entry k begins at index 20 × k.
        InitValue_Config_2100(1) = 30
        InitValue_Config_2100(2) = 0
        InitValue_Config_2100(3) = 10
        InitValue_Config_2100(4) = 0
        InitValue_Config_2100(5) = 2
        InitValue_Config_2100(6) = 0
        InitValue_Config_2100(7) = 0
        InitValue_Config_2100(8) = 0
        InitValue_Config_2100(9) = 0
        InitValue_Config_2100(10) = 8224
        InitValue_Config_2100(11) = 8224
        InitValue_Config_2100(12) = 8224
        InitValue_Config_2100(13) = 8224
        InitValue_Config_2100(14) = 8224
        InitValue_Config_2100(15) = 8224
        InitValue_Config_2100(16) = 8224
        InitValue_Config_2100(17) = 8224
        InitValue_Config_2100(18) = 8224
        InitValue_Config_2100(19) = 8224
        InitValue_Config_2100(20) = 0
        InitValue_Config_2100(21) = 30
        InitValue_Config_2100(22) = 0
        InitValue_Config_2100(23) = 10
        InitValue_Config_2100(24) = 0
        InitValue_Config_2100(25) = 2
        InitValue_Config_2100(26) = 0
        InitValue_Config_2100(27) = 0
        InitValue_Config_2100(28) = 0
        InitValue_Config_2100(29) = 0
        InitValue_Config_2100(30) = 8224
        InitValue_Config_2100(31) = 8224
        InitValue_Config_2100(32) = 8224
        InitValue_Config_2100(33) = 8224
        InitValue_Config_2100(34) = 8224
        InitValue_Config_2100(35) = 8224
        InitValue_Config_2100(36) = 8224
        InitValue_Config_2100(37) = 8224
        InitValue_Config_2100(38) = 8224
        InitValue_Config_2100(39) = 8224
        InitValue_Config_2100(40) = 0
        InitValue_Config_2100(41) = 30
        InitValue_Config_2100(42) = 0
        InitValue_Config_2100(43) = 10
        InitValue_Config_2100(44) = 0
        InitValue_Config_2100(45) = 2
        InitValue_Config_2100(46) = 0
        InitValue_Config_2100(47) = 0
        InitValue_Config_2100(48) = 0
        InitValue_Config_2100(49) = 0
        InitValue_Config_2100(50) = 8224
        InitValue_Config_2100(51) = 8224
        InitValue_Config_2100(52) = 8224
        InitValue_Config_2100(53) = 8224
        InitValue_Config_2100(54) = 8224
        InitValue_Config_2100(55) = 8224
        InitValue_Config_2100(56) = 8224
        InitValue_Config_2100(57) = 8224
        InitValue_Config_2100(58) = 8224
        InitValue_Config_2100(59) = 8224
        InitValue_Config_2100(60) = 0
        InitValue_Config_2100(61) = 30
        InitValue_Config_2100(62) = 0
        InitValue_Config_2100(63) = 10
        InitValue_Config_2100(64) = 0
        InitValue_Config_2100(65) = 2
        InitValue_Config_2100(66) = 0
        InitValue_Config_2100(67) = 0
        InitValue_Config_2100(68) = 0
        InitValue_Config_2100(69) = 0
        InitValue_Config_2100(70) = 8224
        InitValue_Config_2100(71) = 8224
        InitValue_Config_2100(72) = 8224
        InitValue_Config_2100(73) = 8224
        InitValue_Config_2100(74) = 8224
        InitValue_Config_2100(75) = 8224
        InitValue_Config_2100(76) = 8224
        InitValue_Config_2100(77) = 8224
        InitValue_Config_2100(78) = 8224
        InitValue_Config_2100(79) = 8224
        ' The fifth entry ends at index 99, the array's last element, so all 100 words passed to
        ' BigConfig_2100 are set.
        InitValue_Config_2100(80) = 0
        InitValue_Config_2100(81) = 30
        InitValue_Config_2100(82) = 0
        InitValue_Config_2100(83) = 10
        InitValue_Config_2100(84) = 0
        InitValue_Config_2100(85) = 2
        InitValue_Config_2100(86) = 0
        InitValue_Config_2100(87) = 0
        InitValue_Config_2100(88) = 0
        InitValue_Config_2100(89) = 0
        InitValue_Config_2100(90) = 8224
        InitValue_Config_2100(91) = 8224
        InitValue_Config_2100(92) = 8224
        InitValue_Config_2100(93) = 8224
        InitValue_Config_2100(94) = 8224
        InitValue_Config_2100(95) = 8224
        InitValue_Config_2100(96) = 8224
        InitValue_Config_2100(97) = 8224
        InitValue_Config_2100(98) = 8224
        InitValue_Config_2100(99) = 8224
        '后处理器
        InitValue_Config_1900(0) = 0
        ' The 1900 block is four 15-word entries starting at 0, 15, 30 and 45. Each entry is 0, 0,
        ' 0, 0, 20 followed by ten words of 8224.
        InitValue_Config_1900(1) = 0
        InitValue_Config_1900(2) = 0
        InitValue_Config_1900(3) = 0
        InitValue_Config_1900(4) = 20
        InitValue_Config_1900(5) = 8224
        InitValue_Config_1900(6) = 8224
        InitValue_Config_1900(7) = 8224
        InitValue_Config_1900(8) = 8224
        InitValue_Config_1900(9) = 8224
        InitValue_Config_1900(10) = 8224
        InitValue_Config_1900(11) = 8224
        InitValue_Config_1900(12) = 8224
        InitValue_Config_1900(13) = 8224
        InitValue_Config_1900(14) = 8224
        InitValue_Config_1900(15) = 0
        InitValue_Config_1900(16) = 0
        InitValue_Config_1900(17) = 0
        InitValue_Config_1900(18) = 0
        InitValue_Config_1900(19) = 20
        InitValue_Config_1900(20) = 8224
        InitValue_Config_1900(21) = 8224
        InitValue_Config_1900(22) = 8224
        InitValue_Config_1900(23) = 8224
        InitValue_Config_1900(24) = 8224
        InitValue_Config_1900(25) = 8224
        InitValue_Config_1900(26) = 8224
        InitValue_Config_1900(27) = 8224
        InitValue_Config_1900(28) = 8224
        InitValue_Config_1900(29) = 8224
        InitValue_Config_1900(30) = 0
        InitValue_Config_1900(31) = 0
        InitValue_Config_1900(32) = 0
        InitValue_Config_1900(33) = 0
        InitValue_Config_1900(34) = 20
        InitValue_Config_1900(35) = 8224
        InitValue_Config_1900(36) = 8224
        InitValue_Config_1900(37) = 8224
        InitValue_Config_1900(38) = 8224
        InitValue_Config_1900(39) = 8224
        InitValue_Config_1900(40) = 8224
        InitValue_Config_1900(41) = 8224
        InitValue_Config_1900(42) = 8224
        InitValue_Config_1900(43) = 8224
        InitValue_Config_1900(44) = 8224
        InitValue_Config_1900(45) = 0
        InitValue_Config_1900(46) = 0
        ' The only word that differs between the four 1900 entries: the entry starting at index 45
        ' has 2 in its third position, where the others have 0.
        InitValue_Config_1900(47) = 2
        InitValue_Config_1900(48) = 0
        InitValue_Config_1900(49) = 20
        InitValue_Config_1900(50) = 8224
        InitValue_Config_1900(51) = 8224
        InitValue_Config_1900(52) = 8224
        InitValue_Config_1900(53) = 8224
        InitValue_Config_1900(54) = 8224
        InitValue_Config_1900(55) = 8224
        InitValue_Config_1900(56) = 8224
        InitValue_Config_1900(57) = 8224
        InitValue_Config_1900(58) = 8224
        InitValue_Config_1900(59) = 8224


        ' Every Config_string label is reset to an empty string, so a repeat call clears any text
        ' set since the last one. Monitor_string is not touched.
        Config_string.传感器1字符串 = ""
        Config_string.传感器2字符串 = ""
        Config_string.维护1标签 = ""
        Config_string.维护2标签 = ""
        Config_string.维护3标签 = ""
        Config_string.维护4标签 = ""
        Config_string.维护5标签 = ""
        Config_string.输入口1字符串 = ""
        Config_string.输入口2字符串 = ""
        Config_string.输入口3字符串 = ""
        Config_string.输入口4字符串 = ""
        ' Each call passes the defaults array, the address value with the same block number, the
        ' array's element count and a name built from that number. A new block needs all four kept
        ' in step.
        BigConfig_1200 = New BigConfig(InitValue_Config_1200, Addr_Config_1200, 16, "Config_1200")
        BigConfig_1100 = New BigConfig(InitValue_Config_1100, Addr_Config_1100, 32, "Config_1100")
        BigConfig_1300 = New BigConfig(InitValue_Config_1300, Addr_Config_1300, 96, "Config_1300")
        BigConfig_2000 = New BigConfig(InitValue_Config_2000, Addr_Config_2000, 15, "Config_2000")
        BigConfig_1700 = New BigConfig(InitValue_Config_1700, Addr_Config_1700, 61, "Config_1700")
        BigConfig_2100 = New BigConfig(InitValue_Config_2100, Addr_Config_2100, 100, "Config_2100")
        ' BigConfig_1900 is built last. After this line, each of the seven InitValue arrays has
        ' its own BigConfig.
        BigConfig_1900 = New BigConfig(InitValue_Config_1900, Addr_Config_1900, 60, "Config_1900")
    End Sub

End Module
