''' <summary>
''' Holds the label tables the program uses to show controller settings, status codes, units, events
''' and pop-up messages, as public arrays of a Module so any code in the project can read them
''' without an instance. Most settings come as three parallel arrays suffixed _C for simplified
''' Chinese, _TW for traditional Chinese and _E for English, where one index names one option in all
''' three, so a caller holding an option index gets its label by picking the array for the current
''' language. The info_Text enum supplies named indices into the three info_Text arrays. No logic
''' runs here: the initialized arrays are built once when the module is first used, and as public
''' fields any code can replace or change them for every reader.
''' </summary>
Module ParaSet_HED200
    ''' <summary>
    ''' New String(2) fixes the upper bound at 2, so the initializer must hold exactly three labels;
    ''' adding a fourth option means raising the bound as well, or the code will not compile. Index
    ''' 0 takes no action, 1 warns and 2 raises an alarm and shuts down, and the _TW and _E arrays
    ''' keep that order.
    ''' </summary>
    Public DeadlineAction_C() As String = New String(2) {"无动作", "警告", "报警停机"}
    Public DeadlineAction_TW() As String = New String(2) {"無動作", "警告", "報警停機"}
    Public DeadlineAction_E() As String = New String(2) {"No Action", "Warn", "Shutdown"}
    ''' <summary>
    ''' Only a Chinese-suffixed array exists for the serial rates, since the labels are digits and a
    ''' unit that read the same in every language. Index 0 is 9600bps and each next index doubles
    ''' the rate, 19200 then 38400; the bound of 2 again pins the count at three.
    ''' </summary>
    Public Bit_C() As String = New String(2) {"9600bps", "19200bps", "38400bps"}
    '档案显示
    Public Status_A_C() As String = New String() {"A正常鉴别", "A异常鉴别", "A电压正常", "A电压无", "A过压", "A欠压", "A过频", "A欠频", "A缺相", "A逆相序"}
    ''' <summary>
    ''' Status_A_* hold ten labels for source A, indices 0 to 9, in one order across the three
    ''' languages: the two discrimination results, voltage present or absent, over and under
    ''' voltage, over and under frequency, phase loss, and reverse phase sequence at 9.
    ''' </summary>
    Public Status_A_TW() As String = New String() {"A正常鑒別", "A異常鑒別", "A電壓正常", "A電壓無", "A過壓", "A欠壓", "A過頻", "A欠頻", "A缺相", "A逆相序"}
    Public Status_A_E() As String = New String() {"A Available", "A Unavailable", "A Available", "A Blackout", "A Over Volt", "A Under Volt", "A Over Freq ", "A Under Freq", "A Phase Loss", "AInv.PhaseSeq"}
    ''' <summary>
    ''' Status_B_* mirror Status_A_* entry for entry with B in place of A, so the same index reads
    ''' the same condition for either source; every label starts with its source letter.
    ''' </summary>
    Public Status_B_C() As String = New String() {"B正常鉴别", "B异常鉴别", "B电压正常", "B电压无", "B过压", "B欠压", "B过频", "B欠频", "B缺相", "B逆相序"}
    Public Status_B_TW() As String = New String() {"B正常鑒別", "B異常鑒別", "B電壓正常", "B電壓無", "B過壓", "B欠壓", "B過頻", "B欠頻", "B缺相", "B逆相序"}
    Public Status_B_E() As String = New String() {"B Available", "B Unavailable", "B Available", "B Blackout", "B Over Volt", "B Under Volt", "B Over Freq ", "B Under Freq", "B Phase Loss", "BInv.PhaseSeq"}
    ''' <summary>
    ''' Four generator states: 0 start delay, 1 stop delay, 2 genset started, 3 genset on standby.
    ''' </summary>
    Public Status_Gen_C() As String = New String() {"开机延时", "停机延时", "发电机组开机", "发电机组待机"}
    Public Status_Gen_TW() As String = New String() {"起動延時", "停機延時", "發電機組開機", "發電機組待機"}
    Public Status_Gen_E() As String = New String() {"Genset StartDelay", "GensetReturnDelay ", "Genset Start", "Genset StandBy"}
    ''' <summary>
    ''' Status_ATS_* have 33 labels, indices 0 to 32, tracing the transfer sequence: ready to
    ''' transfer, closing and opening A or B, the rest interval between them, repeated close and
    ''' open attempts, waiting for and closing on synchronisation, waiting for the A or B PF input,
    ''' elevator delay, which source carries the load, and load disconnected at 18. Indices 19 to 32
    ''' are reserved placeholders, so every index up to 32 has a label; all three languages must
    ''' keep this same length.
    ''' </summary>
    Public Status_ATS_C() As String = New String() {"准备转换", "A正在合闸", "A正在分闸", "B正在合闸", "B正在分闸", "转换间隔 ", "A再扣合闸", "A再扣分闸", "B再扣合闸",
                                                        "B再扣分闸", "等待同步 ", "A同步合闸", "B同步合闸", "等待A PF输入", "等待B PF输入", "电梯延时", "A带载供电", "B带载供电",
                                                        "负载断开", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public Status_ATS_TW() As String = New String() {"準備切換", "A正在投入", "A正在切離", "B正在投入", "B正在切離", "切換間隔", "A再次投入", "A再次切離", "B再次投入",
                                                         "B再次切離", "等待同步", "A同步投入", "B同步投入", "等待A PF輸入", "等待B PF輸入", "電梯延時", "A有載供電", "B有載供電",
                                                         "負載斷開", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    ''' <summary>
    ''' The English entries line up one to one with the Chinese ones, e.g. index 15 is "Elevator
    ''' Delay", 16 and 17 name A or B on load and 18 is "Offload".
    ''' </summary>
    Public Status_ATS_E() As String = New String() {"Ready to Transfer", "Closing A", "Opening A", "Closing B", "Opening B", "Transfer Rest", "Closing A Again", "Opening A Again", "Closing B Again",
                                                        "Opening B Again", "Waiting For Sync", "Sync Closing A", "Sync Closing B", "Waiting A PF", "Waiting B PF", "Elevator Delay", "A On Load", "B On Load",
                                                        "Offload", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}

    '组件控制
    Public SDModule_C() As String = New String() {"保持", "手动模式", "自动模式"}
    ''' <summary>
    ''' Index 0 keeps the last mode, 1 is manual and 2 is automatic; the three arrays differ only in
    ''' wording.
    ''' </summary>
    Public SDModule_TW() As String = New String() {"保持", "手動模式", "自動模式"}
    Public SDModule_E() As String = New String() {"Last Mode", "Manual", "Auto"}
    ''' <summary>
    ''' Index 0 selects the three-stage switch type and 1 the two-stage type, in every language.
    ''' </summary>
    Public ATSType_C() As String = New String() {"三段式", "二段式"}
    Public ATSType_TW() As String = New String() {"三段式", "二段式"}
    Public ATSType_E() As String = New String() {"hree-stage", "Two-stage"}
    ''' <summary>
    ''' Index 0 means the switch runs from a DC supply and 1 from an AC supply.
    ''' </summary>
    Public ATSPowerType_C() As String = New String() {"直流供电", "交流供电"}
    Public ATSPowerType_TW() As String = New String() {"直流供電", "交流供電"}
    Public ATSPowerType_E() As String = New String() {"DC Power Supply", "AC Power Supply"}
    ''' <summary>
    ''' Index 0 reports the event as a warning alarm, 1 as a fault alarm.
    ''' </summary>
    Public BreakAction_C() As String = New String() {"警告报警", "故障报警"}
    Public BreakAction_TW() As String = New String() {"警告報警", "故障報警"}
    Public BreakAction_E() As String = New String() {"Warn Alarm", "Fault Alarm"}
    ''' <summary>
    ''' Index 0 transfers automatically but does not return by itself; index 1 transfers and also
    ''' restores automatically, as the English labels spell out.
    ''' </summary>
    Public ATSZTZF_C() As String = New String() {"自投不自复", "自投自复"}
    Public ATSZTZF_TW() As String = New String() {"自投不自復", "自投自復"}
    Public ATSZTZF_E() As String = New String() {"AutoTrans/Non_Res.", "AutoTrans./Restore"}
    ''' <summary>
    ''' Four wiring systems, indices 0 to 3: three-phase four-wire, three-phase three-wire,
    ''' two-phase three-wire and single-phase two-wire. Each label ends with the same short code in
    ''' parentheses in all three languages, e.g. index 3 ends in (1P2W).
    ''' </summary>
    Public ACSystem_C() As String = New String() {"三相四线(3P4W)", "三相三线(3P3W)", "二相三线(2P3W)",
                                                      "单相二线(1P2W)"}
    Public ACSystem_TW() As String = New String() {"三相四線(3P4W)", "三相三線(3P3W)", "二相三線(2P3W)",
                                                      "單相二線(1P2W)"}
    Public ACSystem_E() As String = New String() {"3-Phase,4-Wire(3P4W)", "3 -Phase,3-Wire(3P3W)", "2-Phase,3-Wire(2P3W)",
                                                      "Single Phase,2-Wire(1P2W)"}
    ''' <summary>
    ''' Index 0 makes source A the preferred one and 1 makes B preferred; the traditional Chinese
    ''' labels say "priority" where the others say "main", with the same choice per index.
    ''' </summary>
    Public ACMainUse_C() As String = New String() {"A主用", "B主用"}
    Public ACMainUse_TW() As String = New String() {"A優先", "B優先"}
    Public ACMainUse_E() As String = New String() {"A Master", "B Master"}
    ''' <summary>
    ''' Three source pairings: 0 is mains on A with a generator on B, 1 is a generator on A with
    ''' mains on B, 2 has mains on both.
    ''' </summary>
    Public ACSystemType_C() As String = New String() {"A市电B发电", "A发电B市电", "A市电B市电"}
    Public ACSystemType_TW() As String = New String() {"A市電B發電", "A發電B市電", "A市電B市電"}
    Public ACSystemType_E() As String = New String() {"A Mains B Gen ", "A Gen B Mains", "A Mains B Mains"}
    ''' <summary>
    ''' Three entries ordered simplified Chinese, English, Russian. This order is not the C, TW, E
    ''' order of the array suffixes, so an index into Language_* cannot be used directly to pick one
    ''' of the suffixed arrays.
    ''' </summary>
    Public Language_C() As String = New String() {"简体中文", "英文", "Russian"}
    Public Language_TW() As String = New String() {"簡體中文", "英文", "Russian"}
    Public Language_E() As String = New String() {"Simplified Chinese", "English", "Russian"}
    ''' <summary>
    ''' Index 0 shows one parameter on the main page, 1 shows four.
    ''' </summary>
    Public Theme_C() As String = New String() {"单个参数显示", "四个参数显示"}
    Public Theme_TW() As String = New String() {"主頁單參數顯示", "主頁四參數顯示"}
    Public Theme_E() As String = New String() {"Singal Parameter", "Four Parameter"}

    '参数选择
    Public Engine_C() As String = New String() {"00 保留", "01 通用电喷机组",
                                                    "02 保留", "03 CUMMINS-CM850",
                                                    "04 WISE-TIER4", "05 保留", "06 保留",
                                                    "07 CUMMINS-CM570", "08 保留",
                                                    "09 CUMMINS-QSZ13", "10 YUCHAI-TIER4",
                                                    "11 保留", "12 CUMMINS-TIER4", "13 保留",
                                                    "14 保留", "15 VOLVO-EMS2", "16 VOLVO-EMS2b",
                                                    "17 保留", "18 DEUTZ-EMR2",
                                                    "19 DEUTZ-EMR3", "20 CAT",
                                                    "21 SCANIA-KW2000", "22 保留", "23 保留",
                                                    "24 YANMAR", "25 保留", "26 MTU-ADEC",
                                                    "27 MTU-ADEC-SAM", "28 保留", "29 保留",
                                                    "30 NEW WIND", "31 VM(TSC1-VE)", "32 BOSCH",
                                                    "33 GTSC1-IDLE", "34 GTSC1",
                                                    "35 ANGLE-POWER", "36 YUCHAI", "37 DEUTZ",
                                                    "38 CUMMINS-CM2880", "39 GTSC1-PLUS"}
    ''' <summary>
    ''' Engine_* hold 40 engine-type labels, indices 0 to 39, and each label begins with its own
    ''' index as two digits, so entry 7 begins "07". Reserved slots hold later types at their
    ''' positions; removing one would move every following label to a new index and break the match
    ''' between prefix and index.
    ''' </summary>
    Public Engine_TW() As String = New String() {"00 保留", "01 通用電噴機組",
                                                    "02 保留", "03 CUMMINS-CM850",
                                                    "04 WISE-TIER4", "05 保留", "06 保留",
                                                    "07 CUMMINS-CM570", "08 保留",
                                                    "09 CUMMINS-QSZ13", "10 YUCHAI-TIER4",
                                                    "11 保留", "12 CUMMINS-TIER4", "13 保留",
                                                    "14 保留", "15 VOLVO-EMS2", "16 VOLVO-EMS2b",
                                                    "17 保留", "18 DEUTZ-EMR2",
                                                    "19 DEUTZ-EMR3", "20 CAT",
                                                    "21 SCANIA-KW2000", "22 保留", "23 保留",
                                                    "24 YANMAR", "25 保留", "26 MTU-ADEC",
                                                    "27 MTU-ADEC-SAM", "28 保留", "29 保留",
                                                    "30 NEW WIND", "31 VM(TSC1-VE)",
                                                    "32 BOSCH", "33 GTSC1-IDLE", "34 GTSC1",
                                                    "35 ANGLE-POWER", "36 YUCHAI", "37 DEUTZ",
                                                    "38 CUMMINS-CM2880", "39 GTSC1-PLUS"}
    ''' <summary>
    ''' The English list keeps the same indices: 00 is reserved and 01 names a general ECU, matching
    ''' the Chinese arrays entry for entry through 39.
    ''' </summary>
    Public Engine_E() As String = New String() {"00 Reserved", "01 General ECU",
                                                    "02 Reserved", "03 CUMMINS-CM850",
                                                    "04 WISE-TIER4", "05 Reserved",
                                                    "06 Reserved", "07 CUMMINS-CM570",
                                                    "08 Reserved", "09 CUMMINS-QSZ13",
                                                    "10 YUCHAI-TIER4", "11 Reserved",
                                                    "12 CUMMINS-TIER4", "13 Reserved",
                                                    "14 Reserved", "15 VOLVO-EMS2",
                                                    "16 VOLVO-EMS2b", "17 Reserved",
                                                    "18 DEUTZ-EMR2", "19 DEUTZ-EMR3",
                                                    "20 CAT", "21 SCANIA-KW2000",
                                                    "22 Reserved", "23 Reserved", "24 YANMAR",
                                                    "25 Reserved", "26 MTU-ADEC",
                                                    "27 MTU-ADEC-SAM", "28 Reserved",
                                                    "29 Reserved", "30 NEW WIND",
                                                    "31 VM(TSC1-VE)", "32 BOSCH",
                                                    "33 GTSC1-IDLE", "34 GTSC1", "35 ANGLE-POWER",
                                                    "36 YUCHAI", "37 DEUTZ",
                                                    "38 CUMMINS-CM2880", "39 GTSC1-PLUS"}
    ''' <summary>
    ''' Three choices, each prefixed by its index: 0 not used, 1 speed adjusted by resistance, 2
    ''' speed adjusted through an input.
    ''' </summary>
    Public Interface_C() As String = New String() {"0 不使用", "1 电阻调速", "2 输入口调速"}
    Public Interface_TW() As String = New String() {"0 不使用", "1 电阻调速", "2 輸入口調速"}
    Public Interface_E() As String = New String() {"0 Not Used", "1 Res. Adj Speed", "2 Digit Input Adj"}
    ''' <summary>
    ''' 0 is not used, 1 selects sensor channel 1 and 2 selects channel 2; the number in front of
    ''' each label equals its index.
    ''' </summary>
    Public TDSelect_C() As String = New String() {"0 不使用", "1 传感器1通道", "2 传感器2通道"}
    Public TDSelect_TW() As String = New String() {"0 不使用", "1 传感器1通道", "2 传感器2通道"}
    Public TDSelect_E() As String = New String() {"0 Not Used", "1 Sensor 1", "2 Sensor 2"}
    ''' <summary>
    ''' Nine labels that are only the digits 0 to 8, each followed by a space, so the label at index
    ''' i is the text of i; one language suffices because digits need no translation.
    ''' </summary>
    Public ECUSelect_C() As String = New String() {"0 ", "1 ", "2 ", "3 ", "4 ", "5 ", "6 ", "7 ", "8 "}
    ''' <summary>
    ''' Three time sources: 0 engine running time, 1 real-time clock, 2 power-on time.
    ''' </summary>
    Public ClockType_C() As String = New String() {"机组运行时间", "实时时钟", "上电时间"}
    Public ClockType_TW() As String = New String() {"機組運行時間", "實時時鐘", "上电时间"}
    Public ClockType_E() As String = New String() {"Runing Time", "Real Time Clock", "Power On Time"}
    ''' <summary>
    ''' ClockType1_* drop the real-time clock, so index 1 here means power-on time while index 1 in
    ''' ClockType_* means the real-time clock; a value must be shown with the array it was chosen
    ''' from.
    ''' </summary>
    Public ClockType1_C() As String = New String() {"机组运行时间", "上电时间"}
    Public ClockType1_TW() As String = New String() {"機組運行時間", "上电时间"}
    Public ClockType1_E() As String = New String() {"Runing Time", "Power On Time"}
    ''' <summary>
    ''' Index 0 takes no action and 1 warns, the reverse of SensorAction_*, where index 0 warns.
    ''' </summary>
    Public MaintainActionType_C() As String = New String() {"无动作", "警告"}
    Public MaintainActionType_TW() As String = New String() {"無動作", "警告"}
    Public MaintainActionType_E() As String = New String() {"None", "Warn"}
    ''' <summary>
    ''' Index 0 is one stop bit and 1 is two; StopBit_* further down use the opposite order, with
    ''' index 0 labelled "2".
    ''' </summary>
    Public StopBit_4100_C() As String = New String() {"1个停止位", "2个停止位"}
    Public StopBit_4100_TW() As String = New String() {"1個停止位", "2個停止位"}
    Public StopBit_4100_E() As String = New String() {"1 StopBits", "2 StopBits"}
    ''' <summary>
    ''' Parity in the order none, odd, even, indices 0 to 2; Partial_* list the same three with the
    ''' index written in front of each label.
    ''' </summary>
    Public JY_C() As String = New String() {"无校验", "奇校验", "偶校验"}
    Public JY_TW() As String = New String() {"無校驗", "奇校驗", "偶校驗"}
    Public JY_E() As String = New String() {"None Parity", "Odd Parity", "Even Parity"}
    Public Partial_C() As String = New String() {"0 无校验", "1 奇校验", "2 偶校验"}
    Public Partial_TW() As String = New String() {"0 無校驗", "1 奇校驗", "2 偶校驗"}
    Public Partial_E() As String = New String() {"0 None Parity", "1 Odd Parity", "2 Even Parity"}
    ''' <summary>
    ''' Four remote-access settings: 0 allows both remote adjustment and remote control, 1 disables
    ''' remote control, 2 disables remote adjustment, 3 disables both.
    ''' </summary>
    Public CommunicationSet_C() As String = New String() {"0 遥调遥控使能", "1 遥控不使能", "2 遥调不使能", "3 遥调遥控不使能"}
    Public CommunicationSet_TW() As String = New String() {"0 遙調遙控使能", "1 遙控不使能", "2 遙調不使能", "3 遙調遙控不使能"}
    Public CommunicationSet_E() As String = New String() {"0 Enable COM Adj/Ctrl", "1 Disable COM Control", "2 Disable COM Adjust", "3 Disable COMAdj/Ctrl"}
    ''' <summary>
    ''' Index 0 is local mode and 1 is remote mode.
    ''' </summary>
    Public ModuleType_C() As String = New String() {"本地模式", "远端模式"}
    Public ModuleType_TW() As String = New String() {"本地模式", "遠程模式"}
    Public ModuleType_E() As String = New String() {"Local Mode", "Remote Mode"}
    ''' <summary>
    ''' Bare digits, identical in all three languages; index 0 reads "2" and index 1 reads "1", so
    ''' the label is not the index.
    ''' </summary>
    Public StopBit_C() As String = New String() {"2", "1"}
    Public StopBit_TW() As String = New String() {"2", "1"}
    Public StopBit_E() As String = New String() {"2", "1"}
    ''' <summary>
    ''' CAN bus rates: 0 is 250kbps and 1 is 500kbps; only one array exists because the labels need
    ''' no translation.
    ''' </summary>
    Public Can_C() As String = New String() {"250kbps", "500kbps"}
    ''' <summary>
    ''' Six sensor uses, 0 to 5: unused, temperature, pressure or level sensor, digital input 1, or
    ''' engine fuel level. SensorTypeA_* are the same list except at index 4, which names digital
    ''' input 2.
    ''' </summary>
    Public SensorType_C() As String = New String() {"未使用", "温度传感器", "压力传感器", "液位传感器", "开关量输入口1", "发动机燃油位"}
    Public SensorType_TW() As String = New String() {"未使用", "溫度傳感器", "壓力傳感器", "液位傳感器", "开关量输入口1", "发动机燃油位"}
    Public SensorType_E() As String = New String() {"Not Used", "Temperature Sensor   ", "Pressure Sensor  ", "Level Sensor", "Digit Input 1", "Fuel Level"}
    Public SensorTypeA_C() As String = New String() {"未使用", "温度传感器", "压力传感器", "液位传感器", "开关量输入口2", "发动机燃油位"}
    Public SensorTypeA_TW() As String = New String() {"未使用", "溫度傳感器", "壓力傳感器", "液位傳感器", "开关量输入口2", "发动机燃油位"}
    Public SensorTypeA_E() As String = New String() {"Not Used", "Temperature Sensor   ", "Pressure Sensor  ", "Level Sensor", "Digit Input 2", "Fuel Level"}
    ''' <summary>
    ''' A three-entry list: 0 unused, 1 temperature sensor, 2 digital input 3. Index 2 here is not
    ''' the option at index 2 in SensorType_*, which is a pressure sensor.
    ''' </summary>
    Public SensorType1_C() As String = New String() {"未使用", "温度传感器", "开关量输入口3"}
    Public SensorType1_TW() As String = New String() {"未使用", "溫度傳感器", "開關量輸入口3"}
    Public SensorType1_E() As String = New String() {"Not Used", "Temperature Sensor   ", "Digit Input 3"}
    ''' <summary>
    ''' Same shape as SensorType1_*, with a pressure sensor at index 1 and digital input 4 at index
    ''' 2.
    ''' </summary>
    Public SensorType2_C() As String = New String() {"未使用", "压力传感器", "开关量输入口4"}
    Public SensorType2_TW() As String = New String() {"未使用", "壓力傳感器", "開關量輸入口4"}
    Public SensorType2_E() As String = New String() {"Not Used", "Pressure Sensor  ", "Digit Input 4"}

    '温度曲线类型
    Public TemperatureCureType_C() As String = New String() {"00 未使用", "01 自定义电阻曲线", "02 保留",
                                                             "03 保留", "04 VDO", "05 CURTIS",
                                                             "06 VOLVO-EC", "07 DATCON", "08 SGX",
                                                             "09 SGD", "10 SGH", "11 PT100", "12 Cu50",
                                                             "13 PT1000", "14 保留", "15 保留"}
    ''' <summary>
    ''' Temperature curve types, 16 entries prefixed 00 to 15: 00 unused, 01 a custom resistance
    ''' curve, then named standard curves from 04 to 13, with 02, 03, 14 and 15 reserved.
    ''' </summary>
    Public TemperatureCureType_TW() As String = New String() {"00 未使用", "01 自定義電阻曲綫", "02 保留",
                                                              "03 保留", "04 VDO", "05 CURTIS",
                                                              "06 VOLVO-EC", "07 DATCON", "08 SGX",
                                                              "09 SGD", "10 SGH", "11 PT100",
                                                              "12 Cu50", "13 PT1000", "14 保留", "15 保留"}
    Public TemperatureCureType_E() As String = New String() {"00 Not Used", "01 Custom Res Curve",
                                                             "02 Reserved", "03 Reserved", "04 VDO",
                                                             "05 CURTIS", "06 VOLVO-EC", "07 DATCON",
                                                             "08 SGX", "09 SGD", "10 SGH", "11 PT100",
                                                             "12 Cu50", "13 PT1000", "14 Reserved",
                                                             "15 Reserved"}
    ''' <summary>
    ''' The RIU variant differs from TemperatureCureType_* only at index 2, which here is a custom
    ''' 4-20mA curve instead of a reserved slot; every other index holds the same label.
    ''' </summary>
    Public TemperatureCureTypeRIU_C() As String = New String() {"00 未使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线",
                                                                "03 保留", "04 VDO", "05 CURTIS",
                                                                "06 VOLVO-EC", "07 DATCON", "08 SGX",
                                                                "09 SGD", "10 SGH", "11 PT100", "12 Cu50",
                                                                "13 PT1000", "14 保留", "15 保留"}
    Public TemperatureCureTypeRIU_TW() As String = New String() {"00 未使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫",
                                                                 "03 保留", "04 VDO", "05 CURTIS",
                                                                 "06 VOLVO-EC", "07 DATCON", "08 SGX",
                                                                 "09 SGD", "10 SGH", "11 PT100",
                                                                 "12 Cu50", "13 PT1000", "14 保留", "15 保留"}
    Public TemperatureCureTypeRIU_E() As String = New String() {"00 Not Used", "01 Custom Res Curve",
                                                                "02 Custom 4-20mA Curve", "03 Reserved",
                                                                "04 VDO", "05 CURTIS", "06 VOLVO-EC",
                                                                "07 DATCON", "08 SGX", "09 SGD", "10 SGH",
                                                                "11 PT100", "12 Cu50", "13 PT1000",
                                                                "14 Reserved", "15 Reserved"}

    '压力曲线类型
    Public PressureCureTypeRIU_C() As String = New String() {"00 未使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线",
                                                            "03 保留", "04 VDO", "05 CURTIS",
                                                            "06 VOLVO-EC", "07 DATCON", "08 SGX",
                                                            "09 SGD", "10 SGH", "11 保留", "12 保留",
                                                            "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' Pressure curve types keep the 16-slot, 00-to-15 layout of the temperature RIU lists, with
    ''' the same choices from 00 to 10 and slots 11 to 15 reserved.
    ''' </summary>
    Public PressureCureTypeRIU_TW() As String = New String() {"00 未使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫",
                                                             "03 保留", "04 VDO 10Bar", "05 CURTIS",
                                                             "06 VOLVO-EC", "07 DATCON 10Bar", "08 SGX",
                                                             "09 SGD", "10 SGH", "11 保留", "12 保留",
                                                             "13 保留", "14 保留", "15 保留"}
    Public PressureCureTypeRIU_E() As String = New String() {"00 Not Used", "01 Custom Res Curve",
                                                             "02 Custom 4-20mA Curve", "03 Reserved",
                                                             "04 VDO", "05 CURTIS", "06 VOLVO-EC",
                                                             "07 DATCON", "08 SGX", "09 SGD", "10 SGH",
                                                             "11 Reserved", "12 Reserved", "13 Reserved",
                                                             "14 Reserved", "15 Reserved"}

    '液位曲线类型
    Public LevelCureTypeRIU_C() As String = New String() {"00 未使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线",
                                                            "03 保留", "04 SGD", "05 SGH", "06 保留",
                                                            "07 180-10Ω", "08 10-180Ω", "09 10-120Ω",
                                                            "10 70-10Ω", "11 4-126Ω", "12 126-4Ω",
                                                            "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' Level curve types, again 16 slots 00 to 15: unused, custom resistance and custom 4-20mA
    ''' curves, named curves at 04 and 05, and at 07 to 12 labels that each give a pair of ohm
    ''' values, such as "08 10-180Ω"; 03, 06 and 13 to 15 are reserved.
    ''' </summary>
    Public LevelCureTypeRIU_TW() As String = New String() {"00 未使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫",
                                                            "03 保留", "04 SGD", "05 SGH", "06 保留",
                                                            "07 180-10Ω", "08 10-180Ω", "09 10-120Ω",
                                                            "10 70-10Ω", "11 4-126Ω", "12 126-4Ω",
                                                            "13 保留", "14 保留", "15 保留"}
    Public LevelCureTypeRIU_E() As String = New String() {"00 Not Used", "01 Custom Res Curve",
                                                             "02 Custom 4-20mA Curve", "03 Reserved",
                                                             "04 SGD", "05 SGH", "06 Reserved",
                                                             "07 180-10Ω", "08 10-180Ω", "09 10-120Ω",
                                                             "10 70-10Ω", "11 4-126Ω", "12 126-4Ω",
                                                             "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Index 0 warns and 1 takes no action.
    ''' </summary>
    Public SensorAction_C() As String = New String() {"警告", "无动作"}
    Public SensorAction_TW() As String = New String() {"警告", "無動作"}
    Public SensorAction_E() As String = New String() {"Warning", "No Action"}
    '单位
    Public TempUnit_C() As String = New String() {"℃", "℉"}
    ''' <summary>
    ''' Unit symbols are the same in all three languages; for temperature, index 0 is Celsius and 1
    ''' Fahrenheit.
    ''' </summary>
    Public TempUnit_TW() As String = New String() {"℃", "℉"}
    Public TempUnit_E() As String = New String() {"℃", "℉"}
    ''' <summary>
    ''' Level is labelled % at index 0 or L at index 1.
    ''' </summary>
    Public LevelUnit_C() As String = New String() {"%", "L"}
    Public LevelUnit_TW() As String = New String() {"%", "L"}
    Public LevelUnit_E() As String = New String() {"%", "L"}
    ''' <summary>
    ''' Four pressure units: 0 kPa, 1 bar, 2 psi, 3 MPa.
    ''' </summary>
    Public PressureUnit_C() As String = New String() {"kPa", "bar", "psi", "MPa"}
    Public PressureUnit_TW() As String = New String() {"kPa", "bar", "psi", "MPa"}
    Public PressureUnit_E() As String = New String() {"kPa", "bar", "psi", "MPa"}
    '头件
    Public ActionType_C() As String = New String() {"警告", "报警停机"}
    ''' <summary>
    ''' Two actions: 0 warning, 1 alarm shutdown. InputAT_* below put no action between them, so
    ''' index 1 means shutdown here but no action there.
    ''' </summary>
    Public ActionType_TW() As String = New String() {"警告", "報警停機"}
    Public ActionType_E() As String = New String() {"Warning", "Shutdown"}
    ''' <summary>
    ''' Input polarity: 0 means the input counts as active when closed, 1 when open; Action_* at the
    ''' end of the module carry the same two meanings in the same order with other wording.
    ''' </summary>
    Public InputAV_C() As String = New String() {"闭合有效", "断开有效"}
    Public InputAV_TW() As String = New String() {"閉合有效", "斷開有效"}
    Public InputAV_E() As String = New String() {"Close to Activate", "Open to Activate"}
    ''' <summary>
    ''' Three actions ordered warning, no action, shutdown, so shutdown sits at index 2.
    ''' </summary>
    Public InputAT_C() As String = New String() {"警告", "无动作", "报警停机"}
    Public InputAT_TW() As String = New String() {"警告", "無動作", "报警停机"}
    Public InputAT_E() As String = New String() {"Warning", "No Action", "Shutdown"}
    ''' <summary>
    ''' When an input is checked: 0 once normal running has begun, 1 always, 2 never. SensorRanage_*
    ''' offer only two choices and put "always" first, so index 0 means different things in the two
    ''' arrays.
    ''' </summary>
    Public InputRanage_C() As String = New String() {"正常运行后", "一直", "无效"}
    Public InputRanage_TW() As String = New String() {"正常运行后", "一直", "無效"}
    Public InputRanage_E() As String = New String() {"From Running", "Always", "Never"}
    Public SensorRanage_C() As String = New String() {"一直", "正常运行后"}
    Public SensorRanage_TW() As String = New String() {"一直", "正常运行后"}
    Public SensorRanage_E() As String = New String() {"Always", "From Running"}
    ''' <summary>
    ''' Index 0 is a normally-open output, 1 normally-closed.
    ''' </summary>
    Public OutputAV_C() As String = New String() {"常开输出", "常闭输出"}
    Public OutputAV_TW() As String = New String() {"常開輸出", "常閉輸出"}
    Public OutputAV_E() As String = New String() {"Output(N/O)", "Output(N/C)"}
    ''' <summary>
    ''' Index 0 closes the output when the condition is inactive, 1 when it is active.
    ''' </summary>
    Public OutputAndAV_C() As String = New String() {"无效时闭合", "有效时闭合"}
    Public OutputAndAV_TW() As String = New String() {"無效時閉合", "有效時閉合"}
    Public OutputAndAV_E() As String = New String() {"Deactivated", "Active"}
    ''' <summary>
    ''' Output functions, 40 entries with the index as a two-digit prefix: custom period and
    ''' combined outputs, inputs 1 and 2 active, normal running, common alarms, battery, overspeed,
    ''' temperature and oil-pressure warnings, sensor 1 and 2 high, low and open warnings, charge
    ''' failure, idle, energise-to-stop, overload, inputs 3 and 4 active, common shutdown, vehicle
    ''' overspeed, and power-on output at 32; 33 to 39 are reserved.
    ''' </summary>
    Public Output_C() As String = New String() {"00 未使用", "01 自定义时间段输出", "02 自定义组合输出",
                                                    "03 输入口1有效", "04 输入口2有效", "05 正常运行输出",
                                                    "06 公共报警", "07 公共警告报警", "08 电池电压过高",
                                                    "09 电池电压过低", "10 发动机超速警告",
                                                    "11 发动机温度高警告", "12 发动机温度低警告",
                                                    "13 发动机温度开路警告", "14 发动机油压高警告",
                                                    "15 发动机油压低警告", "16 发动机油压开路",
                                                    "17 传感器1高警告", "18 传感器1低警告",
                                                    "19 传感器1开路警告", "20 传感器2高警告",
                                                    "21 传感器2低警告", "22 传感器2开路警告",
                                                    "23 充电失败", "24 怠速输出", "25 得电停机控制",
                                                    "26 过载输出", "27 输入口3有效", "28 输入口4有效", "29 公共停机报警",
                                                    "30 车速超速警告", "31 车速超速停机", "32 上电输出", "33 保留", "34 保留", "35 保留",
                                                    "36 保留", "37 保留", "38 保留", "39 保留"}
    ''' <summary>
    ''' Output_TW holds the same 40 labels in the same order as Output_C, so any index gives a
    ''' matching label in either.
    ''' </summary>
    Public Output_TW() As String = New String() {"00 未使用", "01 自定义时间段输出", "02 自定义组合输出",
                                                    "03 输入口1有效", "04 输入口2有效", "05 正常运行输出",
                                                    "06 公共报警", "07 公共警告报警", "08 电池电压过高",
                                                    "09 电池电压过低", "10 发动机超速警告",
                                                    "11 发动机温度高警告", "12 发动机温度低警告",
                                                    "13 发动机温度开路警告", "14 发动机油压高警告",
                                                    "15 发动机油压低警告", "16 发动机油压开路",
                                                    "17 传感器1高警告", "18 传感器1低警告",
                                                    "19 传感器1开路警告", "20 传感器2高警告",
                                                    "21 传感器2低警告", "22 传感器2开路警告",
                                                    "23 充电失败", "24 怠速输出", "25 得电停机控制",
                                                    "26 过载输出", "27 输入口3有效", "28 输入口4有效", "29 公共停机报警",
                                                    "30 车速超速警告", "31 车速超速停机", "32 上电输出", "33 保留", "34 保留", "35 保留",
                                                    "36 保留", "37 保留", "38 保留", "39 保留"}
    ''' <summary>
    ''' The English list follows the same 00-to-39 numbering; the prefix is part of each label, so
    ''' showing the raw text also shows the number.
    ''' </summary>
    Public Output_E() As String = New String() {"00 Not Used", "01 Custom Period ",
                                                    "02 Custom Combined", "03 Input 1 Active",
                                                    "04 Input 2 Active", "05 Normal Running",
                                                    "06 Common Alarm", "07 Common Warning",
                                                    "08 Battery Overvolt", "09 Battery Undervolt",
                                                    "10 Over Speed Warn", "11 High Temp Warning",
                                                    "12 Low Temp Warning", "13 Open Temp Warning",
                                                    "14 Engine High OP Warn",
                                                    "15 Engine Low OP Warn", "16 OP Sensor Open",
                                                    "17 Sensor 1 High Warn",
                                                    "18 Sensor 1 Low Warn",
                                                    "19 Sensor 1 Open Warn",
                                                    "20 Sensor 2 High Warn",
                                                    "21 Sensor 2 Low Warn",
                                                    "22 Sensor 2 Open Warn", "23 Failed to Charge",
                                                    "24 Idle Output", "25 Energise to Stop",
                                                    "26 Over Load", "27 Input 3 Active", "28 Input 4 Active", "29 Common Shutdown",
                                                    "30 Car Over Speed Warn", "31 Car Over Speed Shutdown", "32 Power On Output", "33 Reserved", "34 Reserved", "35 Reserved",
                                                    "36 Reserved", "37 Reserved", "38 Reserved", "39 Reserved"}
    ''' <summary>
    ''' Declared with no initializer, so these three fields hold Nothing until other code assigns an
    ''' array; indexing one before that raises a NullReferenceException, unlike the GensState4100_*
    ''' arrays that are filled here.
    ''' </summary>
    Public GensState_C() As String
    Public GensState_TW() As String
    Public GensState_E() As String
    ''' <summary>
    ''' Sixteen engine states in run order, indices 0 to 15: standby, preheat delay, fuel on, crank
    ''' delay, crank rest, safety delay, start idle, warm-up, waiting for load, normal running at 9,
    ''' cooling, stop idle, energise to stop, waiting to stop, failure to stop, and the delay after
    ''' stopping at 15.
    ''' </summary>
    Public GensState4100_C() As String = New String() {"发动机待机", "预热延时", "燃油输出", "起动延时", "起动间隔", "安全延时",
                                                       "开机怠速", "高速暖机", "等待帯载", "正常运行", "高速散热", "停机怠速",
                                                       "得电停机", "等待停稳", "停机失败", "停稳后延时"}
    Public GensState4100_TW() As String = New String() {"發動機待機", "預熱延時", "燃油輸出", "起動延時", "起動間隔", "安全延時",
                                                       "開機怠速", "高速暖機", "等待帯載", "正常運行", "高速散熱", "停機怠速",
                                                       "得電停機", "等待停穩", "停機失敗", "停穩後延時"}
    Public GensState4100_E() As String = New String() {"At Rest", "Pre-heat Delay", "Fuel On", "Crank Delay", "Crank Rest", "Safety On Delay",
                                                       "Start Idle", "Warming Up", "Waiting For Load", "Normal Running", "Cooling Time", "Stop Idle",
                                                       "Energise to Stop", "Wait Stop Time", "Failed to Stop", "After Stop Time"}
    ''' <summary>
    ''' Index 0 is at rest, 1 start delay, 2 stop delay.
    ''' </summary>
    Public RemoteStartState_C() As String = New String() {"待机", "开机延时", "停机延时"}
    Public RemoteStartState_TW() As String = New String() {"待機", "開機延時", "停機延時"}
    Public RemoteStartState_E() As String = New String() {"At Rest", "Start Delay", "Stop Delay"}
    ''' <summary>
    ''' Five start sources: 0 none, 1 remote start, 2 high water level, 3 low pipe-network pressure,
    ''' 4 scheduled run.
    ''' </summary>
    Public RemoteStartType_C() As String = New String() {"无效", "远程开机", "水位高开机", "管网压力低开机", "调度开机"}
    Public RemoteStartType_TW() As String = New String() {"無效", "遠程開機", "水位高開機", "管網壓力低開機", "調度開機"}
    Public RemoteStartType_E() As String = New String() {"Wait For", "Remote Start", "High Level Start", "Low PipePressure", "Scheduled Run"}

    '弹窗提示信息
    Public Enum info_Text
        通讯失败
        读取数据失败
        写入数据失败
        文件类型错误
        打开文件时出错
        提示
        警告
        错误
        读取配置完成
        模块配置写入完成
        未连接
        已连接
        清除历史记录提示
        字符不存在_请选用其它字符
        误差太大_不能写入
        警告报警
        停机报警
        跳闸报警
        关于
        同样的设置已经存在输入口
        确认将配置写入模块_非专业人员请勿操作
        清除历史记录失败
        清除历史记录成功
        读取配置数据错误
        初始化配置文件不存在_请与厂家联系
        修改
        的默认配置后再重新起动
        初始化错误
        保存
        文件保存成功
        文件不存在
        缺少字库文件_请与厂家联系
        保存历史记录成功
        没有要保存的内容
        新建
        密码输入不一致
        密码错误或无权操作
        跳闸不停机
        字库不正确_请与厂家联系
        确定要取消
        读历史记录成功
        读历史记录失败
        开停机事件
        停机报警事件
        跳闸停机报警
        网络检测失败
        跳闸不停机报警
        输入显示内容
        输入站点信息
        退出
        输入传感器名称
        是否打开此应用程序
        打印完毕
        打印发生错误
        用户自定标签中存在以下新的字符_您可以通过USB连接后写入_或者您选择其它字符代替
        输入维护报警显示字符串
        输出口备注显示字符串
        请选择正确的控制器型号
        仅当端口通过USB连接时可用
        该控制器软件尚未上传_请通知厂商
        您的版本号有误_请通知厂商
        当前版本
        最新版本
        您确定要更新吗
        公共故障怠速报警
        公共散热停机报警
        当前模块与连接模块的型号不符
        故障怠速报警
        散热停机报警
        文件错误请与厂家联系
        该型号控制器的测试软件尚未上传
        网络连接超时
        输入维护标签
        通讯已连接是否读取配置
        同样的设置已经存在扩展输入口
        语言选项将不写入
        确定删除吗
        请删除后再设置
        曲线数据错误已使用默认值
        写字库失败
        字库超限
        清空字库失败
        清空字库成功
        是否恢复字库
        是否恢复到标准字库
        恢复成功
        恢复失败
        上位机版本低请使用最新版本上位机
        字库不正确是否重写字库
        总数
    End Enum

    ''' <summary>
    ''' Message text indexed by the info_Text enum: its members count up from 0 in declaration
    ''' order, so each member's value is its position here, and the last member, 总数, equals 89, the
    ''' number of messages in each array. For example info_Text.未连接 is 10, so index 10 here reads
    ''' "通讯故障!" and info_Text_E(10) reads "COM Error!". A new message needs an enum member placed
    ''' before 总数 and a string at the same position in all three arrays; inserting anywhere else
    ''' shifts every later index.
    ''' </summary>
    Public info_Text_C() As String = New String() {"通讯失败!", "读取数据失败!", "写入数据失败!", "文件类型错误!", "打开文件时出错!",
                                                       "提示", "警告", "错误", "读取配置完成!", "模块配置写入完成!",
                                                       "通讯故障!", "已连接", "此次操作将会从模块中彻底删除所有的事件日志,你确信这样做吗?", "字符不存在,请选用其它字符!", "误差太大,不能写入!",
                                                       " 警 告 报 警 ", " 停 机 报 警 ", " 跳 闸 报 警 ", "关于", "同样的设置已经存在输入口",
                                                       "确认将配置写入模块?非专业人员请勿操作!", "清除历史记录失败!", "清除历史记录成功", "读取配置数据错误", "初始化配置文件不存在,请与厂家联系!",
                                                       "修改", "的默认配置后再重新起动!", "初始化错误", "保存", "文件保存成功!",
                                                       "文件不存在", "缺少字库文件,请与厂家联系!", "保存历史记录成功", "没有要保存的内容", "此次操作将新建模块,你确信这样做吗?",
                                                       "密码输入不一致!", "密码错误或无权操作!", "跳闸不停机!", "字库不正确,请与厂家联系!", "确定要取消?",
                                                       "读历史记录成功", "读历史记录失败", "开停机事件", "停机报警", "跳闸停机报警",
                                                       "网络检测失败!", "跳闸不停机报警", "输入显示内容", "输入站点信息", "你确信退出吗?",
                                                       "输入传感器名称", "已经打开此程序!", "打印完毕!", "打印发生错误!", "用户自定义标签中存在新的字符,您可以通过USB连接后写入，或者您选择其它字符代替",
                                                       "输入显示内容,如：维护时间到", "输入输出备注,如：预热控制", "请选择正确的控制器型号", "仅当端口通过USB连接时可用", "该型号控制器的测试软件尚未上传,请通知厂商添加!",
                                                       "您的版本号有误，请通知厂商!", "当前版本：V", "最新版本：", "您确定要更新吗?", "故 障 怠 速",
                                                       "散 热 停 机", "当前配置模块与连接的模块型号不符，请选择正确的型号！", "故障怠速报警", "散热停机报警", "文件错误,请与厂家联系",
                                                       "该型号控制器的测试软件尚未上传,请通知厂商添加!", "网络连接超时!", "输入显示内容,如：维护时间到", "通讯已连接，是否读取配置?", "同样的设置已经存在扩展输入口",
                                                       "语言选项将不写入！", "确定删除吗?", "请删除后再设置", "曲线数据有误,已加载默认值", "写字库失败",
                                                       "字库超限,是否清空字库?清空字库后需要写重新配置和语言包(如果已写语言包)", "清空字库失败", "清空字库成功", "是否恢复字库?", "是否恢复到标准字库? 将清空新增加的字!清空字库后需要重新写配置和语言包(如果已写语言包)",
                                                       "恢复成功", "恢复失败", "上位机版本低,请使用最新版本上位机!", "字库不正确,是否重写字库?"}
    ''' <summary>
    ''' Must keep the same 89 positions as info_Text_C, because one enum value indexes both; index
    ''' 12, info_Text.清除历史记录提示, is the question asking whether to delete every event log from the
    ''' module.
    ''' </summary>
    Public info_Text_TW() As String = New String() {"通訊失敗!", "讀取數據失敗!", "寫入數據失敗!", "文件類型錯誤!", "打開文件時出錯!",
                                                        "提示", "警告", "錯誤", "讀取配置完成!", "模塊配置寫入完成!",
                                                        "通訊故障!", "已連接", "此次操作將會從模塊中徹底删除所有的事件日志,你確信這樣做嗎?", "字符不存在,請選用其它字符!", "誤差太大,不能寫入!",
                                                        " 警 告 報 警 ", " 停 機 報 警 ", " 跳 閘 報 警 ", "關于", "同樣的設置已經存在輸入口",
                                                        "確認將配置寫入模塊?非專業人員請勿操作!", "清除歷史記錄失敗!", "清除歷史記錄成功", "讀取配置數據錯誤", "初始化配置文件不存在,請與廠家聯繫!",
                                                        "修改", "的默認配置後再重新起動!", "初始化錯誤", "保存", "文件保存成功!",
                                                        "文件不存在", "缺少字庫文件,請與廠家聯繫!", "保存歷史記錄成功", "沒有要保存的內容", "此次操作將新建模塊,你確信這樣做嗎?",
                                                        "密碼輸入不一致!", "密碼錯誤或無權操作!", "跳閘不停機!", "字庫不正確,請與廠家聯繫!", "確定要取消?",
                                                        "讀歷史記錄成功", "讀歷史記錄失敗", "開停機事件", "停機報警", "跳閘停機報警",
                                                        "網絡檢測失敗!", "跳閘不停機報警", "輸入顯示內容", "輸入站點信息", "你確信退出嗎?",
                                                        "輸入傳感器名稱", "已經打開此程序!", "打印完畢!", "打印發生錯誤!", "用戶自定義標簽中存在新的字符,您可以通過USB連接後寫入，或者您選擇其它字符代替",
                                                        "輸入顯示內容,如：維護時間到", "輸入輸出備注,如：預熱控制", "請選擇正確的控制器型號", "僅當端口通過USB連接時可用", "該型號控制器的測試軟件尚未上傳,請通知廠商添加!",
                                                        "您的版本號有誤，請通知廠商!", "當前版本：V", "最新版本：", "您確定要更新嗎?", "故 障 怠 速",
                                                        "散 熱 停 機", "當前配置模塊與連接的模塊型號不符，請選擇正確的型號！", "故障怠速報警", "散熱停機報警", "文件錯誤,請與廠家聯繫",
                                                        "該型號控制器的測試軟件尚未上傳,請通知廠商添加!", "網絡連接超時!", "輸入顯示內容,如：維護時間到", "通訊已連接，是否讀取配置?", "同樣的設置已經存在擴展輸入口",
                                                        "語言選項將不寫入！", "確定刪除嗎?", "请删除后再设置", "曲线数据有误,已加载默认值", "寫字庫失敗",
                                                        "字庫超限,是否清空字庫?清空字庫後需要重新寫配置和語言包(如果已寫語言包)", "清空字庫失敗", "清空字庫成功", "是否恢復字庫?", "是否恢復到標準字庫? 將清空新增加的字!清空字庫後需要重新寫配置和語言包(如果已寫語言包)",
                                                        "恢復成功", "恢復失敗", "上位機版本低,請使用最新版本上位機!", "字庫不正確,是否重寫字庫?"}
    ''' <summary>
    ''' English messages at the same 89 positions. Some texts repeat, e.g. 64 and 67 both read
    ''' "Fault Idle"; lookups go by enum value, so the repeats do not collide.
    ''' </summary>
    Public info_Text_E() As String = New String() {"Communication fail!", "Read data fail!", "Download data fail!", "Document type error!", "Open error!",
                                                       "Info", "Warn", "Error", "Reads completely!", "Writes completely!",
                                                       "COM Error!", "COM OK", "This operation will lead to clearance of all event logs thoroughly in the module.Are you sure to do like this?", "Character does NOT exist, please choose other characters!", "The data is out of range!",
                                                       " WARNING ", " SHUTDOWN ", " TRIP ", "About", "The options already exist input:",
                                                       "Are you sure to write the config in the module? Only professional personnel!", "Clear eventlog failed!", "Clear eventlog completely!", "Read config data fail!", "The config docunment does not exist,please contact the manufacturer!",
                                                       "After modify", "Default config restart!", "Initialize error!", "Save", "Save completely!",
                                                       "The document does not exist!", "The word stock document does not exist,please contact the manufacturer!", "Save eventlog completely", "Nothing to save", "This operation will create new file. Are you sure to do like this?",
                                                       "The two passwords you entered did not match!", "Incorrect password or you do not have permission to operate!", "Trip!", "The word stock document is incorrect,please contact the manufacturer!", "Are you sure to cancel?",
                                                       "Read eventlog completely.", "Read eventlog Fail!", "Start/Stop Event", "Shutdown Alarm", "Trip and Stop",
                                                       "Network is failed!", "Trip ", "Enter remarks", "Enter description", "Are you sure to exit?",
                                                       "Enter the sensor name", "This application has been opened!", "Print completely!", "Print fail!", "The new characters are included in user defined labels. You can write them via USB port, or you can choose other characters to instead.",
                                                       "Enter display strings. (e.g. Maintenance Due).", "Enter output remarks.(e.g. Preheat Control)", "Please select the suitable model", "This port is available only when connect via the USB!", "The module's test software has not been upload yet.Please inform the manufacturer to add!",
                                                       "Wrong version! Please inform the manufacturer!", "Current Version:V", "Latest Version:", "Are you sure to update?", "Fault Idle",
                                                       "Trip and Stop", "Wrong module type! Please select the right one!", "Fault Idle", "Trip and Stop", "File error,please contact the manufacturer",
                                                       "The module's test software has not been upload yet.", "Network Timeout", "Enter remarks(e.g.Maintenance Due).", "Communication has been connected.Read the configuration or not?", "The options already exist expansion input:",
                                                       "language option won't be written", "Confirmed to delete?", "Please Set After Delete", "Curve Data Error，Default Values Loaded", "Write fonts failed",
                                                       "Font library is out of limit,whether to empty?After clearing,you need to write the config and language package again(if has been written)", "Clear Font library failed", "Clear Font library OK", "Restore the character database or not?", "Restore the standard character database or not? New character will be clear!After clearing,you need to write the config and language package again(if has been written)",
                                                       "Restore OK", "Restore failed", "iGMP6 version is low,please use the latest version!", "Font library is incorrect,whether to rewrite?"}

    ''' <summary>
    ''' Eleven start and stop event labels, indices 0 to 10. Indices 3 and 4 share the remote-start
    ''' text, and 7 and 8 the scheduled-run text, in all three languages, so the label alone cannot
    ''' tell which of a pair produced an event, and a search by text returns the lower index.
    ''' </summary>
    Public StartEvent_C() As String = New String() {"手动开机", "手动停机", "自动停机", "远程开机", "远程开机", "模拟市电异常开机", "市电异常开机", "调度开机", "调度开机", "管网压力低开机", "水位高开机"}
    Public StartEvent_TW() As String = New String() {"手動開機", "手動停機", "自動停機", "遠程開機", "遠程開機", "模擬市電异常開機", "市電异常開機", "調度開機", "調度開機", "管網壓力低開機", "水位高開機"}
    Public StartEvent_E() As String = New String() {"Manual Start", "Manual Stop", "Auto Stop", "Remote Start ", "Remote Start ", "Aux Mains Fail Start", "Mains Fail Start", "Scheduled Run ", "Scheduled Run ", "Low PipePressure Start", "High Level Start"}

    ''' <summary>
    ''' Sixteen input functions prefixed 00 to 15: user configured, high temperature warning, low
    ''' oil pressure warning, idle input and alarm reset, with 05 to 15 reserved.
    ''' </summary>
    Public Input_1_C() As String = New String() {"00 用户自定义", "01 温度高警告输入", "02 油压低警告输入", "03 怠速输入", "04 报警复位", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public Input_1_TW() As String = New String() {"00 用户自定义", "01 温度高警告输入", "02 油压低警告输入", "03 怠速输入", "04 报警复位", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public Input_1_E() As String = New String() {"00 User Configured", "01 High Temp Warn", "02 Low OP Warn", "03 Idle Input", "04 Alarm Reset", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Active-state labels: 0 active when closed, 1 active when open.
    ''' </summary>
    Public Action_C() As String = New String() {"有效:闭合", "有效:断开"}
    Public Action_TW() As String = New String() {"有效:閉合", "有效:斷開"}
    Public Action_E() As String = New String() {"Active:Close", "Active:Open"}

End Module
