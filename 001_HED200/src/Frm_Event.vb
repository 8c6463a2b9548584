''' <summary>
''' The history page. Read and Clear only set the cycle's flags (ComCmd.ReadEventLog,
''' ComCmd.ClrEventLog); the list shows EventRecord when Common_HED200 raises ReadOverEvent and
''' empties when it raises Clear_Event.
''' </summary>
Public Class Frm_Event

    Private Sub Frm_Event_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddHandler Common_HED200.ReadOverEvent, AddressOf ReadOver
        AddHandler Common_HED200.Clear_Event, AddressOf ClearOver
        Linguister()
        ShowEvent()
    End Sub

    ''' <summary>
    ''' The events belong to the module, so the page stops listening when it closes.
    ''' </summary>
    Private Sub Frm_Event_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        RemoveHandler Common_HED200.ReadOverEvent, AddressOf ReadOver
        RemoveHandler Common_HED200.Clear_Event, AddressOf ClearOver
    End Sub

    Private Sub ReadOver()
        ShowEvent()
    End Sub

    ''' <summary>
    ''' The records are gone from the controller, so the ones read before are dropped too.
    ''' </summary>
    Private Sub ClearOver()
        ReDim EventRecord(-1)
        ShowEvent()
    End Sub

    ''' <summary>
    ''' EventRecord stays Nothing until the first read.
    ''' </summary>
    Private Sub ShowEvent()
        ListView1.Items.Clear()
        If EventRecord Is Nothing Then Exit Sub
        For i As Integer = 0 To EventRecord.Length - 1
            Dim Item As New ListViewItem(CStr(i + 1))
            Item.SubItems.Add(EventRecord(i).EventItem)
            Item.SubItems.Add(EventRecord(i).EventDate)
            Item.SubItems.Add(EventRecord(i).EventTime)
            Item.SubItems.Add(EventRecord(i).EventValue)
            ListView1.Items.Add(Item)
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not ComCmd.isOpen Then
            MsgBox(Info(ParaSet_HED200.info_Text.未连接), MsgBoxStyle.Information, Info(ParaSet_HED200.info_Text.提示))
            Exit Sub
        End If
        Common.ProgressBar.Value = 0
        Common.ProgressBar.Visible = True
        ComCmd.ReadEventLog = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Not ComCmd.isOpen Then
            MsgBox(Info(ParaSet_HED200.info_Text.未连接), MsgBoxStyle.Information, Info(ParaSet_HED200.info_Text.提示))
            Exit Sub
        End If
        If MsgBox(Info(ParaSet_HED200.info_Text.清除历史记录提示), MsgBoxStyle.YesNo + MsgBoxStyle.Question, Info(ParaSet_HED200.info_Text.提示)) = MsgBoxResult.Yes Then
            ComCmd.ClrEventLog = True
        End If
    End Sub

    Private Sub Linguister()
        If Common.Language = Common._Language.简体中文 Or Common.Language = Common._Language.繁體中文 Then
            Button1.Text = "读取"
            Button2.Text = "清除"
            ColumnHeader1.Text = "序号"
            ColumnHeader2.Text = "事件"
            ColumnHeader3.Text = "日期"
            ColumnHeader4.Text = "时间"
            ColumnHeader5.Text = "数值"
        Else
            Button1.Text = "Read"
            Button2.Text = "Clear"
            ColumnHeader1.Text = "No."
            ColumnHeader2.Text = "Event"
            ColumnHeader3.Text = "Date"
            ColumnHeader4.Text = "Time"
            ColumnHeader5.Text = "Value"
        End If
    End Sub

End Class
