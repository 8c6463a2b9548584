' Fills eight module-level UInt16 tables with default configuration words, clears the text fields
' of Define_HED300.Config_string, and then wraps each table in a new BigConfig object stored on
' Define_HED300. SetInitvalue does all of this in one pass and creates the BigConfig objects last,
' after every array word and string it touches has been set. Most tables are made of fixed-size
' records repeated at a constant stride: 65-word blocks in table 1300, 44-word records in table
' 2100, 36-word records in table 1800, and 32-word records written by a loop in table 3500.
' Several tables also carry the same 30-word run of &H2020. Indices the method does not name are
' never reset, so a repeat call leaves them as other code last set them.
Option Strict Off
Option Explicit On
''' <summary>
''' A Module's members are shared, so there is exactly one copy of each array for the whole program
''' run. Public makes them readable and writable by plain name from any other code, and anything
''' written there between calls to SetInitvalue is visible here too.
''' </summary>
Module InitValue_HED300
    ''' <summary>
    ''' VB array declarations give the upper bound, not the length, so this table has 70 words,
    ''' indices 0 to 69. The 70 passed to BigConfig at the end of SetInitvalue must stay equal to
    ''' this bound plus one, so a change to one needs the same change to the other.
    ''' </summary>
    Public InitValue_Config_1000(69) As UInt16   '初始化设置
    ''' <summary>
    ''' Upper bound 21 gives 22 words, indices 0 to 21; the BigConfig for this table is created with
    ''' a count of 22 to match.
    ''' </summary>
    Public InitValue_Config_1200(21) As UInt16
    ''' <summary>
    ''' Upper bound 41 gives 42 words, indices 0 to 41, matching the count of 42 passed to its
    ''' BigConfig. SetInitvalue writes indices 0 to 39 only.
    ''' </summary>
    Public InitValue_Config_1100(41) As UInt16
    ''' <summary>
    ''' Upper bound 433 gives 434 words. SetInitvalue fills the first 390 as six 65-word blocks (6 ×
    ''' 65 = 390) and sets the remaining words one by one, leaving some unwritten. The BigConfig
    ''' count for this table is 434.
    ''' </summary>
    Public InitValue_Config_1300(433) As UInt16
    ''' <summary>
    ''' Upper bound 446 gives 447 words. Ten 44-word records cover indices 0 to 439 (10 × 44 = 440
    ''' words); indices 440 to 446 are not written by SetInitvalue. The BigConfig count is 447.
    ''' </summary>
    Public InitValue_Config_2100(446) As UInt16
    ''' <summary>
    ''' Upper bound 169 gives 170 words. Three 36-word records fill indices 0 to 107 (3 × 36 = 108
    ''' words), and 108 to 169 are not written here. The BigConfig count is 170.
    ''' </summary>
    Public InitValue_Config_1800(169) As UInt16
    ''' <summary>
    ''' Upper bound 85 gives 86 words. SetInitvalue writes only zeros into it, at indices 0 to 5 and
    ''' 50 to 61. The BigConfig count is 86.
    ''' </summary>
    Public InitValue_Config_2000(85) As UInt16
    ''' <summary>
    ''' Upper bound 1599 gives 1600 words, exactly 50 records of 32 words. The loop in SetInitvalue
    ''' writes every one of them, and the BigConfig count is 1600.
    ''' </summary>
    Public InitValue_Config_3500(1599) As UInt16
    ''' <summary>
    ''' Sets defaults by straight-line assignments table by table, then one loop for table 3500,
    ''' then empty strings, and finally constructs the eight BigConfig objects. Nothing is cleared
    ''' or re-dimensioned first, so only the indices named here are reset on a repeat call. Each
    ''' call also replaces the previous BigConfig objects in the Define_HED300 fields with new ones.
    ''' </summary>
    Public Sub SetInitvalue()
        '初始化设置
        InitValue_Config_1000(0) = 0
        ' Indices 0 to 24 of table 1000 are individual settings. Word 1 gets 318, words 2 and 3
        ' both get 1234, and words 13 to 18 get the values 2, 0, 1, 3, 2, 4.
        InitValue_Config_1000(1) = 318
        InitValue_Config_1000(2) = 1234
        InitValue_Config_1000(3) = 1234
        InitValue_Config_1000(4) = 1
        InitValue_Config_1000(5) = 0
        InitValue_Config_1000(6) = 0
        InitValue_Config_1000(7) = 0
        InitValue_Config_1000(8) = 0
        InitValue_Config_1000(9) = 0
        InitValue_Config_1000(10) = 0
        InitValue_Config_1000(11) = 0
        InitValue_Config_1000(12) = 0
        InitValue_Config_1000(13) = 2
        InitValue_Config_1000(14) = 0
        InitValue_Config_1000(15) = 1
        InitValue_Config_1000(16) = 3
        InitValue_Config_1000(17) = 2
        InitValue_Config_1000(18) = 4
        InitValue_Config_1000(19) = 0
        InitValue_Config_1000(20) = 0
        ' Index 21 is not assigned anywhere in this method. It therefore holds 0 on a fresh array,
        ' and after a repeat call it holds whatever other code last stored there.
        InitValue_Config_1000(22) = 10
        InitValue_Config_1000(23) = 1
        InitValue_Config_1000(24) = 0
        ' Indices 25 through 54 are a run of 30 consecutive words, all &H2020. The same 30-word
        ' length of &H2020 recurs in tables 1300, 2100, 1800 and 3500, so resizing this run would
        ' break that shared pattern.
        InitValue_Config_1000(25) = &H2020
        InitValue_Config_1000(26) = &H2020
        InitValue_Config_1000(27) = &H2020
        InitValue_Config_1000(28) = &H2020
        InitValue_Config_1000(29) = &H2020
        InitValue_Config_1000(30) = &H2020
        InitValue_Config_1000(31) = &H2020
        InitValue_Config_1000(32) = &H2020
        InitValue_Config_1000(33) = &H2020
        InitValue_Config_1000(34) = &H2020
        InitValue_Config_1000(35) = &H2020
        InitValue_Config_1000(36) = &H2020
        InitValue_Config_1000(37) = &H2020
        InitValue_Config_1000(38) = &H2020
        InitValue_Config_1000(39) = &H2020
        InitValue_Config_1000(40) = &H2020
        InitValue_Config_1000(41) = &H2020
        InitValue_Config_1000(42) = &H2020
        InitValue_Config_1000(43) = &H2020
        InitValue_Config_1000(44) = &H2020
        InitValue_Config_1000(45) = &H2020
        InitValue_Config_1000(46) = &H2020
        InitValue_Config_1000(47) = &H2020
        InitValue_Config_1000(48) = &H2020
        InitValue_Config_1000(49) = &H2020
        InitValue_Config_1000(50) = &H2020
        InitValue_Config_1000(51) = &H2020
        InitValue_Config_1000(52) = &H2020
        InitValue_Config_1000(53) = &H2020
        InitValue_Config_1000(54) = &H2020
        ' Indices 55 to 60 are the last words of table 1000 that get values here. Indices 61 to 69
        ' are left alone and stay 0 only if nothing has written them since the array was created.
        InitValue_Config_1000(55) = 0
        InitValue_Config_1000(56) = 1
        InitValue_Config_1000(57) = 0
        InitValue_Config_1000(58) = 1
        InitValue_Config_1000(59) = 1
        InitValue_Config_1000(60) = 0
        ' Table 1100 is not written in index order: index 3 comes after 4, 5 and 31. Order doesn't
        ' change the result, because each index simply keeps the last value written to it.
        InitValue_Config_1100(0) = 1
        InitValue_Config_1100(1) = 1180
        InitValue_Config_1100(2) = 750
        InitValue_Config_1100(4) = 3
        InitValue_Config_1100(5) = 33
        ' Index 31 is written here and again further down, both times with 350, so its final value
        ' is 350 either way.
        InitValue_Config_1100(31) = 350
        InitValue_Config_1100(3) = 2000
        InitValue_Config_1100(6) = 0
        InitValue_Config_1100(7) = 1100
        InitValue_Config_1100(8) = 1080
        InitValue_Config_1100(9) = 5
        ' Indices 9 to 18 hold a mixed set of small values (5, 240, 0, 120, 115, 60, 0, 85, 90,
        ' 60). Each word is a UInt16, so any replacement value must lie between 0 and 65535.
        InitValue_Config_1100(10) = 240
        InitValue_Config_1100(11) = 0
        InitValue_Config_1100(12) = 120
        InitValue_Config_1100(13) = 115
        InitValue_Config_1100(14) = 60
        InitValue_Config_1100(15) = 0
        InitValue_Config_1100(16) = 85
        InitValue_Config_1100(17) = 90
        InitValue_Config_1100(18) = 60
        InitValue_Config_1100(19) = 1
        InitValue_Config_1100(20) = 0
        InitValue_Config_1100(21) = 0
        InitValue_Config_1100(22) = 0
        InitValue_Config_1100(23) = 80
        InitValue_Config_1100(24) = 100
        InitValue_Config_1100(25) = 60
        InitValue_Config_1100(26) = 1
        ' Indices 27 to 30, 32 and 33 get 65535, the largest value a UInt16 can hold, with all 16
        ' bits set. Index 31 sits inside this run but is 350, not 65535.
        InitValue_Config_1100(27) = 65535
        InitValue_Config_1100(28) = 65535
        InitValue_Config_1100(29) = 65535
        InitValue_Config_1100(30) = 65535
        InitValue_Config_1100(31) = 350
        InitValue_Config_1100(32) = 65535
        InitValue_Config_1100(33) = 65535
        InitValue_Config_1100(34) = 0
        InitValue_Config_1100(35) = 58
        InitValue_Config_1100(36) = 0
        ' Indices 37 and 38 get 1400 and 1500. Index 39 is the last one written, so indices 40 and
        ' 41 of this 42-word table are not touched by SetInitvalue.
        InitValue_Config_1100(37) = 1400
        InitValue_Config_1100(38) = 1500
        InitValue_Config_1100(39) = 0
        ' Table 1200 starts with two parallel five-word patterns. Indices 0 to 4 are 0, then 5 is
        ' 50 and 6 is 950; indices 7 to 9 are 0, then 10 is 50 and 11 is 950. Both pairs hold the
        ' same 50 and 950.
        InitValue_Config_1200(0) = 0
        InitValue_Config_1200(1) = 0
        InitValue_Config_1200(2) = 0
        InitValue_Config_1200(3) = 0
        InitValue_Config_1200(4) = 0
        InitValue_Config_1200(5) = 50
        InitValue_Config_1200(6) = 950
        InitValue_Config_1200(7) = 0
        InitValue_Config_1200(8) = 0
        InitValue_Config_1200(9) = 0
        InitValue_Config_1200(10) = 50
        InitValue_Config_1200(11) = 950
        ' Indices 12 to 18 finish the written part of table 1200 with 1, 500, 100, 750, 1200,
        ' 1500, 0. Indices 19 to 21 of its 22 words are not written.
        InitValue_Config_1200(12) = 1
        InitValue_Config_1200(13) = 500
        InitValue_Config_1200(14) = 100
        InitValue_Config_1200(15) = 750
        InitValue_Config_1200(16) = 1200
        InitValue_Config_1200(17) = 1500
        InitValue_Config_1200(18) = 0

        'newly added high pressure buzzer
        InitValue_Config_1300(0) = 0    'enable
        ' The first 390 words of table 1300 are six blocks of 65 words at bases 0, 65, 130, 195,
        ' 260 and 325. In each block, offsets 0 to 4 are five header words (all 0 here) and
        ' offsets 5 to 10 are not written. Offsets 11 to 34 are three 8-word groups, and offsets
        ' 35 to 64 are the 30-word &H2020 run. For example, block 3 has base 195, so its first
        ' group starts at 195 + 11 = 206 and its run spans 230 to 259.
        InitValue_Config_1300(1) = 0    'mode
        InitValue_Config_1300(2) = 0    '声音间隔时间
        InitValue_Config_1300(3) = 0    'input channel
        InitValue_Config_1300(4) = 0    '生效延时
        ' The first 8-word group in each block is 0, 90, 80, 5, 0, 20, 30, 5; in block 0 that is
        ' indices 11 to 18. Its second word (90) is larger than its third (80) in all six blocks.
        InitValue_Config_1300(11) = 0    'enable
        InitValue_Config_1300(12) = 90    '上限
        InitValue_Config_1300(13) = 80      '下限
        InitValue_Config_1300(14) = 5    'return value
        InitValue_Config_1300(15) = 0    'input channel
        InitValue_Config_1300(16) = 20    '生效延时
        InitValue_Config_1300(17) = 30    '持续时间
        InitValue_Config_1300(18) = 5      '声音间隔时间 
        ' The second and third 8-word groups, here indices 19 to 26 and 27 to 34, both count 10,
        ' 20, 30 up to 80 in steps of 10. Both groups repeat unchanged in each later block.
        InitValue_Config_1300(19) = 10    'enable
        InitValue_Config_1300(20) = 20    '上限
        InitValue_Config_1300(21) = 30    '下限
        InitValue_Config_1300(22) = 40    'return value
        InitValue_Config_1300(23) = 50    'input channel
        InitValue_Config_1300(24) = 60    '生效延时
        InitValue_Config_1300(25) = 70    '持续时间
        InitValue_Config_1300(26) = 80      '声音间隔时间 
        InitValue_Config_1300(27) = 10    'enable
        InitValue_Config_1300(28) = 20    '上限
        InitValue_Config_1300(29) = 30    '下限
        InitValue_Config_1300(30) = 40    'return value
        InitValue_Config_1300(31) = 50    'input channel
        InitValue_Config_1300(32) = 60    '生效延时
        InitValue_Config_1300(33) = 70    '持续时间
        InitValue_Config_1300(34) = 80      '声音间隔时间 
        ' Offsets 35 to 64 of the block, here indices 35 to 64, hold 30 words of &H2020. The last
        ' word, 64, is one before the next block's base of 65, so the blocks sit back to back.
        InitValue_Config_1300(35) = &H2020      '声音间隔时间 
        InitValue_Config_1300(36) = &H2020      '声音间隔时间 
        InitValue_Config_1300(37) = &H2020      '声音间隔时间 
        InitValue_Config_1300(38) = &H2020      '声音间隔时间 
        InitValue_Config_1300(39) = &H2020      '声音间隔时间 
        InitValue_Config_1300(40) = &H2020      '声音间隔时间 
        InitValue_Config_1300(41) = &H2020      '声音间隔时间 
        InitValue_Config_1300(42) = &H2020     '声音间隔时间 
        InitValue_Config_1300(43) = &H2020      '声音间隔时间 
        InitValue_Config_1300(44) = &H2020      '声音间隔时间 
        InitValue_Config_1300(45) = &H2020      '声音间隔时间 
        InitValue_Config_1300(46) = &H2020      '声音间隔时间 
        InitValue_Config_1300(47) = &H2020      '声音间隔时间 
        InitValue_Config_1300(48) = &H2020      '声音间隔时间 
        InitValue_Config_1300(49) = &H2020      '声音间隔时间 
        InitValue_Config_1300(50) = &H2020      '声音间隔时间 
        InitValue_Config_1300(51) = &H2020      '声音间隔时间 
        InitValue_Config_1300(52) = &H2020      '声音间隔时间 
        InitValue_Config_1300(53) = &H2020      '声音间隔时间 
        InitValue_Config_1300(54) = &H2020      '声音间隔时间 
        InitValue_Config_1300(55) = &H2020      '声音间隔时间 
        InitValue_Config_1300(56) = &H2020      '声音间隔时间 
        InitValue_Config_1300(57) = &H2020      '声音间隔时间 
        InitValue_Config_1300(58) = &H2020      '声音间隔时间 
        InitValue_Config_1300(59) = &H2020      '声音间隔时间 
        InitValue_Config_1300(60) = &H2020      '声音间隔时间 
        InitValue_Config_1300(61) = &H2020      '声音间隔时间 
        InitValue_Config_1300(62) = &H2020      '声音间隔时间 
        InitValue_Config_1300(63) = &H2020      '声音间隔时间 
        InitValue_Config_1300(64) = &H2020      '声音间隔时间 
        ' Block 1 has base 65 = 1 × 65, so each index here is the matching block 0 index plus 65.
        ' The header is 65 to 69, indices 70 to 75 are skipped, the groups are 76 to 99, and the
        ' run is 100 to 129.
        InitValue_Config_1300(65) = 0    'enable
        InitValue_Config_1300(66) = 0   'mode
        InitValue_Config_1300(67) = 0   '声音间隔时间
        InitValue_Config_1300(68) = 0   'input channel
        InitValue_Config_1300(69) = 0    '生效延时
        ' The first group of block 1 starts at 65 + 11 = 76 and repeats 0, 90, 80, 5, 0, 20, 30,
        ' 5.
        InitValue_Config_1300(76) = 0    'enable
        InitValue_Config_1300(77) = 90    '上限
        InitValue_Config_1300(78) = 80      '下限
        InitValue_Config_1300(79) = 5    'return value
        InitValue_Config_1300(80) = 0    'input channel
        InitValue_Config_1300(81) = 20    '生效延时
        InitValue_Config_1300(82) = 30    '持续时间
        InitValue_Config_1300(83) = 5      '声音间隔时间 
        InitValue_Config_1300(84) = 10    'enable
        InitValue_Config_1300(85) = 20    '上限
        InitValue_Config_1300(86) = 30    '下限
        InitValue_Config_1300(87) = 40    'return value
        InitValue_Config_1300(88) = 50    'input channel
        InitValue_Config_1300(89) = 60    '生效延时
        InitValue_Config_1300(90) = 70    '持续时间
        InitValue_Config_1300(91) = 80      '声音间隔时间 
        InitValue_Config_1300(92) = 10    'enable
        InitValue_Config_1300(93) = 20    '上限
        InitValue_Config_1300(94) = 30    '下限
        InitValue_Config_1300(95) = 40    'return value
        InitValue_Config_1300(96) = 50    'input channel
        InitValue_Config_1300(97) = 60    '生效延时
        InitValue_Config_1300(98) = 70    '持续时间
        InitValue_Config_1300(99) = 80      '声音间隔时间 
        InitValue_Config_1300(100) = &H2020      '声音间隔时间 
        InitValue_Config_1300(101) = &H2020      '声音间隔时间 
        InitValue_Config_1300(102) = &H2020      '声音间隔时间 
        InitValue_Config_1300(103) = &H2020      '声音间隔时间 
        InitValue_Config_1300(104) = &H2020      '声音间隔时间 
        InitValue_Config_1300(105) = &H2020      '声音间隔时间 
        InitValue_Config_1300(106) = &H2020      '声音间隔时间 
        InitValue_Config_1300(107) = &H2020     '声音间隔时间 
        InitValue_Config_1300(108) = &H2020      '声音间隔时间 
        InitValue_Config_1300(109) = &H2020      '声音间隔时间 
        InitValue_Config_1300(110) = &H2020      '声音间隔时间 
        InitValue_Config_1300(111) = &H2020      '声音间隔时间 
        InitValue_Config_1300(112) = &H2020      '声音间隔时间 
        InitValue_Config_1300(113) = &H2020      '声音间隔时间 
        InitValue_Config_1300(114) = &H2020      '声音间隔时间 
        InitValue_Config_1300(115) = &H2020      '声音间隔时间 
        InitValue_Config_1300(116) = &H2020      '声音间隔时间 
        InitValue_Config_1300(117) = &H2020      '声音间隔时间 
        InitValue_Config_1300(118) = &H2020      '声音间隔时间 
        InitValue_Config_1300(119) = &H2020      '声音间隔时间 
        InitValue_Config_1300(120) = &H2020      '声音间隔时间 
        InitValue_Config_1300(121) = &H2020      '声音间隔时间 
        InitValue_Config_1300(122) = &H2020      '声音间隔时间 
        InitValue_Config_1300(123) = &H2020      '声音间隔时间 
        InitValue_Config_1300(124) = &H2020      '声音间隔时间 
        InitValue_Config_1300(125) = &H2020      '声音间隔时间 
        InitValue_Config_1300(126) = &H2020      '声音间隔时间 
        InitValue_Config_1300(127) = &H2020      '声音间隔时间 
        InitValue_Config_1300(128) = &H2020      '声音间隔时间 
        InitValue_Config_1300(129) = &H2020      '声音间隔时间 
        ' Block 2 has base 130. The header is 130 to 134, indices 135 to 140 stay unwritten
        ' (offsets 5 to 10), the groups are 141 to 164, and the run is 165 to 194.
        InitValue_Config_1300(130) = 0
        InitValue_Config_1300(131) = 0
        InitValue_Config_1300(132) = 0
        InitValue_Config_1300(133) = 0
        InitValue_Config_1300(134) = 0
        InitValue_Config_1300(141) = 0    'enable
        InitValue_Config_1300(142) = 90    '上限
        InitValue_Config_1300(143) = 80      '下限
        InitValue_Config_1300(144) = 5    'return value
        InitValue_Config_1300(145) = 0    'input channel
        InitValue_Config_1300(146) = 20    '生效延时
        InitValue_Config_1300(147) = 30    '持续时间
        InitValue_Config_1300(148) = 5      '声音间隔时间 
        InitValue_Config_1300(149) = 10    'enable
        InitValue_Config_1300(150) = 20    '上限
        InitValue_Config_1300(151) = 30    '下限
        InitValue_Config_1300(152) = 40    'return value
        InitValue_Config_1300(153) = 50    'input channel
        InitValue_Config_1300(154) = 60    '生效延时
        InitValue_Config_1300(155) = 70    '持续时间
        InitValue_Config_1300(156) = 80      '声音间隔时间 
        InitValue_Config_1300(157) = 10    'enable
        InitValue_Config_1300(158) = 20    '上限
        InitValue_Config_1300(159) = 30    '下限
        InitValue_Config_1300(160) = 40    'return value
        InitValue_Config_1300(161) = 50    'input channel
        InitValue_Config_1300(162) = 60    '生效延时
        InitValue_Config_1300(163) = 70    '持续时间
        InitValue_Config_1300(164) = 80      '声音间隔时间 
        InitValue_Config_1300(165) = &H2020      '声音间隔时间 
        InitValue_Config_1300(166) = &H2020      '声音间隔时间 
        InitValue_Config_1300(167) = &H2020      '声音间隔时间 
        InitValue_Config_1300(168) = &H2020      '声音间隔时间 
        InitValue_Config_1300(169) = &H2020      '声音间隔时间 
        InitValue_Config_1300(170) = &H2020      '声音间隔时间 
        InitValue_Config_1300(171) = &H2020      '声音间隔时间 
        InitValue_Config_1300(172) = &H2020     '声音间隔时间 
        InitValue_Config_1300(173) = &H2020      '声音间隔时间 
        InitValue_Config_1300(174) = &H2020      '声音间隔时间 
        InitValue_Config_1300(175) = &H2020      '声音间隔时间 
        InitValue_Config_1300(176) = &H2020      '声音间隔时间 
        InitValue_Config_1300(177) = &H2020      '声音间隔时间 
        InitValue_Config_1300(178) = &H2020      '声音间隔时间 
        InitValue_Config_1300(179) = &H2020      '声音间隔时间 
        InitValue_Config_1300(180) = &H2020      '声音间隔时间 
        InitValue_Config_1300(181) = &H2020      '声音间隔时间 
        InitValue_Config_1300(182) = &H2020      '声音间隔时间 
        InitValue_Config_1300(183) = &H2020      '声音间隔时间 
        InitValue_Config_1300(184) = &H2020      '声音间隔时间 
        InitValue_Config_1300(185) = &H2020      '声音间隔时间 
        InitValue_Config_1300(186) = &H2020      '声音间隔时间 
        InitValue_Config_1300(187) = &H2020      '声音间隔时间 
        InitValue_Config_1300(188) = &H2020      '声音间隔时间 
        InitValue_Config_1300(189) = &H2020      '声音间隔时间 
        InitValue_Config_1300(190) = &H2020      '声音间隔时间 
        InitValue_Config_1300(191) = &H2020      '声音间隔时间 
        InitValue_Config_1300(192) = &H2020      '声音间隔时间 
        InitValue_Config_1300(193) = &H2020      '声音间隔时间 
        InitValue_Config_1300(194) = &H2020      '声音间隔时间 
        ' Block 3 has base 195. The header is 195 to 199, 200 to 205 are skipped, the groups are
        ' 206 to 229, and the run is 230 to 259.
        InitValue_Config_1300(195) = 0
        InitValue_Config_1300(196) = 0
        InitValue_Config_1300(197) = 0
        InitValue_Config_1300(198) = 0
        InitValue_Config_1300(199) = 0
        InitValue_Config_1300(206) = 0    'enable
        InitValue_Config_1300(207) = 90    '上限
        InitValue_Config_1300(208) = 80      '下限
        InitValue_Config_1300(209) = 5    'return value
        InitValue_Config_1300(210) = 0    'input channel
        InitValue_Config_1300(211) = 20    '生效延时
        InitValue_Config_1300(212) = 30    '持续时间
        InitValue_Config_1300(213) = 5      '声音间隔时间 
        InitValue_Config_1300(214) = 10    'enable
        InitValue_Config_1300(215) = 20    '上限
        InitValue_Config_1300(216) = 30    '下限
        InitValue_Config_1300(217) = 40    'return value
        InitValue_Config_1300(218) = 50    'input channel
        InitValue_Config_1300(219) = 60    '生效延时
        InitValue_Config_1300(220) = 70    '持续时间
        InitValue_Config_1300(221) = 80      '声音间隔时间 
        InitValue_Config_1300(222) = 10    'enable
        InitValue_Config_1300(223) = 20    '上限
        InitValue_Config_1300(224) = 30    '下限
        InitValue_Config_1300(225) = 40    'return value
        InitValue_Config_1300(226) = 50    'input channel
        InitValue_Config_1300(227) = 60    '生效延时
        InitValue_Config_1300(228) = 70    '持续时间
        InitValue_Config_1300(229) = 80      '声音间隔时间 
        InitValue_Config_1300(230) = &H2020      '声音间隔时间 
        InitValue_Config_1300(231) = &H2020      '声音间隔时间 
        InitValue_Config_1300(232) = &H2020      '声音间隔时间 
        InitValue_Config_1300(233) = &H2020      '声音间隔时间 
        InitValue_Config_1300(234) = &H2020      '声音间隔时间 
        InitValue_Config_1300(235) = &H2020      '声音间隔时间 
        InitValue_Config_1300(236) = &H2020      '声音间隔时间 
        InitValue_Config_1300(237) = &H2020     '声音间隔时间 
        InitValue_Config_1300(238) = &H2020      '声音间隔时间 
        InitValue_Config_1300(239) = &H2020      '声音间隔时间 
        InitValue_Config_1300(240) = &H2020      '声音间隔时间 
        InitValue_Config_1300(241) = &H2020      '声音间隔时间 
        InitValue_Config_1300(242) = &H2020      '声音间隔时间 
        InitValue_Config_1300(243) = &H2020      '声音间隔时间 
        InitValue_Config_1300(244) = &H2020      '声音间隔时间 
        InitValue_Config_1300(245) = &H2020      '声音间隔时间 
        InitValue_Config_1300(246) = &H2020      '声音间隔时间 
        InitValue_Config_1300(247) = &H2020      '声音间隔时间 
        InitValue_Config_1300(248) = &H2020      '声音间隔时间 
        InitValue_Config_1300(249) = &H2020      '声音间隔时间 
        InitValue_Config_1300(250) = &H2020      '声音间隔时间 
        InitValue_Config_1300(251) = &H2020      '声音间隔时间 
        InitValue_Config_1300(252) = &H2020      '声音间隔时间 
        InitValue_Config_1300(253) = &H2020      '声音间隔时间 
        InitValue_Config_1300(254) = &H2020      '声音间隔时间 
        InitValue_Config_1300(255) = &H2020      '声音间隔时间 
        InitValue_Config_1300(256) = &H2020      '声音间隔时间 
        InitValue_Config_1300(257) = &H2020      '声音间隔时间 
        InitValue_Config_1300(258) = &H2020      '声音间隔时间 
        InitValue_Config_1300(259) = &H2020      '声音间隔时间 
        ' Block 4 has base 260. The header is 260 to 264, 265 to 270 are skipped, the groups are
        ' 271 to 294, and the run is 295 to 324.
        InitValue_Config_1300(260) = 0
        InitValue_Config_1300(261) = 0
        InitValue_Config_1300(262) = 0
        InitValue_Config_1300(263) = 0
        InitValue_Config_1300(264) = 0
        InitValue_Config_1300(271) = 0    'enable
        InitValue_Config_1300(272) = 90    '上限
        InitValue_Config_1300(273) = 80      '下限
        InitValue_Config_1300(274) = 5    'return value
        InitValue_Config_1300(275) = 0    'input channel
        InitValue_Config_1300(276) = 20    '生效延时
        InitValue_Config_1300(277) = 30    '持续时间
        InitValue_Config_1300(278) = 5      '声音间隔时间 
        InitValue_Config_1300(279) = 10    'enable
        InitValue_Config_1300(280) = 20    '上限
        InitValue_Config_1300(281) = 30    '下限
        InitValue_Config_1300(282) = 40    'return value
        InitValue_Config_1300(283) = 50    'input channel
        InitValue_Config_1300(284) = 60    '生效延时
        InitValue_Config_1300(285) = 70    '持续时间
        InitValue_Config_1300(286) = 80      '声音间隔时间 
        InitValue_Config_1300(287) = 10    'enable
        InitValue_Config_1300(288) = 20    '上限
        InitValue_Config_1300(289) = 30    '下限
        InitValue_Config_1300(290) = 40    'return value
        InitValue_Config_1300(291) = 50    'input channel
        InitValue_Config_1300(292) = 60    '生效延时
        InitValue_Config_1300(293) = 70    '持续时间
        InitValue_Config_1300(294) = 80      '声音间隔时间 
        InitValue_Config_1300(295) = &H2020      '声音间隔时间 
        InitValue_Config_1300(296) = &H2020      '声音间隔时间 
        InitValue_Config_1300(297) = &H2020      '声音间隔时间 
        InitValue_Config_1300(298) = &H2020      '声音间隔时间 
        InitValue_Config_1300(299) = &H2020      '声音间隔时间 
        InitValue_Config_1300(300) = &H2020      '声音间隔时间 
        InitValue_Config_1300(301) = &H2020      '声音间隔时间 
        InitValue_Config_1300(302) = &H2020     '声音间隔时间 
        InitValue_Config_1300(303) = &H2020      '声音间隔时间 
        InitValue_Config_1300(304) = &H2020      '声音间隔时间 
        InitValue_Config_1300(305) = &H2020      '声音间隔时间 
        InitValue_Config_1300(306) = &H2020      '声音间隔时间 
        InitValue_Config_1300(307) = &H2020      '声音间隔时间 
        InitValue_Config_1300(308) = &H2020      '声音间隔时间 
        InitValue_Config_1300(309) = &H2020      '声音间隔时间 
        InitValue_Config_1300(310) = &H2020      '声音间隔时间 
        InitValue_Config_1300(311) = &H2020      '声音间隔时间 
        InitValue_Config_1300(312) = &H2020      '声音间隔时间 
        InitValue_Config_1300(313) = &H2020      '声音间隔时间 
        InitValue_Config_1300(314) = &H2020      '声音间隔时间 
        InitValue_Config_1300(315) = &H2020      '声音间隔时间 
        InitValue_Config_1300(316) = &H2020      '声音间隔时间 
        InitValue_Config_1300(317) = &H2020      '声音间隔时间 
        InitValue_Config_1300(318) = &H2020      '声音间隔时间 
        InitValue_Config_1300(319) = &H2020      '声音间隔时间 
        InitValue_Config_1300(320) = &H2020      '声音间隔时间 
        InitValue_Config_1300(321) = &H2020      '声音间隔时间 
        InitValue_Config_1300(322) = &H2020      '声音间隔时间 
        InitValue_Config_1300(323) = &H2020      '声音间隔时间 
        InitValue_Config_1300(324) = &H2020      '声音间隔时间 
        ' Block 5 has base 325. The header is 325 to 329, 330 to 335 are skipped, the groups are
        ' 336 to 359, and the run is 360 to 389. Since 389 = 6 × 65 − 1, the regular block layout
        ' ends with this block.
        InitValue_Config_1300(325) = 0
        InitValue_Config_1300(326) = 0
        InitValue_Config_1300(327) = 0
        InitValue_Config_1300(328) = 0
        InitValue_Config_1300(329) = 0
        InitValue_Config_1300(336) = 0    'enable
        InitValue_Config_1300(337) = 90    '上限
        InitValue_Config_1300(338) = 80      '下限
        InitValue_Config_1300(339) = 5    'return value
        InitValue_Config_1300(340) = 0    'input channel
        InitValue_Config_1300(341) = 20    '生效延时
        InitValue_Config_1300(342) = 30    '持续时间
        InitValue_Config_1300(343) = 5      '声音间隔时间 
        InitValue_Config_1300(344) = 10    'enable
        InitValue_Config_1300(345) = 20    '上限
        InitValue_Config_1300(346) = 30    '下限
        InitValue_Config_1300(347) = 40    'return value
        InitValue_Config_1300(348) = 50    'input channel
        InitValue_Config_1300(349) = 60    '生效延时
        InitValue_Config_1300(350) = 70    '持续时间
        InitValue_Config_1300(351) = 80      '声音间隔时间 
        InitValue_Config_1300(352) = 10    'enable
        InitValue_Config_1300(353) = 20    '上限
        InitValue_Config_1300(354) = 30    '下限
        InitValue_Config_1300(355) = 40    'return value
        InitValue_Config_1300(356) = 50    'input channel
        InitValue_Config_1300(357) = 60    '生效延时
        InitValue_Config_1300(358) = 70    '持续时间
        InitValue_Config_1300(359) = 80      '声音间隔时间 
        InitValue_Config_1300(360) = &H2020      '声音间隔时间 
        InitValue_Config_1300(361) = &H2020      '声音间隔时间 
        InitValue_Config_1300(362) = &H2020      '声音间隔时间 
        InitValue_Config_1300(363) = &H2020      '声音间隔时间 
        InitValue_Config_1300(364) = &H2020      '声音间隔时间 
        InitValue_Config_1300(365) = &H2020      '声音间隔时间 
        InitValue_Config_1300(366) = &H2020      '声音间隔时间 
        InitValue_Config_1300(367) = &H2020     '声音间隔时间 
        InitValue_Config_1300(368) = &H2020      '声音间隔时间 
        InitValue_Config_1300(369) = &H2020      '声音间隔时间 
        InitValue_Config_1300(370) = &H2020      '声音间隔时间 
        InitValue_Config_1300(371) = &H2020      '声音间隔时间 
        InitValue_Config_1300(372) = &H2020      '声音间隔时间 
        InitValue_Config_1300(373) = &H2020      '声音间隔时间 
        InitValue_Config_1300(374) = &H2020      '声音间隔时间 
        InitValue_Config_1300(375) = &H2020      '声音间隔时间 
        InitValue_Config_1300(376) = &H2020      '声音间隔时间 
        InitValue_Config_1300(377) = &H2020      '声音间隔时间 
        InitValue_Config_1300(378) = &H2020      '声音间隔时间 
        InitValue_Config_1300(379) = &H2020      '声音间隔时间 
        InitValue_Config_1300(380) = &H2020      '声音间隔时间 
        InitValue_Config_1300(381) = &H2020      '声音间隔时间 
        InitValue_Config_1300(382) = &H2020      '声音间隔时间 
        InitValue_Config_1300(383) = &H2020      '声音间隔时间 
        InitValue_Config_1300(384) = &H2020      '声音间隔时间 
        InitValue_Config_1300(385) = &H2020      '声音间隔时间 
        InitValue_Config_1300(386) = &H2020      '声音间隔时间 
        InitValue_Config_1300(387) = &H2020      '声音间隔时间 
        InitValue_Config_1300(388) = &H2020      '声音间隔时间 
        InitValue_Config_1300(389) = &H2020      '声音间隔时间 
        ' From 390 onward the words no longer follow the 65-word block layout. Only three header
        ' words, 390 to 392, are written here, and 393 to 398 are skipped.
        InitValue_Config_1300(390) = 0
        InitValue_Config_1300(391) = 0
        InitValue_Config_1300(392) = 0
        ' Indices 399 to 406 form one 8-word group in the same order as a block's first group, 0,
        ' x, y, 5, 0, 20, 30, 5. Here the second and third words are 95 and 93 instead of 90 and
        ' 80.
        InitValue_Config_1300(399) = 0    'enable
        InitValue_Config_1300(400) = 95    '上限
        InitValue_Config_1300(401) = 93      '下限
        InitValue_Config_1300(402) = 5    'return value
        InitValue_Config_1300(403) = 0    'input channel
        InitValue_Config_1300(404) = 20    '生效延时
        InitValue_Config_1300(405) = 30    '持续时间
        InitValue_Config_1300(406) = 5      '声音间隔时间 
        ' Indices 407 to 409 are three zero words, and 410 to 415 are not written.
        InitValue_Config_1300(407) = 0    'enable
        InitValue_Config_1300(408) = 0    'input channel
        InitValue_Config_1300(409) = 0    '生效延时
        ' Indices 416 to 423 form another 8-word group. It starts 0, 90, 80, 5, 0 as in the
        ' blocks, then has 124 and 138 where the blocks have 20 and 30, and ends with 5.
        InitValue_Config_1300(416) = 0    'enable
        InitValue_Config_1300(417) = 90    '上限
        InitValue_Config_1300(418) = 80      '下限
        InitValue_Config_1300(419) = 5    'return value
        InitValue_Config_1300(420) = 0    'input channel
        InitValue_Config_1300(421) = 124    '生效延时
        InitValue_Config_1300(422) = 138    '持续时间
        InitValue_Config_1300(423) = 5      '声音间隔时间 
        ' Indices 424 to 428 are five words: 0, 0, 50, 55, 60.
        InitValue_Config_1300(424) = 0    'enable
        InitValue_Config_1300(425) = 0    'input channel
        InitValue_Config_1300(426) = 50    '生效延时
        InitValue_Config_1300(427) = 55    '持续时间
        InitValue_Config_1300(428) = 60      '声音间隔时间 
        ' Indices 429 to 432 close the table with 0, 95, 92, 60. Index 433, the last of the 434
        ' declared words, is not written by SetInitvalue.
        InitValue_Config_1300(429) = 0    'enable
        InitValue_Config_1300(430) = 95    '上限
        InitValue_Config_1300(431) = 92    '下限
        InitValue_Config_1300(432) = 60      '声音间隔时间 

        '======================================================================================================================

        Dim nums As Integer
        ' The loop writes 50 records of 32 words into table 3500. Record n starts at 32 × n, so n
        ' = 0 covers 0 to 31 and n = 49 starts at 1568 and ends at 1568 + 31 = 1599, the last
        ' index of the 1600-word array. This means the loop writes every word of the table.
        ' Raising the loop's upper limit past 49, or the stride past 32, would index beyond the
        ' array and throw an IndexOutOfRangeException.
        For nums = 0 To 49

            ' Offsets 0 and 1 of each record are 0. The hex literal &H0 is the same number as the
            ' plain 0 on the next line.
            InitValue_Config_3500(0 + 32 * nums) = &H0                   ', 'enable
            InitValue_Config_3500(1 + 32 * nums) = 0                     ', 'enable
            ' Offsets 2 to 31 of each record are the 30-word &H2020 run, the same length as the
            ' runs in tables 1000, 1300, 2100 and 1800. For nums = 1, this line writes index 2 +
            ' 32 = 34.
            InitValue_Config_3500(2 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(3 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(4 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(5 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(6 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(7 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(8 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(9 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(10 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(11 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(12 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(13 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(14 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(15 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(16 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(17 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(18 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(19 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(20 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(21 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(22 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(23 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(24 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(25 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(26 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(27 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(28 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(29 + 32 * nums) = &H2020                 ', '动作
            InitValue_Config_3500(30 + 32 * nums) = &H2020                 ', '动作
            ' Offset 31 is the record's last word. The next pass writes offset 0 at the following
            ' index, for example 32 after 31, so the records have no gaps between them.
            InitValue_Config_3500(31 + 32 * nums) = &H2020                 ', '动作


        Next

        '======================================================================================================================

        ''故障动作
        InitValue_Config_2100(0) = 0                     ', 'enable
        ' Table 2100 is ten records of 44 words at bases 0, 44, 88 and so on up to 396. In each
        ' record, offsets 0 to 9 get 0, 30, 0, 10, 0, 0, 0, 30, 0, 0; offsets 10 to 13 are not
        ' written; offsets 14 to 43 hold the 30-word &H2020 run. For example, record 3 has base
        ' 132, so its 30 at offset 1 is index 133 and its run spans 146 to 175.
        InitValue_Config_2100(1) = 30                      ', 'enable
        InitValue_Config_2100(2) = 0                      ', 'enable
        InitValue_Config_2100(3) = 10                     ', '动作
        InitValue_Config_2100(4) = 0                     ', '动作
        InitValue_Config_2100(5) = 0                     ', '动作
        InitValue_Config_2100(6) = 0                     ', '动作
        InitValue_Config_2100(7) = 30                     ', '动作
        InitValue_Config_2100(8) = 0                     ', '动作
        InitValue_Config_2100(9) = 0                     ', '动作
        ' Indices 10 to 13 are skipped, so the run starts at base + 14 and ends at base + 43, here
        ' 14 to 43.
        InitValue_Config_2100(14) = &H2020                ', '动作
        InitValue_Config_2100(15) = &H2020                ', '动作
        InitValue_Config_2100(16) = &H2020                 ', '动作
        InitValue_Config_2100(17) = &H2020                ', '动作
        InitValue_Config_2100(18) = &H2020                ', '动作
        InitValue_Config_2100(19) = &H2020                ', '动作
        InitValue_Config_2100(20) = &H2020                ', '动作
        InitValue_Config_2100(21) = &H2020                ', '动作
        InitValue_Config_2100(22) = &H2020                ', '动作
        InitValue_Config_2100(23) = &H2020                ', '动作
        InitValue_Config_2100(24) = &H2020                ', '动作
        InitValue_Config_2100(25) = &H2020                ', '动作
        InitValue_Config_2100(26) = &H2020                ', '动作
        InitValue_Config_2100(27) = &H2020                ', '动作
        InitValue_Config_2100(28) = &H2020                ', '动作
        InitValue_Config_2100(29) = &H2020                ', '动作
        InitValue_Config_2100(30) = &H2020                ', '动作
        InitValue_Config_2100(31) = &H2020                ', '动作
        InitValue_Config_2100(32) = &H2020                ', '动作
        InitValue_Config_2100(33) = &H2020                ', '动作
        InitValue_Config_2100(34) = &H2020                ', '动作
        InitValue_Config_2100(35) = &H2020                ', '动作
        InitValue_Config_2100(36) = &H2020                ', '动作
        InitValue_Config_2100(37) = &H2020                ', '动作
        InitValue_Config_2100(38) = &H2020                ', '动作
        InitValue_Config_2100(39) = &H2020                ', '动作
        InitValue_Config_2100(40) = &H2020                ', '动作
        InitValue_Config_2100(41) = &H2020                ', '动作
        InitValue_Config_2100(42) = &H2020                ', '动作
        InitValue_Config_2100(43) = &H2020                ', '动作
        ' Record 1 begins at 44 = 1 × 44. Its ten values sit at 44 to 53, 54 to 57 are skipped,
        ' and its run spans 58 to 87.
        InitValue_Config_2100(44) = 0                     ', 'enable
        InitValue_Config_2100(45) = 30                      ', 'enable
        InitValue_Config_2100(46) = 0                      ', 'enable
        InitValue_Config_2100(47) = 10                     ', '动作
        InitValue_Config_2100(48) = 0                     ', '动作
        InitValue_Config_2100(49) = 0                     ', '动作
        InitValue_Config_2100(50) = 0                     ', '动作
        InitValue_Config_2100(51) = 30                     ', '动作
        InitValue_Config_2100(52) = 0                     ', '动作
        InitValue_Config_2100(53) = 0                     ', '动作
        InitValue_Config_2100(58) = &H2020                ', '动作
        InitValue_Config_2100(59) = &H2020                ', '动作
        InitValue_Config_2100(60) = &H2020                 ', '动作
        InitValue_Config_2100(61) = &H2020                ', '动作
        InitValue_Config_2100(62) = &H2020                ', '动作
        InitValue_Config_2100(63) = &H2020                ', '动作
        InitValue_Config_2100(64) = &H2020                ', '动作
        InitValue_Config_2100(65) = &H2020                ', '动作
        InitValue_Config_2100(66) = &H2020                ', '动作
        InitValue_Config_2100(67) = &H2020                ', '动作
        InitValue_Config_2100(68) = &H2020                ', '动作
        InitValue_Config_2100(69) = &H2020                ', '动作
        InitValue_Config_2100(70) = &H2020                ', '动作
        InitValue_Config_2100(71) = &H2020                ', '动作
        InitValue_Config_2100(72) = &H2020                ', '动作
        InitValue_Config_2100(73) = &H2020                ', '动作
        InitValue_Config_2100(74) = &H2020                ', '动作
        InitValue_Config_2100(75) = &H2020                ', '动作
        InitValue_Config_2100(76) = &H2020                ', '动作
        InitValue_Config_2100(77) = &H2020                ', '动作
        InitValue_Config_2100(78) = &H2020                ', '动作
        InitValue_Config_2100(79) = &H2020                ', '动作
        InitValue_Config_2100(80) = &H2020                ', '动作
        InitValue_Config_2100(81) = &H2020                ', '动作
        InitValue_Config_2100(82) = &H2020                ', '动作
        InitValue_Config_2100(83) = &H2020                ', '动作
        InitValue_Config_2100(84) = &H2020                ', '动作
        InitValue_Config_2100(85) = &H2020                ', '动作
        InitValue_Config_2100(86) = &H2020                ', '动作
        InitValue_Config_2100(87) = &H2020                ', '动作
        ' Record 2 has base 88: values at 88 to 97, 98 to 101 skipped, run 102 to 131.
        InitValue_Config_2100(88) = 0                     ', 'enable
        InitValue_Config_2100(89) = 30                      ', 'enable
        InitValue_Config_2100(90) = 0                      ', 'enable
        InitValue_Config_2100(91) = 10                     ', '动作
        InitValue_Config_2100(92) = 0                     ', '动作
        InitValue_Config_2100(93) = 0                     ', '动作
        InitValue_Config_2100(94) = 0                     ', '动作
        InitValue_Config_2100(95) = 30                     ', '动作
        InitValue_Config_2100(96) = 0                     ', '动作
        InitValue_Config_2100(97) = 0                     ', '动作
        InitValue_Config_2100(102) = &H2020                ', '动作
        InitValue_Config_2100(103) = &H2020                ', '动作
        InitValue_Config_2100(104) = &H2020                 ', '动作
        InitValue_Config_2100(105) = &H2020                ', '动作
        InitValue_Config_2100(106) = &H2020                ', '动作
        InitValue_Config_2100(107) = &H2020                ', '动作
        InitValue_Config_2100(108) = &H2020                ', '动作
        InitValue_Config_2100(109) = &H2020                ', '动作
        InitValue_Config_2100(110) = &H2020                ', '动作
        InitValue_Config_2100(111) = &H2020                ', '动作
        InitValue_Config_2100(112) = &H2020                ', '动作
        InitValue_Config_2100(113) = &H2020                ', '动作
        InitValue_Config_2100(114) = &H2020                ', '动作
        InitValue_Config_2100(115) = &H2020                ', '动作
        InitValue_Config_2100(116) = &H2020                ', '动作
        InitValue_Config_2100(117) = &H2020                ', '动作
        InitValue_Config_2100(118) = &H2020                ', '动作
        InitValue_Config_2100(119) = &H2020                ', '动作
        InitValue_Config_2100(120) = &H2020                ', '动作
        InitValue_Config_2100(121) = &H2020                ', '动作
        InitValue_Config_2100(122) = &H2020                ', '动作
        InitValue_Config_2100(123) = &H2020                ', '动作
        InitValue_Config_2100(124) = &H2020                ', '动作
        InitValue_Config_2100(125) = &H2020                ', '动作
        InitValue_Config_2100(126) = &H2020                ', '动作
        InitValue_Config_2100(127) = &H2020                ', '动作
        InitValue_Config_2100(128) = &H2020                ', '动作
        InitValue_Config_2100(129) = &H2020                ', '动作
        InitValue_Config_2100(130) = &H2020                ', '动作
        InitValue_Config_2100(131) = &H2020                ', '动作
        ' Record 3 has base 132: values at 132 to 141, 142 to 145 skipped, run 146 to 175.
        InitValue_Config_2100(132) = 0                     ', 'enable
        InitValue_Config_2100(133) = 30                      ', 'enable
        InitValue_Config_2100(134) = 0                      ', 'enable
        InitValue_Config_2100(135) = 10                     ', '动作
        InitValue_Config_2100(136) = 0                     ', '动作
        InitValue_Config_2100(137) = 0                     ', '动作
        InitValue_Config_2100(138) = 0                     ', '动作
        InitValue_Config_2100(139) = 30                     ', '动作
        InitValue_Config_2100(140) = 0                     ', '动作
        InitValue_Config_2100(141) = 0                     ', '动作
        InitValue_Config_2100(146) = &H2020                ', '动作
        InitValue_Config_2100(147) = &H2020                ', '动作
        InitValue_Config_2100(148) = &H2020                 ', '动作
        InitValue_Config_2100(149) = &H2020                ', '动作
        InitValue_Config_2100(150) = &H2020                ', '动作
        InitValue_Config_2100(151) = &H2020                ', '动作
        InitValue_Config_2100(152) = &H2020                ', '动作
        InitValue_Config_2100(153) = &H2020                ', '动作
        InitValue_Config_2100(154) = &H2020                ', '动作
        InitValue_Config_2100(155) = &H2020                ', '动作
        InitValue_Config_2100(156) = &H2020                ', '动作
        InitValue_Config_2100(157) = &H2020                ', '动作
        InitValue_Config_2100(158) = &H2020                ', '动作
        InitValue_Config_2100(159) = &H2020                ', '动作
        InitValue_Config_2100(160) = &H2020                ', '动作
        InitValue_Config_2100(161) = &H2020                ', '动作
        InitValue_Config_2100(162) = &H2020                ', '动作
        InitValue_Config_2100(163) = &H2020                ', '动作
        InitValue_Config_2100(164) = &H2020                ', '动作
        InitValue_Config_2100(165) = &H2020                ', '动作
        InitValue_Config_2100(166) = &H2020                ', '动作
        InitValue_Config_2100(167) = &H2020                ', '动作
        InitValue_Config_2100(168) = &H2020                ', '动作
        InitValue_Config_2100(169) = &H2020                ', '动作
        InitValue_Config_2100(170) = &H2020                ', '动作
        InitValue_Config_2100(171) = &H2020                ', '动作
        InitValue_Config_2100(172) = &H2020                ', '动作
        InitValue_Config_2100(173) = &H2020                ', '动作
        InitValue_Config_2100(174) = &H2020                ', '动作
        InitValue_Config_2100(175) = &H2020                ', '动作
        ' Record 4 has base 176: values at 176 to 185, 186 to 189 skipped, run 190 to 219.
        InitValue_Config_2100(176) = 0                     ', 'enable
        InitValue_Config_2100(177) = 30                      ', 'enable
        InitValue_Config_2100(178) = 0                      ', 'enable
        InitValue_Config_2100(179) = 10                     ', '动作
        InitValue_Config_2100(180) = 0                     ', '动作
        InitValue_Config_2100(181) = 0                     ', '动作
        InitValue_Config_2100(182) = 0                     ', '动作
        InitValue_Config_2100(183) = 30                     ', '动作
        InitValue_Config_2100(184) = 0                     ', '动作
        InitValue_Config_2100(185) = 0                     ', '动作
        InitValue_Config_2100(190) = &H2020                ', '动作
        InitValue_Config_2100(191) = &H2020                ', '动作
        InitValue_Config_2100(192) = &H2020                 ', '动作
        InitValue_Config_2100(193) = &H2020                ', '动作
        InitValue_Config_2100(194) = &H2020                ', '动作
        InitValue_Config_2100(195) = &H2020                ', '动作
        InitValue_Config_2100(196) = &H2020                ', '动作
        InitValue_Config_2100(197) = &H2020                ', '动作
        InitValue_Config_2100(198) = &H2020                ', '动作
        InitValue_Config_2100(199) = &H2020                ', '动作
        InitValue_Config_2100(200) = &H2020                ', '动作
        InitValue_Config_2100(201) = &H2020                ', '动作
        InitValue_Config_2100(202) = &H2020                ', '动作
        InitValue_Config_2100(203) = &H2020                ', '动作
        InitValue_Config_2100(204) = &H2020                ', '动作
        InitValue_Config_2100(205) = &H2020                ', '动作
        InitValue_Config_2100(206) = &H2020                ', '动作
        InitValue_Config_2100(207) = &H2020                ', '动作
        InitValue_Config_2100(208) = &H2020                ', '动作
        InitValue_Config_2100(209) = &H2020                ', '动作
        InitValue_Config_2100(210) = &H2020                ', '动作
        InitValue_Config_2100(211) = &H2020                ', '动作
        InitValue_Config_2100(212) = &H2020                ', '动作
        InitValue_Config_2100(213) = &H2020                ', '动作
        InitValue_Config_2100(214) = &H2020                ', '动作
        InitValue_Config_2100(215) = &H2020                ', '动作
        InitValue_Config_2100(216) = &H2020                ', '动作
        InitValue_Config_2100(217) = &H2020                ', '动作
        InitValue_Config_2100(218) = &H2020                ', '动作
        InitValue_Config_2100(219) = &H2020                ', '动作
        ' Record 5 has base 220: values at 220 to 229, 230 to 233 skipped, run 234 to 263.
        InitValue_Config_2100(220) = 0                     ', 'enable
        InitValue_Config_2100(221) = 30                      ', 'enable
        InitValue_Config_2100(222) = 0                      ', 'enable
        InitValue_Config_2100(223) = 10                     ', '动作
        InitValue_Config_2100(224) = 0                     ', '动作
        InitValue_Config_2100(225) = 0                     ', '动作
        InitValue_Config_2100(226) = 0                     ', '动作
        InitValue_Config_2100(227) = 30                     ', '动作
        InitValue_Config_2100(228) = 0                     ', '动作
        InitValue_Config_2100(229) = 0                     ', '动作
        InitValue_Config_2100(234) = &H2020                ', '动作
        InitValue_Config_2100(235) = &H2020                ', '动作
        InitValue_Config_2100(236) = &H2020                 ', '动作
        InitValue_Config_2100(237) = &H2020                ', '动作
        InitValue_Config_2100(238) = &H2020                ', '动作
        InitValue_Config_2100(239) = &H2020                ', '动作
        InitValue_Config_2100(240) = &H2020                ', '动作
        InitValue_Config_2100(241) = &H2020                ', '动作
        InitValue_Config_2100(242) = &H2020                ', '动作
        InitValue_Config_2100(243) = &H2020                ', '动作
        InitValue_Config_2100(244) = &H2020                ', '动作
        InitValue_Config_2100(245) = &H2020                ', '动作
        InitValue_Config_2100(246) = &H2020                ', '动作
        InitValue_Config_2100(247) = &H2020                ', '动作
        InitValue_Config_2100(248) = &H2020                ', '动作
        InitValue_Config_2100(249) = &H2020                ', '动作
        InitValue_Config_2100(250) = &H2020                ', '动作
        InitValue_Config_2100(251) = &H2020                ', '动作
        InitValue_Config_2100(252) = &H2020                ', '动作
        InitValue_Config_2100(253) = &H2020                ', '动作
        InitValue_Config_2100(254) = &H2020                ', '动作
        InitValue_Config_2100(255) = &H2020                ', '动作
        InitValue_Config_2100(256) = &H2020                ', '动作
        InitValue_Config_2100(257) = &H2020                ', '动作
        InitValue_Config_2100(258) = &H2020                ', '动作
        InitValue_Config_2100(259) = &H2020                ', '动作
        InitValue_Config_2100(260) = &H2020                ', '动作
        InitValue_Config_2100(261) = &H2020                ', '动作
        InitValue_Config_2100(262) = &H2020                ', '动作
        InitValue_Config_2100(263) = &H2020                ', '动作
        ' Record 6 has base 264: values at 264 to 273, 274 to 277 skipped, run 278 to 307.
        InitValue_Config_2100(264) = 0                     ', 'enable
        InitValue_Config_2100(265) = 30                      ', 'enable
        InitValue_Config_2100(266) = 0                      ', 'enable
        InitValue_Config_2100(267) = 10                     ', '动作
        InitValue_Config_2100(268) = 0                     ', '动作
        InitValue_Config_2100(269) = 0                     ', '动作
        InitValue_Config_2100(270) = 0                     ', '动作
        InitValue_Config_2100(271) = 30                     ', '动作
        InitValue_Config_2100(272) = 0                     ', '动作
        InitValue_Config_2100(273) = 0                     ', '动作
        InitValue_Config_2100(278) = &H2020                ', '动作
        InitValue_Config_2100(279) = &H2020                ', '动作
        InitValue_Config_2100(280) = &H2020                 ', '动作
        InitValue_Config_2100(281) = &H2020                ', '动作
        InitValue_Config_2100(282) = &H2020                ', '动作
        InitValue_Config_2100(283) = &H2020                ', '动作
        InitValue_Config_2100(284) = &H2020                ', '动作
        InitValue_Config_2100(285) = &H2020                ', '动作
        InitValue_Config_2100(286) = &H2020                ', '动作
        InitValue_Config_2100(287) = &H2020                ', '动作
        InitValue_Config_2100(288) = &H2020                ', '动作
        InitValue_Config_2100(289) = &H2020                ', '动作
        InitValue_Config_2100(290) = &H2020                ', '动作
        InitValue_Config_2100(291) = &H2020                ', '动作
        InitValue_Config_2100(292) = &H2020                ', '动作
        InitValue_Config_2100(293) = &H2020                ', '动作
        InitValue_Config_2100(294) = &H2020                ', '动作
        InitValue_Config_2100(295) = &H2020                ', '动作
        InitValue_Config_2100(296) = &H2020                ', '动作
        InitValue_Config_2100(297) = &H2020                ', '动作
        InitValue_Config_2100(298) = &H2020                ', '动作
        InitValue_Config_2100(299) = &H2020                ', '动作
        InitValue_Config_2100(300) = &H2020                ', '动作
        InitValue_Config_2100(301) = &H2020                ', '动作
        InitValue_Config_2100(302) = &H2020                ', '动作
        InitValue_Config_2100(303) = &H2020                ', '动作
        InitValue_Config_2100(304) = &H2020                ', '动作
        InitValue_Config_2100(305) = &H2020                ', '动作
        InitValue_Config_2100(306) = &H2020                ', '动作
        InitValue_Config_2100(307) = &H2020                ', '动作
        ' Record 7 has base 308: values at 308 to 317, 318 to 321 skipped, run 322 to 351.
        InitValue_Config_2100(308) = 0                     ', 'enable
        InitValue_Config_2100(309) = 30                      ', 'enable
        InitValue_Config_2100(310) = 0                      ', 'enable
        InitValue_Config_2100(311) = 10                     ', '动作
        InitValue_Config_2100(312) = 0                     ', '动作
        InitValue_Config_2100(313) = 0                     ', '动作
        InitValue_Config_2100(314) = 0                     ', '动作
        InitValue_Config_2100(315) = 30                     ', '动作
        InitValue_Config_2100(316) = 0                     ', '动作
        InitValue_Config_2100(317) = 0                     ', '动作
        InitValue_Config_2100(322) = &H2020                ', '动作
        InitValue_Config_2100(323) = &H2020                ', '动作
        InitValue_Config_2100(324) = &H2020                 ', '动作
        InitValue_Config_2100(325) = &H2020                ', '动作
        InitValue_Config_2100(326) = &H2020                ', '动作
        InitValue_Config_2100(327) = &H2020                ', '动作
        InitValue_Config_2100(328) = &H2020                ', '动作
        InitValue_Config_2100(329) = &H2020                ', '动作
        InitValue_Config_2100(330) = &H2020                ', '动作
        InitValue_Config_2100(331) = &H2020                ', '动作
        InitValue_Config_2100(332) = &H2020                ', '动作
        InitValue_Config_2100(333) = &H2020                ', '动作
        InitValue_Config_2100(334) = &H2020                ', '动作
        InitValue_Config_2100(335) = &H2020                ', '动作
        InitValue_Config_2100(336) = &H2020                ', '动作
        InitValue_Config_2100(337) = &H2020                ', '动作
        InitValue_Config_2100(338) = &H2020                ', '动作
        InitValue_Config_2100(339) = &H2020                ', '动作
        InitValue_Config_2100(340) = &H2020                ', '动作
        InitValue_Config_2100(341) = &H2020                ', '动作
        InitValue_Config_2100(342) = &H2020                ', '动作
        InitValue_Config_2100(343) = &H2020                ', '动作
        InitValue_Config_2100(344) = &H2020                ', '动作
        InitValue_Config_2100(345) = &H2020                ', '动作
        InitValue_Config_2100(346) = &H2020                ', '动作
        InitValue_Config_2100(347) = &H2020                ', '动作
        InitValue_Config_2100(348) = &H2020                ', '动作
        InitValue_Config_2100(349) = &H2020                ', '动作
        InitValue_Config_2100(350) = &H2020                ', '动作
        InitValue_Config_2100(351) = &H2020                ', '动作
        ' Record 8 has base 352: values at 352 to 361, 362 to 365 skipped, run 366 to 395.
        InitValue_Config_2100(352) = 0                     ', 'enable
        InitValue_Config_2100(353) = 30                      ', 'enable
        InitValue_Config_2100(354) = 0                      ', 'enable
        InitValue_Config_2100(355) = 10                     ', '动作
        InitValue_Config_2100(356) = 0                     ', '动作
        InitValue_Config_2100(357) = 0                     ', '动作
        InitValue_Config_2100(358) = 0                     ', '动作
        InitValue_Config_2100(359) = 30                     ', '动作
        InitValue_Config_2100(360) = 0                     ', '动作
        InitValue_Config_2100(361) = 0                     ', '动作
        InitValue_Config_2100(366) = &H2020                ', '动作
        InitValue_Config_2100(367) = &H2020                ', '动作
        InitValue_Config_2100(368) = &H2020                 ', '动作
        InitValue_Config_2100(369) = &H2020                ', '动作
        InitValue_Config_2100(370) = &H2020                ', '动作
        InitValue_Config_2100(371) = &H2020                ', '动作
        InitValue_Config_2100(372) = &H2020                ', '动作
        InitValue_Config_2100(373) = &H2020                ', '动作
        InitValue_Config_2100(374) = &H2020                ', '动作
        InitValue_Config_2100(375) = &H2020                ', '动作
        InitValue_Config_2100(376) = &H2020                ', '动作
        InitValue_Config_2100(377) = &H2020                ', '动作
        InitValue_Config_2100(378) = &H2020                ', '动作
        InitValue_Config_2100(379) = &H2020                ', '动作
        InitValue_Config_2100(380) = &H2020                ', '动作
        InitValue_Config_2100(381) = &H2020                ', '动作
        InitValue_Config_2100(382) = &H2020                ', '动作
        InitValue_Config_2100(383) = &H2020                ', '动作
        InitValue_Config_2100(384) = &H2020                ', '动作
        InitValue_Config_2100(385) = &H2020                ', '动作
        InitValue_Config_2100(386) = &H2020                ', '动作
        InitValue_Config_2100(387) = &H2020                ', '动作
        InitValue_Config_2100(388) = &H2020                ', '动作
        InitValue_Config_2100(389) = &H2020                ', '动作
        InitValue_Config_2100(390) = &H2020                ', '动作
        InitValue_Config_2100(391) = &H2020                ', '动作
        InitValue_Config_2100(392) = &H2020                ', '动作
        InitValue_Config_2100(393) = &H2020                ', '动作
        InitValue_Config_2100(394) = &H2020                ', '动作
        InitValue_Config_2100(395) = &H2020                ', '动作
        ' The tenth and final record has base 396 = 9 × 44 and ends at 396 + 43 = 439. Indices 440
        ' to 446 of the 447-word table are not written by SetInitvalue.
        InitValue_Config_2100(396) = 0                     ', 'enable
        InitValue_Config_2100(397) = 30                      ', 'enable
        InitValue_Config_2100(398) = 0                      ', 'enable
        InitValue_Config_2100(399) = 10                     ', '动作
        InitValue_Config_2100(400) = 0                     ', '动作
        InitValue_Config_2100(401) = 0                     ', '动作
        InitValue_Config_2100(402) = 0                     ', '动作
        InitValue_Config_2100(403) = 30                     ', '动作
        InitValue_Config_2100(404) = 0                     ', '动作
        InitValue_Config_2100(405) = 0                     ', '动作
        InitValue_Config_2100(410) = &H2020                ', '动作
        InitValue_Config_2100(411) = &H2020                ', '动作
        InitValue_Config_2100(412) = &H2020                 ', '动作
        InitValue_Config_2100(413) = &H2020                ', '动作
        InitValue_Config_2100(414) = &H2020                ', '动作
        InitValue_Config_2100(415) = &H2020                ', '动作
        InitValue_Config_2100(416) = &H2020                ', '动作
        InitValue_Config_2100(417) = &H2020                ', '动作
        InitValue_Config_2100(418) = &H2020                ', '动作
        InitValue_Config_2100(419) = &H2020                ', '动作
        InitValue_Config_2100(420) = &H2020                ', '动作
        InitValue_Config_2100(421) = &H2020                ', '动作
        InitValue_Config_2100(422) = &H2020                ', '动作
        InitValue_Config_2100(423) = &H2020                ', '动作
        InitValue_Config_2100(424) = &H2020                ', '动作
        InitValue_Config_2100(425) = &H2020                ', '动作
        InitValue_Config_2100(426) = &H2020                ', '动作
        InitValue_Config_2100(427) = &H2020                ', '动作
        InitValue_Config_2100(428) = &H2020                ', '动作
        InitValue_Config_2100(429) = &H2020                ', '动作
        InitValue_Config_2100(430) = &H2020                ', '动作
        InitValue_Config_2100(431) = &H2020                ', '动作
        InitValue_Config_2100(432) = &H2020                ', '动作
        InitValue_Config_2100(433) = &H2020                ', '动作
        InitValue_Config_2100(434) = &H2020                ', '动作
        InitValue_Config_2100(435) = &H2020                ', '动作
        InitValue_Config_2100(436) = &H2020                ', '动作
        InitValue_Config_2100(437) = &H2020                ', '动作
        InitValue_Config_2100(438) = &H2020                ', '动作
        InitValue_Config_2100(439) = &H2020                ', '动作
        '======================================================================================================================

        InitValue_Config_1800(0) = 0                    ' '拖动方式
        InitValue_Config_1800(1) = 0                    ' '诊断模式 
        InitValue_Config_1800(2) = 0                    '   '密码2 
        InitValue_Config_1800(3) = 0                    '   '密码3
        ' Offset 4 is 20 in all three records: index 4 here, then 36 + 4 = 40 and 72 + 4 = 76.
        InitValue_Config_1800(4) = 20                    '   '取消等待时间
        ' Index 5 is skipped, and the run covers 6 to 35, ending one word before the next record's
        ' base of 36.
        InitValue_Config_1800(6) = &H2020                 'SPN标签1
        InitValue_Config_1800(7) = &H2020                 'SPN标签2
        InitValue_Config_1800(8) = &H2020                 'SPN标签3
        InitValue_Config_1800(9) = &H2020                 'SPN标签4
        InitValue_Config_1800(10) = &H2020                 'SPN标签5
        InitValue_Config_1800(11) = &H2020                 'SPN标签6
        InitValue_Config_1800(12) = &H2020                 'SPN标签7
        InitValue_Config_1800(13) = &H2020                 'SPN标签8
        InitValue_Config_1800(14) = &H2020                 'SPN标签9
        InitValue_Config_1800(15) = &H2020                 'SPN标签10
        InitValue_Config_1800(16) = &H2020                 'SPN标签11
        InitValue_Config_1800(17) = &H2020                 'SPN标签12
        InitValue_Config_1800(18) = &H2020                 'SPN标签13
        InitValue_Config_1800(19) = &H2020                 'SPN标签14
        InitValue_Config_1800(20) = &H2020                 'SPN标签15
        InitValue_Config_1800(21) = &H2020                 'SPN标签16
        InitValue_Config_1800(22) = &H2020                 'SPN标签17
        InitValue_Config_1800(23) = &H2020                 'SPN标签18
        InitValue_Config_1800(24) = &H2020                 'SPN标签19
        InitValue_Config_1800(25) = &H2020                 'SPN标签20
        InitValue_Config_1800(26) = &H2020                 'SPN标签21
        InitValue_Config_1800(27) = &H2020                 'SPN标签22
        InitValue_Config_1800(28) = &H2020                 'SPN标签23
        InitValue_Config_1800(29) = &H2020                 'SPN标签24
        InitValue_Config_1800(30) = &H2020                 'SPN标签25
        InitValue_Config_1800(31) = &H2020                 'SPN标签26
        InitValue_Config_1800(32) = &H2020                 'SPN标签27
        InitValue_Config_1800(33) = &H2020                 'SPN标签28
        InitValue_Config_1800(34) = &H2020                 'SPN标签29
        InitValue_Config_1800(35) = &H2020                 'SPN标签30

        ' Second record, base 36. Indices 36 to 39 are 0, and index 40 (offset 4) gets 20 on the
        ' line after them, the same layout as the first record.
        InitValue_Config_1800(36) = 0                    ' '诊断模式 
        InitValue_Config_1800(37) = 0                    '   '密码2 
        InitValue_Config_1800(38) = 0                    '   '密码3
        InitValue_Config_1800(39) = 0                    '   '取消等待时间
        InitValue_Config_1800(40) = 20
        ' Index 41 (offset 5) is skipped, and 42 to 71 are this record's run.
        InitValue_Config_1800(42) = &H2020                 'SPN标签1
        InitValue_Config_1800(43) = &H2020                 'SPN标签2
        InitValue_Config_1800(44) = &H2020                 'SPN标签3
        InitValue_Config_1800(45) = &H2020                 'SPN标签4
        InitValue_Config_1800(46) = &H2020                 'SPN标签5
        InitValue_Config_1800(47) = &H2020                 'SPN标签6
        InitValue_Config_1800(48) = &H2020                 'SPN标签7
        InitValue_Config_1800(49) = &H2020                 'SPN标签8
        InitValue_Config_1800(50) = &H2020                 'SPN标签9
        InitValue_Config_1800(51) = &H2020                 'SPN标签10
        InitValue_Config_1800(52) = &H2020                 'SPN标签11
        InitValue_Config_1800(53) = &H2020                 'SPN标签12
        InitValue_Config_1800(54) = &H2020                 'SPN标签13
        InitValue_Config_1800(55) = &H2020                 'SPN标签14
        InitValue_Config_1800(56) = &H2020                 'SPN标签15
        InitValue_Config_1800(57) = &H2020                 'SPN标签16
        InitValue_Config_1800(58) = &H2020                 'SPN标签17
        InitValue_Config_1800(59) = &H2020                 'SPN标签18
        InitValue_Config_1800(60) = &H2020                 'SPN标签19
        InitValue_Config_1800(61) = &H2020                 'SPN标签20
        InitValue_Config_1800(62) = &H2020                 'SPN标签21
        InitValue_Config_1800(63) = &H2020                 'SPN标签22
        InitValue_Config_1800(64) = &H2020                 'SPN标签23
        InitValue_Config_1800(65) = &H2020                 'SPN标签24
        InitValue_Config_1800(66) = &H2020                 'SPN标签25
        InitValue_Config_1800(67) = &H2020                 'SPN标签26
        InitValue_Config_1800(68) = &H2020                 'SPN标签27
        InitValue_Config_1800(69) = &H2020                 'SPN标签28
        InitValue_Config_1800(70) = &H2020                 'SPN标签29
        InitValue_Config_1800(71) = &H2020                 'SPN标签30

        ' Third record, base 72. Indices 72 to 75 are 0, index 76 is 20, 77 is skipped, and 78 to
        ' 107 are the run.
        InitValue_Config_1800(72) = 0                    ' '诊断模式 
        InitValue_Config_1800(73) = 0                    '   '密码2 
        InitValue_Config_1800(74) = 0                    '   '密码3
        InitValue_Config_1800(75) = 0                    '   '取消等待时间
        InitValue_Config_1800(76) = 20
        InitValue_Config_1800(78) = &H2020                 'SPN标签1
        InitValue_Config_1800(79) = &H2020                 'SPN标签2
        InitValue_Config_1800(80) = &H2020                 'SPN标签3
        InitValue_Config_1800(81) = &H2020                 'SPN标签4
        InitValue_Config_1800(82) = &H2020                 'SPN标签5
        InitValue_Config_1800(83) = &H2020                 'SPN标签6
        InitValue_Config_1800(84) = &H2020                 'SPN标签7
        InitValue_Config_1800(85) = &H2020                 'SPN标签8
        InitValue_Config_1800(86) = &H2020                 'SPN标签9
        InitValue_Config_1800(87) = &H2020                 'SPN标签10
        InitValue_Config_1800(88) = &H2020                 'SPN标签11
        InitValue_Config_1800(89) = &H2020                 'SPN标签12
        InitValue_Config_1800(90) = &H2020                 'SPN标签13
        InitValue_Config_1800(91) = &H2020                 'SPN标签14
        InitValue_Config_1800(92) = &H2020                 'SPN标签15
        InitValue_Config_1800(93) = &H2020                 'SPN标签16
        InitValue_Config_1800(94) = &H2020                 'SPN标签17
        InitValue_Config_1800(95) = &H2020                 'SPN标签18
        InitValue_Config_1800(96) = &H2020                 'SPN标签19
        InitValue_Config_1800(97) = &H2020                 'SPN标签20
        InitValue_Config_1800(98) = &H2020                 'SPN标签21
        InitValue_Config_1800(99) = &H2020                 'SPN标签22
        InitValue_Config_1800(100) = &H2020                 'SPN标签23
        InitValue_Config_1800(101) = &H2020                 'SPN标签24
        InitValue_Config_1800(102) = &H2020                 'SPN标签25
        InitValue_Config_1800(103) = &H2020                 'SPN标签26
        InitValue_Config_1800(104) = &H2020                 'SPN标签27
        InitValue_Config_1800(105) = &H2020                 'SPN标签28
        InitValue_Config_1800(106) = &H2020                 'SPN标签29
        ' Index 107 is the last word written in table 1800. Indices 108 to 169 of its 170 words
        ' keep whatever value they already had.
        InitValue_Config_1800(107) = &H2020                 'SPN标签30

        '============================================================================================================================================================
        InitValue_Config_2000(0) = 0                    ' '开机密码
        ' Table 2000 receives zeros only, at indices 0 to 5 and 50 to 61; indices 6 to 49 and 62
        ' to 85 are not written. On a fresh array these writes change nothing. On a repeat call
        ' they put these words back to 0 even if other code changed them.
        InitValue_Config_2000(1) = 0                    '   '开关机时间
        InitValue_Config_2000(2) = 0                    '   '备用电池电量检测
        InitValue_Config_2000(3) = 0                    '   '一级记录条数
        InitValue_Config_2000(4) = 0                    '   '二级记录条数
        InitValue_Config_2000(5) = 0                    '   '三级记录条数
        'SPN控制设置地址
        InitValue_Config_2000(50) = 0                    '   '35
        ' Indices 50 to 61 are a second zeroed group, separated from the first by the unwritten
        ' indices 6 to 49.
        InitValue_Config_2000(51) = 0                    '   '丹佛斯
        InitValue_Config_2000(52) = 0
        InitValue_Config_2000(53) = 0                    '   '80
        InitValue_Config_2000(54) = 0                    '   '84
        InitValue_Config_2000(55) = 0                    '   '247
        InitValue_Config_2000(56) = 0                    '   '错误诊断
        InitValue_Config_2000(57) = 0                    '   '设备标识
        InitValue_Config_2000(58) = 0                    '   '键盘控制使能 
        InitValue_Config_2000(59) = 0                    '   '通信模式
        InitValue_Config_2000(60) = 0                    '   '本地波特率 
        InitValue_Config_2000(61) = 0                    '   '屏幕亮度
        ' Indices 56 to 61 are written a second time with the same 0, so the table's final state
        ' is the same as after the first pass over them.
        InitValue_Config_2000(56) = 0
        InitValue_Config_2000(57) = 0
        InitValue_Config_2000(58) = 0
        InitValue_Config_2000(59) = 0
        InitValue_Config_2000(60) = 0
        InitValue_Config_2000(61) = 0
        '============================================================================================================================================================
        Define_HED300.Config_string.传感器1字符串 = ""
        ' Each field of Define_HED300.Config_string is set to an empty string, so text left from
        ' earlier is cleared in the same call that resets the numeric tables. These strings are
        ' separate from the eight arrays and are not passed to any of the BigConfig constructors
        ' below. This first group has six 传感器 strings, six 传感器 其他 strings and five 维护 labels.
        Define_HED300.Config_string.传感器2字符串 = ""
        Define_HED300.Config_string.传感器3字符串 = ""
        Define_HED300.Config_string.传感器4字符串 = ""
        Define_HED300.Config_string.传感器5字符串 = ""
        Define_HED300.Config_string.传感器6字符串 = ""
        Define_HED300.Config_string.传感器1其他字符串 = ""
        Define_HED300.Config_string.传感器2其他字符串 = ""
        Define_HED300.Config_string.传感器3其他字符串 = ""
        Define_HED300.Config_string.传感器4其他字符串 = ""
        Define_HED300.Config_string.传感器5其他字符串 = ""
        Define_HED300.Config_string.传感器6其他字符串 = ""
        Define_HED300.Config_string.维护1标签 = ""
        Define_HED300.Config_string.维护2标签 = ""
        Define_HED300.Config_string.维护3标签 = ""
        Define_HED300.Config_string.维护4标签 = ""
        Define_HED300.Config_string.维护5标签 = ""

        ' The 输入口 fields are cleared the same way: six plain strings, numbered 1 to 6, followed by
        ' six 扩展 strings with the same numbers.
        Define_HED300.Config_string.输入口1字符串 = ""
        Define_HED300.Config_string.输入口2字符串 = ""
        Define_HED300.Config_string.输入口3字符串 = ""
        Define_HED300.Config_string.输入口4字符串 = ""
        Define_HED300.Config_string.输入口5字符串 = ""
        Define_HED300.Config_string.输入口6字符串 = ""
        Define_HED300.Config_string.输入口1扩展字符串 = ""
        Define_HED300.Config_string.输入口2扩展字符串 = ""
        Define_HED300.Config_string.输入口3扩展字符串 = ""
        Define_HED300.Config_string.输入口4扩展字符串 = ""
        Define_HED300.Config_string.输入口5扩展字符串 = ""
        Define_HED300.Config_string.输入口6扩展字符串 = ""

        ' The SPN strings come in pairs, one 中文 field and one 其他 field for each number from 1 to
        ' 50, and they are cleared in groups of ten.
        Define_HED300.Config_string.SPN1中文字符串 = ""
        Define_HED300.Config_string.SPN1其他字符串 = ""
        Define_HED300.Config_string.SPN2中文字符串 = ""
        Define_HED300.Config_string.SPN2其他字符串 = ""
        Define_HED300.Config_string.SPN3中文字符串 = ""
        Define_HED300.Config_string.SPN3其他字符串 = ""
        Define_HED300.Config_string.SPN4中文字符串 = ""
        Define_HED300.Config_string.SPN4其他字符串 = ""
        Define_HED300.Config_string.SPN5中文字符串 = ""
        Define_HED300.Config_string.SPN5其他字符串 = ""
        Define_HED300.Config_string.SPN6中文字符串 = ""
        Define_HED300.Config_string.SPN6其他字符串 = ""
        Define_HED300.Config_string.SPN7中文字符串 = ""
        Define_HED300.Config_string.SPN7其他字符串 = ""
        Define_HED300.Config_string.SPN8中文字符串 = ""
        Define_HED300.Config_string.SPN8其他字符串 = ""
        Define_HED300.Config_string.SPN9中文字符串 = ""
        Define_HED300.Config_string.SPN9其他字符串 = ""
        Define_HED300.Config_string.SPN10中文字符串 = ""
        Define_HED300.Config_string.SPN10其他字符串 = ""
        ' The two 电话 fields are cleared between the SPN10 and SPN11 pairs. Their place in the list
        ' doesn't change the result, because each assignment is independent.
        Define_HED300.Config_string.公司电话 = ""
        Define_HED300.Config_string.售后电话 = ""


        ' SPN pairs 11 to 20 follow the same 中文 then 其他 order.
        Define_HED300.Config_string.SPN11中文字符串 = ""
        Define_HED300.Config_string.SPN11其他字符串 = ""
        Define_HED300.Config_string.SPN12中文字符串 = ""
        Define_HED300.Config_string.SPN12其他字符串 = ""
        Define_HED300.Config_string.SPN13中文字符串 = ""
        Define_HED300.Config_string.SPN13其他字符串 = ""
        Define_HED300.Config_string.SPN14中文字符串 = ""
        Define_HED300.Config_string.SPN14其他字符串 = ""
        Define_HED300.Config_string.SPN15中文字符串 = ""
        Define_HED300.Config_string.SPN15其他字符串 = ""
        Define_HED300.Config_string.SPN16中文字符串 = ""
        Define_HED300.Config_string.SPN16其他字符串 = ""
        Define_HED300.Config_string.SPN17中文字符串 = ""
        Define_HED300.Config_string.SPN17其他字符串 = ""
        Define_HED300.Config_string.SPN18中文字符串 = ""
        Define_HED300.Config_string.SPN18其他字符串 = ""
        Define_HED300.Config_string.SPN19中文字符串 = ""
        Define_HED300.Config_string.SPN19其他字符串 = ""
        Define_HED300.Config_string.SPN20中文字符串 = ""
        Define_HED300.Config_string.SPN20其他字符串 = ""

        ' SPN pairs 21 to 30.
        Define_HED300.Config_string.SPN21中文字符串 = ""
        Define_HED300.Config_string.SPN21其他字符串 = ""
        Define_HED300.Config_string.SPN22中文字符串 = ""
        Define_HED300.Config_string.SPN22其他字符串 = ""
        Define_HED300.Config_string.SPN23中文字符串 = ""
        Define_HED300.Config_string.SPN23其他字符串 = ""
        Define_HED300.Config_string.SPN24中文字符串 = ""
        Define_HED300.Config_string.SPN24其他字符串 = ""
        Define_HED300.Config_string.SPN25中文字符串 = ""
        Define_HED300.Config_string.SPN25其他字符串 = ""
        Define_HED300.Config_string.SPN26中文字符串 = ""
        Define_HED300.Config_string.SPN26其他字符串 = ""
        Define_HED300.Config_string.SPN27中文字符串 = ""
        Define_HED300.Config_string.SPN27其他字符串 = ""
        Define_HED300.Config_string.SPN28中文字符串 = ""
        Define_HED300.Config_string.SPN28其他字符串 = ""
        Define_HED300.Config_string.SPN29中文字符串 = ""
        Define_HED300.Config_string.SPN29其他字符串 = ""
        Define_HED300.Config_string.SPN30中文字符串 = ""
        Define_HED300.Config_string.SPN30其他字符串 = ""


        ' SPN pairs 31 to 40.
        Define_HED300.Config_string.SPN31中文字符串 = ""
        Define_HED300.Config_string.SPN31其他字符串 = ""
        Define_HED300.Config_string.SPN32中文字符串 = ""
        Define_HED300.Config_string.SPN32其他字符串 = ""
        Define_HED300.Config_string.SPN33中文字符串 = ""
        Define_HED300.Config_string.SPN33其他字符串 = ""
        Define_HED300.Config_string.SPN34中文字符串 = ""
        Define_HED300.Config_string.SPN34其他字符串 = ""
        Define_HED300.Config_string.SPN35中文字符串 = ""
        Define_HED300.Config_string.SPN35其他字符串 = ""
        Define_HED300.Config_string.SPN36中文字符串 = ""
        Define_HED300.Config_string.SPN36其他字符串 = ""
        Define_HED300.Config_string.SPN37中文字符串 = ""
        Define_HED300.Config_string.SPN37其他字符串 = ""
        Define_HED300.Config_string.SPN38中文字符串 = ""
        Define_HED300.Config_string.SPN38其他字符串 = ""
        Define_HED300.Config_string.SPN39中文字符串 = ""
        Define_HED300.Config_string.SPN39其他字符串 = ""
        Define_HED300.Config_string.SPN40中文字符串 = ""
        Define_HED300.Config_string.SPN40其他字符串 = ""

        ' SPN pairs 41 to 50 end the string reset. Field 50 is the highest SPN number cleared
        ' here, which matches the 50 records written into table 3500.
        Define_HED300.Config_string.SPN41中文字符串 = ""
        Define_HED300.Config_string.SPN41其他字符串 = ""
        Define_HED300.Config_string.SPN42中文字符串 = ""
        Define_HED300.Config_string.SPN42其他字符串 = ""
        Define_HED300.Config_string.SPN43中文字符串 = ""
        Define_HED300.Config_string.SPN43其他字符串 = ""
        Define_HED300.Config_string.SPN44中文字符串 = ""
        Define_HED300.Config_string.SPN44其他字符串 = ""
        Define_HED300.Config_string.SPN45中文字符串 = ""
        Define_HED300.Config_string.SPN45其他字符串 = ""
        Define_HED300.Config_string.SPN46中文字符串 = ""
        Define_HED300.Config_string.SPN46其他字符串 = ""
        Define_HED300.Config_string.SPN47中文字符串 = ""
        Define_HED300.Config_string.SPN47其他字符串 = ""
        Define_HED300.Config_string.SPN48中文字符串 = ""
        Define_HED300.Config_string.SPN48其他字符串 = ""
        Define_HED300.Config_string.SPN49中文字符串 = ""
        Define_HED300.Config_string.SPN49其他字符串 = ""
        Define_HED300.Config_string.SPN50中文字符串 = ""
        Define_HED300.Config_string.SPN50其他字符串 = ""

        '=============================================================================================
        Define_HED300.BigConfig_1000 = New BigConfig(InitValue_Config_1000, Mod_Enum_HED300.Addr_Config_1000, 70, "Config_1000")
        ' Upper bound 21 + 1 gives the count 22. This line comes before table 1100's in the list;
        ' each line has its own array, address and count.
        Define_HED300.BigConfig_1200 = New BigConfig(InitValue_Config_1200, Mod_Enum_HED300.Addr_Config_1200, 22, "Config_1200")
        ' Upper bound 41 + 1 gives the count 42.
        Define_HED300.BigConfig_1100 = New BigConfig(InitValue_Config_1100, Mod_Enum_HED300.Addr_Config_1100, 42, "Config_1100")
        ' Upper bound 433 + 1 gives the count 434, which covers the six 65-word blocks and the
        ' loose words from 390 to 433.
        Define_HED300.BigConfig_1300 = New BigConfig(InitValue_Config_1300, Mod_Enum_HED300.Addr_Config_1300, 434, "Config_1300")
        ' Upper bound 446 + 1 gives the count 447. The ten 44-word records use only the first 440
        ' words of it.
        Define_HED300.BigConfig_2100 = New BigConfig(InitValue_Config_2100, Mod_Enum_HED300.Addr_Config_2100, 447, "Config_2100")
        ' Upper bound 169 + 1 gives the count 170. The three 36-word records use only the first
        ' 108 words.
        Define_HED300.BigConfig_1800 = New BigConfig(InitValue_Config_1800, Mod_Enum_HED300.Addr_Config_1800, 170, "Config_1800")
        ' Upper bound 85 + 1 gives the count 86 for the zero-filled table 2000.
        Define_HED300.BigConfig_2000 = New BigConfig(InitValue_Config_2000, Mod_Enum_HED300.Addr_Config_2000, 86, "Config_2000")
        ' Upper bound 1599 + 1 gives the count 1600, which is 50 × 32, the record count times the
        ' record length used by the loop that fills this array.
        Define_HED300.BigConfig_3500 = New BigConfig(InitValue_Config_3500, Mod_Enum_HED300.Addr_Config_3500, 1600, "Config_3500")

    End Sub


End Module
