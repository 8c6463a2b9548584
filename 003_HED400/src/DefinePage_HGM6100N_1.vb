' Lays out one page tile inside a FlowLayoutPanel of pages; the tile holds row nodes in
' TableLayoutPanel1, and the PageType setter switches it between a normal page, a trailing "new
' page" placeholder, and two full-page kinds. Hovering a tile shows its move, delete and insert
' buttons; UserPageDefine_HGM6100N.CurrentPage_1 and CurrentRow track which page and row have
' buttons showing. Dragging the move handle (PictureBox2) reorders pages, and dropping a
' DefineRow_HGM6100N onto the table places a row. Every reorder, insert or delete here ends with
' SetPageID(parent). The panel holds at most UserPageDefine_HGM6100N.PageCount pages, and the last
' one may be a placeholder.
Imports SmartGen.Common
Imports System.ComponentModel

Public Class DefinePage_HGM6100N_1
    ''' <summary>
    ''' PictureBox2_MouseMove starts a drag only while this is not Rectangle.Empty and the pointer
    ''' has moved outside it; PictureBox2_MouseUp resets it to Empty.
    ''' </summary>
    Dim dragBoxFromMouseDown As Rectangle '拖动容器
    ''' <summary>
    ''' Set to the working-area origin just before a drag starts; PictureBox2_QueryContinueDrag
    ''' subtracts it from the screen pointer before comparing with the form's desktop bounds.
    ''' </summary>
    Dim screenOffset As Point
    Private _PageType As Enum_PageType
    <Description("节点显示类型")> _
    Public Property PageType() As Enum_PageType
        Get
            Return _PageType
        End Get
        Set(ByVal value As Enum_PageType)
            ' The field is stored before the Select so anything inside the cases that reads
            ' PageType already sees the new value.
            _PageType = value
            ' Switching back to NormalPage re-enables the table but does not restore rows; the
            ' other three cases dispose them, so a page that leaves NormalPage comes back empty.
            Select Case _PageType
                Case Enum_PageType.NormalPage
                    Me.TableLayoutPanel1.Enabled = True
                    ' The caption follows the global Language setting: simplified Chinese,
                    ' traditional Chinese, or English for any other value.
                    If Language = _Language.Chinese Then
                        Me.Label7.Text = "正常运行"
                    ElseIf Language = _Language.TotalChinese Then
                        Me.Label7.Text = "正常運行"
                    Else
                        Me.Label7.Text = "Normal Running"
                    End If
                    Me.PicNewPage.Visible = False
                Case Enum_PageType.NewPage '只有标头
                    ' The row controls are detached from the table and disposed.
                    ClearAndDispose(Me.TableLayoutPanel1.Controls)
                    ' Placeholder and full pages keep the table disabled so it takes no mouse
                    ' input; only a NormalPage table is enabled.
                    Me.TableLayoutPanel1.Enabled = False
                    Me.PicNewPage.Visible = True
                Case Enum_PageType.FullPage_Alarm '标头把容器填满
                    ClearAndDispose(Me.TableLayoutPanel1.Controls)
                    Me.TableLayoutPanel1.Enabled = False
                    Me.PicNewPage.Visible = False
                Case Enum_PageType.FullPage_UserPage '标头把容器填满
                    ClearAndDispose(Me.TableLayoutPanel1.Controls)
                    Me.TableLayoutPanel1.Enabled = False
                    Me.PicNewPage.Visible = False
            End Select
        End Set
    End Property
    ''' <summary>
    ''' The panel can hold pages of either DefinePage_HGM6100N or this class, so the placeholder
    ''' test checks both; any other control type fails the CType cast with InvalidCastException.
    ''' </summary>
    Private Shared Function IsNewPage(ByVal page As Control) As Boolean
        If TypeOf page Is DefinePage_HGM6100N Then
            Return CType(page, DefinePage_HGM6100N).PageType = Enum_PageType.NewPage
        End If
        Return CType(page, DefinePage_HGM6100N_1).PageType = Enum_PageType.NewPage
    End Function
    ''' <summary>
    ''' 无参构造函数
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        AddHandler PictureBox2.MouseDown, AddressOf PictureBox2_MouseDown
    End Sub
    ''' <summary>
    ''' 有参即设置了节点类型的
    ''' </summary>
    ''' <param name="_PageType"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal _PageType As Enum_PageType)
        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.PageType = _PageType
        ' The MouseDown handler is attached in code rather than with Handles, so both constructors
        ' must attach it; here it is attached after PageType has been applied.
        AddHandler PictureBox2.MouseDown, AddressOf PictureBox2_MouseDown
    End Sub
    Private Sub PictureBox3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseUp
        ' Close-button image states: red on hover and on release, gray on press and on leave.
        PictureBox3.Image = My.Resources.关闭红
    End Sub

    Private Sub PictureBox3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        PictureBox3.Image = My.Resources.关闭灰
    End Sub

    Private Sub PictureBox3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseEnter
        PictureBox3.Image = My.Resources.关闭红
        ' Entering the page's close button hides the current row's buttons, so a row's buttons and
        ' this page's buttons are not both shown.
        If UserPageDefine_HGM6100N.CurrentRow IsNot Nothing Then
            UserPageDefine_HGM6100N.CurrentRow.SetButtonVisible(False)
        End If

    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        PictureBox3.Image = My.Resources.关闭灰
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    ''' <summary>
    ''' PictureBox2 is the move handle; its hover image and row-button hiding work the same way as
    ''' the close button's.
    ''' </summary>
    Private Sub PictureBox2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseEnter
        PictureBox2.Image = My.Resources.movered
        If UserPageDefine_HGM6100N.CurrentRow IsNot Nothing Then
            UserPageDefine_HGM6100N.CurrentRow.SetButtonVisible(False)
        End If
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.Image = My.Resources.move
    End Sub
    ''' <summary>
    ''' 显示或者隐藏上面一排按钮
    ''' </summary>
    ''' <param name="isShow">默认为false,不显示</param>
    ''' <remarks></remarks>
    Public Sub SetButtonVisible(Optional ByVal isShow As Boolean = False)
        ' A placeholder never shows buttons, even when isShow is True.
        If isShow And PageType <> Enum_PageType.NewPage Then
            PictureBox2.Visible = True
            PictureBox3.Visible = True
            ' The insert arrows appear whenever the panel is below capacity. For example, with
            ' PageCount 8 and 7 controls, both arrows show.
            If Me.Parent.Controls.Count < UserPageDefine_HGM6100N.PageCount Then
                PicLeftNew.Visible = True
                PicRightNew.Visible = True
            ElseIf Me.Parent.Controls.Count = UserPageDefine_HGM6100N.PageCount Then
                If TypeOf Me.Parent.Controls.Item(UserPageDefine_HGM6100N.PageCount - 1) Is DefinePage_HGM6100N Then
                    If CType(Me.Parent.Controls.Item(UserPageDefine_HGM6100N.PageCount - 1), DefinePage_HGM6100N).PageType = Enum_PageType.NewPage Then
                        PicLeftNew.Visible = True
                        PicRightNew.Visible = True
                    End If
                Else
                    If CType(Me.Parent.Controls.Item(UserPageDefine_HGM6100N.PageCount - 1), DefinePage_HGM6100N_1).PageType = Enum_PageType.NewPage Then
                        PicLeftNew.Visible = True
                        PicRightNew.Visible = True
                    End If
                End If

            End If

        Else
            ' With the default isShow=False, calling SetButtonVisible() hides all four buttons;
            ' MouseEnter_Define relies on this to clear the previous page.
            PictureBox2.Visible = False
            PictureBox3.Visible = False
            PicLeftNew.Visible = False
            PicRightNew.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' CurrentPage_1 is shared across all pages of this class. The previously hovered page is
    ''' hidden before this page is recorded and shown, so moving between pages leaves only the
    ''' newest page's buttons visible.
    ''' </summary>
    Public Sub MouseEnter_Define()
        If UserPageDefine_HGM6100N.CurrentPage_1 Is Nothing Then
            UserPageDefine_HGM6100N.CurrentPage_1 = Me
        Else
            If UserPageDefine_HGM6100N.CurrentPage_1 IsNot Me Then
                UserPageDefine_HGM6100N.CurrentPage_1.SetButtonVisible()
            End If
            UserPageDefine_HGM6100N.CurrentPage_1 = Me
        End If
        SetButtonVisible(True)
    End Sub
    Private Sub DefinePage_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles _
        Me.DragDrop, PicNewPage.DragDrop, PictureBox3.DragDrop, Panel1.DragDrop, PictureBox2.DragDrop
        ' Only pages of this class are reordered here; any other data dropped on these child
        ' controls is ignored.
        If e.Data.GetDataPresent(GetType(DefinePage_HGM6100N_1)) Then
            Dim Node As DefinePage_HGM6100N_1 = e.Data.GetData(GetType(DefinePage_HGM6100N_1))
            ' This goes through the overloaded = operator, which compares identity, so dropping a
            ' page onto itself changes nothing.
            If Node = Me Then Exit Sub

            Dim parent As System.Windows.Forms.FlowLayoutPanel = Me.Parent
            ' Dropping on the right half places the dragged page after this one, and the left half
            ' places it before. The IndexOf check offsets the index because SetChildIndex removes
            ' the node before reinserting it.
            Dim posInControl As Point = Me.PointToClient(Control.MousePosition)
            If posInControl.X > Me.Width / 2 Then
                ' For example, with A,B,C,D at 0..3: drop A on C's right half and
                ' SetChildIndex(A,2) gives B,C,A,D. Drop D on B's right half and
                ' SetChildIndex(D,2) gives A,B,D,C.
                If parent.Controls.IndexOf(Node) < parent.Controls.IndexOf(Me) Then
                    parent.Controls.SetChildIndex(Node, parent.Controls.IndexOf(Me))
                Else
                    parent.Controls.SetChildIndex(Node, parent.Controls.IndexOf(Me) + 1)
                End If
            Else
                ' For example, drop A on C's left half and SetChildIndex(A,1) gives B,A,C,D. Drop
                ' D on B's left half and SetChildIndex(D,1) gives A,D,B,C.
                If parent.Controls.IndexOf(Node) < parent.Controls.IndexOf(Me) Then
                    parent.Controls.SetChildIndex(Node, parent.Controls.IndexOf(Me) - 1)
                Else
                    parent.Controls.SetChildIndex(Node, parent.Controls.IndexOf(Me))
                End If
            End If
            ' The panel order has changed, so SetPageID is rerun on the whole panel.
            Call SetPageID(parent)

        End If

    End Sub

    Private Sub DefinePage_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles _
        Me.DragEnter, PicNewPage.DragEnter, PictureBox3.DragEnter, Panel1.DragEnter, PictureBox2.DragEnter
        If e.Data.GetDataPresent(GetType(DefinePage_HGM6100N_1)) Then
            Dim Node As DefinePage_HGM6100N_1 = e.Data.GetData(GetType(DefinePage_HGM6100N_1))
            ' A placeholder refuses page drops, so no page can be moved onto or around the
            ' trailing slot through it.
            If PageType = Enum_PageType.NewPage Then
                e.Effect = DragDropEffects.None
                Exit Sub
            End If
            ' Copy is preferred when the source allows it; this class starts its own page drags
            ' with Move only, so page drags here resolve to Move.
            If (e.AllowedEffect And DragDropEffects.Copy) = DragDropEffects.Copy Then
                e.Effect = DragDropEffects.Copy
            ElseIf (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If

        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub DefinePage_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        ' The page's own hover makes it current and hides any row's buttons.
        MouseEnter_Define()
        If UserPageDefine_HGM6100N.CurrentRow IsNot Nothing Then
            UserPageDefine_HGM6100N.CurrentRow.SetButtonVisible(False)
        End If
    End Sub

    Private Sub DefinePage_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        If UserPageDefine_HGM6100N.CurrentRow IsNot Nothing Then
            UserPageDefine_HGM6100N.CurrentRow.SetButtonVisible(False)
        End If
    End Sub

    Private Sub TableLayoutPanel1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TableLayoutPanel1.DragDrop
        '拖放到节点内的
        If e.Data.GetDataPresent(GetType(DefineRow_HGM6100N)) Then
            Dim Node As DefineRow_HGM6100N = e.Data.GetData(GetType(DefineRow_HGM6100N))
            ' A full-page node does not become a child here; it only converts the page, and the
            ' PageType setter disposes the existing rows.
            If Node.NodeType = Enum_NodeType.FullPage_Alarm Then
                Me.PageType = Enum_PageType.FullPage_Alarm
                Exit Sub
            ElseIf Node.NodeType = Enum_NodeType.FullPage_UserPage Then
                Me.PageType = Enum_PageType.FullPage_UserPage
                Exit Sub
            End If
            ' Both positions are 0, so every row dropped through this handler targets the first
            ' table row, starting at column 0.
            Dim posRow As Integer = 0
            Dim posCol As Integer = 0
            If posRow > 1 Or posCol > 1 Then Exit Sub
            Select Case Node.NodeType
                ' A two-column node first removes, through DeleteMe, whatever occupies both cells
                ' of the target row, then spans both columns.
                Case Enum_NodeType.TwoRow, Enum_NodeType.TwoRow2, Enum_NodeType.TwoRow3 '2行Node，先删除原位置的，加到2列中
                    If Me.TableLayoutPanel1.GetControlFromPosition(0, posRow) IsNot Nothing Then
                        CType(Me.TableLayoutPanel1.GetControlFromPosition(0, posRow), DefineRow_HGM6100N).DeleteMe()
                    End If
                    If Me.TableLayoutPanel1.GetControlFromPosition(1, posRow) IsNot Nothing Then
                        CType(Me.TableLayoutPanel1.GetControlFromPosition(1, posRow), DefineRow_HGM6100N).DeleteMe()
                    End If
                    If Me.TableLayoutPanel1.GetColumnSpan(Node) <> 2 Then
                        Me.TableLayoutPanel1.SetColumnSpan(Node, 2)
                    End If
                    posCol = 0
                ' A single-column node may arrive with a span of 2 from an earlier placement, so
                ' its span is reset to 1.
                Case Enum_NodeType.Row1, Enum_NodeType.Row2, Enum_NodeType.Row3 '1行Node，先要设置合并单元格为1
                    Me.TableLayoutPanel1.SetColumnSpan(Node, 1)
            End Select
            ' Move detaches the node from its old container first. With Copy, nothing is removed
            ' here, but Controls.Add below still reparents the same control instance.
            If e.Effect = DragDropEffects.Move Then
                Node.Parent.Controls.Remove(Node)
            ElseIf e.Effect = DragDropEffects.Copy Then
            End If
            ' The cell position is registered before Add so the control lands in that cell instead
            ' of the next free one.
            Me.TableLayoutPanel1.SetCellPosition(Node, New System.Windows.Forms.TableLayoutPanelCellPosition(posCol, posRow))
            Me.TableLayoutPanel1.Controls.Add(Node)
            ' Back-reference so the row knows which page holds it.
            Node.ParentPage_1 = Me
        ElseIf e.Data.GetDataPresent(GetType(DefinePage_HGM6100N_1)) Then
            '放到容器Page中的
            Dim Node As DefinePage_HGM6100N_1 = e.Data.GetData(GetType(DefinePage_HGM6100N_1))
            ' Pages dropped onto the table are reordered exactly as in DefinePage_DragDrop, using
            ' the same left and right halves.
            If Node = Me Then Exit Sub

            Dim parent As System.Windows.Forms.FlowLayoutPanel = Me.Parent
            Dim posInControl As Point = Me.PointToClient(Control.MousePosition)
            If posInControl.X > Me.Width / 2 Then
                If parent.Controls.IndexOf(Node) < parent.Controls.IndexOf(Me) Then
                    parent.Controls.SetChildIndex(Node, parent.Controls.IndexOf(Me))
                Else
                    parent.Controls.SetChildIndex(Node, parent.Controls.IndexOf(Me) + 1)
                End If
            Else
                If parent.Controls.IndexOf(Node) < parent.Controls.IndexOf(Me) Then
                    parent.Controls.SetChildIndex(Node, parent.Controls.IndexOf(Me) - 1)
                Else
                    parent.Controls.SetChildIndex(Node, parent.Controls.IndexOf(Me))
                End If
            End If
            Call SetPageID(parent)

        End If
    End Sub
    Private Sub PicNewPage_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        PicNewPage.MouseEnter
        ' Add-page button image states: version 2 on hover and release, version 1 on press and
        ' leave.
        PicNewPage.Image = My.Resources.加页2
    End Sub

    Private Sub PicNewPage_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        PicNewPage.MouseLeave
        PicNewPage.Image = My.Resources.加页1
    End Sub


    Private Sub PicNewPage_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        PicNewPage.MouseDown
        PicNewPage.Image = My.Resources.加页1
    End Sub

    Private Sub PicNewPage_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        PicNewPage.MouseUp
        PicNewPage.Image = My.Resources.加页2
    End Sub

    Private Sub Panel1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.MouseEnter, _
        TableLayoutPanel1.MouseEnter
        ' Child panels forward their mouse-enter to the page's own OnMouseEnter, which raises
        ' MouseEnter and so runs DefinePage_MouseEnter even when the pointer enters over a child.
        MyBase.OnMouseEnter(e)
    End Sub
    Private Sub Panel1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Panel1.MouseLeave
        ' Leaving Panel1 is forwarded the same way, so DefinePage_MouseLeave also hides the
        ' current row's buttons.
        MyBase.OnMouseLeave(e)
    End Sub
    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Dim result As MsgBoxResult
        ' The prompt and title are localized text looked up through Common_HED300.Info; Cancel
        ' aborts the delete.
        result = MsgBox(Common_HED300.Info(ParaSet_HED300.info_Text.确定删除吗, 0), MsgBoxStyle.Information + MsgBoxStyle.OkCancel, Common_HED300.Info(ParaSet_HED300.info_Text.警告, 0))
        If result = MsgBoxResult.Cancel Then Exit Sub
        Dim parent As System.Windows.Forms.FlowLayoutPanel = Me.Parent
        ' The page is removed before counting. If the panel drops from full to one short and its
        ' new last control is not a placeholder, a placeholder is appended so a free slot is
        ' offered again.
        parent.Controls.Remove(Me)
        If parent.Controls.Count = UserPageDefine_HGM6100N.PageCount - 1 Then
            ' For example, with PageCount 8, seven controls remain after removal, and index 6
            ' (PageCount-2) is the last one.
            If Not IsNewPage(parent.Controls.Item(UserPageDefine_HGM6100N.PageCount - 2)) Then
                Dim P As New DefinePage_HGM6100N_1
                P.PageType = Enum_PageType.NewPage
                parent.Controls.Add(P)
            End If

        End If
        Call SetPageID(parent)
        ' Dispose is posted to run after this Click handler returns, because the handler is still
        ' executing on this page's own PictureBox3.
        parent.BeginInvoke(New MethodInvoker(AddressOf Me.Dispose))
        Exit Sub
    End Sub

    ''' <summary>
    ''' Row nodes are always accepted on the table. A dragged placeholder page leaves e.Effect
    ''' untouched, while other pages get Copy or Move by the same preference as the page handlers.
    ''' </summary>
    Private Sub TableLayoutPanel1_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TableLayoutPanel1.DragEnter
        If e.Data.GetDataPresent(GetType(DefineRow_HGM6100N)) Then
            If (e.AllowedEffect And DragDropEffects.Copy) = DragDropEffects.Copy Then
                e.Effect = DragDropEffects.Copy
            ElseIf (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
        ElseIf e.Data.GetDataPresent(GetType(DefinePage_HGM6100N_1)) Then
            Dim thisObj As DefinePage_HGM6100N_1 = e.Data.GetData(GetType(DefinePage_HGM6100N_1))
            If thisObj.PageType = Enum_PageType.NewPage Then
                Exit Sub
            End If
            If (e.AllowedEffect And DragDropEffects.Copy) = DragDropEffects.Copy Then
                e.Effect = DragDropEffects.Copy
            ElseIf (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub PictureBox4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' sender is typed Object, so .Image is resolved by late binding at run time.
        sender.Image = My.Resources.关闭灰
    End Sub

    Private Sub PictureBox4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.Image = My.Resources.关闭红
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.Image = My.Resources.关闭灰
    End Sub

    Private Sub PictureBox4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        sender.Image = My.Resources.关闭红
    End Sub

    Private Sub Label1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.OnMouseEnter(e)
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PageType = Enum_PageType.NormalPage
    End Sub

    Private Sub PnlUserpage_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.OnMouseEnter(e)
    End Sub

    Private Sub DefinePage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The move handle accepts drops, and its DragEnter and DragDrop are routed to the page
        ' handlers, so a drop over the handle counts as a drop on the page.
        PictureBox2.AllowDrop = True
    End Sub

    Private Sub PictureBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove
        ' A drag starts only while the left button is held and the pointer has left
        ' dragBoxFromMouseDown.
        If (e.Button And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then
            If Me.dragBoxFromMouseDown <> Rectangle.Empty And _
            Not Me.dragBoxFromMouseDown.Contains(e.X, e.Y) Then

                Try
                    '要求确保屏幕坐标
                Catch
                Finally
                    Me.screenOffset = System.Windows.Forms.SystemInformation.WorkingArea.Location
                    ' The page itself is the drag data, matching the
                    ' GetDataPresent(GetType(DefinePage_HGM6100N_1)) checks in the drop handlers.
                    ' DoDragDrop returns only when the drag ends.
                    Dim effect As DragDropEffects = Me.DoDragDrop(Me, _
                         DragDropEffects.Move)


                    If effect = DragDropEffects.None Then
                    End If
                End Try
            End If
        End If
    End Sub

    Private Sub PictureBox2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    Private Sub PictureBox2_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles PictureBox2.QueryContinueDrag

        ' The form containing the handle supplies the desktop bounds used in the comparison below.
        Dim f As Form = Me.PictureBox2.FindForm

        If Control.MousePosition.X - Me.screenOffset.X < f.DesktopBounds.Left Or _
        Control.MousePosition.X - Me.screenOffset.X > f.DesktopBounds.Right Or _
        Control.MousePosition.Y - Me.screenOffset.Y < f.DesktopBounds.Top Or _
        Control.MousePosition.Y - Me.screenOffset.Y > f.DesktopBounds.Bottom Then

        End If
    End Sub

    ''' <summary>
    ''' Defines equality between pages
    ''' </summary>
    ''' <param name="Node1">Node to compare</param>
    ''' <param name="Node2">Node to compare to</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Operator =(ByVal Node1 As DefinePage_HGM6100N_1, _
    ByVal Node2 As DefinePage_HGM6100N_1) As Boolean
        ' Object.Equals accepts Nothing on either side and, with no Equals override in this class,
        ' compares references; the Node = Me checks in the drop handlers use this operator.
        Return System.Object.Equals(Node1, Node2)
    End Operator

    ''' <summary>
    ''' Defines inequality between pages
    ''' </summary>
    ''' <param name="Node1">Node to compare</param>
    ''' <param name="Node2">Node to compare to</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Operator <>(ByVal Node1 As DefinePage_HGM6100N_1, _
    ByVal Node2 As DefinePage_HGM6100N_1) As Boolean
        Return Not (System.Object.Equals(Node1, Node2))
    End Operator

    Private Sub PicLeftNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PicLeftNew.Click
        Dim parent As System.Windows.Forms.FlowLayoutPanel = Me.Parent
        ' At capacity, a page can be added only by dropping the trailing placeholder. If the last
        ' page is a real page, nothing is added. The last control may be either page class.
        If parent.Controls.Count >= UserPageDefine_HGM6100N.PageCount Then
            Dim lastpage As Control = parent.Controls.Item(parent.Controls.Count - 1)
            If IsNewPage(lastpage) Then
                parent.Controls.Remove(lastpage)
            Else
                Exit Sub
            End If
        End If

        ' Inserting on the left gives the new page this page's index, which pushes this page one
        ' place right.
        Dim index As Integer = parent.Controls.IndexOf(Me)
        If index < 0 Then
            index = 0
        End If
        Dim newpage As New DefinePage_HGM6100N_1
        newpage.PageType = Enum_PageType.NormalPage
        ' Add appends at the end, then SetChildIndex moves the page. For example, with
        ' A,B,C(this): A,B,C,N becomes A,B,N,C.
        parent.Controls.Add(newpage)
        parent.Controls.SetChildIndex(newpage, index)
        Call SetPageID(parent)
        ' If the insert filled the panel with real pages, the arrows on this page are hidden
        ' because no slot is left.
        If parent.Controls.Count >= UserPageDefine_HGM6100N.PageCount Then
            Dim lastpage As Control = parent.Controls.Item(parent.Controls.Count - 1)
            If IsNewPage(lastpage) Then

            Else
                PicLeftNew.Visible = False
                PicRightNew.Visible = False
            End If

        Else

        End If

    End Sub

    Private Sub PicRightNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PicRightNew.Click
        Dim parent As System.Windows.Forms.FlowLayoutPanel = Me.Parent
        ' Capacity is handled as for the left arrow: a trailing placeholder is given up for the
        ' new page; otherwise nothing is added.
        If parent.Controls.Count >= UserPageDefine_HGM6100N.PageCount Then
            Dim lastpage As Control = parent.Controls.Item(parent.Controls.Count - 1)
            If IsNewPage(lastpage) Then
                parent.Controls.Remove(lastpage)
            Else
                Exit Sub
            End If
        End If
        ' The index is read after any placeholder removal, so it points just past this page. For
        ' example, with A,B(this),C, the index is 2 and the result is A,B,N,C.
        Dim index As Integer = parent.Controls.IndexOf(Me) + 1
        If index < 0 Then
            index = 0
        End If
        Dim newpage As New DefinePage_HGM6100N_1
        newpage.PageType = Enum_PageType.NormalPage
        parent.Controls.Add(newpage)
        parent.Controls.SetChildIndex(newpage, index)
        Call SetPageID(parent)
        ' As on the left arrow, the arrows are hidden once the panel is full of real pages.
        If parent.Controls.Count >= UserPageDefine_HGM6100N.PageCount Then
            Dim lastpage As Control = parent.Controls.Item(parent.Controls.Count - 1)
            If IsNewPage(lastpage) Then

            Else
                PicLeftNew.Visible = False
                PicRightNew.Visible = False
            End If

        Else

        End If
    End Sub


    Private Sub PicLeftNew_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PicLeftNew.MouseDown
        ' Arrow image states: plain on press and leave, red on hover and release, matching the
        ' other buttons.
        PicLeftNew.Image = My.Resources.LeftNew
    End Sub

    Private Sub PicLeftNew_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PicLeftNew.MouseEnter
        PicLeftNew.Image = My.Resources.LeftNewRed
    End Sub

    Private Sub PicLeftNew_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles PicLeftNew.MouseLeave
        PicLeftNew.Image = My.Resources.LeftNew
    End Sub

    Private Sub PicLeftNew_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PicLeftNew.MouseUp
        PicLeftNew.Image = My.Resources.LeftNewRed
    End Sub

    Private Sub PicRightNew_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PicRightNew.MouseDown
        PicRightNew.Image = My.Resources.RightNew
    End Sub

    Private Sub PicRightNew_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PicRightNew.MouseEnter
        PicRightNew.Image = My.Resources.RightNewRed
    End Sub

    Private Sub PicRightNew_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles PicRightNew.MouseLeave
        PicRightNew.Image = My.Resources.RightNew
    End Sub

    Private Sub PicRightNew_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PicRightNew.MouseUp
        PicRightNew.Image = My.Resources.RightNewRed
    End Sub

    Private Sub PicNewPage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PicNewPage.Click

        Dim parent As System.Windows.Forms.FlowLayoutPanel = Me.Parent
        ' Below capacity, a new normal page is inserted at the placeholder's index, so the
        ' placeholder stays last. For example, with PageCount 4, A,B,P becomes A,B,N,P.
        If parent.Controls.Count < UserPageDefine_HGM6100N.PageCount Then
            Dim newpage As New DefinePage_HGM6100N_1
            newpage.PageType = Enum_PageType.NormalPage
            parent.Controls.Add(newpage)
            parent.Controls.SetChildIndex(newpage, parent.Controls.IndexOf(Me))
        Else
            ' At capacity, the placeholder becomes a normal page itself and uses the final slot.
            ' For example, A,B,C,P becomes four real pages.
            PageType = Enum_PageType.NormalPage
        End If
        Call SetPageID(parent)
    End Sub
End Class
