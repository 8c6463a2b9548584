''' <summary>
''' The black-box page. Read and Clear only set the cycle's flags; choosing a record asks for its
''' samples. The cycle calls UI_ReadLog, ReadLog_Small and ClearLog_Handler when this page is open
''' and its reads or the clear succeed.
''' </summary>
Public Class Frm_DataAnalysis

    Private Sub Frm_DataAnalysis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddHandler Mod_MoreEvent.ReadMoreOverEvent_Big, AddressOf ReadOver
        AddHandler Mod_MoreEvent.Clear_MoreEvent, AddressOf ClearOver
        Linguister()
        UI_ReadLog()
    End Sub

    ''' <summary>
    ''' The events belong to the module, so the page stops listening when it closes.
    ''' </summary>
    Private Sub Frm_DataAnalysis_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        RemoveHandler Mod_MoreEvent.ReadMoreOverEvent_Big, AddressOf ReadOver
        RemoveHandler Mod_MoreEvent.Clear_MoreEvent, AddressOf ClearOver
    End Sub

    ''' <summary>
    ''' Raised whenever a read of the records ends, also when it fails: the samples shown belonged
    ''' to a record of the list read before.
    ''' </summary>
    Private Sub ReadOver()
        ListView2.Items.Clear()
    End Sub

    ''' <summary>
    ''' The records are gone from the controller, so the ones read before are dropped too.
    ''' </summary>
    Private Sub ClearOver()
        ReDim MoreEventRecord_Big(-1)
        ReDim MoreEventRecord_Small(-1)
    End Sub

    ''' <summary>
    ''' Shows the records, newest first. MoreEventRecord_Big stays Nothing until the first read.
    ''' </summary>
    Public Sub UI_ReadLog()
        ListView1.Items.Clear()
        If MoreEventRecord_Big Is Nothing Then Exit Sub
        For i As Integer = 0 To MoreEventRecord_Big.Length - 1
            Dim Item As New ListViewItem(CStr(i + 1))
            Item.SubItems.Add(MoreEventRecord_Big(i).EventType)
            Item.SubItems.Add(MoreEventRecord_Big(i).EventDate)
            Item.SubItems.Add(MoreEventRecord_Big(i).EventTime)
            ListView1.Items.Add(Item)
        Next
    End Sub

    ''' <summary>
    ''' Shows the 20 samples of the chosen record, in the order of enum_MoreEventRecord_Small.
    ''' </summary>
    Public Sub ReadLog_Small()
        ListView2.Items.Clear()
        If MoreEventRecord_Small Is Nothing Then Exit Sub
        For i As Integer = 0 To MoreEventRecord_Small.Length - 1
            Dim Item As New ListViewItem(CStr(i + 1))
            Item.SubItems.Add(MoreEventRecord_Small(i).转速)
            Item.SubItems.Add(MoreEventRecord_Small(i).传感器1)
            Item.SubItems.Add(MoreEventRecord_Small(i).传感器2)
            Item.SubItems.Add(MoreEventRecord_Small(i).水温)
            Item.SubItems.Add(MoreEventRecord_Small(i).油压)
            Item.SubItems.Add(MoreEventRecord_Small(i).电池)
            ListView2.Items.Add(Item)
        Next
    End Sub

    Public Sub ClearLog_Handler()
        ListView1.Items.Clear()
        ListView2.Items.Clear()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not ComCmd.isOpen Then
            MsgBox(Info(ParaSet_HED200.info_Text.未连接), MsgBoxStyle.Information, Info(ParaSet_HED200.info_Text.提示))
            Exit Sub
        End If
        ComCmd.ReadMoreEventLog_Big = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Not ComCmd.isOpen Then
            MsgBox(Info(ParaSet_HED200.info_Text.未连接), MsgBoxStyle.Information, Info(ParaSet_HED200.info_Text.提示))
            Exit Sub
        End If
        If MsgBox(Info(ParaSet_HED200.info_Text.清除历史记录提示), MsgBoxStyle.YesNo + MsgBoxStyle.Question, Info(ParaSet_HED200.info_Text.提示)) = MsgBoxResult.Yes Then
            ComCmd.ClrMoreEventLog = True
        End If
    End Sub

    ''' <summary>
    ''' The row of the list is the index of the record, whose samples start at its
    ''' MoreEvent_SmallAddr.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        If ListView1.SelectedIndices.Count = 0 Or Not ComCmd.isOpen Then Exit Sub
        MoreEventRecord_SmallAddr = MoreEventRecord_Big(ListView1.SelectedIndices(0)).MoreEvent_SmallAddr
        ComCmd.ReadMoreEventLog_Small = True
    End Sub

    Private Sub Linguister()
        If Common.Language = Common._Language.简体中文 Or Common.Language = Common._Language.繁體中文 Then
            Button1.Text = "读取"
            Button2.Text = "清除"
            ColumnHeader1.Text = "序号"
            ColumnHeader2.Text = "事件"
            ColumnHeader3.Text = "日期"
            ColumnHeader4.Text = "时间"
            ColumnHeader5.Text = "序号"
        Else
            Button1.Text = "Read"
            Button2.Text = "Clear"
            ColumnHeader1.Text = "No."
            ColumnHeader2.Text = "Event"
            ColumnHeader3.Text = "Date"
            ColumnHeader4.Text = "Time"
            ColumnHeader5.Text = "No."
        End If
        ColumnHeader6.Text = GetDisplayStr(Display_Item_C, Display_Item_TW, Display_Item_E, enum_MoreEventRecord_Small.转速)
        ColumnHeader7.Text = GetDisplayStr(Display_Item_C, Display_Item_TW, Display_Item_E, enum_MoreEventRecord_Small.传感器1)
        ColumnHeader8.Text = GetDisplayStr(Display_Item_C, Display_Item_TW, Display_Item_E, enum_MoreEventRecord_Small.传感器2)
        ColumnHeader9.Text = GetDisplayStr(Display_Item_C, Display_Item_TW, Display_Item_E, enum_MoreEventRecord_Small.水温)
        ColumnHeader10.Text = GetDisplayStr(Display_Item_C, Display_Item_TW, Display_Item_E, enum_MoreEventRecord_Small.油压)
        ColumnHeader11.Text = GetDisplayStr(Display_Item_C, Display_Item_TW, Display_Item_E, enum_MoreEventRecord_Small.电池)
    End Sub

End Class
