''' <summary>
''' Factory defaults for each parameter group. For each array, the declared upper bound plus one
''' must equal the word count that SetInitvalue passes to the matching BigConfig.
''' </summary>
Module InitValue_HED200   '初始化值
    ''' <summary>
    ''' For example, (15) gives 16 elements, which matches the 16 passed for Config_1200.
    ''' </summary>
    Public InitValue_Config_1200(15) As UInt16
    ''' <summary>
    ''' (39) gives 40 elements to match the 40 passed for Config_1100. Every _1100设置发动机参数 member
    ''' used below must map to 0 to 39. A member beyond 39 makes its assignment throw
    ''' IndexOutOfRangeException when SetInitvalue runs, not when the project builds.
    ''' </summary>
    Public InitValue_Config_1100(39) As UInt16
    ''' <summary>
    ''' 186 elements. Four 38-word blocks fill 0 to 151, eight 3-word triples fill 152 to 175, and
    ''' ten more slots run from 176 to 185, so 4 × 38 + 8 × 3 + 10 = 186.
    ''' </summary>
    Public InitValue_Config_1300(185) As UInt16   '2400
    ''' <summary>
    ''' 33 elements, matching the 33 passed for Config_2000. Only two named 电压 slots are assigned
    ''' below, so at least 31 words keep whatever the array already holds.
    ''' </summary>
    Public InitValue_Config_2000(32) As UInt16
    ''' <summary>
    ''' 61 elements for the 61 passed to BigConfig_1700. Twenty-one slots are written by name below.
    ''' </summary>
    Public InitValue_Config_1700(60) As UInt16
    ''' <summary>
    ''' 100 elements, laid out below as five 20-word blocks: one written by name and four by index
    ''' at 20, 40, 60 and 80.
    ''' </summary>
    Public InitValue_Config_2100(99) As UInt16
    ''' <summary>
    ''' 60 elements, laid out below as four 15-word blocks starting at 0, 15, 30 and 45.
    ''' </summary>
    Public InitValue_Config_1900(59) As UInt16
    ''' <summary>
    ''' 200 elements, the largest group. SetInitvalue writes only slots 0 to 9, so on a first run
    ''' 190 words keep the zero a new UInt16 array starts with.
    ''' </summary>
    Public InitValue_Config_2300(199) As UInt16

    ''' <summary>
    ''' This fills every default array, resets Config_string, and then builds the eight BigConfig
    ''' objects. A slot never assigned here stays 0 in a new array. Running it a second time does
    ''' not clear the arrays first, so any slot not listed here keeps whatever was last stored in
    ''' it. It also replaces all eight BigConfig globals with new objects.
    ''' </summary>
    Sub SetInitvalue()

        '-------------1100设置发动机参数------------------------------------------------------
        InitValue_Config_1100(_1100设置发动机参数.底部水箱报警值) = 1180
        ' Each index here is an _1100设置发动机参数 member, so the enum's numbering decides which slot a
        ' value lands in, not the order of these lines. If two members share a number, the later
        ' line silently overwrites the earlier one.
        InitValue_Config_1100(_1100设置发动机参数.机油压力上限值) = 3         '1100的值读出来除10
        InitValue_Config_1100(_1100设置发动机参数.水压上限报警值) = 350
        InitValue_Config_1100(_1100设置发动机参数.转速上限报警设置值) = 2000
        ' Writing 0 explicitly is not redundant. When SetInitvalue runs again, it overwrites
        ' whatever a previous run or other code stored in this slot. The same holds for every
        ' other explicit 0 in this sub.
        InitValue_Config_1100(_1100设置发动机参数.高速限速) = 0
        InitValue_Config_1100(_1100设置发动机参数.额定转速值) = 1100
        InitValue_Config_1100(_1100设置发动机参数.低怠速值) = 1080
        InitValue_Config_1100(_1100设置发动机参数.限速转速) = 5      '1100的值读出来除10
        InitValue_Config_1100(_1100设置发动机参数.费用单位) = 240
        InitValue_Config_1100(_1100设置发动机参数.初始累计费用) = 0
        InitValue_Config_1100(_1100设置发动机参数.速度单位) = 120
        InitValue_Config_1100(_1100设置发动机参数.累计时间) = 115
        InitValue_Config_1100(_1100设置发动机参数.累计里程) = 60
        InitValue_Config_1100(_1100设置发动机参数.累计油耗) = 0
        InitValue_Config_1100(_1100设置发动机参数.累计水耗) = 85
        InitValue_Config_1100(_1100设置发动机参数.总油耗) = 90
        InitValue_Config_1100(_1100设置发动机参数.设定转速调定点) = 60
        InitValue_Config_1100(_1100设置发动机参数.加载时转速下降速率) = 800
        InitValue_Config_1100(_1100设置发动机参数.转速下降时间) = 0
        InitValue_Config_1100(_1100设置发动机参数.最低设定转速) = 80
        InitValue_Config_1100(_1100设置发动机参数.调速器最高设定转速调节点) = 100

        InitValue_Config_1100(_1100设置发动机参数.流量调节率) = 10
        InitValue_Config_1100(_1100设置发动机参数.设定转速调定点范围) = 10
        InitValue_Config_1100(_1100设置发动机参数.校验用转速设定点) = 0
        InitValue_Config_1100(_1100设置发动机参数.最小油量密度) = 1140
        InitValue_Config_1100(_1100设置发动机参数.功率变化率) = 5
        InitValue_Config_1100(_1100设置发动机参数.幅度偏移量) = 0
        ' The divide-by-10 in the trailing comment is not applied in this module, so the array
        ' word is 1400, not 140.
        InitValue_Config_1100(_1100设置发动机参数.目标速度) = 1400                            '1100的值读出来除10
        InitValue_Config_1100(_1100设置发动机参数.燃油喷射正时增加) = 1500
        InitValue_Config_1100(_1100设置发动机参数.燃油喷射正时减小) = 0
        InitValue_Config_1100(_1100设置发动机参数.判断过滤桶差的压力值) = 3075
        InitValue_Config_1100(_1100设置发动机参数.正常速度) = 1350
        InitValue_Config_1100(_1100设置发动机参数.EGR转矩降低值) = 0
        InitValue_Config_1100(_1100设置发动机参数.正时速度变化率) = 20
        InitValue_Config_1100(_1100设置发动机参数.柴油密度DPF再生开关) = 10
        InitValue_Config_1100(_1100设置发动机参数.燃油输送速度) = 5
        InitValue_Config_1100(_1100设置发动机参数.CC参考速度) = 0
        InitValue_Config_1100(_1100设置发动机参数.控油温度) = 30
        InitValue_Config_1100(_1100设置发动机参数.路况) = 5

        '-------------1200设置通用---------------------------------------------------------------

        InitValue_Config_1200(_1200设置通用.传至用远程控制单元) = 1                   '1200的选择单位：1 为真
        InitValue_Config_1200(_1200设置通用.选择远程控制单元) = 0   '1200的选择单位：0 为普通 
        ' 318 equals SoftPassword (&H13E) in Define_HED200.
        InitValue_Config_1200(_1200设置通用.软件密码设置) = 318
        InitValue_Config_1200(_1200设置通用.SMARTGEN密码输入1) = 0
        InitValue_Config_1200(_1200设置通用.SMARTGEN密码输入2) = 0

        InitValue_Config_1200(_1200设置通用.取消CAN通讯故障报警) = 5

        InitValue_Config_1200(_1200设置通用.ATSPN和FMI文件设置) = 5
        InitValue_Config_1200(_1200设置通用.使用从地址) = 5
        InitValue_Config_1200(_1200设置通用.无干扰观察) = 1234
        InitValue_Config_1200(_1200设置通用.时间设置) = 0  '标准时间设置
        InitValue_Config_1200(_1200设置通用.日期设置) = 0  '标准时间设置
        ' These two slots are set by index rather than by enum name, so they will not follow a
        ' renumbering of _1200设置通用.
        InitValue_Config_1200(11) = 0
        InitValue_Config_1200(12) = 0

        ' Named and numbered writes in this section add up to 16, one per slot of the 16-word
        ' array. They cover every slot only if these enum members are distinct and none of them is
        ' 11 or 12.
        InitValue_Config_1200(_1200设置通用.加速器踏板) = 5
        InitValue_Config_1200(_1200设置通用.车速传感器) = 2
        InitValue_Config_1200(_1200设置通用.算水孔直径) = 0   '1200的选择单位：mm

        '-------------1300设置发动机监控界面--------------------------------------------------
        InitValue_Config_1300(_1300设置发动机监控界面.语言选择) = 5    '19年7月12重新定义语言，数据类型不变
        ' The 28 named writes from 语言选择 to 气压阀位传感器阀位范围8 are expected to fill slots 0 to 27 in this
        ' order. The copies at 38, 76 and 114 repeat the same offsets, and the run of 8224
        ' starting at 28 assumes the enum stops at 27.
        InitValue_Config_1300(_1300设置发动机监控界面.时间显示功能) = 11
        InitValue_Config_1300(_1300设置发动机监控界面.转速表盘显示内容) = 1 'enum 里面是16个结构，8个位
        InitValue_Config_1300(_1300设置发动机监控界面.发动机ECU选择) = 0      '1300不能读出来00，当不是３时，自己写成0
        InitValue_Config_1300(_1300设置发动机监控界面.数字仪表板) = 0  ' 1300这一行 *2,因为1300读出来的系数是*0.5
        InitValue_Config_1300(_1300设置发动机监控界面.速度限制动力降低到) = 90
        InitValue_Config_1300(_1300设置发动机监控界面.报警声音重复时间) = 80
        InitValue_Config_1300(_1300设置发动机监控界面.报警时间持续设置) = 5
        InitValue_Config_1300(_1300设置发动机监控界面.紧急停止刹车踏板角度) = 0
        InitValue_Config_1300(_1300设置发动机监控界面.气压阀位传感器阀位传感器1) = 20
        InitValue_Config_1300(_1300设置发动机监控界面.气压阀位传感器阀位传感器2) = 30
        InitValue_Config_1300(_1300设置发动机监控界面.气压阀位传感器阀位传感器3) = 5
        InitValue_Config_1300(_1300设置发动机监控界面.气压阀位传感器阀位表示精度1) = 10
        InitValue_Config_1300(_1300设置发动机监控界面.气压阀位传感器阀位表示精度2) = 20
        InitValue_Config_1300(_1300设置发动机监控界面.气压阀位传感器阀位表示精度3) = 30
        InitValue_Config_1300(_1300设置发动机监控界面.气压阀位传感器阀位表示精度4) = 40
        InitValue_Config_1300(_1300设置发动机监控界面.气压阀位传感器阀位表示精度5) = 50
        InitValue_Config_1300(_1300设置发动机监控界面.气压阀位传感器阀位表示精度6) = 60
        InitValue_Config_1300(_1300设置发动机监控界面.气压阀位传感器阀位表示精度7) = 70
        InitValue_Config_1300(_1300设置发动机监控界面.气压阀位传感器阀位表示精度8) = 80
        InitValue_Config_1300(_1300设置发动机监控界面.气压阀位传感器阀位范围1) = 10
        InitValue_Config_1300(_1300设置发动机监控界面.气压阀位传感器阀位范围2) = 20
        InitValue_Config_1300(_1300设置发动机监控界面.气压阀位传感器阀位范围3) = 30
        InitValue_Config_1300(_1300设置发动机监控界面.气压阀位传感器阀位范围4) = 40
        InitValue_Config_1300(_1300设置发动机监控界面.气压阀位传感器阀位范围5) = 50
        InitValue_Config_1300(_1300设置发动机监控界面.气压阀位传感器阀位范围6) = 60
        InitValue_Config_1300(_1300设置发动机监控界面.气压阀位传感器阀位范围7) = 70
        InitValue_Config_1300(_1300设置发动机监控界面.气压阀位传感器阀位范围8) = 80
        ' Slots 28 to 37 are ten words of 8224. The same ten-word run closes each 38-word block
        ' below.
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

        ' A second 38-word block starts here and runs to 75. The blocks at 76 and 114 follow the
        ' same shape. Each block has five leading words, two timing words, three sensor words,
        ' eight values from 10 to 80, another eight from 10 to 80, and ten words of 8224. The
        ' leading words differ from block to block.
        InitValue_Config_1300(38) = 0
        InitValue_Config_1300(39) = 0
        ' The third word of every block is 1: slot 2 (转速表盘显示内容), then 40, 78 and 116.
        InitValue_Config_1300(40) = 1
        InitValue_Config_1300(41) = 0
        InitValue_Config_1300(42) = 0
        ' Offsets 5 and 6 of this block land on 43 and 44. They hold the same 90 and 80 as the
        ' named 速度限制动力降低到 and 报警声音重复时间 in the first block.
        InitValue_Config_1300(43) = 90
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
        ' The trailing run of each block sits at start + 28 to start + 37. For this block that is
        ' 38 + 28 = 66 through 38 + 37 = 75.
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

        ' The third block covers 76 to 113. Here 81 and 82 are 95 and 93, where the other blocks
        ' have 90 and 80.
        InitValue_Config_1300(76) = 1
        ' The first two words differ per block: 5 and 11 in the first, 0 and 0 in the second, 1
        ' and 9 here, and 2 and 9 in the fourth, which starts at 114.
        InitValue_Config_1300(77) = 9
        InitValue_Config_1300(78) = 1
        InitValue_Config_1300(79) = 0
        InitValue_Config_1300(80) = 0
        InitValue_Config_1300(81) = 95
        InitValue_Config_1300(82) = 93
        InitValue_Config_1300(83) = 5
        InitValue_Config_1300(84) = 0
        InitValue_Config_1300(85) = 20
        InitValue_Config_1300(86) = 30
        InitValue_Config_1300(87) = 5
        InitValue_Config_1300(88) = 10
        InitValue_Config_1300(89) = 20
        InitValue_Config_1300(90) = 30
        InitValue_Config_1300(91) = 40
        InitValue_Config_1300(92) = 50
        InitValue_Config_1300(93) = 60
        InitValue_Config_1300(94) = 70
        InitValue_Config_1300(95) = 80
        InitValue_Config_1300(96) = 10
        InitValue_Config_1300(97) = 20
        InitValue_Config_1300(98) = 30
        InitValue_Config_1300(99) = 40
        InitValue_Config_1300(100) = 50
        InitValue_Config_1300(101) = 60
        InitValue_Config_1300(102) = 70
        InitValue_Config_1300(103) = 80
        InitValue_Config_1300(104) = 8224
        InitValue_Config_1300(105) = 8224
        InitValue_Config_1300(106) = 8224
        InitValue_Config_1300(107) = 8224
        InitValue_Config_1300(108) = 8224
        InitValue_Config_1300(109) = 8224
        InitValue_Config_1300(110) = 8224
        InitValue_Config_1300(111) = 8224
        InitValue_Config_1300(112) = 8224
        InitValue_Config_1300(113) = 8224

        ' The fourth block covers 114 to 151. Here 123 and 124 are 124 and 138, where the other
        ' blocks have 20 and 30.
        InitValue_Config_1300(114) = 2
        InitValue_Config_1300(115) = 9
        InitValue_Config_1300(116) = 1
        InitValue_Config_1300(117) = 0
        InitValue_Config_1300(118) = 0
        InitValue_Config_1300(119) = 90
        InitValue_Config_1300(120) = 80
        InitValue_Config_1300(121) = 5
        InitValue_Config_1300(122) = 0
        InitValue_Config_1300(123) = 124
        InitValue_Config_1300(124) = 138
        InitValue_Config_1300(125) = 5
        InitValue_Config_1300(126) = 10
        InitValue_Config_1300(127) = 20
        InitValue_Config_1300(128) = 30
        InitValue_Config_1300(129) = 40
        InitValue_Config_1300(130) = 50
        InitValue_Config_1300(131) = 60
        InitValue_Config_1300(132) = 70
        InitValue_Config_1300(133) = 80
        InitValue_Config_1300(134) = 10
        InitValue_Config_1300(135) = 20
        InitValue_Config_1300(136) = 30
        InitValue_Config_1300(137) = 40
        InitValue_Config_1300(138) = 50
        InitValue_Config_1300(139) = 60
        InitValue_Config_1300(140) = 70
        InitValue_Config_1300(141) = 80
        ' This run, 114 + 28 = 142 to 151, ends the last block, and the triples start right after
        ' it at 152.
        InitValue_Config_1300(142) = 8224
        InitValue_Config_1300(143) = 8224
        InitValue_Config_1300(144) = 8224
        InitValue_Config_1300(145) = 8224
        InitValue_Config_1300(146) = 8224
        InitValue_Config_1300(147) = 8224
        InitValue_Config_1300(148) = 8224
        InitValue_Config_1300(149) = 8224
        InitValue_Config_1300(150) = 8224
        InitValue_Config_1300(151) = 8224

        ' Slots 152 to 175 are eight triples of 0, 100, 5.
        InitValue_Config_1300(152) = 0
        ' Each triple starts at 152 + 3k for k = 0 to 7, and its 100 sits at 153 + 3k. So k = 7
        ' puts the 100 at 174 and ends the run at 175.
        InitValue_Config_1300(153) = 100
        InitValue_Config_1300(154) = 5
        InitValue_Config_1300(155) = 0
        InitValue_Config_1300(156) = 100
        InitValue_Config_1300(157) = 5
        InitValue_Config_1300(158) = 0
        InitValue_Config_1300(159) = 100
        InitValue_Config_1300(160) = 5
        InitValue_Config_1300(161) = 0
        InitValue_Config_1300(162) = 100
        InitValue_Config_1300(163) = 5
        InitValue_Config_1300(164) = 0
        InitValue_Config_1300(165) = 100
        InitValue_Config_1300(166) = 5
        InitValue_Config_1300(167) = 0
        InitValue_Config_1300(168) = 100
        InitValue_Config_1300(169) = 5
        InitValue_Config_1300(170) = 0
        InitValue_Config_1300(171) = 100
        InitValue_Config_1300(172) = 5
        InitValue_Config_1300(173) = 0
        InitValue_Config_1300(174) = 100
        InitValue_Config_1300(175) = 5

        ' Slots 176 and 177 are skipped and stay 0, as do 180 to 185. The array ends at 185, which
        ' gives the 186 words passed to BigConfig_1300.
        InitValue_Config_1300(178) = 1
        InitValue_Config_1300(179) = 1

        '-------------1700设置自动节油怠速--------------------------------------------------
        InitValue_Config_1700(_1700设置自动节油怠速.节油怠速功能使能) = 3
        ' Of the 61 words in this group, only the named slots set here get a value. All other
        ' slots stay 0.
        InitValue_Config_1700(_1700设置自动节油怠速.节油怠速触发转速须满足) = 4
        ' Values in this group are stored exactly as written, for example 4 here and 10 for
        ' 节油怠速关闭外部温度. This module applies no scale factor to them.
        InitValue_Config_1700(_1700设置自动节油怠速.节油怠速启动水温要求) = 1
        InitValue_Config_1700(_1700设置自动节油怠速.节油怠速启动油温要求) = 3
        InitValue_Config_1700(_1700设置自动节油怠速.节油怠速启动电池电压) = 2
        InitValue_Config_1700(_1700设置自动节油怠速.节油怠速启动大气压力) = 4
        InitValue_Config_1700(_1700设置自动节油怠速.节油怠速启动外部温度要求) = 2
        InitValue_Config_1700(_1700设置自动节油怠速.EGR进气歧管加热温度要求) = 5
        InitValue_Config_1700(_1700设置自动节油怠速.节油怠速关闭水温) = 7
        InitValue_Config_1700(_1700设置自动节油怠速.节油怠速关闭油温) = 0
        InitValue_Config_1700(_1700设置自动节油怠速.节油怠速关闭电池电压) = 0
        InitValue_Config_1700(_1700设置自动节油怠速.节油怠速关闭大气压力) = 1
        InitValue_Config_1700(_1700设置自动节油怠速.节油怠速关闭外部温度) = 10
        InitValue_Config_1700(_1700设置自动节油怠速.EGR进气菐管加热温度) = 0
        InitValue_Config_1700(_1700设置自动节油怠速.节油怠速持续时间) = 0
        InitValue_Config_1700(_1700设置自动节油怠速.允许打开惯性滑行功能) = 0

        InitValue_Config_1700(_1700设置自动节油怠速.电源输出控制) = 0
        InitValue_Config_1700(_1700设置自动节油怠速.强制加热输出控制) = 0

        InitValue_Config_1700(_1700设置自动节油怠速.打开辅助冷却风扇允许温度) = 0
        InitValue_Config_1700(_1700设置自动节油怠速.打开辅助冷却风扇允许水温) = 0
        ' This is the 21st named write in the group. With 61 slots, at least 40 of them get no
        ' value from SetInitvalue.
        InitValue_Config_1700(_1700设置自动节油怠速.自动节油怠速模式) = 0


        '-------------1900设置自动泵站1--------------------------------------------------
        InitValue_Config_1900(_1900设置自动泵站1.输入端赋值方式) = 0
        ' The 14 named writes, 4 settings and 10 标签 words, are expected to take slots 0 to 13.
        ' Only then do slot 14 and the numbered blocks at 15, 30 and 45 line up with them.
        InitValue_Config_1900(_1900设置自动泵站1.自动泵站模式1) = 0
        InitValue_Config_1900(_1900设置自动泵站1.自动打开压力) = 0
        InitValue_Config_1900(_1900设置自动泵站1.自动泵站滞后电压) = 0
        ' 标签1 holds the 20 that sits at block start + 4 in each later block. The nine named words
        ' after it are all 8224.
        InitValue_Config_1900(_1900设置自动泵站1.只计油箱部门标签1) = 20
        InitValue_Config_1900(_1900设置自动泵站1.只计油箱部门标签2) = 8224
        InitValue_Config_1900(_1900设置自动泵站1.只计油箱部门标签3) = 8224
        InitValue_Config_1900(_1900设置自动泵站1.只计油箱部门标签4) = 8224
        InitValue_Config_1900(_1900设置自动泵站1.只计油箱部门标签5) = 8224
        InitValue_Config_1900(_1900设置自动泵站1.只计油箱部门标签6) = 8224
        InitValue_Config_1900(_1900设置自动泵站1.只计油箱部门标签7) = 8224
        InitValue_Config_1900(_1900设置自动泵站1.只计油箱部门标签8) = 8224
        InitValue_Config_1900(_1900设置自动泵站1.只计油箱部门标签9) = 8224
        InitValue_Config_1900(_1900设置自动泵站1.只计油箱部门标签10) = 8224
        ' This slot completes the first 15-word block. The blocks starting at 15, 30 and 45 each
        ' repeat the pattern of four words, a 20, and ten words of 8224. Four blocks give the 60
        ' words passed to BigConfig_1900.
        InitValue_Config_1900(14) = 8224
        ' Block two runs from 15 to 29: 0 at 15 to 18, 20 at 15 + 4 = 19, then 8224 from 20 to 29.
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
        ' Block three runs from 30 to 44, with its 20 at 34. Block four, from 45 to 59, puts its
        ' 20 at 49.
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
        ' This is the only value that differs between the four blocks: the third word of the last
        ' block is 2 instead of 0.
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

        '-------------2000传感器1--------------------------------------------------
        InitValue_Config_2000(_2000传感器1.电压_16进制_上限值) = 0
        ' This and the line above are the only writes to Config_2000, and both are 0, so on a
        ' first run every one of its 33 words is zero.
        InitValue_Config_2000(_2000传感器1.电压_16进制_和_下限值) = 0
        '-------------2100互相联系--------------------------------------------------
        InitValue_Config_2100(_2100互相联系.关闭发动机存储里程时间) = 0
        ' The named writes match the numbered copies below only if 关闭发动机存储里程时间 is slot 0 and
        ' 柴油机标签n is slot n. That gives a first block of 20 words, 0 to 19.
        InitValue_Config_2100(_2100互相联系.柴油机标签1) = 30
        InitValue_Config_2100(_2100互相联系.柴油机标签2) = 0
        InitValue_Config_2100(_2100互相联系.柴油机标签3) = 10 '1100 的值读出来除 10。
        InitValue_Config_2100(_2100互相联系.柴油机标签4) = 0
        InitValue_Config_2100(_2100互相联系.柴油机标签5) = 2
        InitValue_Config_2100(_2100互相联系.柴油机标签6) = 0
        InitValue_Config_2100(_2100互相联系.柴油机标签7) = 0
        InitValue_Config_2100(_2100互相联系.柴油机标签8) = 0
        InitValue_Config_2100(_2100互相联系.柴油机标签9) = 0
        InitValue_Config_2100(_2100互相联系.柴油机标签10) = 8224
        InitValue_Config_2100(_2100互相联系.柴油机标签11) = 8224
        InitValue_Config_2100(_2100互相联系.柴油机标签12) = 8224
        InitValue_Config_2100(_2100互相联系.柴油机标签13) = 8224
        InitValue_Config_2100(_2100互相联系.柴油机标签14) = 8224
        InitValue_Config_2100(_2100互相联系.柴油机标签15) = 8224
        InitValue_Config_2100(_2100互相联系.柴油机标签16) = 8224
        InitValue_Config_2100(_2100互相联系.柴油机标签17) = 8224
        InitValue_Config_2100(_2100互相联系.柴油机标签18) = 8224
        InitValue_Config_2100(_2100互相联系.柴油机标签19) = 8224
        ' Slots 20 to 99 are four exact copies of the first 20 words. Block k starts at 20k, with
        ' 30 at 20k + 1, 10 at 20k + 3, 2 at 20k + 5, and 8224 from 20k + 10 to 20k + 19, so k = 3
        ' puts the 2 at 65. Unlike 1300 and 1900, no block here differs from the others.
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
        '-------------2300传感器设置2--------------------------------------------------
        InitValue_Config_2300(_2300传感器设置2.排量单位) = 0
        ' After the named first slot, only 1 to 9 are set, by index. Slots 10 to 199 stay 0.
        InitValue_Config_2300(1) = 0
        ' If 排量单位 is not slot 0 but falls in 1 to 9, the matching numbered write below replaces
        ' the 0 set for it above.
        InitValue_Config_2300(2) = 1
        InitValue_Config_2300(3) = 1
        InitValue_Config_2300(4) = 0
        InitValue_Config_2300(5) = 200
        InitValue_Config_2300(6) = 0
        InitValue_Config_2300(7) = 140
        InitValue_Config_2300(8) = 0
        InitValue_Config_2300(9) = 9696


        '------PC软件设置参数赋值---------------------------
        Config_string.传感器1字符串 = ""
        Config_string.传感器2字符串 = ""
        Config_string.传感器3字符串 = ""
        Config_string.传感器4字符串 = ""
        Config_string.维护1标签 = ""
        Config_string.维护2标签 = ""
        Config_string.维护3标签 = ""
        Config_string.维护4标签 = ""
        Config_string.维护5标签 = ""
        Config_string.输入口1字符串 = ""
        Config_string.输入口2字符串 = ""
        Config_string.输入口3字符串 = ""
        Config_string.输入口4字符串 = ""

        ' These are built last so each object receives fully filled default arrays. The third
        ' argument is the array's element count, which is its upper bound plus one. For example,
        ' 185 + 1 = 186 for 1300, and 199 + 1 = 200 for 2300.
        BigConfig_1200 = New BigConfig(InitValue_Config_1200, Addr_Config_1200, 16, "Config_1200")
        ' All four arguments of one call share a group number: the array, the Addr_Config_ value,
        ' the count and the name. For example, 1100 pairs InitValue_Config_1100 and
        ' Addr_Config_1100 with 40 and "Config_1100".
        BigConfig_1100 = New BigConfig(InitValue_Config_1100, Addr_Config_1100, 40, "Config_1100")
        BigConfig_1300 = New BigConfig(InitValue_Config_1300, Addr_Config_1300, 186, "Config_1300")
        BigConfig_2000 = New BigConfig(InitValue_Config_2000, Addr_Config_2000, 33, "Config_2000")
        ' 61 is the upper bound 60 of InitValue_Config_1700 plus one.
        BigConfig_1700 = New BigConfig(InitValue_Config_1700, Addr_Config_1700, 61, "Config_1700")
        BigConfig_2100 = New BigConfig(InitValue_Config_2100, Addr_Config_2100, 100, "Config_2100")
        ' 60 for 1900 is 59 + 1, which covers the four 15-word blocks filled above.
        BigConfig_1900 = New BigConfig(InitValue_Config_1900, Addr_Config_1900, 60, "Config_1900")
        ' Each assignment stores a new object in the global. Any code that still holds a reference
        ' to the previous BigConfig keeps that old object after SetInitvalue runs again.
        BigConfig_2300 = New BigConfig(InitValue_Config_2300, Addr_Config_2300, 200, "Config_2300")


        '--------------------------------------------------------
    End Sub

End Module
