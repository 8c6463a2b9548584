Imports System.IO
Imports SmartGen
Imports HED400
Imports Xunit

Public Class HED400Tests

    ' The controller's password equals the program's, so a write asks for none.
    Private Const Pw As String = "1001 318" & vbLf

    <Fact>
    Public Sub ReadConfigurationFillsTheBlocksFromTheController()
        Using link As New ControllerLink("HED400", "1100 55" & vbLf & "1305 77" & vbLf)
            ' Raising RConfig asks the cycle for a full configuration read, and the cycle clears
            ' the flag when the read is done, so waiting for it to drop waits for the blocks to be
            ' filled.
            Common.ComCmd.RConfig = True
            link.CycleUntil(Function() Not Common.ComCmd.RConfig)
            ' Each value lands in the block whose base covers its address, at the address minus
            ' that base: 1100 goes to ConfigList(0) of the 1100 block, and 1305 goes to
            ' ConfigList(5) of the 1300 block.
            Assert.Equal(55US, Define_HED300.BigConfig_1100.ConfigList(0).IndataValue)
            Assert.Equal(77US, Define_HED300.BigConfig_1300.ConfigList(5).IndataValue)
        End Using
    End Sub

    <Fact>
    Public Sub ReadThenWriteConfigurationCarriesAPageEditToTheController()
        Using link As New ControllerLink("HED400", Pw & "1717 77" & vbLf)
            Dim page As Frm_Press = link.Open("Press")
            ' The page is opened before the read, so this checks that a read refreshes a page that
            ' is already showing, not only one opened afterwards.
            link.Read()
            Assert.Equal(77L, page.EditConfig_2.CValue)
            page.EditConfig_2.CValue = 88
            link.Write()
            ' Regs stops the cycle and reads register 1717 straight from the controller, so the 88
            ' comes from the controller and not from the page.
            Assert.Equal(88US, Regs(link, 1717, 1)(0))
        End Using
    End Sub

    <Fact>
    Public Sub AdjustSpeedRowIsTypedAndWritten()
        Using link As New ControllerLink("HED400", Pw)
            link.Read()
            Dim page As Frm_AdjSpeed = link.Open("AdjSpeed")
            page.CheckBox3.Checked = True               ' 调速
            link.Type(page.EditConfig_1, "50")          ' 调速步长, shown as a view row
            Assert.DoesNotContain("CView", page.EditConfig_1.Controls.OfType(Of Label).Select(Function(l) l.Text))
            link.Write()
            ' The tick of CheckBox3 goes out as 1 in register 1200, and the typed step goes out as
            ' 50 in register 1212.
            Assert.Equal(New UShort() {1, 50}, {Regs(link, 1200, 1)(0), Regs(link, 1212, 1)(0)})
        End Using
    End Sub

    <Fact>
    Public Sub AdjustSpeedPageReadAgainTakesTheRemoteSensorTypeOfTheLongList()
        ' Remote channel 2 offers resistance, current and voltage; the page shows channel 0 before the read.
        Using link As New ControllerLink("HED400", Pw & "1208 2" & vbLf & "1209 2" & vbLf & "1218 1" & vbLf)
            Dim page As Frm_AdjSpeed = link.Open("AdjSpeed")
            ' The page is already open with channel 0's list, so the read has to switch to the
            ' longer list before index 2 can be selected.
            link.Read()
            Assert.Equal({2, 2}, {page.ComboBox5.SelectedIndex, page.ComboBox6.SelectedIndex})
            Assert.True(page.CheckBox1.Checked)
            ' ControllerLink.Messages collects the message boxes shown, so this asserts the read
            ' raised no box that mentions ReadValue.
            Assert.DoesNotContain(ControllerLink.Messages, Function(m) m.Contains("ReadValue"))
        End Using
    End Sub

    <Fact>
    Public Sub WriteWithAnotherControllerPasswordNeedsThatPasswordTyped()
        Using link As New ControllerLink("HED400", "1001 1234" & vbLf & "1717 77" & vbLf)
            Dim page As Frm_Press = link.Open("Press")
            link.Read()
            link.Type(page.EditConfig_2, "88")
            ' The controller holds 1234, not the program's 318, so typing 318 and then cancelling
            ' must leave register 1717 at its old 77.
            link.Write("318", Nothing)     ' the program's own password, then Cancel
            Assert.Equal(77US, Regs(link, 1717, 1)(0))
            link.Write("1234")
            Assert.Equal(88US, Regs(link, 1717, 1)(0))
        End Using
    End Sub

    <Fact>
    Public Sub SaveThenLoadFileGivesBackThePageValues()
        Dim dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Try
            Using link As New ControllerLink("HED400", "")
                Dim page As Frm_SPN = link.Open("SPN1")
                page.TextBox1.Text = "100000"
                page.TextBox2.Text = "Oil"
                ' SaveFile returns True only for a name it accepted, and the page values at this
                ' point (100000, Oil) are what the load must bring back.
                Assert.True(Common.Current.SaveFile(Path.Combine(dir, "a.hgm")))
                page.TextBox1.Text = "5"
                page.TextBox2.Text = "Gas"
                page = link.Open("SPN2")
                page = link.Open("SPN1")       ' leaving the page stores 5 and Gas
                Assert.Equal("Gas", page.TextBox2.Text)
                ' The values restored here are those from the moment of saving, not the 5 and Gas
                ' stored since, so the load overwrites what the page has stored.
                Assert.True(Common.Current.LoadFile(Path.Combine(dir, "a.hgm")))
                Assert.Equal("100000", page.TextBox1.Text)
                Assert.Equal("Oil", page.TextBox2.Text)

                ' Only a name ending in .hgm with something before it is saved; a file that is no .hgm is not loaded.
                Assert.False(Common.Current.SaveFile(Path.Combine(dir, "b.txt")))
                Assert.False(Common.Current.SaveFile(".hgm"))
                ' Only a.hgm is in the folder, so neither refused name created a file there.
                Assert.Equal(1, Directory.GetFiles(dir).Length)
                File.WriteAllText(Path.Combine(dir, "c.hgm"), "no xml")
                ' A name ending in .hgm is not enough: content that is not XML makes LoadFile
                ' return False.
                Assert.False(Common.Current.LoadFile(Path.Combine(dir, "c.hgm")))
            End Using
        Finally
            Directory.Delete(dir, True)
        End Try
    End Sub

    <Fact>
    Public Sub MonitorPageShowsTheControllerReadings()
        Using link As New ControllerLink("HED400", "100 1500" & vbLf & "103 245" & vbLf & "104 32767" & vbLf)
            Dim page As Frm_GensState = link.Open("Engine Status")
            ' The 1500 from register 100 is shown with its unit, and 245 from register 103 is
            ' shown with one decimal as 24.5 V.
            link.CycleUntil(Function() page.LblV_11.Text.StartsWith("1500 r/min") AndAlso page.LblV_13.Text = "24.5 V", 15)
            Assert.Equal("++++ V", page.LblV_12.Text)    ' 32767: no reading
            Assert.Equal({page.Label5.Top, page.Label8.Top}, {page.LblV_14.Top, page.LblV_15.Top})   ' each caption beside its value
        End Using
    End Sub

    <Fact>
    Public Sub SpnCodeAndNameAreWrittenAndReadBack()
        Using link As New ControllerLink("HED400", Pw)
            Dim page As Frm_SPN = link.Open("SPN1")
            link.Read()
            page.TextBox1.Text = "100000"
            page.TextBox2.Text = "Oil"
            link.Write()
            ' The code 100000 is split low word first: 100000 = 1 × 65536 + 34464, so register
            ' 3500 holds 34464 and 3501 holds 1. The name fills 3517–3518 with two characters to a
            ' register, the first in the high byte, and a space pads out the third character.
            Assert.Equal(New UShort() {34464, 1, &H4F69, &H6C20}, Regs(link, 3500, 2).Concat(Regs(link, 3517, 2)))
            page.TextBox1.Text = "5"
            page.TextBox2.Text = "Gas"
            ' Clearing the page to 5 and Gas before the read shows that the values come back from
            ' the controller, not from the page.
            link.Read()
            Assert.Equal("100000", page.TextBox1.Text)
            Assert.Equal("Oil", page.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RunTimeIsWrittenAndShown()
        Using link As New ControllerLink("HED400", Pw)
            Dim page As Frm_Calibrate_DateTime = link.Open("TimeAdjust")
            link.CycleUntil(Function() page.RuntimeSet_Command.Enabled)
            page.NumericUpDown5.Value = 1234
            page.NumericUpDown6.Value = 5
            Click(link, page.RuntimeSet_Command)
            ' The hours and minutes go into registers 172 and 173, and the seconds register 174 is
            ' written as 0.
            Assert.Equal(New UShort() {1234, 5, 0}, Regs(link, 172, 3))
            ' The page shows the three registers as hours:minutes:seconds, with minutes and
            ' seconds in two digits, so 1234, 5, 0 reads 1234:05:00.
            link.CycleUntil(Function() page.LblV_21.Text = "1234:05:00")
        End Using
    End Sub

    <Fact>
    Public Sub DateAndTimeAreWritten()
        Using link As New ControllerLink("HED400", Pw)
            Dim page As Frm_Calibrate_DateTime = link.Open("TimeAdjust")
            link.CycleUntil(Function() page.TimeSet_Command.Enabled)
            page.DateTimePicker1.Value = #3/15/2024#
            page.DateTimePicker2.Value = #3/15/2024 10:20:30 AM#
            Click(link, page.TimeSet_Command)
            ' The registers hold the year less 2000, the month, the day, the day of the week (15
            ' March 2024 is a Friday, 5 in .NET's DayOfWeek), then hour, minute and second.
            Assert.Equal(New UShort() {24, 3, 15, 5, 10, 20, 30}, Regs(link, 189, 7))
            link.CycleUntil(Function() page.LblV_11.Text = "2024-03-15" AndAlso page.LblV_12.Text = "10:20:30")
        End Using
    End Sub

    <Fact>
    Public Sub CommunicationSettingsAreWritten()
        Using link As New ControllerLink("HED400", Pw)
            Dim page As Frm_Calibrate_DateTime = link.Open("TimeAdjust")
            link.CycleUntil(Function() page.Button16.Enabled)
            page.ComboBox3.SelectedIndex = 2
            ' Each button queues its own write, so the two settings go out one after the other.
            ' Index 2 goes to register 1006 and index 1 to register 1007.
            Click(link, page.Button16)
            page.ComboBox1.SelectedIndex = 1
            Click(link, page.Button15)
            Assert.Equal(New UShort() {2, 1}, Regs(link, 1006, 2))
        End Using
    End Sub

    <Fact>
    Public Sub BatteryFactorIsWrittenAndOneOutOfRangeRefused()
        Using link As New ControllerLink("HED400", Pw & "103 245" & vbLf & "3030 1000" & vbLf)
            Dim page As Frm_Calibrate_VoltCurrent = link.Open("DataAdjust")
            ' The wait covers three things: the button is enabled, the battery reading of 245 is
            ' shown as 24.5, and register 3030 has been read into JZSJData(30), which is its
            ' address less 3000.
            link.CycleUntil(Function() page.Btn_21.Enabled AndAlso page.LblV_21.Text = "24.5" AndAlso Define_HED300.JZSJData(30) = 1000)
            Dim ticked As Date = Now.AddSeconds(1)
            link.CycleUntil(Function() Now > ticked)      ' a page tick takes the factor in
            page.NumericUpDown21.Value = 40D              ' factor 400 * 1000 / 245 > 1300
            Dim boxes As Integer = ControllerLink.Messages.Count
            page.Btn_21.PerformClick()
            ' A refused factor shows exactly one message box, queues no calibration write and
            ' leaves register 3030 at 1000.
            Assert.Equal(boxes + 1, ControllerLink.Messages.Count)
            Assert.Equal(0UI, Common.ComCmd.WriteJZData)
            Assert.Equal(1000US, Regs(link, 3030, 1)(0))
            page.NumericUpDown21.Value = 25D              ' 250 * 1000 / 245
            Click(link, page.Btn_21)
            ' 250 × 1000 / 245 is about 1020.4, and 1020 is what reaches register 3030.
            Assert.Equal(1020US, Regs(link, 3030, 1)(0))
        End Using
    End Sub

    <Fact>
    Public Sub Sensor3TypeIsWritten()
        Using link As New ControllerLink("HED400", Pw)
            Dim page As Frm_Calibrate_VoltCurrent = link.Open("DataAdjust")
            page.RadioButton14.PerformClick()           ' current
            Click(link, page.Button31)
            ' Choosing current writes 2 to register 1431.
            Assert.Equal(2US, Regs(link, 1431, 1)(0))
        End Using
    End Sub

    <Fact>
    Public Sub PictureIsWrittenWithTheConfiguration()
        Using link As New ControllerLink("HED400", Pw)
            Dim page As Frm_DownLoadPic = link.Open("Picture")
            page.PictureBox1.Image = New Bitmap(480, 272)
            page.Button4.PerformClick()
            ' Button4 only queues the picture, and the write that follows carries it along with
            ' the configuration.
            Assert.True(Common.ComCmd.WritePicture)
            link.Write()
            Assert.False(Common.ComCmd.WritePicture)
            Assert.False(Common.ComData_Err)            ' the last picture frame was answered
        End Using
    End Sub

    <Fact>
    Public Sub RemoteControlSetsItsCoil()
        Using link As New ControllerLink("HED400", Pw)
            link.Main.NumRemote.Value = 3
            link.Main.BtnRemote.PerformClick()
            ' RemoteControl is the queued command, and the cycle sets it back to 0 once the
            ' command has gone out.
            link.CycleUntil(Function() Common.ComCmd.RemoteControl = 0)
            ' The cycle is held so that the coil reads below do not overlap one of its exchanges.
            link.Main.TmrCycle.Stop()
            For Each coil In {15001, 15002}
                ' Function 1 reads coils into RealTimeData. After the value 3 was sent, coil 15002
                ' reads 1 and coil 15001 reads 0.
                Assert.True(Common_HED300.ReadWriteData(Common.ModAddr, 1, coil, 1))
                Assert.Equal(If(coil = 15002, 1US, 0US), Define_HED300.RealTimeData(0))
            Next
        End Using
    End Sub

    ' A button of a page, then the calibration write it queues. The page hides its date/time and port groups,
    ' whose buttons PerformClick ignores, so those get their Click raised.
    Private Shared Sub Click(ByVal link As ControllerLink, ByVal b As Button)
        If b.Visible Then
            b.PerformClick()
        Else
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(b, {EventArgs.Empty})
        End If
        ' Asserting that a write was queued first keeps the wait below from passing at once when
        ' the click did nothing.
        Assert.NotEqual(0UI, Common.ComCmd.WriteJZData)
        link.CycleUntil(Function() Common.ComCmd.WriteJZData = 0)
    End Sub

    ' Registers read back from the controller, with the cycle held so no exchange runs in between.
    Private Shared Function Regs(ByVal link As ControllerLink, ByVal address As Integer, ByVal count As UShort) As UShort()
        link.Main.TmrCycle.Stop()
        Try
            ' Function 3 reads holding registers, and the reply lands at the start of InData.
            Assert.True(Common_HED300.ReadWriteData(Common.ModAddr, 3, address, count))
            ' Only the first count entries belong to this read.
            Return Define_HED300.InData.Take(count).ToArray()
        Finally
            ' Restarting in Finally keeps the cycle running for the rest of the test even when the
            ' read assertion fails.
            link.Main.TmrCycle.Start()
        End Try
    End Function

End Class
