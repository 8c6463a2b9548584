' Lets the user arrange the controller's display pages by dragging readings from a tree onto page
' controls, and stores each page as five words in UserPageData. ReadValue copies config entries
' from index 1 into UserPageData through GetValue. It then rebuilds the page controls in
' FlowLayoutPanel2 by finding the tree node whose name equals each stored number, so LoadTreeview
' must run before it. WriteValue packs the pages back with DataToArray, puts the page count in
' config entry 0 and copies the words back through SetValue. Closing or disabling the form commits
' the pages, while loading, enabling and the one-shot timer reload them. Two buttons save the same
' words to a text file and load them back.
Imports NorleNix
Partial Public Class Frm_UserPage_HGM6100N
    ' 拖动
    Private dragBoxFromMouseDown As Rectangle    ' Use a Rectangle type data structure variable to hold the bounding rectangle of Drag region.
    ''' <summary>
    ''' Screen position of the working area, taken when a drag starts; QueryContinueDrag subtracts
    ''' it from the mouse position before comparing with the form bounds.
    ''' </summary>
    Private screenOffset As Point
    ''' <summary>
    ''' Tree node under the last mouse press, or Nothing when the press missed every node.
    ''' </summary>
    Private dragNode As TreeNode

    ''' <summary>
    ''' True only while the Load handler runs.
    ''' </summary>
    Dim isLoad As Boolean = False
    ''' <summary>
    ''' DataToArray takes its five-words-per-page branch while this compares equal to True.
    ''' </summary>
    Dim select4 As Object = True

    ''' <summary>
    ''' MouseDown is wired here with AddHandler rather than a Handles clause. ItemDrag depends on
    ''' it, because it starts a drag only after a press has set dragBoxFromMouseDown.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler TreeView1.MouseDown, AddressOf TreeView1_MouseDown
    End Sub

    ''' <summary>
    ''' When the form is enabled and Define_HED200.ReadValueFlag is set, the pages are rebuilt at
    ''' once and again on the next Timer1 tick, because Timer1 turns itself off after one reload.
    ''' </summary>
    Private Sub Frm_UserPage_HGM6100N_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled = True Then
            If Define_HED200.ReadValueFlag = True Then ReadValue(Me.FlowLayoutPanel2, 1) : Me.Timer1.Enabled = True
        ElseIf Define_HED200.ReadValueFlag = False Then
            ' Disabling the form commits the current pages to the config list, the same as closing
            ' it, unless the list has just been read or loaded.
            WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' WriteValue has to run while FlowLayoutPanel2 still holds the page controls, because it packs
    ''' the pages from those controls.
    ''' </summary>
    Private Sub Frm_UserPage_HGM6100N_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '1写值    
        WriteValue()
        '2
        DragFrm = False
    End Sub
    ''' <summary>
    ''' Order matters here. The tree is filled before ReadValue, because ReadValue turns each stored
    ''' number into a row by looking up the tree node with that name.
    ''' </summary>
    Private Sub Frm_UserPage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        isLoad = True
        DragFrm = True  '拖到标识打开
        FlowLayoutPanel1.Enabled = False
        ' FlowLayoutPanel2 and FlowLayoutPanel3 are given FlowLayoutPanel1's left edge so the
        ' three panels overlap in one column.
        FlowLayoutPanel2.Left = FlowLayoutPanel1.Left
        FlowLayoutPanel3.Left = FlowLayoutPanel1.Left
        If Language = _Language.简体中文 Then
            Me.Label1.Text = "主题选择"
            Me.Label2.Text = "数量"
            Me.Button1.Text = "恢复默认值"
        ElseIf Language = _Language.繁體中文 Then
            Me.Label1.Text = "主題選擇"
            Me.Label2.Text = "数量"
            Me.Button1.Text = "恢复默认值"
        Else
            Me.Label1.Text = "Select Theme"
            Me.Label2.Text = "Num"
            Me.Button1.Text = "Restore Default"
        End If
        AddComboItem(Me.ComboBox1, Theme_C, Theme_TW, Theme_E)
        LoadTreeview()
        ReadValue(Me.FlowLayoutPanel2, 1) : Me.Timer1.Enabled = True
        isLoad = False
    End Sub

    ''' <summary>
    ''' UserPageData(i) is filled from config entry StartIndex + i. With StartIndex 1, word 0 comes
    ''' from entry 1, word 5 from entry 6, and so on. Entry 0 holds the page count and is not
    ''' copied.
    ''' </summary>
    Private Sub GetValue(ByVal StartIndex As Integer)
        Dim tempConfig() As Config = Define_HED200.BigConfig_1700.ConfigList.ToArray()
        For i As Integer = 0 To UserPageData.Length - 1
            UserPageData(i) = tempConfig(StartIndex + i).IndataValue
        Next
    End Sub
    ''' <summary>
    ''' This is the reverse of GetValue. UserPageData(i) is written to config entry i + StartIndex,
    ''' one entry for each word of the array.
    ''' </summary>
    Private Sub SetValue(ByVal StartIndex As Integer)
        For i As Integer = 0 To UserPageData.Length - 1
            Define_HED200.BigConfig_1700.ConfigList(i + StartIndex).IndataValue = UserPageData(i)
        Next
    End Sub
    Private Sub ReadValue()
        ReadValue(Me.FlowLayoutPanel2, 1)
    End Sub
    Private Sub WriteValue()
        WriteValue(Me.FlowLayoutPanel2, 1)
    End Sub
    ''' <summary>
    ''' Rebuilds the page controls of FLP from UserPageData. Each page takes five words: word 0 is
    ''' the layout code (1, 2, 4 or 6), and words 1 to 4 hold node numbers, or a full-page marker in
    ''' the high byte of word 1. The three panels are hidden while the controls are rebuilt.
    ''' </summary>
    Public Sub ReadValue(ByRef FLP As FlowLayoutPanel, ByVal SelectId As Byte, Optional ByVal openFile As Boolean = False)
        Me.FlowLayoutPanel2.Visible = False
        Me.FlowLayoutPanel3.Visible = False
        Me.FlowLayoutPanel1.Visible = False
        Dim tempPage As DefinePage_HGM6100N
        Dim tempRow As DefineRow_HGM6100N
        Dim tempTreeNode As TreeNode
        ' When openFile is True, UserPageData has just been filled from a file, so it is kept and
        ' not overwritten from the config list.
        If openFile = False Then GetValue(1) '11 写值---传主界面
        ' With the first theme selected, nothing is rebuilt and the existing page controls stay as
        ' they are.
        If Me.ComboBox1.SelectedIndex <> 0 Then
            Dim tempPageList As New List(Of DefinePage_HGM6100N)
            UserPageDefine_HGM6100N.PageCount = 10
            Dim isEmptyPanel As Boolean
            ' With PageCount 10, iPage takes the values 0, 5, 10 up to 45, so at most ten pages
            ' are read from the first 50 words.
            For iPage As Integer = 0 To UserPageDefine_HGM6100N.PageCount * 5 - 1 Step 5
                isEmptyPanel = True
                ' A page counts as the end only when every word from its start to word 49 is zero.
                ' In that case one blank page is added, if there is room below ten pages, and the
                ' scan stops. A zero page that has nonzero words after it is not treated as the
                ' end.
                For i As Integer = iPage To UserPageDefine_HGM6100N.PageCount * 5 - 1
                    If UserPageData(i) <> 0 Then
                        isEmptyPanel = False
                        Exit For
                    End If
                Next
                If isEmptyPanel = True Then
                    If tempPageList.Count < UserPageDefine_HGM6100N.PageCount Then tempPageList.Add(New DefinePage_HGM6100N(0))   ' 空白
                    Exit For
                End If
                ' A page is created for every five-word block. It is added to the list only when
                ' its word 0 is 1, 2, 4 or 6.
                tempPage = New DefinePage_HGM6100N()
                ' Layout 4 shows only TableLayoutPanel1, a two-by-two grid. Words 1 and 2 fill
                ' column 0 in rows 0 and 1, and words 3 and 4 fill column 1 in rows 0 and 1.
                If UserPageData(iPage) = 4 Then
                    tempPage.TableLayoutPanel1.Visible = True
                    tempPage.TableLayoutPanel2.Visible = False
                    tempPage.TableLayoutPanel3.Visible = False
                    tempPage.TableLayoutPanel4.Visible = False
                    tempPage.TableLayoutPanel5.Visible = False
                    ' The full-page markers in the high byte of word 1 are checked before any row
                    ' is read. The layout code then only decides which panel stays visible.
                    If (UserPageData(iPage + 1)) >> 8 = 254 Then  '自定义
                        tempPage.PageType = Enum_PageType.FullPage_UserPage
                        tempPageList.Add(tempPage)
                    ElseIf (UserPageData(iPage + 1)) >> 8 = 255 Then ' 动态
                        tempPage.PageType = Enum_PageType.FullPage_Alarm
                        tempPageList.Add(tempPage)
                    Else ' 3标准
                        tempPage.PageType = Enum_PageType.NormalPage
                        For iRow As Integer = 0 To 2 - 1
                            If UserPageData(iPage + iRow + 1) <> 0 Then
                                tempRow = New DefineRow_HGM6100N() '标准 
                                ' The number is used as a node key and searched through all levels
                                ' of the tree. If no node has that name, Find returns an empty
                                ' array, and taking element 0 of it throws.
                                tempTreeNode = Me.TreeView1.Nodes.Find(UserPageData(iPage + iRow + 1), True)(0)
                                tempRow.NodeType = tempTreeNode.Tag
                                tempRow.DispalyText = tempTreeNode.Text
                                tempRow.NodeIndex = Val(tempTreeNode.Name)
                                tempRow.PictureBox1.Image = Me.ImageList1.Images(tempTreeNode.ImageIndex)
                                tempRow.ParentPage = tempPage
                                ' SetStatusRow runs before the span is chosen, so a row that is
                                ' turned into a full-width text row gets the span of its new type.
                                SetStatusRow(tempRow)
                                ' Node types 4 to 6 span both columns and types 7 to 9 span one
                                ' column. Any other type keeps the panel's default span.
                                Select Case tempRow.NodeType
                                    Case 4, 5, 6  ' 行分类  标题行
                                        tempPage.TableLayoutPanel1.SetColumnSpan(tempRow, 2)
                                    Case 7, 8, 9 ' 状态行
                                        tempPage.TableLayoutPanel1.SetColumnSpan(tempRow, 1)
                                End Select
                                tempPage.TableLayoutPanel1.Controls.Add(tempRow, 0, iRow)
                                tempRow.setBelongPanel(1)
                            End If
                            ' The right cell uses the word two places after the left cell. For
                            ' iRow 0 the left cell reads word 1 and the right cell reads word 3.
                            If (UserPageData(iPage + iRow + 3)) <> 0 Then
                                tempRow = New DefineRow_HGM6100N() '标准 
                                tempTreeNode = Me.TreeView1.Nodes.Find(UserPageData(iPage + iRow + 3), True)(0)
                                tempRow.NodeType = tempTreeNode.Tag
                                tempRow.DispalyText = tempTreeNode.Text
                                tempRow.NodeIndex = Val(tempTreeNode.Name)
                                tempRow.PictureBox1.Image = Me.ImageList1.Images(tempTreeNode.ImageIndex)
                                tempRow.ParentPage = tempPage
                                SetStatusRow(tempRow)
                                Select Case tempRow.NodeType
                                    Case 4, 5, 6  ' 行分类  标题行
                                        tempPage.TableLayoutPanel1.SetColumnSpan(tempRow, 2)
                                    Case 7, 8, 9 ' 状态行
                                        tempPage.TableLayoutPanel1.SetColumnSpan(tempRow, 1)
                                End Select
                                tempPage.TableLayoutPanel1.Controls.Add(tempRow, 1, iRow)
                                tempRow.setBelongPanel(1)
                            End If
                        Next iRow
                        tempPageList.Add(tempPage)
                    End If
                ElseIf UserPageData(iPage) = 6 Then
                    tempPage.TableLayoutPanel1.Visible = True
                    tempPage.TableLayoutPanel2.Visible = False
                    tempPage.TableLayoutPanel3.Visible = False
                    tempPage.TableLayoutPanel4.Visible = True
                    tempPage.TableLayoutPanel5.Visible = True
                    If (UserPageData(iPage + 1)) >> 8 = 254 Then  '自定义
                        tempPage.PageType = Enum_PageType.FullPage_UserPage
                        tempPageList.Add(tempPage)
                    ElseIf (UserPageData(iPage + 1)) >> 8 = 255 Then ' 动态
                        tempPage.PageType = Enum_PageType.FullPage_Alarm
                        tempPageList.Add(tempPage)
                    Else ' 3标准
                        tempPage.PageType = Enum_PageType.NormalPage
                        For iRow As Integer = 0 To 2 - 1
                            If UserPageData(iPage + iRow + 1) <> 0 Then
                                tempRow = New DefineRow_HGM6100N() '标准 
                                tempTreeNode = Me.TreeView1.Nodes.Find(UserPageData(iPage + iRow + 1), True)(0)
                                tempRow.NodeType = tempTreeNode.Tag
                                tempRow.DispalyText = tempTreeNode.Text
                                tempRow.NodeIndex = Val(tempTreeNode.Name)
                                tempRow.PictureBox1.Image = Me.ImageList1.Images(tempTreeNode.ImageIndex)
                                tempRow.ParentPage = tempPage
                                SetStatusRow(tempRow)
                                Select Case tempRow.NodeType
                                    Case 4, 5, 6  ' 行分类  标题行
                                        tempPage.TableLayoutPanel1.SetColumnSpan(tempRow, 2)
                                    Case 7, 8, 9 ' 状态行
                                        tempPage.TableLayoutPanel1.SetColumnSpan(tempRow, 1)
                                End Select
                                tempPage.TableLayoutPanel1.Controls.Add(tempRow, 0, iRow)
                                tempRow.setBelongPanel(1)
                            End If
                            If iRow = 0 Then
                                ' The high byte gives the first sub-row. For example, a word of
                                ' 775 gives 775 >> 8 = 3, so node "3" goes to row 0.
                                If (UserPageData(iPage + iRow + 3)) >> 8 <> 0 Then
                                    tempRow = New DefineRow_HGM6100N() '标准 
                                    tempTreeNode = Me.TreeView1.Nodes.Find((UserPageData(iPage + iRow + 3)) >> 8, True)(0)
                                    tempRow.NodeType = tempTreeNode.Tag
                                    tempRow.DispalyText = tempTreeNode.Text
                                    tempRow.NodeIndex = Val(tempTreeNode.Name)
                                    tempRow.PictureBox1.Image = Me.ImageList1.Images(tempTreeNode.ImageIndex)
                                    tempRow.ParentPage = tempPage
                                    SetStatusRow(tempRow)
                                    Select Case tempRow.NodeType
                                        Case 4, 5, 6  ' 行分类  标题行
                                            tempPage.TableLayoutPanel4.SetColumnSpan(tempRow, 2)
                                        Case 7, 8, 9 ' 状态行
                                            tempPage.TableLayoutPanel4.SetColumnSpan(tempRow, 1)
                                    End Select
                                    tempPage.TableLayoutPanel4.Controls.Add(tempRow, 0, iRow)
                                    tempRow.setBelongPanel(4)
                                End If
                                ' The low byte gives the second sub-row. For the same word 775,
                                ' 775 And &HFF = 7, so node "7" goes to row 1.
                                If (UserPageData(iPage + iRow + 3) And &HFF) <> 0 Then
                                    tempRow = New DefineRow_HGM6100N() '标准 
                                    tempTreeNode = Me.TreeView1.Nodes.Find((UserPageData(iPage + iRow + 3) And &HFF), True)(0)
                                    tempRow.NodeType = tempTreeNode.Tag
                                    tempRow.DispalyText = tempTreeNode.Text
                                    tempRow.NodeIndex = Val(tempTreeNode.Name)
                                    tempRow.PictureBox1.Image = Me.ImageList1.Images(tempTreeNode.ImageIndex)
                                    tempRow.ParentPage = tempPage
                                    SetStatusRow(tempRow)
                                    Select Case tempRow.NodeType
                                        Case 4, 5, 6  ' 行分类  标题行
                                            tempPage.TableLayoutPanel4.SetColumnSpan(tempRow, 2)
                                        Case 7, 8, 9 ' 状态行
                                            tempPage.TableLayoutPanel4.SetColumnSpan(tempRow, 1)
                                    End Select
                                    tempPage.TableLayoutPanel4.Controls.Add(tempRow, 0, 1)
                                    tempRow.setBelongPanel(4)
                                End If
                            Else
                                ' For iRow 1 the same split is applied to word 4, and the rows go
                                ' to TableLayoutPanel5 instead of TableLayoutPanel4.
                                If (UserPageData(iPage + iRow + 3)) >> 8 <> 0 Then
                                    tempRow = New DefineRow_HGM6100N() '标准 
                                    tempTreeNode = Me.TreeView1.Nodes.Find((UserPageData(iPage + iRow + 3)) >> 8, True)(0)
                                    tempRow.NodeType = tempTreeNode.Tag
                                    tempRow.DispalyText = tempTreeNode.Text
                                    tempRow.NodeIndex = Val(tempTreeNode.Name)
                                    tempRow.PictureBox1.Image = Me.ImageList1.Images(tempTreeNode.ImageIndex)
                                    tempRow.ParentPage = tempPage
                                    SetStatusRow(tempRow)
                                    Select Case tempRow.NodeType
                                        Case 4, 5, 6  ' 行分类  标题行
                                            tempPage.TableLayoutPanel5.SetColumnSpan(tempRow, 2)
                                        Case 7, 8, 9 ' 状态行
                                            tempPage.TableLayoutPanel5.SetColumnSpan(tempRow, 1)
                                    End Select
                                    tempPage.TableLayoutPanel5.Controls.Add(tempRow, 0, 0)
                                    tempRow.setBelongPanel(5)
                                End If
                                If (UserPageData(iPage + iRow + 3) And &HFF) <> 0 Then
                                    tempRow = New DefineRow_HGM6100N() '标准 
                                    tempTreeNode = Me.TreeView1.Nodes.Find((UserPageData(iPage + iRow + 3) And &HFF), True)(0)
                                    tempRow.NodeType = tempTreeNode.Tag
                                    tempRow.DispalyText = tempTreeNode.Text
                                    tempRow.NodeIndex = Val(tempTreeNode.Name)
                                    tempRow.PictureBox1.Image = Me.ImageList1.Images(tempTreeNode.ImageIndex)
                                    tempRow.ParentPage = tempPage
                                    SetStatusRow(tempRow)
                                    Select Case tempRow.NodeType
                                        Case 4, 5, 6  ' 行分类  标题行
                                            tempPage.TableLayoutPanel5.SetColumnSpan(tempRow, 2)
                                        Case 7, 8, 9 ' 状态行
                                            tempPage.TableLayoutPanel5.SetColumnSpan(tempRow, 1)
                                    End Select
                                    tempPage.TableLayoutPanel5.Controls.Add(tempRow, 0, 1)
                                    tempRow.setBelongPanel(5)
                                End If
                            End If
                        Next iRow
                        tempPageList.Add(tempPage)
                    End If
                ElseIf UserPageData(iPage) = 2 Then
                    tempPage.TableLayoutPanel1.Visible = False
                    tempPage.TableLayoutPanel2.Visible = False
                    tempPage.TableLayoutPanel3.Visible = True
                    tempPage.TableLayoutPanel4.Visible = False
                    tempPage.TableLayoutPanel5.Visible = False
                    If (UserPageData(iPage + 1)) >> 8 = 254 Then  '自定义
                        tempPage.PageType = Enum_PageType.FullPage_UserPage
                        tempPageList.Add(tempPage)
                    ElseIf (UserPageData(iPage + 1)) >> 8 = 255 Then ' 动态
                        tempPage.PageType = Enum_PageType.FullPage_Alarm
                        tempPageList.Add(tempPage)
                    Else ' 3 标准  1 行
                        tempPage.PageType = Enum_PageType.NormalPage
                        For iRow As Integer = 0 To 2 - 1
                            If UserPageData(iPage + iRow + 1) <> 0 Then
                                tempRow = New DefineRow_HGM6100N() '标准 --代码修改
                                tempTreeNode = Me.TreeView1.Nodes.Find(UserPageData(iPage + iRow + 1), True)(0)
                                tempRow.NodeType = tempTreeNode.Tag
                                tempRow.DispalyText = tempTreeNode.Text
                                tempRow.NodeIndex = Val(tempTreeNode.Name)
                                tempRow.PictureBox1.Image = Me.ImageList1.Images(tempTreeNode.ImageIndex)
                                tempRow.ParentPage = tempPage
                                SetStatusRow(tempRow)
                                Select Case tempRow.NodeType
                                    Case 4, 5, 6  ' 行分类  标题行
                                        tempPage.TableLayoutPanel3.SetColumnSpan(tempRow, 2)
                                    Case 7, 8, 9 ' 状态行
                                        tempPage.TableLayoutPanel3.SetColumnSpan(tempRow, 1)
                                End Select
                                tempPage.TableLayoutPanel3.Controls.Add(tempRow, 0, iRow)
                                tempRow.setBelongPanel(3)
                            End If
                        Next iRow
                        tempPageList.Add(tempPage)
                    End If
                ElseIf UserPageData(iPage) = 1 Then
                    tempPage.TableLayoutPanel1.Visible = False
                    tempPage.TableLayoutPanel2.Visible = True
                    tempPage.TableLayoutPanel3.Visible = False
                    tempPage.TableLayoutPanel4.Visible = False
                    tempPage.TableLayoutPanel5.Visible = False
                    If (UserPageData(iPage + 1)) >> 8 = 254 Then  '自定义
                        tempPage.PageType = Enum_PageType.FullPage_UserPage
                        tempPageList.Add(tempPage)
                    ElseIf (UserPageData(iPage + 1)) >> 8 = 255 Then ' 动态
                        tempPage.PageType = Enum_PageType.FullPage_Alarm
                        tempPageList.Add(tempPage)
                    Else ' 标准
                        tempPage.PageType = Enum_PageType.NormalPage
                        If UserPageData(iPage + 1) <> 0 Then
                            tempRow = New DefineRow_HGM6100N() '标准 --代码修改
                            tempTreeNode = Me.TreeView1.Nodes.Find(UserPageData(iPage + 1), True)(0)
                            tempRow.NodeType = tempTreeNode.Tag
                            tempRow.DispalyText = tempTreeNode.Text
                            tempRow.NodeIndex = Val(tempTreeNode.Name)
                            tempRow.PictureBox1.Image = Me.ImageList1.Images(tempTreeNode.ImageIndex)
                            tempRow.ParentPage = tempPage
                            SetStatusRow(tempRow)
                            Select Case tempRow.NodeType
                                Case 4, 5, 6  ' 行分类  标题行
                                    tempPage.TableLayoutPanel2.SetColumnSpan(tempRow, 2)
                                Case 7, 8, 9 ' 状态行
                                    tempPage.TableLayoutPanel2.SetColumnSpan(tempRow, 1)
                            End Select
                            tempPage.TableLayoutPanel2.Controls.Add(tempRow, 0, 0)
                            tempRow.setBelongPanel(2)
                        End If
                        tempPageList.Add(tempPage)
                    End If
                End If
            Next
            ' The old page controls are cleared and disposed before the new ones are added. Layout
            ' is suspended so that all pages are placed in one pass before SetPageID runs on the
            ' panel.
            ClearAndDispose(FLP.Controls)
            FLP.SuspendLayout()
            FLP.Controls.AddRange(tempPageList.ToArray())
            SetPageID(FLP)
            FLP.ResumeLayout()
        End If
        ' The panels are shown again even when the theme check skipped the rebuild.
        Me.FlowLayoutPanel2.Visible = True
        Me.FlowLayoutPanel3.Visible = True
        Me.FlowLayoutPanel1.Visible = True
    End Sub
    ''' <summary>
    ''' DataToArray must run first, because SetValue only copies whatever UserPageData holds at that
    ''' moment.
    ''' </summary>
    Public Sub WriteValue(ByRef FLP As FlowLayoutPanel, ByVal SelectID As Integer)
        DataToArray(FLP)
        ' Config entry 0 receives the page count. A trailing page whose PicNewPage is showing is
        ' not counted, so four controls whose last one shows PicNewPage store 3.
        If FLP.Controls.Count = 20 Then
            Dim tempPage As DefinePage_HGM6100N = FLP.Controls(FLP.Controls.Count - 1)
            If tempPage.PicNewPage.Visible = True Then
                Define_HED200.BigConfig_1700.ConfigList(0).IndataValue = FLP.Controls.Count - 1
            Else
                Define_HED200.BigConfig_1700.ConfigList(0).IndataValue = FLP.Controls.Count
            End If
        Else
            Dim tempPage As DefinePage_HGM6100N = FLP.Controls(FLP.Controls.Count - 1)
            If tempPage.PicNewPage.Visible = True Then
                Define_HED200.BigConfig_1700.ConfigList(0).IndataValue = FLP.Controls.Count - 1
            Else
                Define_HED200.BigConfig_1700.ConfigList(0).IndataValue = FLP.Controls.Count
            End If
        End If
        SetValue(1) '--22 传写值---传主界面
    End Sub
    ''' <summary>
    ''' Packs the page controls of FLP back into UserPageData. It is the reverse of ReadValue.
    ''' </summary>
    Public Sub DataToArray(ByRef FLP As FlowLayoutPanel)
        Dim LeftIndex As UShort, RightIndex As UShort
        Dim DataIndex As Integer
        Dim isTitleRow As Boolean
        Dim iRow As Integer
        Dim tempPage As DefinePage_HGM6100N
        Dim tempRow As DefineRow_HGM6100N
        Dim tempPanel As TableLayoutPanel
        Dim HighIndex As Integer, LowIndex As Integer, iSub As Integer
        Dim PageNo As Integer
        Dim RowIndex1 As UShort, RowIndex2 As UShort
        Dim DataIndex_1 As Integer
        Dim isTitleRow_1 As Boolean
        Dim iRow_1 As Integer
        Dim tempData() As UShort
        Dim tempPage_1 As DefinePage_HGM6100N_1
        Dim tempRow_1 As DefineRow_HGM6100N
        ' This branch writes five words per page in the same layout that ReadValue reads.
        If select4 = True Then
            ' The whole array is cleared first, so words after the last page, and any words a page
            ' does not set, end up as zero.
            Array.Clear(UserPageData, 0, UserPageData.Length)
            DataIndex = 0
            iRow = 0
            isTitleRow = False
            ' Each control in FLP is cast to DefinePage_HGM6100N. A control of any other type
            ' throws an invalid cast exception here.
            For Each tempPage In FLP.Controls
                If tempPage.PageType = Enum_PageType.FullPage_Alarm Then
                    ' 65280 is 255 * 256 and 65024 is 254 * 256. Word 0 keeps the layout code and
                    ' only the high byte of word 1 is set. The other words stay zero from the
                    ' Array.Clear above.
                    UserPageData(DataIndex) = PageLayoutCode(tempPage)
                    UserPageData(DataIndex + 1) = 65280
                    DataIndex += 5
                ElseIf tempPage.PageType = Enum_PageType.FullPage_UserPage Then
                    UserPageData(DataIndex) = PageLayoutCode(tempPage)
                    UserPageData(DataIndex + 1) = 65024
                    DataIndex += 5
                ElseIf tempPage.PageType = Enum_PageType.NormalPage Then
                    ' TableLayoutPanel4 is tested before TableLayoutPanel1 because a layout 6 page
                    ' keeps both panels visible.
                    If tempPage.TableLayoutPanel4.Visible Then
                        UserPageData(DataIndex) = 6
                        DataIndex += 1
                        ' In each pass the left node goes to DataIndex and the right value to
                        ' DataIndex + 2, and then DataIndex moves on by one. For a page starting
                        ' at word 0, row 0 writes words 1 and 3, and row 1 writes words 2 and 4.
                        For iRow = 0 To 1
                            LeftIndex = 0
                            RightIndex = 0
                            isTitleRow = False
                            If tempPage.TableLayoutPanel1.GetControlFromPosition(0, iRow) Is Nothing Then
                                LeftIndex = 0
                            Else
                                tempRow = tempPage.TableLayoutPanel1.GetControlFromPosition(0, iRow)
                                LeftIndex = tempRow.NodeIndex
                                Select Case tempRow.NodeType
                                    Case 4, 5, 6  ' 行分类  标题行
                                        isTitleRow = True
                                End Select
                            End If
                            UserPageData(DataIndex) = LeftIndex
                            ' When the left cell holds a title row (type 4 to 6), it spans both
                            ' columns, so the right word is left at 0.
                            If isTitleRow = False Then
                                If tempPage.TableLayoutPanel1.GetControlFromPosition(1, iRow) Is Nothing Then
                                    RightIndex = 0
                                Else
                                    LowIndex = 0
                                    HighIndex = 0
                                    For iSub = 0 To 1
                                        ' In layout 6 the right cell of TableLayoutPanel1 holds a
                                        ' nested panel. Its two sub-rows supply the high and low
                                        ' bytes of the right word.
                                        tempPanel = tempPage.TableLayoutPanel1.GetControlFromPosition(1, iRow)
                                        tempRow = tempPanel.GetControlFromPosition(0, iSub)
                                        If tempRow Is Nothing Then
                                            RightIndex = 0
                                        Else
                                            RightIndex = tempRow.NodeIndex
                                        End If
                                        If iSub = 0 Then
                                            HighIndex = RightIndex
                                        Else
                                            LowIndex = RightIndex
                                        End If
                                    Next
                                    ' For example, sub-rows with nodes 3 and 7 give 3 * 256 + 7 =
                                    ' 775, the same word that ReadValue splits back into 3 and 7.
                                    RightIndex = HighIndex * 256 + LowIndex
                                End If
                            End If
                            UserPageData(DataIndex + 2) = RightIndex
                            DataIndex += 1
                        Next
                        ' The loop and the step before it moved DataIndex by three. These two
                        ' steps bring the total to five, the start of the next page.
                        DataIndex += 1
                        DataIndex += 1
                    ElseIf tempPage.TableLayoutPanel1.Visible Then
                        ' Layout 4 uses the same word positions as layout 6, but the right cell
                        ' holds a single row, so its node number is stored as it is.
                        UserPageData(DataIndex) = 4
                        DataIndex += 1
                        For iRow = 0 To 1
                            LeftIndex = 0
                            RightIndex = 0
                            isTitleRow = False
                            If tempPage.TableLayoutPanel1.GetControlFromPosition(0, iRow) Is Nothing Then
                                LeftIndex = 0
                            Else
                                tempRow = tempPage.TableLayoutPanel1.GetControlFromPosition(0, iRow)
                                LeftIndex = tempRow.NodeIndex
                                Select Case tempRow.NodeType
                                    Case 4, 5, 6  ' 行分类  标题行
                                        isTitleRow = True
                                End Select
                            End If
                            UserPageData(DataIndex) = LeftIndex
                            If isTitleRow = False Then
                                If tempPage.TableLayoutPanel1.GetControlFromPosition(1, iRow) Is Nothing Then
                                    RightIndex = 0
                                Else
                                    tempRow = tempPage.TableLayoutPanel1.GetControlFromPosition(1, iRow)
                                    RightIndex = tempRow.NodeIndex
                                End If
                            End If
                            UserPageData(DataIndex + 2) = RightIndex
                            DataIndex += 1
                        Next
                        DataIndex += 1
                        DataIndex += 1
                    ElseIf tempPage.TableLayoutPanel3.Visible Then
                        ' In layout 2, row 0 goes to word 1 and row 1 goes to word 2. Words 3 and
                        ' 4 are written as zero.
                        UserPageData(DataIndex) = 2
                        DataIndex += 1
                        LeftIndex = 0
                        RightIndex = 0
                        isTitleRow = False
                        If tempPage.TableLayoutPanel3.GetControlFromPosition(0, 0) Is Nothing Then
                            LeftIndex = 0
                        Else
                            tempRow = tempPage.TableLayoutPanel3.GetControlFromPosition(0, 0)
                            LeftIndex = tempRow.NodeIndex
                            Select Case tempRow.NodeType
                                Case 4, 5, 6  ' 行分类  标题行
                                    isTitleRow = True
                            End Select
                        End If
                        If tempPage.TableLayoutPanel3.GetControlFromPosition(0, 1) Is Nothing Then
                            RightIndex = 0
                        Else
                            tempRow = tempPage.TableLayoutPanel3.GetControlFromPosition(0, 1)
                            RightIndex = tempRow.NodeIndex
                            Select Case tempRow.NodeType
                                Case 4, 5, 6  ' 行分类  标题行
                                    isTitleRow = True
                            End Select
                        End If
                        UserPageData(DataIndex) = LeftIndex
                        DataIndex += 1
                        UserPageData(DataIndex) = RightIndex
                        DataIndex += 1
                        UserPageData(DataIndex) = 0
                        DataIndex += 1
                        UserPageData(DataIndex) = 0
                        DataIndex += 1
                    Else
                        ' Any normal page that shows none of the other panels is stored as layout
                        ' 1. Only its single cell is kept, in word 1.
                        UserPageData(DataIndex) = 1
                        DataIndex += 1
                        LeftIndex = 0
                        RightIndex = 0
                        isTitleRow = False
                        If tempPage.TableLayoutPanel2.GetControlFromPosition(0, 0) Is Nothing Then
                            LeftIndex = 0
                        Else
                            tempRow = tempPage.TableLayoutPanel2.GetControlFromPosition(0, 0)
                            LeftIndex = tempRow.NodeIndex
                            Select Case tempRow.NodeType
                                Case 4, 5, 6  ' 行分类  标题行
                                    isTitleRow = True
                            End Select
                        End If
                        UserPageData(DataIndex) = LeftIndex
                        DataIndex += 1
                        UserPageData(DataIndex) = 0
                        DataIndex += 1
                        UserPageData(DataIndex) = 0
                        DataIndex += 1
                        UserPageData(DataIndex) = 0
                        DataIndex += 1
                    End If
                End If
            Next
        Else
            ' This branch stores only the left node of row 0 of each page, in tempData, indexed by
            ' the page's position. Full pages leave their slot at zero.
            Array.Clear(UserPageData, 0, UserPageData.Length)
            DataIndex_1 = 0
            iRow_1 = 0
            isTitleRow_1 = False
            ' tempData has 28 slots, one for each page position.
            tempData = New UShort(27) {}
            PageNo = 1
            For Each tempPage_1 In FLP.Controls
                If tempPage_1.PageType = Enum_PageType.FullPage_Alarm Then
                    UserPageData(DataIndex_1) = 65280
                    DataIndex_1 += 2
                ElseIf tempPage_1.PageType = Enum_PageType.FullPage_UserPage Then
                    UserPageData(DataIndex_1) = 65024
                    DataIndex_1 += 2
                ElseIf tempPage_1.PageType = Enum_PageType.NormalPage Then
                    RowIndex1 = 0
                    RowIndex2 = 0
                    isTitleRow_1 = False
                    If tempPage_1.TableLayoutPanel1.GetControlFromPosition(0, iRow_1) Is Nothing Then
                        RowIndex1 = 0
                    Else
                        tempRow_1 = tempPage_1.TableLayoutPanel1.GetControlFromPosition(0, iRow_1)
                        RowIndex1 = tempRow_1.NodeIndex
                    End If
                    tempData(PageNo - 1) = RowIndex1
                    DataIndex_1 += 1
                End If
                PageNo += 1
            Next
            ' Slots are joined in pairs into words 0 to 13. For example, page nodes 2 and 5 give 2
            ' * 256 + 5 = 517.
            For DataIndex_1 = 0 To 13
                UserPageData(DataIndex_1) = tempData(DataIndex_1 * 2) * 256 + tempData(DataIndex_1 * 2 + 1)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Layout code of a page from its visible panels, tested in the same order as DataToArray.
    ''' </summary>
    Private Function PageLayoutCode(ByVal tempPage As DefinePage_HGM6100N) As UShort
        ' Returns the layout code for a full page. The order of the tests matters: a layout 6 page
        ' also keeps TableLayoutPanel1 visible, so TableLayoutPanel4 must be tested first.
        If tempPage.TableLayoutPanel4.Visible Then Return 6
        If tempPage.TableLayoutPanel1.Visible Then Return 4
        If tempPage.TableLayoutPanel3.Visible Then Return 2
        Return 1
    End Function

    ' 隐藏
    Private Sub FlowLayoutPanel1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles FlowLayoutPanel1.MouseEnter
        ' Moving the mouse onto the page area hides the buttons of the current page and the
        ' current row.
        If CurrentPage Is Nothing = False Then CurrentPage.SetButtonVisible(False)
        If CurrentRow Is Nothing = False Then CurrentRow.SetButtonVisible(False)
    End Sub
    Private Sub FlowLayoutPanel1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles FlowLayoutPanel1.MouseLeave
        If CurrentPage Is Nothing = False Then CurrentPage.SetButtonVisible(False)
        If CurrentRow Is Nothing = False Then CurrentRow.SetButtonVisible(False)
    End Sub
    ' 拖动
    Private Sub TreeView1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeView1.DragEnter
        ' The tree only takes drags that carry a DefineRow_HGM6100N. Copy is preferred when the
        ' source allows it, otherwise Move.
        If e.Data.GetDataPresent(GetType(DefineRow_HGM6100N)) = False Then
            e.Effect = DragDropEffects.None
        Else
            If (e.AllowedEffect And DragDropEffects.Copy) = DragDropEffects.Copy Then
                e.Effect = DragDropEffects.Copy
            ElseIf (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
        End If
    End Sub
    ''' <summary>
    ''' A drag starts only for a left-button drag of a tree node after MouseDown has set the drag
    ''' box. It carries a new row control built from the node's tag, text, name and image.
    ''' </summary>
    Private Sub TreeView1_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles TreeView1.ItemDrag
        If e.Item.GetType IsNot GetType(TreeNode) Then Exit Sub
        If (e.Button And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then
            If dragBoxFromMouseDown <> Rectangle.Empty Then
                Try
                Catch
                Finally
                    '拉动   
                    screenOffset = System.Windows.Forms.SystemInformation.WorkingArea.Location
                    Dim itemNode As TreeNode = e.Item
                    ' Nodes tagged NoDragMove are never dragged.
                    If itemNode.Tag <> Enum_NodeType.NoDragMove Then
                        Dim dragRow As New DefineRow_HGM6100N(itemNode.Tag)
                        dragRow.DispalyText = itemNode.Text
                        ' The node name "1" to "11" becomes the row's NodeIndex. DataToArray later
                        ' writes this number back into the page words.
                        dragRow.NodeIndex = Val(itemNode.Name)
                        dragRow.PictureBox1.Image = Me.ImageList1.Images(itemNode.ImageIndex)
                        SetStatusRow(dragRow)
                        ' The drag offers only Copy, so the node stays in the tree after it is
                        ' dropped.
                        Dim finalDropEffect As DragDropEffects = Me.DoDragDrop(dragRow, DragDropEffects.Copy)
                    End If
                End Try
            End If
        End If
    End Sub
    Private Sub TreeView1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView1.MouseMove
    End Sub
    Private Sub TreeView1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' A press on a node marks the drag box that ItemDrag needs before it starts the drag.
        dragNode = TreeView1.GetNodeAt(e.X, e.Y)
        If dragNode Is Nothing Then
            dragBoxFromMouseDown = Rectangle.Empty
        Else
            Dim dragSize As Size = SystemInformation.DragSize
            ' The box has the system drag size and is centred on the press point. It stays set
            ' until MouseUp clears it.
            dragBoxFromMouseDown = New Rectangle(New Point(e.X - (dragSize.Width \ 2), e.Y - (dragSize.Height \ 2)), dragSize)
        End If
    End Sub
    Private Sub TreeView1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView1.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub
    Private Sub TreeView1_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles TreeView1.QueryContinueDrag
        Dim frm As Form = Me.TreeView1.FindForm
        ' The drag is cancelled once the mouse, shifted by screenOffset, moves outside the form's
        ' desktop bounds on any side.
        If ((MousePosition.X - screenOffset.X) < frm.DesktopBounds.Left) Or ((MousePosition.X - screenOffset.X) > frm.DesktopBounds.Right) Or ((MousePosition.Y - screenOffset.Y) < frm.DesktopBounds.Top) Or ((MousePosition.Y - screenOffset.Y) > frm.DesktopBounds.Bottom) Then e.Action = DragAction.Cancel
    End Sub

    '加载树节点初始化
    Private Sub LoadTreeview()
        ' The node names "1" to "11" are the numbers stored in the page words. ReadValue finds
        ' rows by these names, so they must match what saved data holds.
        TreeView1.Nodes.Clear()
        TreeView1.BeginUpdate()
        If Language = _Language.简体中文 Then
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "1", "      1500rpm     1 发动机转速")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "2", "      60℃        2 冷却液温度(输入口3)")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "3", "      1000kPa     3 机油压力(输入口4)")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "4", "      24.5V       4 电池电压")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "5", "      24.5V       5 充电机电压")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "6", "      输出        6 输出口状态")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "7", "      60℃        7 传感器(输入口)1")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "8", "      60℃        8 传感器(输入口)2")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "9", "                  9 保留")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "10", "      100h        10 累计运行")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "11", "    10km/h        11 车速")
        ElseIf Language = _Language.繁體中文 Then
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "1", "      1500rpm     1 發動機轉速")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "2", "      60℃        2 冷卻液溫度(輸入口3)")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "3", "      1000kPa     3 機油壓力(輸入口4)")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "4", "      24.5V       4 電池電壓")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "5", "      24.5V       5 充電機電壓")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "6", "      輸出        6 輸出口狀態")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "7", "      60℃        7 傳感器(輸入口)1")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "8", "      60℃        8 傳感器(輸入口)2")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "9", "                  9 保留")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "10", "      100h        10 累計運行")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "11", "    10km/h        11 車速")
        Else
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "1", "      1500rpm     1 Engine Speed")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "2", "      60℃        2 Coolant Temp(Input3)")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "3", "      1000kPa     3 Oil Press(Input4)")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "4", "      24.5V       4 Bat.Volt")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "5", "      24.5V       5 ChargeVolt")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "6", "      Output      6 Output")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "7", "      60℃        7 Sensor(Input) 1")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "8", "      60℃        8 Sensor(Input) 2")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "9", "                  9 Reserved")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "10", "      100h        10 Total Run")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType.HalfRow_Str, "11", "    10km/h        11 Car Speed")
        End If
        TreeView1.EndUpdate()
    End Sub
    ''' <summary>
    ''' The same image index is used for the node's normal and selected states. The node type is
    ''' kept in Tag, where ItemDrag and ReadValue read it.
    ''' </summary>
    Private Sub AddNode(ByRef FNode As TreeNodeCollection, _
                           ByVal ImageIndex As Integer, _
                           ByVal NodeType As Enum_NodeType, _
                           ByVal strName As String, _
                           ByVal strText As String)
        Dim tempNode As New TreeNode(strText, ImageIndex, ImageIndex)
        tempNode.Name = strName
        tempNode.Tag = NodeType
        FNode.Add(tempNode)
    End Sub

    ''' <summary>
    ''' A status row is turned into a full-width text row with fixed stop-mode text in the current
    ''' language. Rows of other types are left unchanged.
    ''' </summary>
    Private Sub SetStatusRow(ByRef tempDefineRow As DefineRow_HGM6100N)
        If tempDefineRow.NodeType = Enum_NodeType.StatusRow Then
            If Language = _Language.简体中文 Then
                tempDefineRow.DispalyText = "停机模式              "
            ElseIf Language = _Language.繁體中文 Then
                tempDefineRow.DispalyText = "停機模式              "
            Else
                tempDefineRow.DispalyText = "Stop mode             "
            End If
            tempDefineRow.NodeType = Enum_NodeType.FullRow_Str
        End If
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
    End Sub
    ''' <summary>
    ''' Loads the page words from a .upg text file. One value is read per field until the end of the
    ''' file or until the array is full.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim SaveFlag_1 As Integer
        Dim DataInt As UInt16, bufstr As String, i As UInt16
        Dim openfile As New System.Windows.Forms.OpenFileDialog
        Dim rfilename As String = ""
        DataInt = 0
        i = 0
        bufstr = ""
        Try
            openfile.Filter = "UPG(*.upg)|*.upg"
            If openfile.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                Dim PathName As String = openfile.FileName
                SaveFlag_1 = FreeFile()
                FileOpen(SaveFlag_1, PathName, OpenMode.Input)
                ' The array is cleared first, so a short file leaves the remaining words at zero.
                Array.Clear(UserPageData, 0, UserPageData.Length)
                Do While Not EOF(SaveFlag_1)
                    Input(SaveFlag_1, bufstr)
                    ' Val turns text that is not a number into 0. A value too large for a UShort
                    ' throws, and the Catch below shows the file error message.
                    UserPageData(DataInt) = Val(bufstr) : DataInt += 1
                    If DataInt >= UserPageData.Length Then Exit Do
                Loop
                ' Theme 2 also rebuilds FlowLayoutPanel2. With theme 0 the words are loaded but no
                ' page control is rebuilt.
                If Me.ComboBox1.SelectedIndex = 1 Then
                    ReadValue(Me.FlowLayoutPanel2, 1, True)
                ElseIf Me.ComboBox1.SelectedIndex = 2 Then
                    ReadValue(Me.FlowLayoutPanel3, 2, True)
                    ' FlowLayoutPanel2 is rebuilt as well, because WriteValue commits from it.
                    ReadValue(Me.FlowLayoutPanel2, 1, True)
                End If
            End If
        Catch ex As Exception
            MsgBox(Info(info_Text.打开文件时出错), MsgBoxStyle.Exclamation, Info(info_Text.保存))
        Finally
            FileClose(SaveFlag_1)
        End Try
    End Sub
    ''' <summary>
    ''' Saves the page words to a .upg text file, one number per line.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim dlg As New SaveFileDialog
        Dim i As Integer = 0, Cnt As Integer = 0, SaveFlag As Integer = 0

        With dlg
            .FileName = ""
            .Filter = "UPG(*.upg)|*.upg"
            If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                Try
                    ' A name shorter than five characters, or one that does not end in ".upg" (any
                    ' case), returns without writing a file.
                    If Len(.FileName) < 5 Then Return
                    If LCase(Mid(.FileName, Len(.FileName) - 3, 4)) <> ".upg" Then Return
                    ' The words are packed from the panel of the selected theme. With theme 0,
                    ' UserPageData is written exactly as it is.
                    Select Case ComboBox1.SelectedIndex
                        Case 1 : DataToArray(Me.FlowLayoutPanel2)
                        Case 2 : DataToArray(Me.FlowLayoutPanel3)
                    End Select

                    SaveFlag = FreeFile()
                    FileOpen(SaveFlag, .FileName, OpenMode.Output)
                    For i = 0 To UserPageData.Length - 1
                        Print(SaveFlag, CStr(UserPageData(i)) & vbNewLine)
                    Next
                    MsgBox(Info(info_Text.文件保存成功), MsgBoxStyle.Exclamation, Info(info_Text.保存))
                Catch ex As Exception
                    MsgBox(Info(info_Text.错误))
                Finally
                    FileClose(SaveFlag)
                End Try
            End If
        End With
    End Sub
    ''恢复默认
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Entries 0 to 20 are reset from InitValue_Config_1700, and entries 21 to 50 are set to
        ' zero. ReadValue then rebuilds the pages from the config list.
        Define_HED200.BigConfig_1700.ConfigList(0).IndataValue = InitValue_Config_1700(0)
        Define_HED200.BigConfig_1700.ConfigList(1).IndataValue = InitValue_Config_1700(1)
        Define_HED200.BigConfig_1700.ConfigList(2).IndataValue = InitValue_Config_1700(2)
        Define_HED200.BigConfig_1700.ConfigList(3).IndataValue = InitValue_Config_1700(3)
        Define_HED200.BigConfig_1700.ConfigList(4).IndataValue = InitValue_Config_1700(4)
        Define_HED200.BigConfig_1700.ConfigList(5).IndataValue = InitValue_Config_1700(5)
        Define_HED200.BigConfig_1700.ConfigList(6).IndataValue = InitValue_Config_1700(6)
        Define_HED200.BigConfig_1700.ConfigList(7).IndataValue = InitValue_Config_1700(7)
        Define_HED200.BigConfig_1700.ConfigList(8).IndataValue = InitValue_Config_1700(8)
        Define_HED200.BigConfig_1700.ConfigList(9).IndataValue = InitValue_Config_1700(9)
        Define_HED200.BigConfig_1700.ConfigList(10).IndataValue = InitValue_Config_1700(10)
        Define_HED200.BigConfig_1700.ConfigList(11).IndataValue = InitValue_Config_1700(11)
        Define_HED200.BigConfig_1700.ConfigList(12).IndataValue = InitValue_Config_1700(12)
        Define_HED200.BigConfig_1700.ConfigList(13).IndataValue = InitValue_Config_1700(13)
        Define_HED200.BigConfig_1700.ConfigList(14).IndataValue = InitValue_Config_1700(14)
        Define_HED200.BigConfig_1700.ConfigList(15).IndataValue = InitValue_Config_1700(15)
        Define_HED200.BigConfig_1700.ConfigList(16).IndataValue = InitValue_Config_1700(16)
        Define_HED200.BigConfig_1700.ConfigList(17).IndataValue = InitValue_Config_1700(17)
        Define_HED200.BigConfig_1700.ConfigList(18).IndataValue = InitValue_Config_1700(18)
        Define_HED200.BigConfig_1700.ConfigList(19).IndataValue = InitValue_Config_1700(19)
        Define_HED200.BigConfig_1700.ConfigList(20).IndataValue = InitValue_Config_1700(20)
        For i As Integer = 1 To 30
            Define_HED200.BigConfig_1700.ConfigList(20 + i).IndataValue = 0
        Next
        ReadValue(Me.FlowLayoutPanel2, 1)
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' One-shot reload. The timer turns itself off after rebuilding the pages once.
        ReadValue(Me.FlowLayoutPanel2, 1) : Me.Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Moving the mouse onto the form, the tree or the surrounding frames hides the page and row
    ''' buttons, as the page area does.
    ''' </summary>
    Private Sub Frm_UserPage_HGM6100N_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter, Panel1.MouseEnter, GroupBox1.MouseEnter, TreeView1.MouseEnter
        If CurrentRow Is Nothing = False Then CurrentRow.SetButtonVisible(False)
        If CurrentPage Is Nothing = False Then CurrentPage.SetButtonVisible(False)
    End Sub

    Private Sub Frm_UserPage_HGM6100N_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Me.HorizontalScroll.Value = 0
    End Sub
    Private Sub Frm_UserPage_HGM6100N_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' A form wider than Panel1 centres it. For example, a form 1000 wide and a panel 800 wide
        ' put the panel's left edge at 100. A narrower form pins the panel at 10.
        If Me.Width > Me.Panel1.Width Then
            Me.HorizontalScroll.Value = 0
            Me.Panel1.Left = (Me.Width - Me.Panel1.Width) / 2
        Else
            Me.HorizontalScroll.Value = 0
            Me.Panel1.Left = 10
        End If
    End Sub
End Class
