''' <summary>
''' Holds display text for a controller's settings, states and messages as Public module-level
''' string arrays; there is no method or logic. Most lists come as parallel arrays whose suffix
''' picks the language: _C is simplified Chinese, _TW traditional Chinese and _E English, and the
''' same index selects the matching text in each. The index is the numeric code of the choice, and
''' many entries begin with a two-digit prefix equal to it, such as "05" at index 5. The info_Text
''' enum names positions in the info_Text_* arrays. The arrays are not ReadOnly, so any code can
''' overwrite an entry, and every reader sees the change.
''' </summary>
Module ParaSet_HED300
    ''' <summary>
    ''' Names each position in the info_Text_C, info_Text_TW and info_Text_E message arrays. Members
    ''' count up from 0 in declaration order, so CInt(info_Text.写入数据失败) is 2 and selects "写入数据失败!"
    ''' or "Download data fail!". The message arrays have 88 entries, indexes 0 to 87. The last
    ''' member, 总数, takes the value 88, equal to their length, so it works as a count or loop bound
    ''' but not as a message index; reading a message array at 总数 is out of range. A new message
    ''' must go into the enum and into all three arrays at the same position, or every later index
    ''' shifts.
    ''' </summary>
    Public Enum info_Text
        通讯失败 = 0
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
        输入SPN名称
        总数
    End Enum
#Region "发动机故障怠速"

    ''' <summary>
    ''' 故障怠速动作
    ''' </summary>
    Public DeadlineAction_C() As String = {"无动作", "警告", "报警停机"}
    ''' <summary>
    ''' Index 0 is no action, 1 is warning and 2 is alarm shutdown, in the same order as the
    ''' simplified Chinese array above, so an index chosen in one language reads correctly in the
    ''' other two.
    ''' </summary>
    Public DeadlineAction_TW() As String = {"無動作", "警告", "報警停機"}
    ''' <summary>
    ''' Here "no action" is at index 0, while in SensorAction_*, InputAT_* and MaintainActionType_*
    ''' it is at index 1, so an index from one of these lists cannot be reused in another.
    ''' </summary>
    Public DeadlineAction_E() As String = {"No Action", "Warn", "Shutdown"}

#End Region

    ''' <summary>
    ''' 波特率
    ''' </summary>
    Public Bit_C() As String = {"9600bps", "19200bps", "38400bps"}

#Region " 状态 A/B/Gen/ATS "
    ''' <summary>
    ''' Ten status texts for source A, indexes 0 to 9: 0 and 1 are the normal and abnormal judgment,
    ''' 2 voltage present, 3 no voltage, 4 and 5 over and under voltage, 6 and 7 over and under
    ''' frequency, 8 phase loss and 9 reverse phase sequence.
    ''' </summary>
    Public Status_A_C() As String = {"A正常鉴别", "A异常鉴别", "A电压正常", "A电压无", "A过压", "A欠压", "A过频", "A欠频", "A缺相", "A逆相序"}
    Public Status_A_TW() As String = {"A正常鑒別", "A異常鑒別", "A電壓正常", "A電壓無", "A過壓", "A欠壓", "A過頻", "A欠頻", "A缺相", "A逆相序"}
    ''' <summary>
    ''' Indexes 0 and 2 both read "A Available", so looking a shown text back up with Array.IndexOf
    ''' returns 0 for both. Keep the index, not the text, when the exact state matters.
    ''' </summary>
    Public Status_A_E() As String = {"A Available", "A Unavailable", "A Available", "A Blackout", "A Over Volt", "A Under Volt", "A Over Freq ", "A Under Freq", "A Phase Loss", "AInv.PhaseSeq"}
    ''' <summary>
    ''' Same layout as the source A lists with the prefix B, so index k means the same condition for
    ''' either source. For example, index 5 is under voltage on A and on B.
    ''' </summary>
    Public Status_B_C() As String = {"B正常鉴别", "B异常鉴别", "B电压正常", "B电压无", "B过压", "B欠压", "B过频", "B欠频", "B缺相", "B逆相序"}
    Public Status_B_TW() As String = {"B正常鑒別", "B異常鑒別", "B電壓正常", "B電壓無", "B過壓", "B欠壓", "B過頻", "B欠頻", "B缺相", "B逆相序"}
    ''' <summary>
    ''' As with source A, indexes 0 and 2 share the text "B Available" in English, while the Chinese
    ''' lists keep them distinct.
    ''' </summary>
    Public Status_B_E() As String = {"B Available", "B Unavailable", "B Available", "B Blackout", "B Over Volt", "B Under Volt", "B Over Freq ", "B Under Freq", "B Phase Loss", "BInv.PhaseSeq"}
    ''' <summary>
    ''' Four genset states: 0 start delay, 1 stop (return) delay, 2 genset started and 3 genset on
    ''' standby.
    ''' </summary>
    Public Status_Gen_C() As String = {"开机延时", "停机延时", "发电机组开机", "发电机组待机"}
    Public Status_Gen_TW() As String = {"起動延時", "停機延時", "發電機組開機", "發電機組待機"}
    Public Status_Gen_E() As String = {"Genset StartDelay", "GensetReturnDelay ", "Genset Start", "Genset StandBy"}
    ''' <summary>
    ''' Transfer switch sequence states. Entries 0 to 18 are named steps: 0 ready to transfer; 1 to
    ''' 4 closing and opening A and B; 5 transfer interval; 6 to 9 closing and opening again; 10
    ''' waiting for sync; 11 and 12 sync closing; 13 and 14 waiting for the A and B PF inputs; 15
    ''' elevator delay; 16 and 17 A or B on load; 18 load off. Entries 19 to 32 are reserved, for 33
    ''' entries in all. A state number above 32 has no text, and indexing with it throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public Status_ATS_C() As String = {"准备转换", "A正在合闸", "A正在分闸", "B正在合闸", "B正在分闸", "转换间隔 ", _
                                       "A再扣合闸", "A再扣分闸", "B再扣合闸", "B再扣分闸", "等待同步 ", _
                                       "A同步合闸", "B同步合闸", "等待A PF输入", "等待B PF输入", "电梯延时", _
                                       "A带载供电", "B带载供电", "负载断开", _
                                       "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}

    ''' <summary>
    ''' Same 33 positions as Status_ATS_C, in traditional Chinese wording; 投入 and 切離 take the places
    ''' of closing and opening.
    ''' </summary>
    Public Status_ATS_TW() As String = {"準備切換", "A正在投入", "A正在切離", "B正在投入", "B正在切離", "切換間隔", _
                                        "A再次投入", "A再次切離", "B再次投入", "B再次切離", "等待同步", _
                                        "A同步投入", "B同步投入", "等待A PF輸入", "等待B PF輸入", "電梯延時", _
                                        "A有載供電", "B有載供電", "負載斷開", _
                                        "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留"}
    ''' <summary>
    ''' English form, also 33 entries. Its reserved tail lets any state code from 0 to 32 be read
    ''' without an index error.
    ''' </summary>
    Public Status_ATS_E() As String = {"Ready to Transfer", "Closing A", "Opening A", "Closing B", "Opening B", "Transfer Rest", _
                                       "Closing A Again", "Opening A Again", "Closing B Again", "Opening B Again", "Waiting For Sync", _
                                       "Sync Closing A", "Sync Closing B", "Waiting A PF", "Waiting B PF", "Elevator Delay", _
                                       "A On Load", "B On Load", "Offload", _
                                       "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}
#End Region

#Region "历史记录"
    ''' <summary>
    ''' Event history texts: 96 entries written ten per source line, so index = 10 × row + column,
    ''' both counted from 0. The ninth line (row 8) holds the ten maintenance entries, so
    ''' maintenance 3 is at 8 × 10 + 2 = 82. The 授权时间到 warning is at 63, and inputs 1 to 3 are at 64
    ''' to 66. Programmable sensor n has four entries starting at 24 + 4 × (n − 1), in the order
    ''' open, high, low, error, so sensor 2 high is 28 + 1 = 29.
    ''' </summary>
    Public History_C() As String = {"发动机超速警告", "发动机欠速警告", "速度信号丢失警告", "请手动再生", "NCD错误", "保留", "保留", "保留", "保留", "充电失败警告", _
                                 "电池过压警告", "电池欠压警告", "保留", "保留", "保留", "ECU警告", "冷却液温度(ECU)高", "冷却液温度(ECU)低", "发动机油压(ECU)高", "发动机油压(ECU)低", _
                                 "ECU后处理警告", "保留", "保留", "保留", "可编程传感器1开路警告", "可编程传感器1高警告", "可编程传感器1低警告", "可编程传感器1错误", "可编程传感器2开路警告", "可编程传感器2高警告", _
                                 "可编程传感器2低警告", "可编程传感器2错误", "可编程传感器3开路警告", "可编程传感器3高警告", "可编程传感器3低警告", "可编程传感器3错误", "可编程传感器4开路警告", "可编程传感器4高警告", "可编程传感器4低警告", "可编程传感器4错误", _
                                 "可编程传感器5开路警告", "可编程传感器5高警告", "可编程传感器5低警告", "可编程传感器5错误", "可编程传感器6开路警告", "可编程传感器6高警告", "可编程传感器6低警告", "可编程传感器6错误", "保留", "保留", _
                                 "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", _
                                 "保留", "保留", "保留", "授权时间到警告", "输入口1警告", "输入口2警告", "输入口3警告", "保留", "保留", "保留", _
                                 "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", "保留", _
                                 "维护1维护时间到", "维护2维护时间到", "维护3维护时间到", "维护4维护时间到", "维护5维护时间到", "维护6维护时间到", "维护7维护时间到", "维护8维护时间到", "维护9维护时间到", "维护10维护时间到", _
                                 "保留", "保留", "保留", "保留", "保留", "保留"}
    ''' <summary>
    ''' English list with the same 96 positions. The reserved slots hold later entries at fixed
    ''' indexes, so removing one "Reserved" string would shift every entry after it; for example,
    ''' Maint.1 would move off index 80.
    ''' </summary>
    Public History_E() As String = {"Over Speed Warn", "Under Speed Warn", "Loss of Speed Signal", "Manual Regen Required", "NCD Error", "Reserved", "Reserved", "Reserved", "Reserved", "Charge Alt Fail", _
                                    "Battery Overvoltage", "Battery Undervoltage", "Reserved", "Reserved", "Reserved", "ECU Warn", "Cooltant Temp(ECU) High", "Cooltant Temp(ECU) Low", "Oil Pressure(ECU) High", "Oil Pressure(ECU) Low", _
                                    "ECU Aftertreatment Warn", "Reserved", "Reserved", "Reserved", "FlexSensor 1 Open Warn", "FlexSensor 1 High Warn", "FlexSensor 1 Low Warn", "FlexSensor 1 Error", "FlexSensor 2 Open Warn", "FlexSensor 2 High Warn", _
                                    "FlexSensor 2 Low Warn", "FlexSensor 2 Error", "FlexSensor 3 Open Warn", "FlexSensor 3 High Warn", "FlexSensor 3 Low Warn", "FlexSensor 3 Error", "FlexSensor 4 Open Warn", "FlexSensor 4 High Warn", "FlexSensor 4 Low Warn", "FlexSensor 4 Error", _
                                    "FlexSensor 5 Open Warn", "FlexSensor 5 High Warn", "FlexSensor 5 Low Warn", "FlexSensor 5 Error", "FlexSensor 6 Open Warn", "FlexSensor 6 High Warn", "FlexSensor 6 Low Warn", "FlexSensor 6 Error", "Reserved", "Reserved", _
                                    "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", _
                                    "Reserved", "Reserved", "Reserved", "End Of Author.Warn", "Input 1 Warn", "Input 2 Warn", "Input 3 Warn", "Reserved", "Reserved", "Reserved", _
                                    "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", _
                                    "Maint.1 Warn", "Maint.2 Warn", "Maint.3 Warn", "Maint.4 Warn", "Maint.5 Warn", "Maint.6 Warn", "Maint.7 Warn", "Maint.8 Warn", "Maint.9 Warn", "Maint.10 Warn", _
                                    "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}
#End Region

#Region "ATS属性"
    ''' <summary>
    ''' Three modes: 0 keeps the previous mode, 1 is manual and 2 is automatic.
    ''' </summary>
    Public SDModule_C() As String = {"保持", "手动模式", "自动模式"}
    Public SDModule_TW() As String = {"保持", "手動模式", "自動模式"}
    Public SDModule_E() As String = {"Last Mode", "Manual", "Auto"}
    ''' <summary>
    ''' Two switch types: 0 is three-stage and 1 is two-stage.
    ''' </summary>
    Public ATSType_C() As String = {"三段式", "二段式"}
    Public ATSType_TW() As String = {"三段式", "二段式"}
    Public ATSType_E() As String = {"hree-stage", "Two-stage"}
    ''' <summary>
    ''' Switch power supply: 0 is DC and 1 is AC.
    ''' </summary>
    Public ATSPowerType_C() As String = {"直流供电", "交流供电"}
    Public ATSPowerType_TW() As String = {"直流供電", "交流供電"}
    Public ATSPowerType_E() As String = {"DC Power Supply", "AC Power Supply"}
    ''' <summary>
    ''' Two alarm levels: 0 is warning alarm and 1 is fault alarm. As in ActionType_*, the milder
    ''' choice is at index 0.
    ''' </summary>
    Public BreakAction_C() As String = {"警告报警", "故障报警"}
    Public BreakAction_TW() As String = {"警告報警", "故障報警"}
    Public BreakAction_E() As String = {"Warn Alarm", "Fault Alarm"}
    ''' <summary>
    ''' Two transfer behaviours: 0 transfers automatically but does not restore, and 1 transfers and
    ''' restores automatically.
    ''' </summary>
    Public ATSZTZF_C() As String = {"自投不自复", "自投自复"}
    Public ATSZTZF_TW() As String = {"自投不自復", "自投自復"}
    Public ATSZTZF_E() As String = {"AutoTrans/Non_Res.", "AutoTrans./Restore"}
    ''' <summary>
    ''' Four wiring systems: 0 three-phase four-wire, 1 three-phase three-wire, 2 two-phase
    ''' three-wire and 3 single-phase two-wire. The wire code in parentheses is the same in every
    ''' language.
    ''' </summary>
    Public ACSystem_C() As String = {"三相四线(3P4W)", "三相三线(3P3W)", "二相三线(2P3W)", "单相二线(1P2W)"}
    Public ACSystem_TW() As String = {"三相四線(3P4W)", "三相三線(3P3W)", "二相三線(2P3W)", "單相二線(1P2W)"}
    Public ACSystem_E() As String = {"3-Phase,4-Wire(3P4W)", "3 -Phase,3-Wire(3P3W)", "2-Phase,3-Wire(2P3W)", "Single Phase,2-Wire(1P2W)"}
    ''' <summary>
    ''' 0 makes source A the main one and 1 makes source B the main one; the traditional Chinese
    ''' text words this as priority (優先).
    ''' </summary>
    Public ACMainUse_C() As String = {"A主用", "B主用"}
    Public ACMainUse_TW() As String = {"A優先", "B優先"}
    Public ACMainUse_E() As String = {"A Master", "B Master"}
    ''' <summary>
    ''' Source pairing: 0 is A mains with B generator, 1 is A generator with B mains, and 2 is mains
    ''' on both sides.
    ''' </summary>
    Public ACSystemType_C() As String = {"A市电B发电", "A发电B市电", "A市电B市电"}
    Public ACSystemType_TW() As String = {"A市電B發電", "A發電B市電", "A市電B市電"}
    Public ACSystemType_E() As String = {"A Mains B Gen ", "A Gen B Mains", "A Mains B Mains"}
#End Region

#Region "语言"
    ''' <summary>
    ''' Four language names. This list has four entries, while LanguageType_* below has three, so
    ''' the two lists are separate: index 3 (Spanish) is valid here but out of range there.
    ''' </summary>
    Public Language_C() As String = {"简体中文", "英文", "俄语", "西班牙"}
    Public Language_TW() As String = {"簡體中文", "英文", "俄语", "西班牙"}
    Public Language_E() As String = {"Simplified Chinese", "English", "Russia", "Spanish"}
    ''' <summary>
    ''' Main screen layout: 0 is the speed gauge screen and 1 is the four-parameter screen.
    ''' </summary>
    Public Theme_C() As String = {"转速表", "四参数"}
    Public Theme_TW() As String = {"轉速表", "四參數"}
    Public Theme_E() As String = {"Speed Instrument", "Four Parameter"}
#End Region

#Region "发动机类型"
    ''' <summary>
    ''' Engine type list with 30 entries whose leading two digits equal the index, so index 9 begins
    ''' "09". Codes 00 and 01 are the non-electronic and generic electronic types, 02 to 15 name
    ''' specific engine families, and 16 to 29 are reserved.
    ''' </summary>
    Public Engine_C() As String = {"00 非电喷机组", _
                                   "01 通用电喷机组", _
                                   "02 GTSC1-PLUS", _
                                   "03 VOLVO", _
                                   "04 CAT", _
                                   "05 久保田", _
                                   "06 CUMMINS-TIER4", _
                                   "07 WISE13-TIER4", _
                                   "08 YUCHAI-TIER4", _
                                   "09 SDEC-E-T4", _
                                   "10 SDEC-H-D-T4", _
                                   "11 FAWDE-TIER4", _
                                   "12 YANMAR-V", _
                                   "13 久保田V5009", _
                                   "14 ISUZU-TOPWEAR", _
                                   "15 YUCHAI-TIER4-CCVS", _
                                   "16 保留", _
                                   "17 保留", _
                                   "18 保留", _
                                   "19 保留", _
                                   "20 保留", _
                                   "21 保留", _
                                   "22 保留", _
                                   "23 保留", _
                                   "24 保留", _
                                   "25 保留", _
                                   "26 保留", _
                                   "27 保留", _
                                   "28 保留", _
                                   "29 保留"}

    ''' <summary>
    ''' This list holds English text, word for word the same as Engine_E, with the same 30 codes, so
    ''' it reads the same as the English list at every index.
    ''' </summary>
    Public Engine_TW() As String = {"00 Non-ECU", _
                                   "01 General ECU", _
                                   "02 GTSC1-PLUS", _
                                   "03 VOLVO", _
                                   "04 CAT", _
                                   "05 KUBOTA", _
                                   "06 CUMMINS-TIER4", _
                                   "07 WISE13-TIER4", _
                                   "08 YUCHAI-TIER4", _
                                   "09 SDEC-E-T4", _
                                   "10 SDEC-H-D-T4", _
                                   "11 FAWDE-TIER4", _
                                   "12 YANMAR-V", _
                                   "13 KUBOTA-V5009", _
                                   "14 ISUZU-TOPWEAR", _
                                   "15 YUCHAI-TIER4-CCVS", _
                                   "16 Reserved", _
                                   "17 Reserved", _
                                   "18 Reserved", _
                                   "19 Reserved", _
                                   "20 Reserved", _
                                   "21 Reserved", _
                                   "22 Reserved", _
                                   "23 Reserved", _
                                   "24 Reserved", _
                                   "25 Reserved", _
                                   "26 Reserved", _
                                   "27 Reserved", _
                                   "28 Reserved", _
                                   "29 Reserved"}

    ''' <summary>
    ''' English engine list with codes 00 to 29. All three engine lists have 30 entries, so a code
    ''' read back from any of them stays in range in the others.
    ''' </summary>
    Public Engine_E() As String = {"00 Non-ECU", _
                                   "01 General ECU", _
                                   "02 GTSC1-PLUS", _
                                   "03 VOLVO", _
                                   "04 CAT", _
                                   "05 KUBOTA", _
                                   "06 CUMMINS-TIER4", _
                                   "07 WISE13-TIER4", _
                                   "08 YUCHAI-TIER4", _
                                   "09 SDEC-E-T4", _
                                   "10 SDEC-H-D-T4", _
                                   "11 FAWDE-TIER4", _
                                   "12 YANMAR-V", _
                                   "13 KUBOTA-V5009", _
                                   "14 ISUZU-TOPWEAR", _
                                   "15 YUCHAI-TIER4-CCVS", _
                                   "16 Reserved", _
                                   "17 Reserved", _
                                   "18 Reserved", _
                                   "19 Reserved", _
                                   "20 Reserved", _
                                   "21 Reserved", _
                                   "22 Reserved", _
                                   "23 Reserved", _
                                   "24 Reserved", _
                                   "25 Reserved", _
                                   "26 Reserved", _
                                   "27 Reserved", _
                                   "28 Reserved", _
                                   "29 Reserved"}
#End Region

#Region "安培表"
    ''' <summary>
    ''' Coolant temperature source: 0 is the ECU and 1 is an analog sensor input.
    ''' </summary>
    Public Water_C() As String = {"0 ECU", "1 模拟量"}
    Public Water_TW() As String = {"0 ECU", "1 模擬量1"}
    Public Water_E() As String = {"0 ECU", "1 Sensor"}
    ''' <summary>
    ''' Oil pressure source: 0 is the ECU, and 1 or 2 is programmable sensor 1 or 2, so at indexes 1
    ''' and 2 the sensor number equals the index.
    ''' </summary>
    Public Oil_C() As String = {"0 ECU", "1 可编程传感器1", "2 可编程传感器2"}
    Public Oil_TW() As String = {"0 ECU", "1 可編程傳感器1", "2 可編程傳感器2"}
    Public Oil_E() As String = {"0 ECU", "1 Flexible Sensor 1", "2 Flexible Sensor 2"}
#End Region

#Region "接口"
    ''' <summary>
    ''' Speed control interface: 0 is buttons or the input port, 1 is throttle speed control.
    ''' </summary>
    Public Interface_C() As String = {"0 按键/输入口", "1 油门调速"}
    Public Interface_TW() As String = {"0 按鍵/輸入口", "1 油門調速"}
    Public Interface_E() As String = {"0 Key/Input", "1 Throttle"}
    ''' <summary>
    ''' Sensor signal kinds: 0 resistance, 1 current, 2 voltage. The TW array holds the same
    ''' simplified Chinese text as the C array.
    ''' </summary>
    Public Interface_Sensor_C() As String = {"0 电阻", "1 电流", "2 电压"}
    Public Interface_Sensor_TW() As String = {"0 电阻", "1 电流", "2 电压"}
    Public Interface_Sensor_E() As String = {"0 Resistance", "1 Current", "2 Voltage"}
    ''' <summary>
    ''' One-entry list with only resistance at index 0, the same meaning as index 0 of
    ''' Interface_Sensor_*. A value of 0 reads the same from either list, while 1 or 2 is out of
    ''' range here.
    ''' </summary>
    Public Interface_Sensor_Only_C() As String = {"0 电阻"}
    Public Interface_Sensor_Only_TW() As String = {"0 电阻"}
    Public Interface_Sensor_Only_E() As String = {"0 Resistance"}
#End Region

#Region "传感器"
    ''' <summary>
    ''' Six programmable sensors. Index i names sensor i + 1, so index 0 is sensor 1 and index 5 is
    ''' sensor 6.
    ''' </summary>
    Public Sensor_C() As String = {"可编程传感器1", "可编程传感器2", "可编程传感器3", "可编程传感器4", "可编程传感器5", "可编程传感器6"}
    Public Sensor_TW() As String = {"可編程傳感器1", "可編程傳感器2", "可編程傳感器3", "可編程傳感器4", "可編程傳感器5", "可編程傳感器6"}
    Public Sensor_E() As String = {"Flexible Sensor 1", "Flexible Sensor 2", "Flexible Sensor 3", "Flexible Sensor 4", "Flexible Sensor 5", "Flexible Sensor 6"}
    ''' <summary>
    ''' Subset starting at sensor 3: index i names sensor i + 3, so index 0 is sensor 3 and index 3
    ''' is sensor 6. An index from this list must not be used with Sensor_*, where index 0 is sensor
    ''' 1.
    ''' </summary>
    Public Sensor_Oil_C() As String = {"可编程传感器3", "可编程传感器4", "可编程传感器5", "可编程传感器6"}
    Public Sensor_Oil_TW() As String = {"可編程傳感器3", "可編程傳感器4", "可編程傳感器5", "可編程傳感器6"}
    Public Sensor_Oil_E() As String = {"Flexible Sensor 3", "Flexible Sensor 4", "Flexible Sensor 5", "Flexible Sensor 6"}
#End Region

#Region "调速器选择"
    ''' <summary>
    ''' Speed governor input: 0 not used, 1 the sensor 1 channel, 2 the sensor 2 channel. The
    ''' channel number equals the index.
    ''' </summary>
    Public TDSelect_C() As String = {"0 不使用", "1 传感器1通道", "2 传感器2通道"}
    Public TDSelect_TW() As String = {"0 不使用", "1 传感器1通道", "2 传感器2通道"}
    Public TDSelect_E() As String = {"0 Not Used", "1 Sensor 1", "2 Sensor 2"}
    ''' <summary>
    ''' Nine entries, each the digit of its own index followed by a space, so index 4 reads "4 ".
    ''' One array serves every language because the text carries no words.
    ''' </summary>
    Public ECUSelect_C() As String = {"0 ", "1 ", "2 ", "3 ", "4 ", "5 ", "6 ", "7 ", "8 "}
#End Region

#Region "工作时间类型"
    ''' <summary>
    ''' A single entry, so index 0 is the only valid selection in every language.
    ''' </summary>
    Public ClockType_C() As String = {"机组运行时间"}
    Public ClockType_TW() As String = {"機組運行時間"}
    Public ClockType_E() As String = {"Runing Time"}
#End Region

#Region "维护时动作类型"
    ''' <summary>
    ''' 0 is warning and 1 is no action, the reverse of DeadlineAction_*, where index 0 is no
    ''' action.
    ''' </summary>
    Public MaintainActionType_C() As String = {"警告", "无动作"}
    Public MaintainActionType_TW() As String = {"警告", "無動作"}
    Public MaintainActionType_E() As String = {"Warn", "None"}
#End Region

#Region "存储位"
    ''' <summary>
    ''' 0 is one stop bit and 1 is two stop bits, the same order as Comm_Stop_* but the reverse of
    ''' StopBit_*.
    ''' </summary>
    Public StopBit_4100_C() As String = {"1个停止位", "2个停止位"}
    Public StopBit_4100_TW() As String = {"1個停止位", "2個停止位"}
    Public StopBit_4100_E() As String = {"1 StopBits", "2 StopBits"}
    ''' <summary>
    ''' Parity choices: 0 none, 1 odd, 2 even. This is the same order as Partial_* and Comm_Check_*,
    ''' which differ only in wording; Partial_* also adds a leading digit equal to the index.
    ''' </summary>
    Public JY_C() As String = {"无校验", "奇校验", "偶校验"}
    Public JY_TW() As String = {"無校驗", "奇校驗", "偶校驗"}
    Public JY_E() As String = {"None Parity", "Odd Parity", "Even Parity"}
    Public Partial_C() As String = {"0 无校验", "1 奇校验", "2 偶校验"}
    Public Partial_TW() As String = {"0 無校驗", "1 奇校驗", "2 偶校驗"}
    Public Partial_E() As String = {"0 None Parity", "1 Odd Parity", "2 Even Parity"}
    ''' <summary>
    ''' Four remote options, 0 to 3, whose text reads as two flags added together: 1 disables remote
    ''' control, 2 disables remote adjust, and 3 = 1 + 2 disables both, while 0 leaves both enabled.
    ''' </summary>
    Public CommunicationSet_C() As String = {"0 遥调遥控使能", "1 遥控不使能", "2 遥调不使能", "3 遥调遥控不使能"}
    Public CommunicationSet_TW() As String = {"0 遙調遙控使能", "1 遙控不使能", "2 遙調不使能", "3 遙調遙控不使能"}
    Public CommunicationSet_E() As String = {"0 Enable COM Adj/Ctrl", "1 Disable COM Control", "2 Disable COM Adjust", "3 Disable COMAdj/Ctrl"}
#End Region

#Region "本地/远端"
    ''' <summary>
    ''' 0 is local mode and 1 is remote mode.
    ''' </summary>
    Public ModuleType_C() As String = {"本地模式", "远端模式"}
    Public ModuleType_TW() As String = {"本地模式", "遠程模式"}
    Public ModuleType_E() As String = {"Local Mode", "Remote Mode"}
#End Region

#Region "语言"
    ''' <summary>
    ''' Three languages: 0 simplified Chinese, 1 English, 2 Russian. Entries 0 and 1 are written the
    ''' same way in every variant, so only index 2 changes text between the Chinese and English
    ''' arrays.
    ''' </summary>
    Public LanguageType_C() As String = {"简体中文", "English", "俄语"}
    Public LanguageType_TW() As String = {"简体中文", "English", "俄语"}
    Public LanguageType_E() As String = {"简体中文", "English", "Russian"}
#End Region

#Region "小时"
    ''' <summary>
    ''' Run time source: 0 is the total run time and 1 is the total run time reported by the ECU.
    ''' </summary>
    Public Hour_C() As String = {"累计运行时间", "ECU累计运行时间"}
    Public Hour_TW() As String = {"累計運行時間", "ECU累計運行時間"}
    Public Hour_E() As String = {"Total Run Time", "ECU Total Run Time"}
#End Region

#Region "停止位"
    ''' <summary>
    ''' Index 0 reads "2" and index 1 reads "1", so the index is not the stop-bit count. The order
    ''' is the reverse of Comm_Stop_* and StopBit_4100_*, where index 0 is one stop bit, so an index
    ''' must not be carried between these lists.
    ''' </summary>
    Public StopBit_C() As String = {"2", "1"}
    Public StopBit_TW() As String = {"2", "1"}
    Public StopBit_E() As String = {"2", "1"}
#End Region

#Region "CAN 波特率"
    ''' <summary>
    ''' CAN baud rates: 0 is 250 kbps and 1 is 500 kbps. One array serves every language.
    ''' </summary>
    Public Can_C() As String = {"250kbps", "500kbps"}
#End Region

    ''' <summary>
    ''' Serial baud rates with the same three entries in the same order as Bit_C: 0 is 9600, 1 is
    ''' 19200 and 2 is 38400. Each step doubles the rate.
    ''' </summary>
    Public Comm_Baute() As String = {"9600bps", "19200bps", "38400bps"}

#Region "停止位"
    ''' <summary>
    ''' 0 is one stop bit and 1 is two stop bits; see StopBit_* for the reversed list.
    ''' </summary>
    Public Comm_Stop_C() As String = {"1停止位", "2停止位"}
    Public Comm_Stop_TW() As String = {"1停止位", "2停止位"}
    Public Comm_Stop_E() As String = {"1 Stop Bit", "2 Stop Bit"}
#End Region

#Region "校验位"
    ''' <summary>
    ''' Parity in the order 0 none, 1 odd, 2 even, matching JY_* and Partial_*.
    ''' </summary>
    Public Comm_Check_C() As String = {"无校验", "奇校验", "偶校验"}
    Public Comm_Check_TW() As String = {"無校驗", "奇校驗", "偶校驗"}
    Public Comm_Check_E() As String = {"No Parity", "Odd Parity", "Even Parity"}
#End Region

    ''' <summary>
    ''' Names of 22 main screen values, indexes 0 to 21. 0 to 5 are engine speed, coolant
    ''' temperature, oil pressure, fuel level, battery voltage and charger voltage; 6 is run time;
    ''' programmable sensors 1 to 6 sit at 7 to 12 (sensor n at n + 6). After them come load ratio,
    ''' torque percent, urea level, two DPF values, vehicle speed, friction torque, atmospheric
    ''' pressure and roll speed at 21.
    ''' </summary>
    Public Main_UI_C() As String = {"发动机转速", "发动机水温", "发动机油压", "燃油位", "电池电压", _
    "充电机电压", "累计运行时间", "可编程传感器1", "可编程传感器2", "可编程传感器3", "可编程传感器4", _
    "可编程传感器5", "可编程传感器6", "发动机负载率", "扭矩百分比", "尿素液位", "DPF碳载量", "DPF烟尘负载率", "车速", "摩擦扭矩", "大气压", "辊速"}

    ''' <summary>
    ''' Traditional Chinese text for the same 22 positions, so index 16 is the DPF carbon load in
    ''' each language.
    ''' </summary>
    Public Main_UI_TW() As String = {"發動機轉速", "發動機水溫", "發動機油壓", "燃油位", "電池電壓", _
    "充電機電壓", "累計運行時間", "可編程傳感器1", "可編程傳感器2", "可編程傳感器3", "可編程傳感器4", _
    "可編程傳感器5", "可編程傳感器6", "發動機負載率", "扭矩百分比", "尿素液位", "DPF碳載量", "DPF煙塵負載率", "车速", "摩擦扭矩", "大气压", "輥速"}

    ''' <summary>
    ''' English text for the same 22 positions. The programmable sensors are labelled "Aux Sensor"
    ''' here, matching Level_E rather than Sensor_E.
    ''' </summary>
    Public Main_UI_E() As String = {"Engine Speed", "Engine Water Temp", "Engine Oil Pres", "Fuel Level", "Bat.Volt", _
        "Charge Volt", "Total Run Time", "Aux Sensor 1", "Aux Sensor 2", "Aux Sensor 3", "Aux Sensor 4", _
        "Aux Sensor 5", "Aux Sensor 6", "Load Ratio", "Torque Precent", "DEF Level", "DPF Carbon Load", "DPF SootLoad", "Vehicle Speed", "Fric. Torque", "Atmos.Pres", "Roll Speed"}

#Region "传感器类型"
    ''' <summary>
    ''' Sensor kinds, 7 entries: 0 not used, 1 temperature, 2 pressure, 3 level, 4 flow, 5
    ''' displacement, 6 angle.
    ''' </summary>
    Public SensorType_C() As String = {"未使用", "温度传感器", "压力传感器", "液位传感器", "流量传感器", "位移传感器", "角度传感器"}
    Public SensorType_TW() As String = {"未使用", "溫度傳感器", "壓力傳感器", "液位傳感器", "流量传感器", "位移传感器", "角度传感器"}
    Public SensorType_E() As String = {"Not Used", "Temperature Sensor   ", "Pressure Sensor  ", "Level Sensor", "Flow Sensor", "Displacement Sensor", "Angle Sensor"}
#End Region

#Region "温度传感器曲线"
    ''' <summary>
    ''' Temperature curve codes, 16 entries whose two-digit prefix equals the index. Codes 00 to 03
    ''' mean the same in every curve list here: not used, custom resistance curve, custom 4-20 mA
    ''' curve and custom voltage curve. Codes 04 to 13 are preset temperature curves, including the
    ''' PT100, PT1000 and Cu50 types at 11 to 13, and 14 and 15 are reserved.
    ''' </summary>
    Public TemperatureCureTypeRIU_C() As String = {"00 未使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", _
                                                   "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 PT100", "12 PT1000", "13 Cu50", _
                                                   "14 保留", "15 保留"}
    ''' <summary>
    ''' Traditional Chinese text for the same 16 temperature curve codes.
    ''' </summary>
    Public TemperatureCureTypeRIU_TW() As String = {"00 未使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定义电压曲线", _
                                                    "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 PT100", "12 PT1000", "13 Cu50", _
                                                    "14 保留", "15 保留"}
    ''' <summary>
    ''' English text for the same 16 codes. The code, not the wording, identifies the curve, so
    ''' entries must stay at their positions.
    ''' </summary>
    Public TemperatureCureTypeRIU_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt Curve", _
                                                   "04 VDO", "05 CURTIS", "06 VOLVO-EC", "07 DATCON", "08 SGX", "09 SGD", "10 SGH", "11 PT100", "12 PT1000", "13 Cu50", _
                                                   "14 Reserved", "15 Reserved"}
#End Region

#Region "压力传感器曲线"

    ''' <summary>
    ''' Pressure curve codes with the same meanings for 00 to 03 as the temperature list. Codes 04
    ''' to 10 are preset curves and 11 to 15 are reserved, so code 04 names a different preset curve
    ''' here than in TemperatureCureTypeRIU_*.
    ''' </summary>
    Public PressureCureTypeRIU_C() As String = {"00 未使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 VDO 10Bar", _
                                                "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10Bar", "08 SGX", "09 SGD", "10 SGH", _
                                                "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' Traditional Chinese text at the same 16 pressure curve codes.
    ''' </summary>
    Public PressureCureTypeRIU_TW() As String = {"00 未使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定义电压曲线", "04 VDO 10Bar", _
                                                 "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10Bar", "08 SGX", "09 SGD", "10 SGH", _
                                                "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' English text at the same 16 pressure curve codes.
    ''' </summary>
    Public PressureCureTypeRIU_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt Curve", "04 VDO 10Bar", _
                                                "05 CURTIS", "06 VOLVO-EC", "07 DATCON 10Bar", "08 SGX", "09 SGD", "10 SGH", _
                                                "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}
#End Region

#Region "液位传感器曲线"
    ''' <summary>
    ''' Level curve codes: 00 to 03 as in the other curve lists, 04 and 05 reserved, and 06 to 10
    ''' fixed resistance ranges written in either direction (07 is 0-190 Ω and 08 is 190-0 Ω). 11 to
    ''' 15 are reserved.
    ''' </summary>
    Public LevelCureTypeRIU_C() As String = {"00 未使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 保留", _
                                       "05 保留", "06 4-126Ω", "07 0-190Ω", "08 190-0Ω", "09 240-33Ω", _
                                       "10 33-240Ω", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}

    ''' <summary>
    ''' Traditional Chinese text at the same 16 level curve codes.
    ''' </summary>
    Public LevelCureTypeRIU_TW() As String = {"00 未使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定义电压曲线", "04 保留", _
                                       "05 保留", "06 4-126Ω", "07 0-190Ω", "08 190-0Ω", "09 240-33Ω", _
                                       "10 33-240Ω", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' English text at the same 16 level curve codes; the resistance ranges are identical in all
    ''' three languages.
    ''' </summary>
    Public LevelCureTypeRIU_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt Curve", "04 Reserved", _
                                             "05 Reserved", "06 4-126Ω", "07 0-190Ω", "08 190-0Ω", "09 240-33Ω", _
                                             "10 33-240Ω", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}
#End Region

    ''' <summary>
    ''' Generic curve list with only the shared codes 00 to 03 defined and 04 to 15 reserved. It
    ''' still has 16 entries, so it covers the same code range as the typed curve lists.
    ''' </summary>
    Public TypeRIU_C() As String = {"00 未使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 自定义电压曲线", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", _
                                    "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' Traditional Chinese text at the same 16 generic codes.
    ''' </summary>
    Public TypeRIU_TW() As String = {"00 未使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 自定义电压曲线", "04 保留", "05 保留", "06 保留", "07 保留", "08 保留", _
                                     "09 保留", "10 保留", "11 保留", "12 保留", "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' English text at the same 16 generic codes.
    ''' </summary>
    Public TypeRIU_E() As String = {"00 Not Used", "01 Custom Res Curve", "02 Custom 4-20mA Curve", "03 Custom Volt Curve", "04 Reserved", "05 Reserved", "06 Reserved", "07 Reserved", "08 Reserved", _
                                    "09 Reserved", "10 Reserved", "11 Reserved", "12 Reserved", "13 Reserved", "14 Reserved", "15 Reserved"}

#Region "传感器动作"

    ''' <summary>
    ''' 0 is warning and 1 is no action, the same order as InputAT_* and MaintainActionType_*.
    ''' </summary>
    Public SensorAction_C() As String = {"警告", "无动作"}
    Public SensorAction_TW() As String = {"警告", "無動作"}
    Public SensorAction_E() As String = {"Warning", "No Action"}
#End Region

#Region "单位"
    ''' <summary>
    ''' 0 is Celsius and 1 is Fahrenheit; the symbols are the same in all three languages.
    ''' </summary>
    Public TempUnit_C() As String = {"℃", "℉"}
    Public TempUnit_TW() As String = {"℃", "℉"}
    Public TempUnit_E() As String = {"℃", "℉"}
    ''' <summary>
    ''' 0 is percent and 1 is litres.
    ''' </summary>
    Public LevelUnit_C() As String = {"%", "L"}
    Public LevelUnit_TW() As String = {"%", "L"}
    Public LevelUnit_E() As String = {"%", "L"}
    ''' <summary>
    ''' Four pressure units: 0 kPa, 1 bar, 2 psi, 3 MPa.
    ''' </summary>
    Public PressureUnit_C() As String = {"kPa", "bar", "psi", "MPa"}
    Public PressureUnit_TW() As String = {"kPa", "bar", "psi", "MPa"}
    Public PressureUnit_E() As String = {"kPa", "bar", "psi", "MPa"}
    ''' <summary>
    ''' Three-unit form of PressureUnit_*. Indexes 0 to 2 match that list, but MPa, index 3 there,
    ''' has no place here, so a value of 3 is out of range for this list.
    ''' </summary>
    Public PressureUnit1_C() As String = {"kPa", "bar", "psi"}
    Public PressureUnit1_TW() As String = {"kPa", "bar", "psi"}
    Public PressureUnit1_E() As String = {"kPa", "bar", "psi"}
#End Region

#Region "动作选择"
    ''' <summary>
    ''' 0 is warning and 1 is alarm shutdown. These match DeadlineAction_* one place later: index k
    ''' here reads like index k + 1 there.
    ''' </summary>
    Public ActionType_C() As String = {"警告", "报警停机"}
    Public ActionType_TW() As String = {"警告", "報警停機"}
    Public ActionType_E() As String = {"Warning", "Shutdown"}
#End Region

#Region "输入口有效条件选择"
    ''' <summary>
    ''' 0 is active when closed and 1 is active when open, the same order as Action_*.
    ''' </summary>
    Public InputAV_C() As String = {"闭合有效", "断开有效"}
    Public InputAV_TW() As String = {"閉合有效", "斷開有效"}
    Public InputAV_E() As String = {"Close to Activate", "Open to Activate"}
#End Region

#Region "输入口有效时动作选择"
    ''' <summary>
    ''' 0 is warning and 1 is no action when the input becomes active.
    ''' </summary>
    Public InputAT_C() As String = {"警告", "无动作"}
    Public InputAT_TW() As String = {"警告", "無動作"}
    Public InputAT_E() As String = {"Warning", "No Action"}
#End Region

#Region "输入口有效范围选择"
    ''' <summary>
    ''' When an input is checked: 0 only after normal running begins, 1 always, 2 never. This is the
    ''' same order as Around_*.
    ''' </summary>
    Public InputRanage_C() As String = {"正常运行后", "一直", "无效"}
    Public InputRanage_TW() As String = {"正常运行后", "一直", "從不"}
    Public InputRanage_E() As String = {"From Running", "Always", "Never"}
#End Region

    ''' <summary>
    ''' Data source: 0 is the ECU and programmable sensor n is at index n for n from 1 to 6. These
    ''' are the same positions as Level_*, where index 0 is instead "not used".
    ''' </summary>
    Public DataResource_C() As String = {"ECU", "可编程传感器1", "可编程传感器2", "可编程传感器3", "可编程传感器4", "可编程传感器5", "可编程传感器6"}
    Public DataResource_TW() As String = {"ECU", "可編程傳感器1", "可編程傳感器2", "可編程傳感器3", "可編程傳感器4", "可編程傳感器5", "可編程傳感器6"}
    Public DataResource_E() As String = {"ECU", "Flexible Sensor 1", "Flexible Sensor 2", "Flexible Sensor 3", "Flexible Sensor 4", "Flexible Sensor 5", "Flexible Sensor 6"}

#Region "输出口有效"
    ''' <summary>
    ''' 0 is a normally open output and 1 is a normally closed output.
    ''' </summary>
    Public OutputAV_C() As String = {"常开输出", "常闭输出"}
    Public OutputAV_TW() As String = {"常開輸出", "常閉輸出"}
    Public OutputAV_E() As String = {"Output(N/O)", "Output(N/C)"}
#End Region

#Region "输出口有效时动作选择"
    ''' <summary>
    ''' 0 closes when the function is inactive and 1 closes when it is active.
    ''' </summary>
    Public OutputAndAV_C() As String = {"无效时闭合", "有效时闭合"}
    Public OutputAndAV_TW() As String = {"無效時閉合", "有效時閉合"}
    Public OutputAndAV_E() As String = {"Deactivated", "Active"}
#End Region

#Region "输出口功能选择"
    ''' <summary>
    ''' Output function codes, 40 entries whose two-digit prefix equals the index; 05 and 35 to 39
    ''' are reserved. Inputs 1 to 3 active are codes 10 to 12 (input n at 9 + n). The programmable
    ''' sensor warnings fill 20 to 31 in high/low pairs: sensor n high at 18 + 2n and low at 19 +
    ''' 2n, so sensor 4 high is 26 and low is 27.
    ''' </summary>
    Public Output_C() As String = {"00 未使用", _
                        "01 自定义组合输出1", _
                        "02 自定义组合输出2", _
                        "03 自定义组合输出3", _
                        "04 音响报警输出", _
                        "05 保留", _
                        "06 运行状态输出", _
                        "07 1挡转速输出", _
                        "08 2挡转速输出", _
                        "09 3挡转速输出", _
                        "10 输入口1有效", _
                        "11 输入口2有效", _
                        "12 输入口3有效", _
                        "13 公共报警输出", _
                        "14 超速警告输出", _
                        "15 电池过压警告输出", _
                        "16 电池欠压警告输出", _
                        "17 水温高输出", _
                        "18 油压低输出", _
                        "19 充电失败输出", _
                        "20 可编程1高警告", _
                        "21 可编程1低警告", _
                        "22 可编程2高警告", _
                        "23 可编程2低警告", _
                        "24 可编程3高警告", _
                        "25 可编程3低警告", _
                        "26 可编程4高警告", _
                        "27 可编程4低警告", _
                        "28 可编程5高警告", _
                        "29 可编程5低警告", _
                        "30 可编程6高警告", _
                        "31 可编程6低警告", _
                        "32 过载输出", _
                        "33 加热器控制", _
                        "34 散热风扇控制", _
                        "35 保留", _
                        "36 保留", _
                        "37 保留", _
                        "38 保留", _
                        "39 保留"}
    ''' <summary>
    ''' Traditional Chinese text at the same 40 output codes.
    ''' </summary>
    Public Output_TW() As String = {"00 未使用", _
                        "01 自定義組合輸出1", _
                        "02 自定義組合輸出2", _
                        "03 自定義組合輸出3", _
                        "04 音響報警輸出", _
                        "05 保留", _
                        "06 運行狀態輸出", _
                        "07 1擋轉速輸出", _
                        "08 2擋轉速輸出", _
                        "09 3擋轉速輸出", _
                        "10 輸入口1有效", _
                        "11 輸入口2有效", _
                        "12 輸入口3有效", _
                        "13 公共報警輸出", _
                        "14 超速警告輸出", _
                        "15 電池過壓警告輸出", _
                        "16 電池欠壓警告輸出", _
                        "17 水溫高輸出", _
                        "18 油壓低輸出", _
                        "19 充電失敗輸出", _
                        "20 可編程1高警告", _
                        "21 可編程1低警告", _
                        "22 可編程2高警告", _
                        "23 可編程2低警告", _
                        "24 可編程3高警告", _
                        "25 可編程3低警告", _
                        "26 可編程4高警告", _
                        "27 可編程4低警告", _
                        "28 可編程5高警告", _
                        "29 可編程5低警告", _
                        "30 可編程6高警告", _
                        "31 可編程6低警告", _
                        "32 过载输出", _
                        "33 加熱器控制", _
                        "34 散熱風扇控制", _
                        "35 保留", _
                        "36 保留", _
                        "37 保留", _
                        "38 保留", _
                        "39 保留"}
    ''' <summary>
    ''' English text at the same 40 output codes. Because the code is the index, the order must stay
    ''' in step with both Chinese lists.
    ''' </summary>
    Public Output_E() As String = {"00 Not Used", _
                        "01 Custom Combined 1", _
                        "02 Custom Combined 2", _
                        "03 Custom Combined 3", _
                        "04 Audible Alarm", _
                        "05 Reserved", _
                        "06 Run State", _
                        "07 Gear 1 Output", _
                        "08 Gear 2 Output", _
                        "09 Gear 3 Output", _
                        "10 Input 1 Active", _
                        "11 Input 2 Active", _
                        "12 Input 3 Active", _
                        "13 Common Alarm出", _
                        "14 Over Speed Warn", _
                        "15 Battery Overvolt", _
                        "16 Battery Undervolt", _
                        "17 Water Temp.High", _
                        "18 Oil Pressure Low", _
                        "19 Failed to Charge", _
                        "20 Sensor 1 High Warn", _
                        "21 Sensor 1 Low Warn", _
                        "22 Sensor 2 High Warn", _
                        "23 Sensor 2 Low Warn", _
                        "24 Sensor 3 High Warn", _
                        "25 Sensor 3 Low Warn", _
                        "26 Sensor 4 High Warn", _
                        "27 Sensor 4 Low Warn", _
                        "28 Sensor 5 High Warn", _
                        "29 Sensor 5 Low Warn", _
                        "30 Sensor 6 High Warn", _
                        "31 Sensor 6 Low Warn", _
                        "32 Overload Output", _
                        "33 Heater Control", _
                        "34 Cooling Fan Control", _
                        "35 Reserved", _
                        "36 Reserved", _
                        "37 Reserved", _
                        "38 Reserved", _
                        "39 Reserved"}
#End Region

#Region "4100状态"

    ''' <summary>
    ''' Declared without an initializer, so these three arrays are Nothing until other code assigns
    ''' them; reading an element before that throws NullReferenceException.
    ''' </summary>
    Public GensState_C() As String
    Public GensState_TW() As String
    Public GensState_E() As String

    ''' <summary>
    ''' Genset sequence states, 16 entries, 0 to 15: rest, preheat, fuel on, crank delay, crank
    ''' rest, safety delay, start idle, warm up, wait for load, normal running at 9, then cool down,
    ''' stop idle, energise to stop, wait for stop, failed to stop and after-stop delay at 15.
    ''' </summary>
    Public GensState4100_C() As String = {"发动机待机", "预热延时", "燃油输出", "起动延时", "起动间隔", "安全延时", "开机怠速", "高速暖机", "等待帯载", "正常运行", _
                                          "高速散热", "停机怠速", "得电停机", "等待停稳", "停机失败", "停稳后延时"}
    Public GensState4100_TW() As String = {"發動機待機", "預熱延時", "燃油輸出", "起動延時", "起動間隔", "安全延時", "開機怠速", "高速暖機", "等待帯載", "正常運行", _
                                           "高速散熱", "停機怠速", "得電停機", "等待停穩", "停機失敗", "停穩後延時"}
    Public GensState4100_E() As String = {"At Rest", "Pre-heat Delay", "Fuel On", "Crank Delay", "Crank Rest", "Safety On Delay", "Start Idle", "Warming Up", "Waiting For Load", "Normal Running", _
                                          "Cooling Time", "Stop Idle", "Energise to Stop", "Wait Stop Time", "Failed to Stop", "After Stop Time"}
#End Region

#Region "遥控状态"
    ''' <summary>
    ''' Remote start state: 0 rest, 1 start delay, 2 stop delay.
    ''' </summary>
    Public RemoteStartState_C() As String = {"待机", "开机延时", "停机延时"}
    Public RemoteStartState_TW() As String = {"待機", "開機延時", "停機延時"}
    Public RemoteStartState_E() As String = {"At Rest", "Start Delay", "Stop Delay"}
    ''' <summary>
    ''' Remote start reason: 0 none, 1 remote start, 2 high water level, 3 low pipe network
    ''' pressure, 4 scheduled run.
    ''' </summary>
    Public RemoteStartType_C() As String = {"无效", "远程开机", "水位高开机", "管网压力低开机", "调度开机"}
    Public RemoteStartType_TW() As String = {"無效", "遠程開機", "水位高開機", "管網壓力低開機", "調度開機"}
    Public RemoteStartType_E() As String = {"Wait For", "Remote Start", "High Level Start", "Low PipePressure", "Scheduled Run"}

#End Region

#Region "提示信息"
    ''' <summary>
    ''' Simplified Chinese messages, 88 entries at indexes 0 to 87, read by position through the
    ''' info_Text enum; info_Text_C(info_Text.提示) is "提示" at index 5. Some entries are fragments
    ''' rather than full sentences, such as 修改 at 25 and 的默认配置后再重新起动! at 26. The text need not echo
    ''' the enum name: index 10, named 未连接, reads 通讯故障!.
    ''' </summary>
    Public info_Text_C() As String = {"通讯失败!", _
                                        "读取数据失败!", _
                                        "写入数据失败!", _
                                        "文件类型错误!", _
                                        "打开文件时出错!", _
                                        "提示", _
                                        "警告", _
                                        "错误", _
                                        "读取配置完成!", _
                                        "模块配置写入完成!", _
                                        "通讯故障!", _
                                        "已连接", _
                                        "此次操作将会从模块中彻底删除所有的事件日志,你确信这样做吗?", _
                                        "字符不存在,请选用其它字符!", _
                                        "误差太大,不能写入!", _
                                        " 警 告 报 警 ", _
                                        " 停 机 报 警 ", _
                                        " 跳 闸 报 警 ", _
                                        "关于", _
                                        "同样的设置已经存在输入口", _
                                        "确认将配置写入模块?非专业人员请勿操作!", _
                                        "清除历史记录失败!", _
                                        "清除历史记录成功", _
                                        "读取配置数据错误", _
                                        "初始化配置文件不存在,请与厂家联系!", _
                                        "修改", _
                                        "的默认配置后再重新起动!", _
                                        "初始化错误", _
                                        "保存", _
                                        "文件保存成功!", _
                                        "文件不存在", _
                                        "缺少字库文件,请与厂家联系!", _
                                        "保存历史记录成功", _
                                        "没有要保存的内容", _
                                        "此次操作将新建模块,你确信这样做吗?", _
                                        "密码输入不一致!", _
                                        "密码错误或无权操作!", _
                                        "跳闸不停机!", _
                                        "字库不正确,请与厂家联系!", _
                                        "确定要取消?", _
                                        "读历史记录成功", _
                                        "读历史记录失败", _
                                        "开停机事件", _
                                        "停机报警", _
                                        "跳闸停机报警", _
                                        "网络检测失败!", "跳闸不停机报警", "输入显示内容", "输入站点信息", "你确信退出吗?", "输入传感器名称", "已经打开此程序!", "打印完毕!", "打印发生错误!", "用户自定义标签中存在新的字符,您可以通过USB连接后写入，或者您选择其它字符代替", _
                                        "输入显示内容,如:维护时间到", "输入输出备注,如:预热控制", "请选择正确的控制器型号", _
                                        "仅当端口通过USB连接时可用", "该型号控制器的测试软件尚未上传,请通知厂商添加!", "您的版本号有误，请通知厂商!", "当前版本：V", "最新版本：", "您确定要更新吗?", "故 障 怠 速", _
                                        "散 热 停 机", "当前配置模块与连接的模块型号不符，请选择正确的型号！", "故障怠速报警", "散热停机报警", "文件错误,请与厂家联系", "该型号控制器的测试软件尚未上传,请通知厂商添加!", "网络连接超时!", "输入显示内容,如:维护时间到", _
                                        "通讯已连接，是否读取配置?", "同样的设置已经存在扩展输入口", "语言选项将不写入！", "确定删除吗?", "写字库失败", "字库超限,是否清空字库?清空字库后需要写重新配置和语言包(如果已写语言包)", _
                                        "清空字库失败", "清空字库成功", "是否恢复字库?", "是否恢复到标准字库? 将清空新增加的字!清空字库后需要重新写配置和语言包(如果已写语言包)", "恢复成功", "恢复失败", "上位机版本低,请使用最新版本上位机!", "字库不正确,是否重写字库?", _
                                        "输入SPN名称"}

    ''' <summary>
    ''' Traditional Chinese messages at the same 88 positions, so any index valid in info_Text_C is
    ''' valid here.
    ''' </summary>
    Public info_Text_TW() As String = {"通訊失敗!", _
                                        "讀取數據失敗!", _
                                        "寫入數據失敗!", _
                                        "文件類型錯誤!", _
                                        "打開文件時出錯!", _
                                        "提示", _
                                        "警告", _
                                        "錯誤", _
                                        "讀取配置完成!", _
                                        "模塊配置寫入完成!", _
                                        "通訊故障!", _
                                        "已連接", _
                                        "此次操作將會從模塊中徹底删除所有的事件日志,你確信這樣做嗎?", _
                                        "字符不存在,請選用其它字符!", _
                                        "誤差太大,不能寫入!", _
                                        " 警 告 報 警 ", _
                                        " 停 機 報 警 ", _
                                        " 跳 閘 報 警 ", _
                                        "關于", _
                                        "同樣的設置已經存在輸入口", _
                                        "確認將配置寫入模塊?非專業人員請勿操作!", _
                                        "清除歷史記錄失敗!", _
                                        "清除歷史記錄成功", _
                                        "讀取配置數據錯誤", _
                                        "初始化配置文件不存在,請與廠家聯繫!", _
                                        "修改", _
                                        "的默認配置後再重新起動!", _
                                        "初始化錯誤", _
                                        "保存", _
                                        "文件保存成功!", _
                                        "文件不存在", _
                                        "缺少字庫文件,請與廠家聯繫!", _
                                        "保存歷史記錄成功", _
                                        "沒有要保存的內容", _
                                        "此次操作將新建模塊,你確信這樣做嗎?", _
                                        "密碼輸入不一致!", _
                                        "密碼錯誤或無權操作!", _
                                        "跳閘不停機!", _
                                        "字庫不正確,請與廠家聯繫!", _
                                        "確定要取消?", _
                                        "讀歷史記錄成功", _
                                        "讀歷史記錄失敗", _
                                        "開停機事件", _
                                        "停機報警", _
                                        "跳閘停機報警", _
                                        "網絡檢測失敗!", "跳閘不停機報警", "輸入顯示內容", "輸入站點信息", "你確信退出嗎?", "輸入傳感器名稱", "已經打開此程序!", "打印完畢!", "打印發生錯誤!", "用戶自定義標簽中存在新的字符,您可以通過USB連接後寫入，或者您選擇其它字符代替", _
                                        "輸入顯示內容,如:維護時間到", "輸入輸出備注,如:預熱控制", "請選擇正確的控制器型號", _
                                        "僅當端口通過USB連接時可用", "該型號控制器的測試軟件尚未上傳,請通知廠商添加!", "您的版本號有誤，請通知廠商!", "當前版本：V", "最新版本：", "您確定要更新嗎?", "故 障 怠 速", _
                                        "散 熱 停 機", "當前配置模塊與連接的模塊型號不符，請選擇正確的型號！", "故障怠速報警", "散熱停機報警", "文件錯誤,請與廠家聯繫", "該型號控制器的測試軟件尚未上傳,請通知廠商添加!", "網絡連接超時!", "輸入顯示內容,如：維護時間到", _
                                        "通訊已連接，是否讀取配置?", "同樣的設置已經存在擴展輸入口", "語言選項將不寫入！", "確定刪除嗎?", "寫字庫失敗", "字庫超限,是否清空字庫?清空字庫後需要重新寫配置和語言包(如果已寫語言包)", _
                                        "清空字庫失敗", "清空字庫成功", "是否恢復字庫?", "是否恢復到標準字庫? 將清空新增加的字!清空字庫後需要重新寫配置和語言包(如果已寫語言包)", "恢復成功", "恢復失敗", "上位機版本低,請使用最新版本上位機!", "字庫不正確,是否重寫字庫?", _
                                        "输入SPN名称"}
    ''' <summary>
    ''' English messages at the same 88 positions. Several positions share one text: 44, 65 and 68
    ''' all read "Trip and Stop", and 64 and 67 both read "Fault Idle", so the text alone does not
    ''' identify the message.
    ''' </summary>
    Public info_Text_E() As String = {"Communication fail!", _
                                     "Read data fail!", _
                                     "Download data fail!", _
                                     "Document type error!", _
                                     "Open error!", _
                                     "Info", _
                                     "Warn", _
                                     "Error", _
                                     "Reads completely!", _
                                     "Writes completely!", _
                                     "COM Error!", _
                                     "COM OK", _
                                     "This operation will lead to clearance of all event logs thoroughly in the module.Are you sure to do like this?", _
                                     "Character does NOT exist, please choose other characters!", _
                                     "The data is out of range!", _
                                     " WARNING ", _
                                     " SHUTDOWN ", _
                                     " TRIP ", _
                                     "About", _
                                     "The options already exist input:", _
                                     "Are you sure to write the config in the module? Only professional personnel!", _
                                     "Clear eventlog failed!", _
                                     "Clear eventlog completely!", _
                                     "Read config data fail!", _
                                     "The config docunment does not exist,please contact the manufacturer!", _
                                     "After modify", _
                                     "Default config restart!", _
                                     "Initialize error!", _
                                     "Save", _
                                     "Save completely!", _
                                     "The document does not exist!", _
                                     "The word stock document does not exist,please contact the manufacturer!", _
                                     "Save eventlog completely", _
                                     "Nothing to save", _
                                     "This operation will create new file. Are you sure to do like this?", _
                                     "The two passwords you entered did not match!", _
                                     "Incorrect password or you do not have permission to operate!", _
                                     "Trip!", _
                                     "The word stock document is incorrect,please contact the manufacturer!", _
                                     "Are you sure to cancel?", _
                                     "Read eventlog completely.", _
                                     "Read eventlog Fail!", _
                                     "Start/Stop Event", _
                                     "Shutdown Alarm", _
                                     "Trip and Stop", _
                                     "Network is failed!", "Trip ", "Enter remarks", "Enter description", "Are you sure to exit?", "Enter the sensor name", "This application has been opened!", "Print completely!", "Print fail!", "The new characters are included in user defined labels. You can write them via USB port, or you can choose other characters to instead.", _
                                     "Enter display strings. (e.g. Maintenance Due).", "Enter output remarks.(e.g. Preheat Control)", "Please select the suitable model", _
                                     "This port is available only when connect via the USB!", "The module's test software has not been upload yet.Please inform the manufacturer to add!", "Wrong version! Please inform the manufacturer!", "Current Version:V", "Latest Version:", "Are you sure to update?", "Fault Idle", _
                                     "Trip and Stop", "Wrong module type! Please select the right one!", "Fault Idle", "Trip and Stop", "File error,please contact the manufacturer", "The module's test software has not been upload yet.", "Network Timeout", "Enter remarks(e.g.Maintenance Due).", _
                                     "Communication has been connected.Read the configuration or not?", "The options already exist expansion input:", "language option won't be written", "Confirmed to delete?", "Write fonts failed", "Font library is out of limit,whether to empty?After clearing,you need to write the config and language package again(if has been written)", _
                                     "Clear Font library failed", "Clear Font library OK", "Restore the character database or not?", "Restore the standard character database or not? New character will be clear!After clearing,you need to write the config and language package again(if has been written)", "Restore OK", "Restore failed", "iGMP6 version is low,please use the latest version!", "Font library is incorrect,whether to rewrite?", _
                                     "Enter the spn name"}

#End Region

    ''' <summary>
    ''' Start and stop event texts, 11 entries. Codes 3 and 4 share one text (remote start), and so
    ''' do codes 7 and 8 (scheduled run), so Array.IndexOf on a text returns the lower code, 3 or 7.
    ''' </summary>
    Public StartEvent_C() As String = {"手动开机", "手动停机", "自动停机", "远程开机", "远程开机", "模拟市电异常开机", "市电异常开机", "调度开机", "调度开机", "管网压力低开机", "水位高开机"}
    Public StartEvent_TW() As String = {"手動開機", "手動停機", "自動停機", "遠程開機", "遠程開機", "模擬市電异常開機", "市電异常開機", "調度開機", "調度開機", "管網壓力低開機", "水位高開機"}
    Public StartEvent_E() As String = {"Manual Start", "Manual Stop", "Auto Stop", "Remote Start ", "Remote Start ", "Aux Mains Fail Start", "Mains Fail Start", "Scheduled Run ", "Scheduled Run ", "Low PipePressure Start", "High Level Start"}

#Region "输入口功能选择"
    ''' <summary>
    ''' Input function codes, 30 entries whose prefix equals the index. 00 is not used, 01 user
    ''' configured, 02 to 13 named functions with 03 reserved, and 14 to 29 reserved. Gears 1 to 3
    ''' take codes 7 to 9, so gear n is at 6 + n.
    ''' </summary>
    Public Input_1_C() As String = {"00 未使用", _
                                    "01 用户自定义", _
                                    "02 调速有效", _
                                    "03 保留", _
                                    "04 升速输入", _
                                    "05 降速输入", _
                                    "06 本地/远端油门调速", _
                                    "07 挡位1有效", _
                                    "08 挡位2有效", _
                                    "09 挡位3有效", _
                                    "10 报警静音", _
                                    "11 禁止本地CAN调速", _
                                    "12 DPF手动再生", _
                                    "13 DPF再生禁止", _
                                    "14 保留", _
                                    "15 保留", _
                                    "16 保留", _
                                    "17 保留", _
                                    "18 保留", _
                                    "19 保留", _
                                    "20 保留", _
                                    "21 保留", _
                                    "22 保留", _
                                    "23 保留", _
                                    "24 保留", _
                                    "25 保留", _
                                    "26 保留", _
                                    "27 保留", _
                                    "28 保留", _
                                    "29 保留"}
    ''' <summary>
    ''' Traditional Chinese text at the same 30 input codes.
    ''' </summary>
    Public Input_1_TW() As String = {"00 未使用", _
                                    "01 用戶自定義", _
                                    "02 调速有效", _
                                    "03 保留", _
                                    "04 升速輸入", _
                                    "05 降速輸入", _
                                    "06 本地/遠端油門調速", _
                                    "07 擋位1有效", _
                                    "08 擋位2有效", _
                                    "09 擋位3有效", _
                                    "10 報警靜音", _
                                    "11 禁止本地CAN調速", _
                                    "12 DPF手動再生", _
                                    "13 DPF再生禁止", _
                                    "14 保留", _
                                    "15 保留", _
                                    "16 保留", _
                                    "17 保留", _
                                    "18 保留", _
                                    "19 保留", _
                                    "20 保留", _
                                    "21 保留", _
                                    "22 保留", _
                                    "23 保留", _
                                    "24 保留", _
                                    "25 保留", _
                                    "26 保留", _
                                    "27 保留", _
                                    "28 保留", _
                                    "29 保留"}
    ''' <summary>
    ''' English text at the same 30 input codes. The code is the index, so a new function must take
    ''' a reserved slot rather than be inserted.
    ''' </summary>
    Public Input_1_E() As String = {"00 Not Used", _
                                    "01 User Configured", _
                                    "02 Adj Speed Active", _
                                    "03 Reserved", _
                                    "04 Raise Input", _
                                    "05 Drop Input", _
                                    "06 Local/Remote Throttle", _
                                    "07 Gear 1 Active", _
                                    "08 Gear 2 Active", _
                                    "09 Gear 3 Active", _
                                    "10 Alarm Mute", _
                                    "11 CAN Adjspeed Inhibit", _
                                    "12 DPF Manual Regen", _
                                    "13 DPF Regen Inhibit", _
                                    "14 Reserved", _
                                    "15 Reserved", _
                                    "16 Reserved", _
                                    "17 Reserved", _
                                    "18 Reserved", _
                                    "19 Reserved", _
                                    "20 Reserved", _
                                    "21 Reserved", _
                                    "22 Reserved", _
                                    "23 Reserved", _
                                    "24 Reserved", _
                                    "25 Reserved", _
                                    "26 Reserved", _
                                    "27 Reserved", _
                                    "28 Reserved", _
                                    "29 Reserved"}
#End Region

#Region "动作类型"
    ''' <summary>
    ''' 0 is active when closed and 1 is active when open, the same order as InputAV_*.
    ''' </summary>
    Public Action_C() As String = {"有效:闭合", "有效:断开"}
    Public Action_TW() As String = {"有效:閉合", "有效:斷開"}
    Public Action_E() As String = {"Active:Close", "Active:Open"}
#End Region

#Region "保护有效范围"
    ''' <summary>
    ''' Protection scope: 0 only after normal running begins, 1 always, 2 never, the same order as
    ''' InputRanage_*.
    ''' </summary>
    Public Around_C() As String = {"正常运行后", "一直", "无效"}
    Public Around_TW() As String = {"正常運行後", "一直", "無效"}
    Public Around_E() As String = {"From Running", "Always", "Never"}
#End Region

#Region "传感器选择"
    ''' <summary>
    ''' 0 is not used and sensor n is at index n, so unlike Sensor_*, where sensor 1 is index 0, the
    ''' sensor number here equals the index.
    ''' </summary>
    Public Level_C() As String = {"未使用", "可编程传感器1", "可编程传感器2", "可编程传感器3", "可编程传感器4", "可编程传感器5", "可编程传感器6"}
    Public Level_TW() As String = {"未使用", "可編程傳感器1", "可編程傳感器2", "可編程傳感器3", "可編程傳感器4", "可編程傳感器5", "可編程傳感器6"}
    Public Level_E() As String = {"Not Used", "Aux Sensor 1", "Aux Sensor 2", "Aux Sensor 3", "Aux Sensor 4", "Aux Sensor 5", "Aux Sensor 6"}
#End Region

End Module
