Imports System.IO
Imports SmartGen
Imports HED200
Imports Xunit

''' <summary>
''' Each test seeds the controller's registers through its own ControllerLink, works the pages or
''' main window, and checks what the pages show or what the controller then holds.
''' </summary>
Public Class HED200Tests
    Implements IDisposable

    ' Firmware 15 and the program's own password, so a write asks for none.
    Private Shared ReadOnly Base As String = Seed(66, 15) & Seed(1202, 318)
    ' Programmable sensor 1: its name text (10 registers) and its high warning value.
    Private Shared ReadOnly Name1 As Integer = Addr_Config_1300 + Config_1300.传感器1字符串1
    Private Shared ReadOnly High1 As Integer = Addr_Config_1300 + Config_1300.传感器1上限警告设置值

    ' An exception a page raises in the message loop fails the test instead of ending the run.
    Private ReadOnly Errors As New List(Of Exception)
    ''' <summary>
    ''' Kept in a field so Dispose removes the very delegate it added; a second lambda with the same
    ''' body would not match and would stay registered.
    ''' </summary>
    Private ReadOnly Note As Threading.ThreadExceptionEventHandler = Sub(sender, e) Errors.Add(e.Exception)

    ' Each test starts the program afresh: no records of another test, the cycle at its start.
    Public Sub New()
        ' These values outlive a test in the process; clearing them before the link is built keeps
        ' records or a cycle position from an earlier test out of this one.
        EventRecord = Nothing
        MoreEventRecord_Big = Nothing
        WorkNum = 0
        ' Added per test and removed in Dispose, so handlers never pile up; ControllerLink's
        ' assembly attribute keeps tests from overlapping.
        AddHandler Application.ThreadException, Note
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        RemoveHandler Application.ThreadException, Note
        ' Runs after the test's Using block has disposed the link, so an exception raised while
        ' the window shuts down still fails the test.
        Assert.Empty(Errors)
    End Sub

    <Fact>
    Public Sub ReadConfigurationFillsThePages()
        ' Words spreads "Oil", padded to 20 characters, over the ten name registers; the page is
        ' opened before Read, so the read must refresh a page already on screen.
        Using link As New ControllerLink("HED200", Base & Words(Name1, "Oil") & Seed(High1, 77))
            Dim page As Frm_Sensor_6_10 = link.Open("Sensor1")
            link.Read()
            Assert.Equal("Oil", page.TextBox1.Text)
            Assert.Equal(77L, page.EditConfig_1.CValue)
        End Using
    End Sub

    <Fact>
    Public Sub ReadConfigurationRunsBelowFirmware15WithAnEmptyCharacterTable()
        ' Below 15 the cycle reads the character table (counts at 20000, all 0 here) before any configuration.
        Using link As New ControllerLink("HED200", Seed(66, 14) & Seed(1100, 600))
            link.Read()
            ' Addr_Config_1100 is 1100, so the seeded register is entry 0 of the block.
            Assert.Equal(600US, BigConfig_1100.ConfigList(0).IndataValue)
        End Using
    End Sub

    <Fact>
    Public Sub PageEditsAreWrittenToTheController()
        Using link As New ControllerLink("HED200", Base)
            Dim page As Frm_Sensor_6_10 = link.Open("Sensor1")
            link.Read()
            page.TextBox1.Text = "Gas"
            page.EditConfig_1.CValue = 88
            link.Write()
            ' Worked: 'G' &H47 and 'a' &H61 make &H4761, 's' &H73 plus a pad space make &H7320,
            ' and the rest of the name is spaces, &H2020.
            Assert.Equal(New UShort() {&H4761, &H7320, &H2020}, Regs(link, Name1, 3))    ' "Gas "
            Assert.Equal(88US, Regs(link, High1, 1)(0))
        End Using
    End Sub

    <Fact>
    Public Sub WriteWithAnotherControllerPasswordNeedsThatPasswordTyped()
        Using link As New ControllerLink("HED200", Seed(66, 15) & Seed(1202, 1234))
            link.Read()
            Dim page As Frm_Module = link.Open("Module")
            link.Type(page.EditConfig_3, "9")     ' Contrast
            link.Write("318", Nothing)     ' the program's own password stays refused, then Cancel
            ' Register 1205 was never seeded and reads 0, so 0 here shows the refused then
            ' cancelled write stored nothing there.
            Assert.Equal(0US, Regs(link, 1205, 1)(0))
            link.Write("1234")
            Assert.Equal(9US, Regs(link, 1205, 1)(0))
        End Using
    End Sub

    <Fact>
    Public Sub SaveThenLoadFileGivesBackAValueAndALabel()
        ' A fresh random directory per run, deleted in Finally whether or not an assertion fails.
        Dim dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Try
            Using link As New ControllerLink("HED200", Base)
                Dim page As Frm_Sensor_6_10 = link.Open("Sensor1")
                page.TextBox1.Text = "Oil"
                page.EditConfig_1.CValue = 123
                Assert.True(Common.Current.SaveFile(Path.Combine(dir, "a.hgm")))
                page.TextBox1.Text = "Gas"
                page.EditConfig_1.CValue = 5
                link.Open("Sensor2")
                page = link.Open("Sensor1")        ' leaving the page stores Gas and 5
                Assert.Equal("Gas", page.TextBox1.Text)
                Assert.True(Common.Current.LoadFile(Path.Combine(dir, "a.hgm")))
                Assert.Equal("Oil", page.TextBox1.Text)
                Assert.Equal(123L, page.EditConfig_1.CValue)

                ' Only a name ending in .hgm with something before it is saved; a file that is no .hgm is not loaded.
                Assert.False(Common.Current.SaveFile(Path.Combine(dir, "b.txt")))
                Assert.False(Common.Current.SaveFile(".hgm"))
                Assert.Equal(1, Directory.GetFiles(dir).Length)
                File.WriteAllText(Path.Combine(dir, "c.hgm"), "no xml")
                ' A .hgm name is not enough: content that is not XML makes LoadFile return False.
                Assert.False(Common.Current.LoadFile(Path.Combine(dir, "c.hgm")))
            End Using
        Finally
            Directory.Delete(dir, True)
        End Try
    End Sub

    <Fact>
    Public Sub MonitorPageShowsTheControllerReadings()
        Using link As New ControllerLink("HED200", Base & Seed(15, 1500) & Seed(18, 245, 32767))    ' JianKongAddr 15: speed, battery, charger
            Dim page As HED300.Frm_GensState = link.Open("Engine Status")
            ' Register 18's 245 is shown with one decimal as 24.5; the speed text ends in a space.
            ' The wait is capped at 15 seconds.
            link.CycleUntil(Function() page.LblV_11.Text = "1500 r/min " AndAlso page.LblV_13.Text = "24.5 V", 15)
            Assert.Equal("++++ V", page.LblV_12.Text)    ' 32767: no reading
        End Using
    End Sub

    <Fact>
    Public Sub PressPageEditsTheOilPressureSensor()
        ' From 1414 on: type 1 (pressure sensor), curve, open action, unit, high warning on, at 77.
        ' 1386-1395 are the coolant sensor's low warning and sensor 3's curve points.
        Dim coolant() As Integer = Enumerable.Range(1, 10).ToArray()
        ' Seeds 1414 = 1, 1415 to 1417 = 0, 1418 = 1 and 1419 = 77, so the value the page edits
        ' sits at 1419.
        Using link As New ControllerLink("HED200", Base & Seed(1414, 1, 0, 0, 0, 1, 77) & Seed(1386, coolant))
            link.Read()
            Dim page As Frm_Press = link.Open("Press")
            Assert.Equal(3, page.ComboBox1.Items.Count)
            Assert.Equal(1, page.ComboBox1.SelectedIndex)
            Assert.Equal(77L, page.EditConfig_1.CValue)
            page.EditConfig_1.CValue = 88
            link.Write()
            Assert.Equal(88US, Regs(link, 1419, 1)(0))
            ' The coolant values 1 to 10 at 1386-1395 come back unchanged: the write leaves the
            ' registers just before the page's block as they were.
            Assert.Equal(coolant.Select(Function(v) CUShort(v)), Regs(link, 1386, 10))
        End Using
    End Sub

    <Fact>
    Public Sub TimePageShowsAndSetsTheRunHours()
        ' JianKongAddr 15: run hours low word at 16, high word at 17 (70000 = 65536 + 4464), battery at 18.
        Using link As New ControllerLink("HED200", Base & Seed(16, 4464, 1, 245) & Seed(172, 7))
            Dim page As HED400.Frm_Calibrate_DateTime = link.Open("TimeAdjust")
            ' Worked: 1 × 65536 + 4464 gives 70000, the high word at 17 joined to the low word at
            ' 16.
            link.CycleUntil(Function() page.LblV_21.Text = "70000")
            page.NumericUpDown5.Value = 100
            page.RuntimeSet_Command.PerformClick()
            link.CycleUntil(Function() Common.ComCmd.WriteJZData = 0)
            ' Setting 100 puts 100 in the low word and 0 in the high word; register 18 keeps 245
            ' and register 172 keeps 7.
            Assert.Equal(New UShort() {100, 0, 245}, Regs(link, 16, 3))
            Assert.Equal(7US, Regs(link, 172, 1)(0))
            link.CycleUntil(Function() page.LblV_21.Text = "100")
        End Using
    End Sub

    <Fact>
    Public Sub HistoryIsReadNewestFirstAndCleared()
        ' Record: code, year/month, day/hour, minute/second, value with its bytes swapped.
        Using link As New ControllerLink("HED200", Base & Seed(10000, 2) & Words(Addr_Config_1900 + Config_1900.输入口1字符串1, "Door") &
                                                   Seed(10002, 14, &H1803, &HF0A, &H1E2D, &HF500) & Seed(10007, 22, &H1803, &HF0B, 0, 0))
            Dim page As Frm_Event = link.Open("History")
            page.Button1.PerformClick()
            link.CycleUntil(Function() Not Common.ComCmd.ReadEventLog)
            Assert.Equal(2, page.ListView1.Items.Count)
            ' Newest first: row 0 is the record at 10007, code 22 with input 1's "Door" text,
            ' &H1803 giving 2024-03, &HF0B day 15 hour 11, and value 0 shown as ---.
            Assert.Equal({"1", "Door Warn", "2024-03-15", "11:00:00", "---"}, Row(page.ListView1, 0))
            ' Record at 10002: &H1E2D gives minute 30 second 45, and &HF500 with its bytes swapped
            ' is 245, shown as 24.5V.
            Assert.Equal({"2", "Bat. Undervoltage", "2024-03-15", "10:30:45", "24.5V"}, Row(page.ListView1, 1))

            Common.ComCmd.ClrEventLog = True            ' Clear, answered Yes
            link.CycleUntil(Function() Not Common.ComCmd.ClrEventLog)
            ' Clearing zeroes the count at 10000 and the word after it, and empties the list.
            Assert.Equal(New UShort() {0, 0}, Regs(link, 10000, 2))
            Assert.Equal(0, page.ListView1.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub FullHistoryIsReadInChunksAndTurnedAroundThePointer()
        ' 99 records and the pointer at 10: records 9..0, then 98..10. Record i has code i Mod 46 + 1.
        Dim records = Enumerable.Range(0, 99).Select(Function(i) Seed(10002 + 5 * i, i Mod 46 + 1, &H1801, &H100))
        Using link As New ControllerLink("HED200", Base & Seed(10000, 99, 10) & String.Concat(records))
            Dim page As Frm_Event = link.Open("History")
            page.Button1.PerformClick()
            link.CycleUntil(Function() Not Common.ComCmd.ReadEventLog)
            Assert.Equal(99, page.ListView1.Items.Count)
            Dim code = Function(row As Integer) Array.IndexOf(Common_HED200.History_E, page.ListView1.Items(row).SubItems(1).Text)
            ' Worked: row 0 is record 9 (9 Mod 46 + 1 = 10), row 9 is record 0 (1), row 10 is
            ' record 98 (98 Mod 46 = 6, so 7), row 98 is record 10 (11). The lookup takes a text's
            ' index in History_E as its code.
            Assert.Equal({10, 1, 7, 11}, {code(0), code(9), code(10), code(98)})
        End Using
    End Sub

    <Fact>
    Public Sub BlackBoxReadsEightRecordsTheirSamplesAndClears()
        ' Count 8, pointer 3: slots 2,1,0 then 7..3. Header: code, month/year, hour/day, second/minute;
        ' slot 2's first sample: speed 1500, battery 245.
        Dim records = Enumerable.Range(0, 8).Select(Function(n) Seed(30002 + 124 * n, 14 + n Mod 2, &H318, &HA00 + 10 + n, &H2D1E))
        ' Each record is 124 registers, a 4-register header and 20 samples of 6 values; 30254 =
        ' 30002 + 124 × 2 + 4 is slot 2's first sample.
        Using link As New ControllerLink("HED200", Base & Seed(30000, 8, 3) & String.Concat(records) & Seed(30254, 1500, 0, 0, 0, 0, 245))
            Dim page As Frm_DataAnalysis = link.Open("BlackBox")
            page.Button1.PerformClick()
            link.CycleUntil(Function() Not Common.ComCmd.ReadMoreEventLog_Big)
            Assert.Equal(8, page.ListView1.Items.Count)
            Assert.Equal({"1", "Bat. Undervoltage", "2024-03-12", "10:30:45"}, Row(page.ListView1, 0))
            ' Row 3 is slot 7: code 14 + 7 Mod 2 = 15, and &HA11's low byte gives day 17.
            Assert.Equal({"4", "Bat. Overvoltage", "2024-03-17", "10:30:45"}, Row(page.ListView1, 3))

            page.ListView1.Items(0).Selected = True
            ' Selecting a record starts its sample read; 20 rows means every sample of the slot
            ' has arrived.
            link.CycleUntil(Function() Not Common.ComCmd.ReadMoreEventLog_Small AndAlso page.ListView2.Items.Count = 20)
            Assert.Equal({"1", "1500", "0", "0", "0", "0", "24.5"}, Row(page.ListView2, 0))

            Common.ComCmd.ClrMoreEventLog = True        ' Clear, answered Yes
            link.CycleUntil(Function() Not Common.ComCmd.ClrMoreEventLog)
            Assert.Equal(New UShort() {0, 0}, Regs(link, 30000, 2))
            Assert.Equal(0, page.ListView1.Items.Count + page.ListView2.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub FailedBlackBoxReadIsDroppedWithAMessage()
        Using link As New ControllerLink("HED200", Base & Seed(30000, 65535))    ' an erased log
            Dim page As Frm_DataAnalysis = link.Open("BlackBox")
            Dim boxes As Integer = ControllerLink.Messages.Count
            page.Button1.PerformClick()
            link.CycleUntil(Function() Not Common.ComCmd.ReadMoreEventLog_Big AndAlso ControllerLink.Messages.Count > boxes)
            Dim settled As Date = Now.AddSeconds(1)
            link.CycleUntil(Function() Now > settled)   ' no retry: one box, no records
            Assert.Equal(boxes + 1, ControllerLink.Messages.Count)
            Assert.Equal(Info(ParaSet_HED200.info_Text.读历史记录失败), ControllerLink.Messages.Last())
            Assert.False(Common.ComCmd.ReadMoreEventLog_Big)
            Assert.Equal(0, page.ListView1.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub BatteryFactorIsWrittenAndOneOutOfRangeRefused()
        Using link As New ControllerLink("HED200", Base & Seed(18, 245) & Seed(3018, 1000))
            Dim page As Frm_Calibrate_VoltCurrent = link.Open("DataAdjust")
            ' CompanyJZAddr is 3000, so register 3018 lands in JZSJData(18); the button must be
            ' enabled and the battery shown before the factor is edited.
            link.CycleUntil(Function() page.Btn_21.Enabled AndAlso page.LblV_21.Text = "24.5" AndAlso JZSJData(18) = 1000)
            Dim ticked As Date = Now.AddSeconds(1)
            link.CycleUntil(Function() Now > ticked)      ' a page tick takes the factor in
            page.NumericUpDown21.Value = 40D              ' factor 400 * 1000 / 245 > 1300
            Dim boxes As Integer = ControllerLink.Messages.Count
            page.Btn_21.PerformClick()
            Assert.Equal(boxes + 1, ControllerLink.Messages.Count)
            ' Refused: 400 × 1000 / 245 is about 1632, over 1300, so a box appears and no
            ' calibration write is queued.
            Assert.Equal(0UI, Common.ComCmd.WriteJZData)
            page.NumericUpDown21.Value = 25D              ' 250 * 1000 / 245
            page.Btn_21.PerformClick()
            ' Accepted: 250 × 1000 / 245 is 1020.4; WriteJZData holds the target register 3018
            ' until the cycle writes it, and 1020 arrives.
            Assert.Equal(3018UI, Common.ComCmd.WriteJZData)
            link.CycleUntil(Function() Common.ComCmd.WriteJZData = 0)
            Assert.Equal(1020US, Regs(link, 3018, 1)(0))
        End Using
    End Sub

    <Fact>
    Public Sub RemoteControlSetsItsCoil()
        Using link As New ControllerLink("HED200", Base)
            link.Main.NumRemote.Value = 3
            link.Main.BtnRemote.PerformClick()
            link.CycleUntil(Function() Common.ComCmd.RemoteControl = 0)
            ' Stopping the cycle keeps its own reads from replacing RealTimeData(0) between each
            ' direct coil read and its check.
            link.Main.TmrCycle.Stop()
            For Each coil In {15001, 15002}
                Assert.True(Common_HED200.ReadWriteData(Common.ModAddr, 1, coil, 1))
                ' Remote value 3 is expected to leave coil 15001 off and turn 15002 on.
                Assert.Equal(If(coil = 15002, 1US, 0US), RealTimeData(0))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub UserPageShowsItsPagesAndStoresThemWhenLeft()
        ' A page of layout 4: nodes 5 and 6 in the left column, 7 and 8 in the right (the initial pages hold 1 to 4),
        ' then a full alarm page of layout 4.
        Using link As New ControllerLink("HED200", Base & Seed(1700, 2, 4, 5, 6, 7, 8, 4, 65280))
            Dim page As Frm_UserPage_HGM6100N = link.Open("ECU")
            link.Read()
            Dim first As HED400.DefinePage_HGM6100N = page.FlowLayoutPanel2.Controls(0)
            Dim rows = first.TableLayoutPanel1.Controls.OfType(Of HED400.DefineRow_HGM6100N)().ToArray()
            Assert.Equal({5, 6, 7, 8}, rows.Select(Function(r) r.NodeIndex).OrderBy(Function(n) n))
            Assert.Contains(rows, Function(r) r.DispalyText.EndsWith("5 ChargeVolt"))
            link.Open("Module")                        ' leaving the page stores its pages
            ' Register 1708 was never seeded, so the ninth value 0 shows the store wrote back only
            ' the seeded page data.
            Assert.Equal({2US, 4US, 5US, 6US, 7US, 8US, 4US, 65280US, 0US}, BigConfig_1700.ConfigList.Take(9).Select(Function(c) c.IndataValue))
        End Using
    End Sub

    <Fact>
    Public Sub TraditionalChineseNodeWithoutAPageClosesTheOpenOne()
        Using link As New ControllerLink("HED200", Base)
            Dim language As Integer = link.Main.CmbLanguage.SelectedIndex
            ' Index 1 selects Traditional Chinese; the old index is restored in Finally even if
            ' the check fails.
            link.Main.CmbLanguage.SelectedIndex = 1
            Try
                Dim open As Form = link.Open("Module")
                link.Open("ACSet")
                Assert.True(open.IsDisposed)
            Finally
                link.Main.CmbLanguage.SelectedIndex = language
            End Try
        End Using
    End Sub

    ' Registers read back from the controller, the cycle held meanwhile.
    Private Shared Function Regs(ByVal link As ControllerLink, ByVal address As Integer, ByVal count As UShort) As UShort()
        ' Holding the timer keeps the cycle's traffic off the line during this read and keeps
        ' InData from being refilled before Take copies it.
        link.Main.TmrCycle.Stop()
        Try
            Assert.True(Common_HED200.ReadWriteData(Common.ModAddr, 3, address, count))
            Return Define_HED200.InData.Take(count).ToArray()
        Finally
            link.Main.TmrCycle.Start()
        End Try
    End Function

    ' Seed lines of a text, two characters a register, high byte first.
    Private Shared Function Words(ByVal address As Integer, ByVal s As String) As String
        ' Padding to 20 makes exactly ten registers; characters past the 20th are dropped and
        ' non-ASCII ones become '?'. Worked: "Oil" gives &H4F69, &H6C20, then eight &H2020.
        Dim b() As Byte = System.Text.Encoding.ASCII.GetBytes(s.PadRight(20))
        Return Seed(address, Enumerable.Range(0, 10).Select(Function(i) b(2 * i) * 256 + b(2 * i + 1)).ToArray())
    End Function

    ' Seed lines of values from address on.
    Private Shared Function Seed(ByVal address As Integer, ByVal ParamArray values() As Integer) As String
        ' The select index places each value at address + i. Worked: Seed(16, 4464, 1, 245) gives
        ' "16 4464", "17 1" and "18 245", one per line.
        Return String.Concat(values.Select(Function(v, i) (address + i) & " " & v & vbLf))
    End Function

    Private Shared Function Row(ByVal list As ListView, ByVal index As Integer) As String()
        ' SubItems(0) is the item's own text, so each array starts with the row's number column.
        Return list.Items(index).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text).ToArray()
    End Function

End Class
