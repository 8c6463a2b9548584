Imports System.IO
Imports System.IO.Ports
Imports System.Reflection

Namespace SmartGen

    ''' <summary>
    ''' The main window: loads a controller module by name, shows its tree of pages and its pages
    ''' as MDI children, and runs its polling cycle while the serial port is open.
    ''' </summary>
    Public Class FrmMain
        Inherits Form

        Friend ReadOnly Bar As New FlowLayoutPanel With {.Dock = DockStyle.Top, .AutoSize = True}
        Friend WithEvents CmbModule As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 90}
        Friend ReadOnly TxtPort As New TextBox With {.Width = 110, .Text = "/tmp/ttyHED0"}
        Friend ReadOnly CmbBaud As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 70}
        Friend ReadOnly CmbStopBits As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 45}
        ''' <summary>
        ''' Modbus allows slave addresses 1 to 247; the value is copied into Common.ModAddr only
        ''' when the port is opened.
        ''' </summary>
        Friend ReadOnly NumAddr As New NumericUpDown With {.Width = 50, .Minimum = 1, .Maximum = 247, .Value = 1}
        Friend WithEvents BtnConnect As New Button With {.Text = "Connect", .AutoSize = True}
        Friend WithEvents BtnRead As New Button With {.Text = "Read config", .AutoSize = True}
        Friend WithEvents BtnWrite As New Button With {.Text = "Write config", .AutoSize = True}
        Friend WithEvents BtnOpen As New Button With {.Text = "Open file", .AutoSize = True}
        Friend WithEvents BtnSave As New Button With {.Text = "Save file", .AutoSize = True}
        Friend WithEvents CmbLanguage As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 80}
        ''' <summary>
        ''' The chosen number is copied into ComCmd.RemoteControl by the Remote button.
        ''' </summary>
        Friend ReadOnly NumRemote As New NumericUpDown With {.Width = 45, .Minimum = 1, .Maximum = 64, .Value = 1}
        Friend WithEvents BtnRemote As New Button With {.Text = "Remote", .AutoSize = True}
        Friend WithEvents TreeView1 As New TreeView With {.Dock = DockStyle.Left, .Width = 200, .HideSelection = False}
        Friend ReadOnly LblTop As New Label With {.Dock = DockStyle.Top, .Height = 22, .TextAlign = ContentAlignment.MiddleLeft}
        Friend ReadOnly StatusBar As New Panel With {.Dock = DockStyle.Bottom, .Height = 26}
        Friend ReadOnly Progress As New ProgressBar With {.Left = 4, .Top = 3, .Width = 300, .Height = 20, .Visible = False}
        Friend WithEvents BtnStop As New Button With {.Text = "Cancel", .Left = 310, .Top = 1, .Visible = False}
        Friend ReadOnly LblState As New Label With {.Left = 400, .Top = 5, .AutoSize = True}
        ''' <summary>
        ''' A Windows Forms timer ticks on the UI thread, so the cycle can touch the pages directly;
        ''' it is enabled only while the port is open.
        ''' </summary>
        Friend WithEvents TmrCycle As New Timer With {.Interval = 100}
        ''' <summary>
        ''' Set while Main_Cycle runs; a tick that comes in meanwhile, which can happen only if the
        ''' cycle lets the message loop run, returns at once instead of starting a second cycle.
        ''' </summary>
        Private InCycle As Boolean

        Public Sub New()
            Text = "Controller"
            IsMdiContainer = True
            Size = New Size(1240, 800)
            CmbModule.Items.AddRange(New Object() {"HED200", "HED400"})
            CmbBaud.Items.AddRange(New Object() {2400, 4800, 9600, 19200, 38400, 57600, 115200})
            ' The items are boxed Integers, so the stored rate selects the equal item; a rate not
            ' in the list leaves nothing selected.
            CmbBaud.SelectedItem = Common._BaudRate
            CmbStopBits.Items.AddRange(New Object() {StopBits.One, StopBits.Two})
            CmbStopBits.SelectedItem = Common._StopBits
            CmbLanguage.Items.AddRange(New Object() {"简体中文", "繁體中文", "English"})
            ' The three items follow the enum values 0, 1 and 2 of _Language, so the index and the
            ' language convert directly.
            CmbLanguage.SelectedIndex = Common.Language
            Bar.Controls.AddRange(New Control() {CmbModule, TxtPort, CmbBaud, CmbStopBits, NumAddr, BtnConnect,
                BtnRead, BtnWrite, BtnOpen, BtnSave, CmbLanguage, NumRemote, BtnRemote})
            StatusBar.Controls.AddRange(New Control() {Progress, BtnStop, LblState})
            ' Docking runs from the end of the collection backward: the bar takes the top, the
            ' status bar the bottom, the caption sits under the bar and the tree on the left, and
            ' the MDI client created by IsMdiContainer, which sits earlier in the collection,
            ' fills the rest.
            Controls.AddRange(New Control() {TreeView1, LblTop, StatusBar, Bar})
            ' The modules see the window only through these shared fields, which is how they reach
            ' the progress bar, the cancel button and the top caption; frmMain and Frm_MDI are
            ' both this form.
            Common.frmMain = Me
            Common.Frm_MDI = Me
            Common.ProgressBar = Progress
            Common.BtnCancel = BtnStop
            Common.TopLable = LblTop
        End Sub

        ''' <summary>Creates the module HED200 or HED400 from the DLL of that name beside the program.</summary>
        Public Shared Function CreateModule(ByVal Name As String) As Common
            ' For "HED200" this loads HED200.dll from the program's folder and creates the type
            ' HED200.HED200, passing the name to its constructor; a missing file, type or
            ' constructor, or a type not derived from Common, throws to the caller.
            Dim asm As Assembly = Assembly.LoadFrom(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Name & ".dll"))
            Return CType(Activator.CreateInstance(asm.GetType(Name & "." & Name, True), Name), Common)
        End Function

        Private Sub CmbModule_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CmbModule.SelectedIndexChanged
            ' The open page belongs to the previous module, so it is closed before the switch.
            If Common.fr IsNot Nothing Then Common.fr.Close()
            Common.fr = Nothing
            Try
                Common.Current = CreateModule(CmbModule.SelectedItem)
            Catch ex As Exception
                ' With no module every tick, tree click and file button returns without doing
                ' anything, and the old tree is removed.
                Common.Current = Nothing
                TreeView1.Nodes.Clear()
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                Return
            End Try
            ' The title comes from the shared ModName, which the shell itself never sets.
            Text = Common.ModName
            Common.Current.LoadTree(TreeView1)
        End Sub

        Private Sub CmbLanguage_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CmbLanguage.SelectedIndexChanged
            Common.Language = CmbLanguage.SelectedIndex
            ' The tree is rebuilt so its captions follow the new language; open pages set their
            ' texts only when they load.
            If Common.Current IsNot Nothing Then Common.Current.LoadTree(TreeView1)
        End Sub

        Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles TreeView1.AfterSelect
            If Common.Current IsNot Nothing Then Common.Current.TreeViewEvents(e)
        End Sub

        Private Sub BtnConnect_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnConnect.Click
            If Common.ComCmd.isOpen Then
                ' The timer is stopped before the port is closed so no cycle runs against a closed
                ' port.
                TmrCycle.Enabled = False
                Common.ComCmd.isOpen = False
                Common.COM.Close()
                BtnConnect.Text = "Connect"
                Return
            End If
            Try
                ' The settings reach the shared fields before Open, so after a failed open they
                ' already hold the new values; the exception from a bad port name, a busy port or
                ' an unset rate is shown and the flags stay closed.
                Common._BaudRate = CmbBaud.SelectedItem
                Common._StopBits = CmbStopBits.SelectedItem
                Common.ModAddr = NumAddr.Value
                Common.COM.PortName = TxtPort.Text
                Common.COM.BaudRate = Common._BaudRate
                Common.COM.StopBits = Common._StopBits
                Common.COM.Open()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                Return
            End Try
            ' An error left from the previous session is cleared, and the timer starts only after
            ' isOpen is set.
            Common.Com_Err = False
            Common.ComCmd.isOpen = True
            BtnConnect.Text = "Disconnect"
            TmrCycle.Enabled = True
        End Sub

        Private Sub TmrCycle_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TmrCycle.Tick
            If InCycle Or Common.Current Is Nothing Then Return
            InCycle = True
            Try
                Common.Current.Main_Cycle()
            Finally
                InCycle = False
            End Try
            ' The state reflects the error flags as the cycle left them.
            LblState.Text = IIf(Common.ComData_Err Or Common.Com_Err, "Communication error", "Connected")
        End Sub

        Private Sub BtnRead_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnRead.Click
            ' Reading and writing only raise flags; the loaded module's Main_Cycle acts on them on
            ' a later tick.
            Common.ComCmd.RConfig = True
        End Sub

        Private Sub BtnWrite_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnWrite.Click
            Common.ComCmd.WConfig = True
        End Sub

        Private Sub BtnRemote_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnRemote.Click
            Common.ComCmd.RemoteControl = NumRemote.Value
        End Sub

        Private Sub BtnStop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnStop.Click
            ' Only the configuration read and write are called off; the other command flags are
            ' left as they are.
            Common.ComCmd.RConfig = False
            Common.ComCmd.WConfig = False
            Progress.Visible = False
            BtnStop.Visible = False
        End Sub

        Private Sub BtnOpen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnOpen.Click
            If Common.Current Is Nothing Then Return
            Using dlg As New OpenFileDialog With {.Filter = "*.hgm|*.hgm"}
                ' LoadFile runs only when a file was chosen; False from it shows the file name as
                ' the error.
                If dlg.ShowDialog() = DialogResult.OK AndAlso Not Common.Current.LoadFile(dlg.FileName) Then
                    MsgBox(dlg.FileName, MsgBoxStyle.Exclamation)
                End If
            End Using
        End Sub

        Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnSave.Click
            If Common.Current Is Nothing Then Return
            Using dlg As New SaveFileDialog With {.Filter = "*.hgm|*.hgm", .DefaultExt = "hgm"}
                If dlg.ShowDialog() = DialogResult.OK AndAlso Not Common.Current.SaveFile(dlg.FileName) Then
                    MsgBox(dlg.FileName, MsgBoxStyle.Exclamation)
                End If
            End Using
        End Sub

    End Class

    Public Module Program
        ''' <summary>
        ''' Windows Forms needs a single-threaded apartment for its file dialogs.
        ''' </summary>
        <STAThread>
        Public Sub Main()
            Application.EnableVisualStyles()
            Application.Run(New FrmMain())
        End Sub
    End Module

End Namespace
