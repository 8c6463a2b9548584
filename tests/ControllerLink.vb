Imports System.IO
Imports SmartGen
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the stand-in controller on a pty pair, seeded with address/value lines, opens the main window,
''' chooses the module and connects to the controller.
''' </summary>
Public NotInheritable Class ControllerLink
    Implements IDisposable

    Public Shared ReadOnly Root As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", ".."))
    Public Shared ReadOnly Messages As New List(Of String)
    Private Shared ReadOnly Pty As String = "/tmp/ttyTest" & Process.GetCurrentProcess().Id & "_"
    Private ReadOnly Proc As Process
    Public ReadOnly Main As FrmMain
    Private WithEvents CloseBoxes As New Timer With {.Interval = 50}

    Public Sub New(ByVal ModuleName As String, ByVal Seed As String)
        Dim seedFile As String = Path.GetTempFileName()
        File.WriteAllText(seedFile, Seed)
        Dim info As New ProcessStartInfo("sh", String.Join(" ", Path.Combine(Root, "stubs", "start-controller.sh"), "1", "9600", seedFile)) With {.UseShellExecute = False}
        info.EnvironmentVariables("HED_PTY") = Pty
        Proc = Process.Start(info)
        Dim until As Date = Now.AddSeconds(60)
        Do While Not File.Exists(Pty & "0") AndAlso Now < until
            Threading.Thread.Sleep(100)
        Loop
        Threading.Thread.Sleep(1500)
        Common.ComCmd = New Common.Commands
        Common.Current = Nothing
        Common.COM = New IO.Ports.SerialPort
        Main = New FrmMain
        Main.Show()
        Main.CmbModule.SelectedItem = ModuleName
        Main.TxtPort.Text = Pty & "0"
        Main.BtnConnect.PerformClick()
        Messages.Clear()
        CloseBoxes.Start()
        Dim settled As Date = Now.AddSeconds(1.5)
        CycleUntil(Function() Now > settled)
    End Sub

    ''' <summary>Lets the main window's timer run the module's cycle until Done holds.</summary>
    Public Sub CycleUntil(ByVal Done As Func(Of Boolean), Optional ByVal Seconds As Integer = 60)
        Dim until As Date = Now.AddSeconds(Seconds)
        Do Until Done()
            Assert.True(Now < until, "timed out")
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ' The page the tree node opens, as the user opens it.
    Public Function Open(ByVal node As String) As Form
        Main.TreeView1.SelectedNode = Main.TreeView1.Nodes.Find(node, True)(0)
        Return Common.fr
    End Function

    Public Sub Read()
        Main.BtnRead.PerformClick()
        CycleUntil(Function() Not Common.ComCmd.RConfig)
    End Sub

    ' Write configuration; a password dialog gets the typed answers in turn, Nothing or none left: Cancel.
    Public Sub Write(ByVal ParamArray typed() As String)
        Dim answers As New Queue(Of String)(typed)
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   Dim dlg As InPW = Application.OpenForms.OfType(Of InPW).FirstOrDefault()
                                   If dlg Is Nothing Then Return
                                   Dim answer As String = If(answers.Count > 0, answers.Dequeue(), Nothing)
                                   If answer Is Nothing Then dlg.BtnCancel.PerformClick() : Return
                                   dlg.TxtPassword.Text = answer
                                   dlg.BtnOK.PerformClick()
                               End Sub
            t.Start()
            Main.BtnWrite.PerformClick()
            CycleUntil(Function() Not Common.ComCmd.WConfig)
        End Using
    End Sub

    ' A number typed into a row's editor as a user types it, then the box left.
    Public Sub Type(ByVal row As EditConfig_, ByVal text As String)
        Dim box As NumericUpDown = row.Controls.OfType(Of NumericUpDown)().Single()
        Assert.True(box.Visible)
        box.Focus()
        box.Text = text
        Main.TreeView1.Focus()
    End Sub

    ' Message boxes the cycle shows are noted and closed. The close is posted, so a box that
    ' closing one opens is closed in its turn.
    Private Sub CloseBoxes_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles CloseBoxes.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If f.GetType().Name.Contains("MessageBox") AndAlso f.Tag Is Nothing Then
                ' Mono's message box draws its text and keeps it in a field of its own.
                Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Messages.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
                f.Tag = Messages.Last()
                f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseBoxes.Stop()
        If Common.ComCmd.isOpen Then Main.BtnConnect.PerformClick()
        Main.Close()
        Process.Start("pkill", "-f " & Pty).WaitForExit()
        Proc.WaitForExit(5000)
    End Sub

End Class
