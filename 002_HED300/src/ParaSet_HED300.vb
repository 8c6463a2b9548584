''' <summary>
''' Holds display-text lookup tables for a device's settings, status codes, event codes and user
''' messages. Each table is a String array, usually written three times: Simplified Chinese (_C),
''' Traditional Chinese (_TW) and English (_E). The three copies are laid out position for position.
''' An entry's index is the code it labels, as the numeric prefixes in several tables show. Tables
''' whose text needs no translation, such as baud rates, are declared once. The info_Text enum names
''' the positions of the info_Text_* message arrays, and its last member equals their length. As
''' module members, all arrays are shared, writable and reachable by bare name anywhere in the
''' project.
''' </summary>
Module ParaSet_HED300

    ''' <summary>
    ''' Index 0 is no action, 1 is warning and 2 is shutdown. The Traditional and English copies
    ''' below keep this order, as the other language trios in this module do by position.
    ''' </summary>
    Public DeadlineAction_C() As String = {"无动作", "警告", "报警停机"}
    Public DeadlineAction_TW() As String = {"無動作", "警告", "報警停機"}
    Public DeadlineAction_E() As String = {"No Action", "Warn", "Shutdown"}

    ''' <summary>
    ''' Baud-rate choices. Index 0 is 9600 and each step doubles the rate, so index 2 is 38400. The
    ''' text needs no translation, so only this one array is declared.
    ''' </summary>
    Public Bit_C() As String = {"9600bps", "19200bps", "38400bps"}

    ''' <summary>
    ''' Ten status labels for side A, indices 0 to 9. Index 0 is the normal check result, 3 is no
    ''' voltage, 4 over-voltage, 5 under-voltage, 8 phase loss and 9 reversed phase sequence.
    ''' </summary>
    Public Status_A_C() As String = {"A正常鉴别", "A异常鉴别", "A电压正常", _
                                     "A电压无", "A过压", "A欠压", _
                                     "A过频", "A欠频", "A缺相", "A逆相序"}
    Public Status_A_TW() As String = {"A正常鑒別", "A異常鑒別", "A電壓正常", _
                                   "A電壓無", "A過壓", "A欠壓", _
                                   "A過頻", "A欠頻", "A缺相", "A逆相序"}
    Public Status_A_E() As String = {"A Available", "A Unavailable", "A Available", _
                                     "A Blackout", "A Over Volt", "A Under Volt", _
                                     "A Over Freq ", "A Under Freq", "A Phase Loss", "AInv.PhaseSeq"}

    ''' <summary>
    ''' Mirrors the Status_A_* tables position for position with B in place of A, so index 4 is
    ''' over-voltage for either side.
    ''' </summary>
    Public Status_B_C() As String = {"B正常鉴别", "B异常鉴别", "B电压正常", _
                                     "B电压无", "B过压", "B欠压", _
                                     "B过频", "B欠频", "B缺相", "B逆相序"}
    Public Status_B_TW() As String = {"B正常鑒別", "B異常鑒別", "B電壓正常", _
                                   "B電壓無", "B過壓", "B欠壓", _
                                   "B過頻", "B欠頻", "B缺相", "B逆相序"}
    Public Status_B_E() As String = {"B Available", "B Unavailable", "B Available", _
                                     "B Blackout", "B Over Volt", "B Under Volt", _
                                     "B Over Freq ", "B Under Freq", "B Phase Loss", "BInv.PhaseSeq"}

    ''' <summary>
    ''' Generator states by index: 0 start delay, 1 stop delay, 2 running and 3 standby.
    ''' </summary>
    Public Status_Gen_C() As String = {"开机延时", "停机延时", "发电机组开机", "发电机组待机"}
    Public Status_Gen_TW() As String = {"起動延時", "停機延時", "發電機組開機", "發電機組待機"}
    Public Status_Gen_E() As String = {"Genset StartDelay", "GensetReturnDelay ", "Genset Start", "Genset StandBy"}

    ''' <summary>
    ''' Indices 0 to 18 name transfer-switch steps, for example 11 is synchronised closing of A and
    ''' 15 the elevator delay. Every slot from 19 to the end holds reserved text. So a code in that
    ''' range still finds a label instead of running past the array.
    ''' </summary>
    Public Status_ATS_C() As String = {"准备转换", "A正在合闸", "A正在分闸", "B正在合闸", "B正在分闸", "转换间隔 ", _
                                             "A再扣合闸", "A再扣分闸", "B再扣合闸", "B再扣分闸", _
                                             "等待同步 ", "A同步合闸", "B同步合闸", _
                                             "等待A PF输入", "等待B PF输入", "电梯延时", _
                                             "A带载供电", "B带载供电", "负载断开", _
                                             "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    Public Status_ATS_TW() As String = {"準備切換", "A正在投入", "A正在切離", "B正在投入", "B正在切離", "切換間隔", _
                                             "A再次投入", "A再次切離", "B再次投入", "B再次切離", _
                                             "等待同步", "A同步投入", "B同步投入", _
                                             "等待A PF輸入", "等待B PF輸入", "電梯延時", _
                                             "A有載供電", "B有載供電", "負載斷開", _
                                             "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    ''' <summary>
    ''' The English copy keeps the same positions. The reserved tail reads "Reserved", and 16, 17
    ''' and 18 are A on load, B on load and offload.
    ''' </summary>
    Public Status_ATS_E() As String = {"Ready to Transfer", "Closing A", "Opening A", "Closing B", "Opening B", "Transfer Rest", _
                                             "Closing A Again", "Opening A Again", "Closing B Again", "Opening B Again", _
                                             "Waiting For Sync", "Sync Closing A", "Sync Closing B", _
                                             "Waiting A PF", "Waiting B PF", "Elevator Delay", _
                                             "A On Load", "B On Load", "Offload", _
                                             "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}

    
    ''' <summary>
    ''' Event-history labels by code. Index 0 and the last two positions hold no text, so codes 1 to
    ''' 30 carry labels. For example, 14 is battery under-voltage and 30 low oil pressure.
    ''' </summary>
    Public History_C() As String = {"", "传感器1开路警告", "传感器1高警告", "传感器1低警告", _
                                    "传感器1错误", "传感器2开路警告", "传感器2高警告", "传感器2低警告", _
                                    "传感器2错误", "维护1警告", "维护2警告", "维护3警告", _
                                    "维护4警告", "维护5警告", "电池欠压警告", "电池过压警告", _
                                    "发动机超速警告", "ECU警告报警", "ECU停机报警", "DPF再生警告", _
                                    "DPF EGR系统故障", "DPF故障", "输入口1报警", "输入口2报警", _
                                    "DPF排温灯", "紧急停机报警", "DEF液位低警告", "冷却液温度高警告", _
                                    "冷却液温度低警告", "油压高警告", "油压低警告", "", ""}

    ''' <summary>
    ''' The English history labels, position for position with the Chinese table. Index 25 is the
    ''' emergency stop and 21 the DPF fault.
    ''' </summary>
    Public History_E() As String = {"", "Sensor 1 Open", "Sensor 1 High", "Sensor 1 Low", _
                                    "Sensor 1 Error", "Sensor 2 Open", "Sensor 2 High", "Sensor 2 Low", _
                                    "Sensor 2 Error", "Maint.1 Warn", "Maint.2 Warn", "Maint.3 Warn", _
                                    "Maint.4 Warn", "Maint.5 Warn", "Bat. Undervoltage", "Bat. Overvoltage", _
                                    "Over Speed Warn", "ECU Warn", "ECU Stop", "Regen Warn", _
                                    "EGR Fault", "DPF Fault", "Input 1 Warn", "Input 2 Warn", _
                                    "DPF Lamp", "Emergency Stop", "DEF level Low", "Over Coolant Temp", _
                                    "Under Coolant Temp", "Over Oil Press", "Under Oil Press", "", ""}

    ''' <summary>
    ''' Start-up mode: index 0 keeps the previous mode, 1 is manual and 2 is auto.
    ''' </summary>
    Public SDModule_C() As String = {"保持", "手动模式", "自动模式"}
    Public SDModule_TW() As String = {"保持", "手動模式", "自動模式"}
    Public SDModule_E() As String = {"Last Mode", "Manual", "Auto"}
    ''' <summary>
    ''' Switch type: index 0 is three-stage and 1 is two-stage.
    ''' </summary>
    Public ATSType_C() As String = {"三段式", "二段式"}
    Public ATSType_TW() As String = {"三段式", "二段式"}
    Public ATSType_E() As String = {"hree-stage", "Two-stage"}
    ''' <summary>
    ''' Switch supply: index 0 is DC and 1 is AC.
    ''' </summary>
    Public ATSPowerType_C() As String = {"直流供电", "交流供电"}
    Public ATSPowerType_TW() As String = {"直流供電", "交流供電"}
    Public ATSPowerType_E() As String = {"DC Power Supply", "AC Power Supply"}
    ''' <summary>
    ''' Index 0 raises a warning alarm and 1 a fault alarm.
    ''' </summary>
    Public BreakAction_C() As String = {"警告报警", "故障报警"}
    Public BreakAction_TW() As String = {"警告報警", "故障報警"}
    Public BreakAction_E() As String = {"Warn Alarm", "Fault Alarm"}

    ''' <summary>
    ''' Index 0 transfers automatically without restoring, and 1 transfers and then restores.
    ''' </summary>
    Public ATSZTZF_C() As String = {"自投不自复", "自投自复"}
    Public ATSZTZF_TW() As String = {"自投不自復", "自投自復"}
    Public ATSZTZF_E() As String = {"AutoTrans/Non_Res.", "AutoTrans./Restore"}
    ''' <summary>
    ''' AC wiring systems for indices 0 to 3, in the order 3P4W, 3P3W, 2P3W and 1P2W. Each label
    ''' carries the short form in brackets.
    ''' </summary>
    Public ACSystem_C() As String = {"三相四线(3P4W)", "三相三线(3P3W)", "二相三线(2P3W)", "单相二线(1P2W)"}
    Public ACSystem_TW() As String = {"三相四線(3P4W)", "三相三線(3P3W)", "二相三線(2P3W)", "單相二線(1P2W)"}
    Public ACSystem_E() As String = {"3-Phase,4-Wire(3P4W)", "3 -Phase,3-Wire(3P3W)", "2-Phase,3-Wire(2P3W)", "Single Phase,2-Wire(1P2W)"}

    ''' <summary>
    ''' Preferred source: index 0 is side A and 1 is side B.
    ''' </summary>
    Public ACMainUse_C() As String = {"A主用", "B主用"}
    Public ACMainUse_TW() As String = {"A優先", "B優先"}
    Public ACMainUse_E() As String = {"A Master", "B Master"}

    ''' <summary>
    ''' Source pairing for the two sides. Index 0 is mains on A with a generator on B, 1 is the
    ''' reverse, and 2 is mains on both.
    ''' </summary>
    Public ACSystemType_C() As String = {"A市电B发电", "A发电B市电", "A市电B市电"}
    Public ACSystemType_TW() As String = {"A市電B發電", "A發電B市電", "A市電B市電"}
    Public ACSystemType_E() As String = {"A Mains B Gen ", "A Gen B Mains", "A Mains B Mains"}

    ''' <summary>
    ''' Four language names, from index 0 (Simplified Chinese) to 3 (Spanish). In this module only
    ''' the Chinese and English texts have their own tables.
    ''' </summary>
    Public Language_C() As String = {"简体中文", "英文", "俄语", "西班牙"}
    Public Language_TW() As String = {"簡體中文", "英文", "俄语", "西班牙"}
    Public Language_E() As String = {"Simplified Chinese", "English", "Russia", "Spanish"}

    ''' <summary>
    ''' Home-screen layout: index 0 shows one parameter and 1 shows four.
    ''' </summary>
    Public Theme_C() As String = {"单个参数显示", "四个参数显示"}
    Public Theme_TW() As String = {"主頁單參數顯示", "主頁四參數顯示"}
    Public Theme_E() As String = {"Singal Parameter", "Four Parameter"}

    ''' <summary>
    ''' Each entry starts with its own two-digit index, so index 20 reads "20 CAT". There are 40
    ''' entries, which makes the valid range 0 to 39. Reserved slots keep that numbering unbroken.
    ''' </summary>
    Public Engine_C() As String = {"00 保留", "01 通用电喷机组", "02 保留", "03 CUMMINS-CM850", "04 WISE-TIER4", _
                                    "05 YUCHAI-K15N", "06 ISUZU-TOPWEAR", "07 CUMMINS-CM570", "08 保留", "09 CUMMINS-QSZ13", _
                                     "10 YUCHAI-TIER4", "11 保留", "12 CUMMINS-TIER4", "13 保留", "14 保留", "15 VOLVO-EMS2", _
                                    "16 VOLVO-EMS2b", "17 保留", "18 DEUTZ-EMR2", "19 DEUTZ-EMR3", "20 CAT", "21 SCANIA-KW2000", _
                                    "22 保留", "23 YUNNEI", "24 YANMAR-V", "25 YANMAR", "26 MTU-ADEC", _
                                    "27 MTU-ADEC-SAM", "28 KUBOTA", "29 DV210", "30 NEW WIND", "31 VM(TSC1-VE)", _
                                    "32 BOSCH", "33 GTSC1-IDLE", "34 GTSC1", "35 ANGLE-POWER", "36 YUCHAI", _
                                    "37 DEUTZ", "38 CUMMINS-CM2880", "39 GTSC1-PLUS"}
    Public Engine_TW() As String = {"00 保留", "01 通用電噴機組", "02 保留", "03 CUMMINS-CM850", "04 WISE-TIER4", _
                                      "05 YUCHAI-K15N", "06 ISUZU-TOPWEAR", "07 CUMMINS-CM570", "08 保留", "09 CUMMINS-QSZ13", _
                                      "10 YUCHAI-TIER4", "11 保留", "12 CUMMINS-TIER4", "13 保留", "14 保留", "15 VOLVO-EMS2", _
                                      "16 VOLVO-EMS2b", "17 保留", "18 DEUTZ-EMR2", "19 DEUTZ-EMR3", "20 CAT", "21 SCANIA-KW2000", _
                                      "22 保留", "23 YUNNEI", "24 YANMAR-V", "25 YANMAR", "26 MTU-ADEC", _
                                     "27 MTU-ADEC-SAM", "28 KUBOTA", "29 DV210", "30 NEW WIND", "31 VM(TSC1-VE)", _
                                     "32 BOSCH", "33 GTSC1-IDLE", "34 GTSC1", "35 ANGLE-POWER", "36 YUCHAI", _
                                     "37 DEUTZ", "38 CUMMINS-CM2880", "39 GTSC1-PLUS"}
    ''' <summary>
    ''' The English copy uses the same engine names and numbering as both Chinese tables. Only the
    ''' general entry at 01 and the reserved slots are translated.
    ''' </summary>
    Public Engine_E() As String = {"00 Reserved", "01 General ECU", "02 Reserved", "03 CUMMINS-CM850", "04 WISE-TIER4", _
                                     "05 YUCHAI-K15N", "06 ISUZU-TOPWEAR", "07 CUMMINS-CM570", "08 Reserved", "09 CUMMINS-QSZ13", _
                                     "10 YUCHAI-TIER4", "11 Reserved", "12 CUMMINS-TIER4", "13 Reserved", "14 Reserved", "15 VOLVO-EMS2", _
                                     "16 VOLVO-EMS2b", "17 Reserved", "18 DEUTZ-EMR2", "19 DEUTZ-EMR3", "20 CAT", "21 SCANIA-KW2000", _
                                     "22 Reserved", "23 YUNNEI", "24 YANMAR-V", "25 YANMAR", "26 MTU-ADEC", _
                                     "27 MTU-ADEC-SAM", "28 KUBOTA", "29 DV210", "30 NEW WIND", "31 VM(TSC1-VE)", _
                                     "32 BOSCH", "33 GTSC1-IDLE", "34 GTSC1", "35 ANGLE-POWER", "36 YUCHAI", _
                                     "37 DEUTZ", "38 CUMMINS-CM2880", "39 GTSC1-PLUS"}

    ''' <summary>
    ''' The Water_* and Oil_* tables offer the same three sources. Index 0 is the ECU, and 1 and 2
    ''' are the two flexible sensor inputs. Each label is prefixed with its index.
    ''' </summary>
    Public Water_C() As String = {"0 ECU", "1 可编程传感器1", "2 可编程传感器2"}
    Public Water_TW() As String = {"0 ECU", "1 可編程傳感器1", "2 可編程傳感器2"}
    Public Water_E() As String = {"0 ECU", "1 Flexible Sensor 1", "2 Flexible Sensor 2"}
    Public Oil_C() As String = {"0 ECU", "1 可编程传感器1", "2 可编程传感器2"}
    Public Oil_TW() As String = {"0 ECU", "1 可編程傳感器1", "2 可編程傳感器2"}
    Public Oil_E() As String = {"0 ECU", "1 Flexible Sensor 1", "2 Flexible Sensor 2"}

    ''' <summary>
    ''' Index 0 is the ECU and 1 is the module itself.
    ''' </summary>
    Public ECU_C() As String = {"0 ECU", "1 控制器"}
    Public ECU_TW() As String = {"0 ECU", "1 控制器"}
    Public ECU_E() As String = {"0 ECU", "1 Module"}

    ''' <summary>
    ''' Speed-adjust interface: 0 unused, 1 resistor, 2 digital input and 3 hand throttle. The
    ''' number prefix in each label equals its index.
    ''' </summary>
    Public Interface_C() As String = {"0 不使用", "1 电阻调速", "2 输入口调速", "3 手油门"}
    Public Interface_TW() As String = {"0 不使用", "1 电阻调速", "2 輸入口調速", "3 手油门"}
    Public Interface_E() As String = {"0 Not Used", "1 Res. Adj Speed", "2 Digit Input Adj", "3 HandThrottle"}

    ''' <summary>
    ''' TDSelect choices: 0 unused, and 1 or 2 for the sensor 1 or sensor 2 channel.
    ''' </summary>
    Public TDSelect_C() As String = {"0 不使用", "1 传感器1通道", "2 传感器2通道"}
    Public TDSelect_TW() As String = {"0 不使用", "1 传感器1通道", "2 传感器2通道"}
    Public TDSelect_E() As String = {"0 Not Used", "1 Sensor 1", "2 Sensor 2"}

    ''' <summary>
    ''' Nine entries whose text is just the index, 0 to 8, followed by a space. This single array
    ''' needs no translation.
    ''' </summary>
    Public ECUSelect_C() As String = {"0 ", "1 ", "2 ", "3 ", "4 ", "5 ", "6 ", "7 ", "8 "}

    ''' <summary>
    ''' Index 0 is running time and 1 is the real-time clock. ClockType1_* below holds entry 0 only,
    ''' so it offers running time alone.
    ''' </summary>
    Public ClockType_C() As String = {"机组运行时间", "实时时钟"}
    Public ClockType_TW() As String = {"機組運行時間", "實時時鐘"}
    Public ClockType_E() As String = {"Runing Time", "Real Time Clock"}
    Public ClockType1_C() As String = {"机组运行时间"}
    Public ClockType1_TW() As String = {"機組運行時間"}
    Public ClockType1_E() As String = {"Runing Time"}
    ''' <summary>
    ''' Index 0 is none and 1 is warn. Unlike DeadlineAction_*, there is no shutdown entry.
    ''' </summary>
    Public MaintainActionType_C() As String = {"无动作", "警告"}
    Public MaintainActionType_TW() As String = {"無動作", "警告"}
    Public MaintainActionType_E() As String = {"None", "Warn"}

    ''' <summary>
    ''' Index 0 is one stop bit and 1 is two. StopBit_* further down uses the opposite order, with
    ''' "2" at index 0.
    ''' </summary>
    Public StopBit_4100_C() As String = {"1个停止位", "2个停止位"}
    Public StopBit_4100_TW() As String = {"1個停止位", "2個停止位"}
    Public StopBit_4100_E() As String = {"1 StopBits", "2 StopBits"}
    ''' <summary>
    ''' Parity choices: 0 none, 1 odd and 2 even. Partial_* repeats the same order with the index as
    ''' a prefix, for example "1 Odd Parity".
    ''' </summary>
    Public JY_C() As String = {"无校验", "奇校验", "偶校验"}
    Public JY_TW() As String = {"無校驗", "奇校驗", "偶校驗"}
    Public JY_E() As String = {"None Parity", "Odd Parity", "Even Parity"}
    Public Partial_C() As String = {"0 无校验", "1 奇校验", "2 偶校验"}
    Public Partial_TW() As String = {"0 無校驗", "1 奇校驗", "2 偶校驗"}
    Public Partial_E() As String = {"0 None Parity", "1 Odd Parity", "2 Even Parity"}
    ''' <summary>
    ''' The labels add up: 1 disables control, 2 disables adjust, and 3 (1 plus 2) disables both.
    ''' Index 0 leaves both enabled.
    ''' </summary>
    Public CommunicationSet_C() As String = {"0 遥调遥控使能", "1 遥控不使能", "2 遥调不使能", "3 遥调遥控不使能"}
    Public CommunicationSet_TW() As String = {"0 遙調遙控使能", "1 遙控不使能", "2 遙調不使能", "3 遙調遙控不使能"}
    Public CommunicationSet_E() As String = {"0 Enable COM Adj/Ctrl", "1 Disable COM Control", "2 Disable COM Adjust", "3 Disable COMAdj/Ctrl"}

    ''' <summary>
    ''' Index 0 is local mode and 1 is remote mode.
    ''' </summary>
    Public ModuleType_C() As String = {"本地模式", "远端模式"}
    Public ModuleType_TW() As String = {"本地模式", "遠程模式"}
    Public ModuleType_E() As String = {"Local Mode", "Remote Mode"}
    ''' <summary>
    ''' The text is the same in every language. Index 0 holds "2" and index 1 holds "1", so here the
    ''' index is not the stop-bit count.
    ''' </summary>
    Public StopBit_C() As String = {"2", "1"}
    Public StopBit_TW() As String = {"2", "1"}
    Public StopBit_E() As String = {"2", "1"}
    ''' <summary>
    ''' CAN bus rates: index 0 is 250 kbps and 1 is 500 kbps.
    ''' </summary>
    Public Can_C() As String = {"250kbps", "500kbps"}

    ''' <summary>
    ''' Sensor input role: 0 unused, 1 temperature, 2 pressure, 3 level and 4 digital input.
    ''' </summary>
    Public SensorType_C() As String = {"未使用", "温度传感器", "压力传感器", "液位传感器", "开关量输入口"}
    Public SensorType_TW() As String = {"未使用", "溫度傳感器", "壓力傳感器", "液位傳感器", "開關量輸入口"}
    Public SensorType_E() As String = {"Not Used", "Temperature Sensor   ", "Pressure Sensor  ", "Level Sensor", "Digit Input"}
    ''' <summary>
    ''' Temperature curve choices, 16 entries numbered 00 to 15. Entries 1 to 3 are user-defined
    ''' resistance, 4-20 mA and voltage curves. Entries 4 to 11 are fixed curves, ending with PT100
    ''' at 11, and 12 to 15 are reserved.
    ''' </summary>
    Public TemperatureCureTypeRIU_C() As String = {"00 未使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 PT100", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public TemperatureCureTypeRIU_TW() As String = {"00 未使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定义电压曲线", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 PT100", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public TemperatureCureTypeRIU_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt Curve", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 PT100", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Pressure curves share positions 0 to 10 with the temperature list, but 11 is reserved here
    ''' instead of PT100. The Traditional table adds a 10 Bar range to entries 04 and 07.
    ''' </summary>
    Public PressureCureTypeRIU_C() As String = {"00 未使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public PressureCureTypeRIU_TW() As String = {"00 未使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定义电压曲线", "04 VDO 10Bar", "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10Bar", "08 SGX", "09 SGD", "10 SGH", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public PressureCureTypeRIU_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt Curve", "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Level curves: 4 and 5 are named types and 6 is reserved. Entries 7 to 12 are fixed
    ''' resistance ranges, where the order of the two ohm values tells them apart. For example, 7
    ''' runs from 180 to 10 Ω and 8 from 10 to 180 Ω.
    ''' </summary>
    Public LevelCureTypeRIU_C() As String = {"00 未使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 SGD", "05 SGH", "06 保留", "07 180-10Ω", "08 10-180Ω", "09 10-120Ω", "10 70-10Ω", "11 4-126Ω", "12 126-4Ω", "13 保留", "14 保留", "15 保留"}
    Public LevelCureTypeRIU_TW() As String = {"00 未使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定义电压曲线", "04 SGD", "05 SGH", "06 保留", "07 180-10Ω", "08 10-180Ω", "09 10-120Ω", "10 70-10Ω", "11 4-126Ω", "12 126-4Ω", "13 保留", "14 保留", "15 保留"}
    Public LevelCureTypeRIU_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt Curve", "04 SGD", "05 SGH", "06 Reserved", "07 180-10Ω", "08 10-180Ω", "09 10-120Ω", "10 70-10Ω", "11 4-126Ω", "12 126-4Ω", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Index 0 is warning and 1 is no action. This is the reverse of DeadlineAction_* and
    ''' MaintainActionType_*, so the same number means different actions in different tables.
    ''' </summary>
    Public SensorAction_C() As String = {"警告", "无动作"}
    Public SensorAction_TW() As String = {"警告", "無動作"}
    Public SensorAction_E() As String = {"Warning", "No Action"}
    ''' <summary>
    ''' The unit symbols are identical in every language. Temperature is 0 for °C and 1 for °F.
    ''' Level is 0 for percent and 1 for litres, and pressure is 0 kPa, 1 bar and 2 psi.
    ''' </summary>
    Public TempUnit_C() As String = {"℃", "℉"}
    Public TempUnit_TW() As String = {"℃", "℉"}
    Public TempUnit_E() As String = {"℃", "℉"}
    Public LevelUnit_C() As String = {"%", "L"}
    Public LevelUnit_TW() As String = {"%", "L"}
    Public LevelUnit_E() As String = {"%", "L"}
    Public PressureUnit_C() As String = {"kPa", "bar", "psi"}
    Public PressureUnit_TW() As String = {"kPa", "bar", "psi"}
    Public PressureUnit_E() As String = {"kPa", "bar", "psi"}

    ''' <summary>
    ''' Index 0 is warning and 1 is shutdown, with no no-action entry. In DeadlineAction_* the same
    ''' two actions sit at 1 and 2.
    ''' </summary>
    Public ActionType_C() As String = {"警告", "报警停机"}
    Public ActionType_TW() As String = {"警告", "報警停機"}
    Public ActionType_E() As String = {"Warning", "Shutdown"}

    ''' <summary>
    ''' Input polarity: index 0 is active when closed and 1 is active when open.
    ''' </summary>
    Public InputAV_C() As String = {"闭合有效", "断开有效"}
    Public InputAV_TW() As String = {"閉合有效", "斷開有效"}
    Public InputAV_E() As String = {"Close to Activate", "Open to Activate"}
    ''' <summary>
    ''' Same order as SensorAction_*: index 0 is warning and 1 is no action.
    ''' </summary>
    Public InputAT_C() As String = {"警告", "无动作"}
    Public InputAT_TW() As String = {"警告", "無動作"}
    Public InputAT_E() As String = {"Warning", "No Action"}
    ''' <summary>
    ''' When an input is checked: 0 from running onwards, 1 always and 2 never.
    ''' </summary>
    Public InputRanage_C() As String = {"正常运行后", "一直", "无效"}
    Public InputRanage_TW() As String = {"正常运行后", "一直", "無效"}
    Public InputRanage_E() As String = {"From Running", "Always", "Never"}

    ''' <summary>
    ''' Output contact type: index 0 is normally open and 1 is normally closed.
    ''' </summary>
    Public OutputAV_C() As String = {"常开输出", "常闭输出"}
    Public OutputAV_TW() As String = {"常開輸出", "常閉輸出"}
    Public OutputAV_E() As String = {"Output(N/O)", "Output(N/C)"}
    ''' <summary>
    ''' Index 0 closes the output while inactive, and 1 closes it while active.
    ''' </summary>
    Public OutputAndAV_C() As String = {"无效时闭合", "有效时闭合"}
    Public OutputAndAV_TW() As String = {"無效時閉合", "有效時閉合"}
    Public OutputAndAV_E() As String = {"Deactivated", "Active"}
    ''' <summary>
    ''' Output functions, 93 entries numbered 00 to 92 with the index as prefix. Index 34 is the A
    ''' close control and 89 the fault of both sides closed at once. Reserved slots hold the numbers
    ''' that have no function, so later entries stay aligned with their codes.
    ''' </summary>
    Public Output_C() As String = {"00 未使用", "01 保留", "02 保留", "03 保留", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", _
                                     "11 公共报警输出", "12 公共故障报警", "13 公共警告报警", "14 转换失败", "15 保留", "16 保留", "17 发电机组开机延时", _
                                     "18 发电机组停机延时", "19 保留", "20 消防联动输出", "21 保留", "22 保留", "23 A电压正常", "24 A电压异常", _
                                     "25 B电压正常", "26 B电压异常", "27 保留", "28 保留", "29 保留", "30 自动模式", "31 手动模式", _
                                     "32 发电机组开机", "33 保留", "34 A开关合闸控制", "35 A开关分闸控制", "36 B开关合闸控制", "37 B开关分闸控制", "38 保留", _
                                     "39 保留", "40 保留", "41 保留", "42 保留", "43 保留", "44 保留", "45 A合闸状态", _
                                     "46 B合闸状态", "47 保留", "48 保留", "49 保留", "50 保留", "51 保留", "52 保留", _
                                     "53 远端控制", "54 可编程输入1状态", "55 保留", "56 保留", "57 保留", "58 保留", "59 保留", "60 保留", "61 保留", "62 保留", "63 保留", _
                                     "64 A电压无", "65 A电压过高", "66 A电压过低", "67 A频率过高", "68 A频率过低", "69 A缺相", "70 A逆相序", "71 保留", "72 保留", _
                                     "73 B电压无", "74 B电压过高", "75 B电压过低", "76 B频率过高", "77 B频率过低", "78 B缺相", "79 B逆相序", "80 保留", "81 保留", _
                                     "82 保留", "83 保留", "84 开关正在转换", "85 保留", "86 保留", "87 保留", "88 保留", "89 两路同时合闸故障", "90 保留", "91 保留", "92 保留"}
    Public Output_TW() As String = {"00 未使用", "01 保留", "02 保留", "03 保留", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", "09 保留", "10 保留", _
                                 "11 公共報警輸出", "12 公共故障報警", "13 公共警告報警", "14 轉換失敗", "15 保留", "16 保留", "17 發電機組開機延時", _
                                 "18 發電機組停機延時", "19 保留", "20 消防聯動輸出", "21 保留", "22 保留", "23 A電壓正常", "24 A電壓异常", _
                                 "25 B電壓正常", "26 B電壓异常", "27 保留", "28 保留", "29 保留", "30 自動模式", "31 手動模式", _
                                 "32 發電機組開機", "33 保留", "34 A開關合閘控制", "35 A開關分閘控制", "36 B開關合閘控制", "37 B開關分閘控制", "38 保留", _
                                 "39 保留", "40 保留", "41 保留", "42 保留", "43 保留", "44 保留", "45 A合閘狀態", _
                                 "46 B合閘狀態", "47 保留", "48 保留", "49 保留", "50 保留", "51 保留", "52 保留", _
                                 "53 遠端控制", "54 可編程輸入1狀態", "55 保留", "56 保留", "57 保留", "58 保留", "59 保留", "60 保留", "61 保留", "62 保留", "63 保留", _
                                "64 A電壓無", "65 A電壓過高", "66 A電壓過低", "67 A頻率過高", "68 A頻率過低", "69 A缺相", "70 A逆相序", "71 保留", "72 保留", _
                                "73 B電壓無", "74 B電壓過高", "75 B電壓過低", "76 B頻率過高", "77 B頻率過低", "78 B缺相", "79 B逆相序", "80 保留", "81 保留", _
                                "82 保留", "83 保留", "84 開關正在轉換", "85 保留", "86 保留", "87 保留", "88 保留", "89 兩路同時合閘故障", "90 保留", "91 保留", "92 保留"}
    ''' <summary>
    ''' The English copy keeps all 93 positions. Positions 49 to 52 and 82 to 83 carry names here
    ''' where the Chinese tables show reserved text.
    ''' </summary>
    Public Output_E() As String = {"00 Not Used", "01 Reserved", "02 Reserved", "03 Reserved", "04 Reserved", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", "09 Reserved", "10 Reserved", _
                                     "11 Common Alarm", "12 Common Fault Alarm", "13 Common Warn Alarm", "14 Transition Fault", "15 Reserved", "16 Reserved", "17 Genset Start Delay", _
                                     "18 Genset Stop Delay", "19 Reserved", "20 Fire Linkage Out", "21 Reserved", "22 Reserved", "23 A Available", "24 A unavailable", _
                                     "25 B Available", "26 B unavailable", "27 Reserved", "28 Reserved", "29 Reserved", "30 Auto Mode", "31 Manual Mode", _
                                     "32 Genset Start Output", "33 Reserved", "34 A Close Control", "35 A Open Control", "36 B Close Control", "37 B Open Control", "38 Reserved", _
                                     "39 Reserved", "40 Reserved", "41 Reserved", "42 Reserved", "43 Reserved", "44 Reserved", "45 Breaker1 OnFeedback", _
                                     "46 Breaker2 OnFeedback", "47 Reserved", "48 Reserved", "49 ATS Power L1", "50 ATS Power L2", "51 ATS Power L3", _
                                     "52 ATS Power N", "53 Remote Control", "54 Input 1 Status", "55 Reserved", "56 Reserved", "57 Reserved", "58 Reserved", "59 Reserved", "60 Reserved", "61 Reserved", "62 Reserved", "63 Reserved", _
                                     "64 A Blackout", "65 A Over Volt", "66 A Under Volt", "67 A Over Freq ", "68 A Under Freq", "69 A Loss Of Phase", "70 A Phase Seq Wrong", "71 Reserved", "72 Reserved", _
                                     "73 B Blackout", "74 B Over Volt", "75 B Under Volt", "76 B Over Freq ", "77 B Under Freq", "78 B Loss Of Phase", "79 B Phase Seq Wrong", "80 Reserved", "81 Reserved", "82 Sync Fail", "83 Sync Waiting", "84 Switching", "85 Reserved", "86 Reserved", "87 Reserved", "88 Reserved", "89 Simult. Dual Close", "90 Reserved", "91 Reserved", "92 Reserved"}

    ''' <summary>
    ''' These are declared without an initializer, so they hold Nothing until something assigns
    ''' them. Reading an element before that throws a NullReferenceException.
    ''' </summary>
    Public GensState_C() As String
    Public GensState_TW() As String
    Public GensState_E() As String

    ''' <summary>
    ''' Sixteen engine-cycle states, from index 0 (at rest) to 15 (the delay after stopping). Index
    ''' 9 is normal running and 14 failed to stop.
    ''' </summary>
    Public GensState4100_C() As String = {"发动机待机", "预热延时", "燃油输出", "起动延时", "起动间隔", "安全延时", "开机怠速", _
                                        "高速暖机", "等待帯载", "正常运行", "高速散热", "停机怠速", "得电停机", "等待停稳", "停机失败", "停稳后延时"}
    Public GensState4100_TW() As String = {"發動機待機", "預熱延時", "燃油輸出", "起動延時", "起動間隔", "安全延時", "開機怠速", _
                                        "高速暖機", "等待帯載", "正常運行", "高速散熱", "停機怠速", "得電停機", "等待停穩", "停機失敗", "停穩後延時"}
    Public GensState4100_E() As String = {"At Rest", "Pre-heat Delay", "Fuel On", "Crank Delay", "Crank Rest", "Safety On Delay", "Start Idle", _
                                        "Warming Up", "Waiting For Load", "Normal Running", "Cooling Time", "Stop Idle", "Energise to Stop", "Wait Stop Time", "Failed to Stop", "After Stop Time"}

    ''' <summary>
    ''' Index 0 is at rest, 1 is start delay and 2 is stop delay.
    ''' </summary>
    Public RemoteStartState_C() As String = {"待机", "开机延时", "停机延时"}
    Public RemoteStartState_TW() As String = {"待機", "開機延時", "停機延時"}
    Public RemoteStartState_E() As String = {"At Rest", "Start Delay", "Stop Delay"}

    ''' <summary>
    ''' Reason for a remote start. Index 0 is none, and 1 to 4 are remote, high level, low pipe
    ''' pressure and scheduled.
    ''' </summary>
    Public RemoteStartType_C() As String = {"无效", "远程开机", "水位高开机", "管网压力低开机", "调度开机"}
    Public RemoteStartType_TW() As String = {"無效", "遠程開機", "水位高開機", "管網壓力低開機", "調度開機"}
    Public RemoteStartType_E() As String = {"Wait For", "Remote Start", "High Level Start", "Low PipePressure", "Scheduled Run"}

    ''' <summary>
    ''' Message texts, addressed by the info_Text enum below. All three language arrays must keep
    ''' the same 87 entries in the same order, because one enum value names the same position in
    ''' each. Inserting or removing a string here without matching the enum shifts every later
    ''' message.
    ''' </summary>
    Public info_Text_C() As String = {"通讯失败!", "读取数据失败!", "写入数据失败!", "文件类型错误!", "打开文件时出错!", _
                                      "提示", "警告", "错误", "读取配置完成!", "模块配置写入完成!", _
                                      "通讯故障!", "已连接", "此次操作将会从模块中彻底删除所有的事件日志,你确信这样做吗?", "字符不存在,请选用其它字符!", "误差太大,不能写入!", _
                                      " 警 告 报 警 ", " 停 机 报 警 ", " 跳 闸 报 警 ", "关于", "同样的设置已经存在输入口", _
                                      "确认将配置写入模块?非专业人员请勿操作!", "清除历史记录失败!", "清除历史记录成功", "读取配置数据错误", "初始化配置文件不存在,请与厂家联系!", _
                                      "修改", "的默认配置后再重新起动!", "初始化错误", "保存", "文件保存成功!", _
                                      "文件不存在", "缺少字库文件,请与厂家联系!", "保存历史记录成功", "没有要保存的内容", "此次操作将新建模块,你确信这样做吗?", _
                                      "密码输入不一致!", "密码错误或无权操作!", "跳闸不停机!", "字库不正确,请与厂家联系!", "确定要取消?", _
                                      "读历史记录成功", "读历史记录失败", "开停机事件", "停机报警", "跳闸停机报警", _
                                      "网络检测失败!", "跳闸不停机报警", "输入显示内容", "输入站点信息", "你确信退出吗?", _
                                      "输入传感器名称", "已经打开此程序!", "打印完毕!", "打印发生错误!", "用户自定义标签中存在新的字符,您可以通过USB连接后写入，或者您选择其它字符代替", _
                                      "输入显示内容,如：维护时间到", "输入输出备注,如：预热控制", "请选择正确的控制器型号", "仅当端口通过USB连接时可用", "该型号控制器的测试软件尚未上传,请通知厂商添加!", _
                                      "您的版本号有误，请通知厂商!", "当前版本：V", "最新版本：", "您确定要更新吗?", "故 障 怠 速", _
                                      "散 热 停 机", "当前配置模块与连接的模块型号不符，请选择正确的型号！", "故障怠速报警", "散热停机报警", "文件错误,请与厂家联系", _
                                      "该型号控制器的测试软件尚未上传,请通知厂商添加!", "网络连接超时!", "输入显示内容,如：维护时间到", "通讯已连接，是否读取配置?", "同样的设置已经存在扩展输入口", _
                                      "语言选项将不写入！", "确定删除吗?", "写字库失败", "字库超限,是否清空字库?清空字库后需要写重新配置和语言包(如果已写语言包)", "清空字库失败", _
                                      "清空字库成功", "是否恢复字库?", "是否恢复到标准字库? 将清空新增加的字!清空字库后需要重新写配置和语言包(如果已写语言包)", "恢复成功", "恢复失败", _
                                      "上位机版本低,请使用最新版本上位机!", "字库不正确,是否重写字库?"}
    Public info_Text_TW() As String = {"通訊失敗!", "讀取數據失敗!", "寫入數據失敗!", "文件類型錯誤!", "打開文件時出錯!", _
                                       "提示", "警告", "錯誤", "讀取配置完成!", "模塊配置寫入完成!", _
                                       "通訊故障!", "已連接", "此次操作將會從模塊中徹底删除所有的事件日志,你確信這樣做嗎?", "字符不存在,請選用其它字符!", "誤差太大,不能寫入!", _
                                       " 警 告 報 警 ", " 停 機 報 警 ", " 跳 閘 報 警 ", "關于", "同樣的設置已經存在輸入口", _
                                       "確認將配置寫入模塊?非專業人員請勿操作!", "清除歷史記錄失敗!", "清除歷史記錄成功", "讀取配置數據錯誤", "初始化配置文件不存在,請與廠家聯繫!", _
                                       "修改", "的默認配置後再重新起動!", "初始化錯誤", "保存", "文件保存成功!", _
                                       "文件不存在", "缺少字庫文件,請與廠家聯繫!", "保存歷史記錄成功", "沒有要保存的內容", "此次操作將新建模塊,你確信這樣做嗎?", _
                                       "密碼輸入不一致!", "密碼錯誤或無權操作!", "跳閘不停機!", "字庫不正確,請與廠家聯繫!", "確定要取消?", _
                                       "讀歷史記錄成功", "讀歷史記錄失敗", "開停機事件", "停機報警", "跳閘停機報警", _
                                       "網絡檢測失敗!", "跳閘不停機報警", "輸入顯示內容", "輸入站點信息", "你確信退出嗎?", _
                                       "輸入傳感器名稱", "已經打開此程序!", "打印完畢!", "打印發生錯誤!", "用戶自定義標簽中存在新的字符,您可以通過USB連接後寫入，或者您選擇其它字符代替", _
                                       "輸入顯示內容,如：維護時間到", "輸入輸出備注,如：預熱控制", "請選擇正確的控制器型號", "僅當端口通過USB連接時可用", "該型號控制器的測試軟件尚未上傳,請通知廠商添加!", _
                                       "您的版本號有誤，請通知廠商!", "當前版本：V", "最新版本：", "您確定要更新嗎?", "故 障 怠 速", _
                                       "散 熱 停 機", "當前配置模塊與連接的模塊型號不符，請選擇正確的型號！", "故障怠速報警", "散熱停機報警", "文件錯誤,請與廠家聯繫", _
                                       "該型號控制器的測試軟件尚未上傳,請通知廠商添加!", "網絡連接超時!", "輸入顯示內容,如：維護時間到", "通訊已連接，是否讀取配置?", "同樣的設置已經存在擴展輸入口", _
                                       "語言選項將不寫入！", "確定刪除嗎?", "寫字庫失敗", "字庫超限,是否清空字庫?清空字庫後需要重新寫配置和語言包(如果已寫語言包)", "清空字庫失敗", _
                                       "清空字庫成功", "是否恢復字庫?", "是否恢復到標準字庫? 將清空新增加的字!清空字庫後需要重新寫配置和語言包(如果已寫語言包)", "恢復成功", "恢復失敗", _
                                       "上位機版本低,請使用最新版本上位機!", "字庫不正確,是否重寫字庫?"}
    ''' <summary>
    ''' English messages. Positions 64 and 67 both read "Fault Idle", and 65 and 68 both read "Trip
    ''' and Stop", although their Chinese texts differ. The English text alone therefore cannot tell
    ''' those codes apart.
    ''' </summary>
    Public info_Text_E() As String = {"Communication fail!", "Read data fail!", "Download data fail!", "Document type error!", "Open error!", _
                                      "Info", "Warn", "Error", "Reads completely!", "Writes completely!", _
                                      "COM Error!", "COM OK", "This operation will lead to clearance of all event logs thoroughly in the module.Are you sure to do like this?", "Character does NOT exist, please choose other characters!", "The data is out of range!", _
                                      " WARNING ", " SHUTDOWN ", " TRIP ", "About", "The options already exist input:", _
                                      "Are you sure to write the config in the module? Only professional personnel!", "Clear eventlog failed!", "Clear eventlog completely!", "Read config data fail!", "The config docunment does not exist,please contact the manufacturer!", _
                                      "After modify", "Default config restart!", "Initialize error!", "Save", "Save completely!", _
                                      "The document does not exist!", "The word stock document does not exist,please contact the manufacturer!", "Save eventlog completely", "Nothing to save", "This operation will create new file. Are you sure to do like this?", _
                                      "The two passwords you entered did not match!", "Incorrect password or you do not have permission to operate!", "Trip!", "The word stock document is incorrect,please contact the manufacturer!", "Are you sure to cancel?", _
                                      "Read eventlog completely.", "Read eventlog Fail!", "Start/Stop Event", "Shutdown Alarm", "Trip and Stop", _
                                      "Network is failed!", "Trip ", "Enter remarks", "Enter description", "Are you sure to exit?", _
                                      "Enter the sensor name", "This application has been opened!", "Print completely!", "Print fail!", "The new characters are included in user defined labels. You can write them via USB port, or you can choose other characters to instead.", _
                                      "Enter display strings. (e.g. Maintenance Due).", "Enter output remarks.(e.g. Preheat Control)", "Please select the suitable model", "This port is available only when connect via the USB!", "The module's test software has not been upload yet.Please inform the manufacturer to add!", _
                                      "Wrong version! Please inform the manufacturer!", "Current Version:V", "Latest Version:", "Are you sure to update?", "Fault Idle", _
                                      "Trip and Stop", "Wrong module type! Please select the right one!", "Fault Idle", "Trip and Stop", "File error,please contact the manufacturer", _
                                      "The module's test software has not been upload yet.", "Network Timeout", "Enter remarks(e.g.Maintenance Due).", "Communication has been connected.Read the configuration or not?", "The options already exist expansion input:", _
                                      "language option won't be written", "Confirmed to delete?", "Write fonts failed", "Font library is out of limit,whether to empty?After clearing,you need to write the config and language package again(if has been written)", "Clear Font library failed", _
                                      "Clear Font library OK", "Restore the character database or not?", "Restore the standard character database or not? New character will be clear!After clearing,you need to write the config and language package again(if has been written)", "Restore OK", "Restore failed", _
                                      "iGMP6 version is low,please use the latest version!", "Font library is incorrect,whether to rewrite?"}

    ''' <summary>
    ''' Members have no explicit values, so they count up from 0 in declaration order: 通讯失败 is 0,
    ''' 已连接 is 11, and 总数 is 87. That equals each info_Text_* array's length, so 总数 works as a count
    ''' or loop bound. A member's name can differ from the text it selects: 未连接 (10) selects "通讯故障!"
    ''' and "COM Error!". Adding a member shifts all later values, so each text array needs an entry
    ''' at the same place.
    ''' </summary>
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
    ''' Start and stop event labels: 0 manual start, 1 manual stop and 2 auto stop. Indices 3 and 4
    ''' both read remote start, and 7 and 8 both read scheduled run, so two codes share each of
    ''' those labels.
    ''' </summary>
    Public StartEvent_C() As String = {"手动开机", "手动停机", "自动停机", "远程开机", "远程开机", "模拟市电异常开机", "市电异常开机", "调度开机", "调度开机", "管网压力低开机", "水位高开机"}
    Public StartEvent_TW() As String = {"手動開機", "手動停機", "自動停機", "遠程開機", "遠程開機", "模擬市電异常開機", "市電异常開機", "調度開機", "調度開機", "管網壓力低開機", "水位高開機"}
    Public StartEvent_E() As String = {"Manual Start", "Manual Stop", "Auto Stop", "Remote Start ", "Remote Start ", "Aux Mains Fail Start", "Mains Fail Start", "Scheduled Run ", "Scheduled Run ", "Low PipePressure Start", "High Level Start"}
    ''' <summary>
    ''' Functions for a configurable input, 16 entries numbered 00 to 15. Index 0 is
    ''' user-configured, 9 switches between idle and rated speed, 10 is emergency stop, and 11 to 15
    ''' are reserved.
    ''' </summary>
    Public Input_1_C() As String = {"00 用户自定义", "01 DPF手动再生", "02 DPF禁止再生", "03 调速使能", "04 升速输入", _
                                    "05 降速输入", "06 禁止本地CAN调速", "07 挡位1有效", "08 挡位2有效", "09 怠速/额速", _
                                    "10 紧急停机输入", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}

    Public Input_1_TW() As String = {"00 用户自定义", "01 DPF手動再生", "02 DPF禁止再生", "03 調速使能", "04 升速輸入", _
                                     "05 降速輸入", "06 禁止本地CAN调速", "07 1档转速输入", "08 2档转速输入", "09 怠速/额速", _
                                     "10 紧急停机输入", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    Public Input_1_E() As String = {"00 User Configured", "01 DPF Manual Regen", "02 DPF Inhibit Regen", "03 Adjust Speed Enable", "04 Raise Speed", _
                                    "05 Drop Speed", "06 CANAdjspeedInhibit", "07 Gear 1 Active", "08 Gear 2 Active", "09 Idle/Rate Speed", "10 Emergency Stop Input", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

    ''' <summary>
    ''' Active state shown for an input: index 0 is active on close and 1 is active on open, the
    ''' same order as InputAV_*.
    ''' </summary>
    Public Action_C() As String = {"有效:闭合", "有效:断开"}

    Public Action_TW() As String = {"有效:閉合", "有效:斷開"}
    Public Action_E() As String = {"Active:Close", "Active:Open"}
End Module
