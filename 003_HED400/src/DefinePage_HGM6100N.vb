' Implements one page tile of a user-page editor strip: the tile holds three alternative row
' grids, a placeholder picture that turns the tile into an add-page button, and hover buttons for
' dragging, deleting and inserting pages on either side. The PageType setter switches the mode,
' enabling or clearing the grids and choosing the caption. Pages are reordered by dragging the
' move handle, which starts DoDragDrop with the page itself; drop handlers on another page move it
' within the parent FlowLayoutPanel and then call SetPageID on that panel. Row controls dropped on
' a grid are placed into the cell under the pointer. Pages share
' UserPageDefine_HGM6100N.CurrentPage, CurrentRow and PageCount, and the insert and delete
' handlers remove or re-add a trailing NewPage placeholder as the child count reaches PageCount.
Imports System.ComponentModel
Imports SmartGen

Public Class DefinePage_HGM6100N
#Region "私有变量"
    ''' <summary>
    ''' Drag threshold box for the move handle: PictureBox2_MouseMove starts a drag only while this
    ''' is not Rectangle.Empty and the pointer has left it, and PictureBox2_MouseUp resets it to
    ''' Rectangle.Empty.
    ''' </summary>
    Private dragBoxFromMouseDown As Rectangle
    ''' <summary>
    ''' Set to the working area's top-left corner just before DoDragDrop, then subtracted from the
    ''' screen mouse position in PictureBox2_QueryContinueDrag.
    ''' </summary>
    Private screenOffset As Point
    ''' <summary>
    ''' Backing field for PageType; assign through the property so the grids, placeholder picture
    ''' and caption are updated with it.
    ''' </summary>
    Private _PageType As Enum_PageType
#End Region

#Region "属性"
    ''' <summary>
    ''' The setter does its work on every assignment, not only on a change, so assigning the current
    ''' value again still re-runs the enabling or clearing below.
    ''' </summary>
    <Description("节点显示类型")> _
    Public Property PageType() As Enum_PageType
        Get
            Return Me._PageType
        End Get
        Set(ByVal value As Enum_PageType)
            Me._PageType = value
            Select Case Me._PageType
                Case Enum_PageType.NormalPage
                    Me.TableLayoutPanel1.Enabled = True
                    Me.TableLayoutPanel2.Enabled = True
                    Me.TableLayoutPanel3.Enabled = True
                    ' Language values 0 and 2 both get the Chinese captions; any other value gets
                    ' the English ones.
                    If Common.Language = 0 Then
                        ' The placeholder picture is hidden only after this check, so it is still
                        ' visible here when a NewPage tile becomes a normal page, and that page
                        ' gets the caption without a layout suffix. Otherwise the first visible
                        ' grid picks the suffix, and a page showing only TableLayoutPanel3 falls
                        ' through to the two-parameter caption.
                        If Me.PicNewPage.Visible = True Then
                            Me.Label7.Text = "正常运行"
                        ElseIf Me.TableLayoutPanel1.Visible = True Then
                            Me.Label7.Text = "正常运行(4参数)"
                        ElseIf Me.TableLayoutPanel2.Visible = True Then
                            Me.Label7.Text = "正常运行(单参数)"
                        Else
                            Me.Label7.Text = "正常运行(两参数)"
                        End If
                    ElseIf Common.Language = 2 Then
                        If Me.PicNewPage.Visible = True Then
                            Me.Label7.Text = "正常运行"
                        ElseIf Me.TableLayoutPanel1.Visible = True Then
                            Me.Label7.Text = "正常运行(4参数)"
                        ElseIf Me.TableLayoutPanel2.Visible = True Then
                            Me.Label7.Text = "正常运行(单参数)"
                        Else
                            Me.Label7.Text = "正常运行(两参数)"
                        End If
                    Else
                        If Me.PicNewPage.Visible = True Then
                            Me.Label7.Text = "Normal Running"
                        ElseIf Me.TableLayoutPanel1.Visible = True Then
                            Me.Label7.Text = "Normal Running(4 Config)"
                        ElseIf Me.TableLayoutPanel2.Visible = True Then
                            Me.Label7.Text = "Normal Running(Single Config)"
                        Else
                            Me.Label7.Text = "Normal Running(Double Config)"
                        End If
                    End If
                    ' Must stay after the caption checks above, which read the placeholder's
                    ' visibility to tell a converted placeholder from a page that was already
                    ' normal.
                    Me.PicNewPage.Visible = False
                ' Every assignment of NewPage or a full-page type removes and disposes all rows of the
                ' three panels, even when the type does not change.
                Case Enum_PageType.NewPage
                    ClearAndDispose(Me.TableLayoutPanel1.Controls)
                    Me.TableLayoutPanel1.Enabled = False
                    ClearAndDispose(Me.TableLayoutPanel2.Controls)
                    Me.TableLayoutPanel2.Enabled = False
                    ClearAndDispose(Me.TableLayoutPanel3.Controls)
                    Me.TableLayoutPanel3.Enabled = False
                    ' The placeholder picture is the click target that PicNewPage_Click uses to
                    ' turn this tile into a real page or to insert one before it.
                    Me.PicNewPage.Visible = True
                    If Common.Language = 0 Then
                        Me.Label7.Text = "正常运行"
                    ElseIf Common.Language = 2 Then
                        Me.Label7.Text = "正常运行"
                    Else
                        Me.Label7.Text = "Normal Running"
                    End If
                ' Full-page types clear and disable every grid and hide the placeholder, but leave
                ' the caption text as it was.
                Case Enum_PageType.FullPage_UserPage
                    ClearAndDispose(Me.TableLayoutPanel1.Controls)
                    Me.TableLayoutPanel1.Enabled = False
                    ClearAndDispose(Me.TableLayoutPanel2.Controls)
                    Me.TableLayoutPanel2.Enabled = False
                    ClearAndDispose(Me.TableLayoutPanel3.Controls)
                    Me.TableLayoutPanel3.Enabled = False
                    Me.PicNewPage.Visible = False
                Case Enum_PageType.FullPage_Alarm
                    ClearAndDispose(Me.TableLayoutPanel1.Controls)
                    Me.TableLayoutPanel1.Enabled = False
                    ClearAndDispose(Me.TableLayoutPanel2.Controls)
                    Me.TableLayoutPanel2.Enabled = False
                    ClearAndDispose(Me.TableLayoutPanel3.Controls)
                    Me.TableLayoutPanel3.Enabled = False
                    Me.PicNewPage.Visible = False
            End Select
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Does not run the PageType setter, so the grids, placeholder picture and caption keep their
    ''' designer state until a caller assigns PageType.
    ''' </summary>
    Sub New()

        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        AddHandler PictureBox2.MouseDown, AddressOf PictureBox2_MouseDown
    End Sub
    ''' <summary>
    ''' PageType is assigned after InitializeComponent because its setter reads and changes the
    ''' designer-created panels, picture and label.
    ''' </summary>
    Sub New(ByVal _PageType As Enum_PageType)

        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.PageType = _PageType
        AddHandler PictureBox2.MouseDown, AddressOf PictureBox2_MouseDown
    End Sub
    ''' <summary>
    ''' PictureBox3 is the page's delete button; its image is red while hovered or after release and
    ''' grey while pressed or after the pointer leaves.
    ''' </summary>
    Private Sub PictureBox3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseUp
        Me.PictureBox3.Image = My.Resources.关闭红
    End Sub

    Private Sub PictureBox3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        Me.PictureBox3.Image = My.Resources.关闭灰
    End Sub

    ''' <summary>
    ''' Entering the page's own button hides the hover buttons of the current row, so row buttons
    ''' and page buttons do not show together.
    ''' </summary>
    Private Sub PictureBox3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseEnter
        Me.PictureBox3.Image = My.Resources.关闭红
        If UserPageDefine_HGM6100N.CurrentRow IsNot Nothing Then
            UserPageDefine_HGM6100N.CurrentRow.SetButtonVisible(False)
        End If
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        Me.PictureBox3.Image = My.Resources.关闭灰
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    ''' <summary>
    ''' PictureBox2 is the move handle; hovering it swaps in the highlighted image and hides the
    ''' current row's buttons, as the delete button does.
    ''' </summary>
    Private Sub PictureBox2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseEnter
        Me.PictureBox2.Image = My.Resources.movered
        If UserPageDefine_HGM6100N.CurrentRow IsNot Nothing Then
            UserPageDefine_HGM6100N.CurrentRow.SetButtonVisible(False)
        End If
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        Me.PictureBox2.Image = My.Resources.move
    End Sub

    ''' <summary>
    ''' Shows the move and delete buttons only when isShow is True and the page is not the NewPage
    ''' placeholder; every other call, including the default argument, hides those and the
    ''' insert-left and insert-right pictures. When showing, the page must have a parent, because
    ''' the parent's child count is read.
    ''' </summary>
    Public Sub SetButtonVisible(Optional ByVal isShow As Boolean = False)
        If isShow = True And Me.PageType <> Enum_PageType.NewPage Then
            Me.PictureBox2.Visible = True
            Me.PictureBox3.Visible = True
            If Me.Parent.Controls.Count < UserPageDefine_HGM6100N.PageCount Then

            ElseIf Me.Parent.Controls.Count = UserPageDefine_HGM6100N.PageCount Then
                If CType(Me.Parent.Controls(UserPageDefine_HGM6100N.PageCount - 1), DefinePage_HGM6100N).PageType = Enum_PageType.NewPage Then

                End If
            End If
        Else
            Me.PictureBox2.Visible = False
            Me.PictureBox3.Visible = False
            Me.PicLeftNew.Visible = False
            Me.PicRightNew.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Keeps one current page in UserPageDefine_HGM6100N.CurrentPage: moving from page A to page B
    ''' hides A's buttons, records B, then shows B's buttons. Re-entering the current page skips the
    ''' hide and shows its buttons again.
    ''' </summary>
    Public Sub MouseEnter_Define()
        If UserPageDefine_HGM6100N.CurrentPage Is Nothing Then
            UserPageDefine_HGM6100N.CurrentPage = Me
        Else
            If UserPageDefine_HGM6100N.CurrentPage IsNot Me Then
                UserPageDefine_HGM6100N.CurrentPage.SetButtonVisible(False)
            End If
            UserPageDefine_HGM6100N.CurrentPage = Me
        End If
        Me.SetButtonVisible(True)
    End Sub
#Region "页拖动"
    ''' <summary>
    ''' Reorders pages when a page is dropped on this page's surface, handle, delete button, inner
    ''' panel or placeholder picture. SetChildIndex takes the dragged page out and reinserts it at
    ''' the index given, so the index depends on which side it came from. With [A,B,C,D], dropping A
    ''' on C's right half gives index 2 and [B,C,A,D]; dropping D on B's right half gives index 2
    ''' and [A,B,D,C]; dropping A on C's left half gives index 1 and [B,A,C,D].
    ''' </summary>
    Private Sub DefinePage_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragDrop, PictureBox2.DragDrop, PictureBox3.DragDrop, Panel1.DragDrop, PicNewPage.DragDrop
        If e.Data.GetDataPresent(GetType(DefinePage_HGM6100N)) Then
            Dim obj As DefinePage_HGM6100N = e.Data.GetData(GetType(DefinePage_HGM6100N))
            ' Dropping a page on itself changes nothing and skips the renumbering.
            If obj Is Me Then Exit Sub
            ' The page must sit directly in a FlowLayoutPanel; the implicit conversion throws for
            ' any other parent.
            Dim obj2 As FlowLayoutPanel = Me.Parent
            ' MousePosition is in screen coordinates, so it is converted to this page's client
            ' area before deciding which half of the page the drop landed on.
            Dim loc As Point = Me.PointToClient(System.Windows.Forms.Control.MousePosition)
            If loc.X > Me.Width / 2 Then
                If obj2.Controls.IndexOf(obj) < obj2.Controls.IndexOf(Me) Then
                    obj2.Controls.SetChildIndex(obj, obj2.Controls.IndexOf(Me))
                Else
                    obj2.Controls.SetChildIndex(obj, obj2.Controls.IndexOf(Me) + 1)
                End If
            Else
                If obj2.Controls.IndexOf(obj) < obj2.Controls.IndexOf(Me) Then
                    obj2.Controls.SetChildIndex(obj, obj2.Controls.IndexOf(Me) - 1)
                Else
                    obj2.Controls.SetChildIndex(obj, obj2.Controls.IndexOf(Me))
                End If
            End If
            ' Renumbering runs after the order has changed so that SetPageID sees the final child
            ' order.
            SetPageID(obj2)
        End If
    End Sub

    ''' <summary>
    ''' The page surface accepts only dragged pages, and a NewPage placeholder refuses them. Copy is
    ''' chosen over Move when the source allows both; the move handle's DoDragDrop offers only Move,
    ''' so a page drag ends with Move.
    ''' </summary>
    Private Sub DefinePage_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragEnter, PictureBox2.DragEnter, PictureBox3.DragEnter, Panel1.DragEnter, PicNewPage.DragEnter
        If e.Data.GetDataPresent(GetType(DefinePage_HGM6100N)) Then
            Dim obj As DefinePage_HGM6100N = e.Data.GetData(GetType(DefinePage_HGM6100N))
            If Me.PageType = Enum_PageType.NewPage Then
                e.Effect = DragDropEffects.None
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


    ''' <summary>
    ''' Makes this the current page and shows its buttons, then hides any row buttons so only the
    ''' page's buttons are visible.
    ''' </summary>
    Private Sub DefinePage_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter
        Call MouseEnter_Define()
        If UserPageDefine_HGM6100N.CurrentRow IsNot Nothing Then
            UserPageDefine_HGM6100N.CurrentRow.SetButtonVisible(False)
        End If
    End Sub

    Private Sub DefinePage_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        If UserPageDefine_HGM6100N.CurrentRow IsNot Nothing Then
            UserPageDefine_HGM6100N.CurrentRow.SetButtonVisible(False)
        End If
    End Sub
    ''' <summary>
    ''' Places a dropped row into the four-parameter grid or, for a dropped page, reorders pages as
    ''' the page-surface drop does. A full-page row type does not place the row: it converts the
    ''' whole page, and the setter clears every grid.
    ''' </summary>
    Private Sub TableLayoutPanel1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TableLayoutPanel1.DragDrop
        Dim rowCou As Integer
        Dim iCou As Integer
        If e.Data.GetDataPresent(GetType(DefineRow_HGM6100N)) Then
            Dim obj As DefineRow_HGM6100N = e.Data.GetData(GetType(DefineRow_HGM6100N))
            If obj.NodeType = Enum_NodeType.FullPage_Alarm Then
                Me.PageType = Enum_PageType.FullPage_Alarm
                Exit Sub
            ElseIf obj.NodeType = Enum_NodeType.FullPage_UserPage Then
                Me.PageType = Enum_PageType.FullPage_UserPage
                Exit Sub
            End If
            ' Each logical row spans twice the height of the first row style, and the division is
            ' integral. With a first-row height of 30, a drop at y = 130 gives 130 \ 60 = row 2.
            rowCou = CInt(Me.TableLayoutPanel1.PointToClient(New Point(e.X, e.Y)).Y \ (Me.TableLayoutPanel1.RowStyles(0).Height * 2))

            ' The column comes from the first column's width: with a width of 100, x = 150 gives
            ' 150 \ 100 = column 1.
            iCou = CInt(Me.TableLayoutPanel1.PointToClient(New Point(e.X, e.Y)).X \ Me.TableLayoutPanel1.ColumnStyles(0).Width)

            ' This grid takes rows 0 to 2 and columns 0 and 1; a drop outside them is ignored and
            ' the row stays where it was.
            If rowCou > 2 Or iCou > 1 Then Exit Sub
            Select Case obj.NodeType
                ' A one-column row fills the whole grid row, so any rows in either cell of that
                ' row are deleted through DeleteMe first, and the row is anchored at column 0
                ' spanning both columns.
                Case Enum_NodeType.OneColumn_Para, Enum_NodeType.OneColumn_Img, Enum_NodeType.OneColumn_Txt
                    If Me.TableLayoutPanel1.GetControlFromPosition(0, rowCou) IsNot Nothing Then
                        CType(Me.TableLayoutPanel1.GetControlFromPosition(0, rowCou), DefineRow_HGM6100N).DeleteMe()
                    End If
                    If Me.TableLayoutPanel1.GetControlFromPosition(1, rowCou) IsNot Nothing Then
                        CType(Me.TableLayoutPanel1.GetControlFromPosition(1, rowCou), DefineRow_HGM6100N).DeleteMe()
                    End If
                    If Me.TableLayoutPanel1.GetColumnSpan(obj) <> 2 Then
                        Me.TableLayoutPanel1.SetColumnSpan(obj, 2)
                    End If
                    iCou = 0

                ' A two-column row takes a single cell, in the column under the pointer.
                Case Enum_NodeType.TwoColumn_Para, Enum_NodeType.TwoColumn_Img, Enum_NodeType.TwoColumn_Txt
                    Me.TableLayoutPanel1.SetColumnSpan(obj, 1)
            End Select
            ' For Move the row is taken out of its current parent before being added here.
            If e.Effect = DragDropEffects.Move Then
                obj.Parent.Controls.Remove(obj)
            ElseIf e.Effect = DragDropEffects.Copy Then

            End If
            ' The cell is set before Add so the grid places the row straight into its target cell
            ' rather than the next free one.
            Me.TableLayoutPanel1.SetCellPosition(obj, New TableLayoutPanelCellPosition(iCou, rowCou))
            Me.TableLayoutPanel1.Controls.Add(obj)
            ' The row is told which page now holds it.
            obj.ParentPage = Me
        ElseIf e.Data.GetDataPresent(GetType(DefinePage_HGM6100N)) Then
            Dim obj As DefinePage_HGM6100N = e.Data.GetData(GetType(DefinePage_HGM6100N))
            If obj Is Me Then Exit Sub
            Dim obj2 As FlowLayoutPanel = Me.Parent
            Dim loc As Point = Me.PointToClient(System.Windows.Forms.Control.MousePosition)
            If loc.X > Me.Width / 2 Then
                If obj2.Controls.IndexOf(obj) < obj2.Controls.IndexOf(Me) Then
                    obj2.Controls.SetChildIndex(obj, obj2.Controls.IndexOf(Me))
                Else
                    obj2.Controls.SetChildIndex(obj, obj2.Controls.IndexOf(Me) + 1)
                End If
            Else
                If obj2.Controls.IndexOf(obj) < obj2.Controls.IndexOf(Me) Then
                    obj2.Controls.SetChildIndex(obj, obj2.Controls.IndexOf(Me) - 1)
                Else
                    obj2.Controls.SetChildIndex(obj, obj2.Controls.IndexOf(Me))
                End If
            End If
            SetPageID(obj2)
        End If
    End Sub
    ''' <summary>
    ''' Same placement as the four-parameter grid, but this grid accepts only rows 0 and 1; the row
    ''' height again comes from twice the first row style.
    ''' </summary>
    Private Sub TableLayoutPanel2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TableLayoutPanel2.DragDrop
        Dim rowCou As Integer
        Dim iCou As Integer
        If e.Data.GetDataPresent(GetType(DefineRow_HGM6100N)) Then
            Dim obj As DefineRow_HGM6100N = e.Data.GetData(GetType(DefineRow_HGM6100N))
            If obj.NodeType = Enum_NodeType.FullPage_Alarm Then
                Me.PageType = Enum_PageType.FullPage_Alarm
                Exit Sub
            ElseIf obj.NodeType = Enum_NodeType.FullPage_UserPage Then
                Me.PageType = Enum_PageType.FullPage_UserPage
                Exit Sub
            End If
            rowCou = CInt(Me.TableLayoutPanel2.PointToClient(New Point(e.X, e.Y)).Y \ (Me.TableLayoutPanel2.RowStyles(0).Height * 2))

            iCou = CInt(Me.TableLayoutPanel2.PointToClient(New Point(e.X, e.Y)).X \ Me.TableLayoutPanel2.ColumnStyles(0).Width)

            If rowCou > 1 Or iCou > 1 Then Exit Sub
            Select Case obj.NodeType
                Case Enum_NodeType.OneColumn_Para, Enum_NodeType.OneColumn_Img, Enum_NodeType.OneColumn_Txt
                    If Me.TableLayoutPanel2.GetControlFromPosition(0, rowCou) IsNot Nothing Then
                        CType(Me.TableLayoutPanel2.GetControlFromPosition(0, rowCou), DefineRow_HGM6100N).DeleteMe()
                    End If
                    If Me.TableLayoutPanel2.GetControlFromPosition(1, rowCou) IsNot Nothing Then
                        CType(Me.TableLayoutPanel2.GetControlFromPosition(1, rowCou), DefineRow_HGM6100N).DeleteMe()
                    End If
                    If Me.TableLayoutPanel2.GetColumnSpan(obj) <> 2 Then
                        Me.TableLayoutPanel2.SetColumnSpan(obj, 2)
                    End If
                    iCou = 0

                Case Enum_NodeType.TwoColumn_Para, Enum_NodeType.TwoColumn_Img, Enum_NodeType.TwoColumn_Txt
                    Me.TableLayoutPanel2.SetColumnSpan(obj, 1)
            End Select
            If e.Effect = DragDropEffects.Move Then
                obj.Parent.Controls.Remove(obj)
            ElseIf e.Effect = DragDropEffects.Copy Then

            End If
            Me.TableLayoutPanel2.SetCellPosition(obj, New TableLayoutPanelCellPosition(iCou, rowCou))
            Me.TableLayoutPanel2.Controls.Add(obj)
            obj.ParentPage = Me
        ElseIf e.Data.GetDataPresent(GetType(DefinePage_HGM6100N)) Then
            Dim obj As DefinePage_HGM6100N = e.Data.GetData(GetType(DefinePage_HGM6100N))
            If obj Is Me Then Exit Sub
            Dim obj2 As FlowLayoutPanel = Me.Parent
            Dim loc As Point = Me.PointToClient(System.Windows.Forms.Control.MousePosition)
            If loc.X > Me.Width / 2 Then
                If obj2.Controls.IndexOf(obj) < obj2.Controls.IndexOf(Me) Then
                    obj2.Controls.SetChildIndex(obj, obj2.Controls.IndexOf(Me))
                Else
                    obj2.Controls.SetChildIndex(obj, obj2.Controls.IndexOf(Me) + 1)
                End If
            Else
                If obj2.Controls.IndexOf(obj) < obj2.Controls.IndexOf(Me) Then
                    obj2.Controls.SetChildIndex(obj, obj2.Controls.IndexOf(Me) - 1)
                Else
                    obj2.Controls.SetChildIndex(obj, obj2.Controls.IndexOf(Me))
                End If
            End If
            SetPageID(obj2)
        End If
    End Sub

    ''' <summary>
    ''' Same placement as the other grids, but the row index uses a fixed 80-pixel row: a drop at y
    ''' = 170 gives 170 \ 80 = row 2, the last row accepted.
    ''' </summary>
    Private Sub TableLayoutPanel3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TableLayoutPanel3.DragDrop
        Dim rowCou As Integer
        Dim iCou As Integer
        If e.Data.GetDataPresent(GetType(DefineRow_HGM6100N)) Then
            Dim obj As DefineRow_HGM6100N = e.Data.GetData(GetType(DefineRow_HGM6100N))
            If obj.NodeType = Enum_NodeType.FullPage_Alarm Then
                Me.PageType = Enum_PageType.FullPage_Alarm
                Exit Sub
            ElseIf obj.NodeType = Enum_NodeType.FullPage_UserPage Then
                Me.PageType = Enum_PageType.FullPage_UserPage
                Exit Sub
            End If
            rowCou = CInt(Me.TableLayoutPanel3.PointToClient(New Point(e.X, e.Y)).Y \ 80)

            iCou = CInt(Me.TableLayoutPanel3.PointToClient(New Point(e.X, e.Y)).X \ Me.TableLayoutPanel3.ColumnStyles(0).Width)

            If rowCou > 2 Or iCou > 1 Then Exit Sub
            Select Case obj.NodeType
                Case Enum_NodeType.OneColumn_Para, Enum_NodeType.OneColumn_Img, Enum_NodeType.OneColumn_Txt
                    If Me.TableLayoutPanel3.GetControlFromPosition(0, rowCou) IsNot Nothing Then
                        CType(Me.TableLayoutPanel3.GetControlFromPosition(0, rowCou), DefineRow_HGM6100N).DeleteMe()
                    End If
                    If Me.TableLayoutPanel3.GetControlFromPosition(1, rowCou) IsNot Nothing Then
                        CType(Me.TableLayoutPanel3.GetControlFromPosition(1, rowCou), DefineRow_HGM6100N).DeleteMe()
                    End If
                    If Me.TableLayoutPanel3.GetColumnSpan(obj) <> 2 Then
                        Me.TableLayoutPanel3.SetColumnSpan(obj, 2)
                    End If
                    iCou = 0

                Case Enum_NodeType.TwoColumn_Para, Enum_NodeType.TwoColumn_Img, Enum_NodeType.TwoColumn_Txt
                    Me.TableLayoutPanel3.SetColumnSpan(obj, 1)
            End Select
            If e.Effect = DragDropEffects.Move Then
                obj.Parent.Controls.Remove(obj)
            ElseIf e.Effect = DragDropEffects.Copy Then

            End If
            Me.TableLayoutPanel3.SetCellPosition(obj, New TableLayoutPanelCellPosition(iCou, rowCou))
            Me.TableLayoutPanel3.Controls.Add(obj)
            obj.ParentPage = Me
        ElseIf e.Data.GetDataPresent(GetType(DefinePage_HGM6100N)) Then
            Dim obj As DefinePage_HGM6100N = e.Data.GetData(GetType(DefinePage_HGM6100N))
            If obj Is Me Then Exit Sub
            Dim obj2 As FlowLayoutPanel = Me.Parent
            Dim loc As Point = Me.PointToClient(System.Windows.Forms.Control.MousePosition)
            If loc.X > Me.Width / 2 Then
                If obj2.Controls.IndexOf(obj) < obj2.Controls.IndexOf(Me) Then
                    obj2.Controls.SetChildIndex(obj, obj2.Controls.IndexOf(Me))
                Else
                    obj2.Controls.SetChildIndex(obj, obj2.Controls.IndexOf(Me) + 1)
                End If
            Else
                If obj2.Controls.IndexOf(obj) < obj2.Controls.IndexOf(Me) Then
                    obj2.Controls.SetChildIndex(obj, obj2.Controls.IndexOf(Me) - 1)
                Else
                    obj2.Controls.SetChildIndex(obj, obj2.Controls.IndexOf(Me))
                End If
            End If
            SetPageID(obj2)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Raising the page's own MouseEnter when the pointer enters an inner panel or grid makes
    ''' DefinePage_MouseEnter run there too, so the page's buttons appear over its contents.
    ''' </summary>
    Private Sub Panel1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1.MouseEnter, TableLayoutPanel1.MouseEnter, TableLayoutPanel2.MouseEnter, TableLayoutPanel3.MouseEnter
        MyBase.OnMouseEnter(e)
    End Sub

    ''' <summary>
    ''' Forwards leaving the inner panel to the page's MouseLeave, which hides the current row's
    ''' buttons.
    ''' </summary>
    Private Sub Panel1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1.MouseLeave
        MyBase.OnMouseLeave(e)
    End Sub
    ''' <summary>
    ''' Deletes this page after confirmation. If the strip then has one child fewer than PageCount
    ''' and its last child is a real page, a NewPage placeholder is appended, so with PageCount N
    ''' and N real pages, removing one leaves N-1 and the placeholder brings the count back to N.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Dim obj As FlowLayoutPanel = CType(Me.Parent, FlowLayoutPanel)
        ' A strip with two or fewer children is left unchanged, without asking for confirmation.
        If obj.Controls.Count <= 2 Then Exit Sub
        If MsgBox(Common_HED300.Info(ParaSet_HED300.info_Text.确定删除吗, 0), MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, Common_HED300.Info(ParaSet_HED300.info_Text.警告, 0)) = MsgBoxResult.Cancel Then Exit Sub
        obj.Controls.Remove(Me)
        If obj.Controls.Count = UserPageDefine_HGM6100N.PageCount - 1 Then
            If CType(obj.Controls(UserPageDefine_HGM6100N.PageCount - 2), DefinePage_HGM6100N).PageType <> Enum_PageType.NewPage Then
                Dim objNew As New DefinePage_HGM6100N
                objNew.PageType = Enum_PageType.NewPage
                obj.Controls.Add(objNew)
            End If
        End If

        ' DeleteOne is a shared flag set after each delete; the page IDs are then renumbered over
        ' the remaining children.
        Common.DeleteOne = True
        SetPageID(obj)
        ' Disposal is queued through BeginInvoke so the control is not disposed while its own
        ' Click handler is still running.
        obj.BeginInvoke(New MethodInvoker(AddressOf Me.Dispose))

    End Sub
    ''' <summary>
    ''' Accepts rows on the four-parameter grid, preferring Copy over Move. Unlike the page surface,
    ''' this checks the dragged page's type: a dragged placeholder leaves the handler without
    ''' setting an effect.
    ''' </summary>
    Private Sub TableLayoutPanel1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TableLayoutPanel1.DragEnter
        If e.Data.GetDataPresent(GetType(DefineRow_HGM6100N)) Then
            If (e.AllowedEffect And DragDropEffects.Copy) = DragDropEffects.Copy Then
                e.Effect = DragDropEffects.Copy
            ElseIf (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
        ElseIf e.Data.GetDataPresent(GetType(DefinePage_HGM6100N)) Then
            Dim obj As DefinePage_HGM6100N = e.Data.GetData(GetType(DefinePage_HGM6100N))
            If obj.PageType = Enum_PageType.NewPage Then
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
    ''' <summary>
    ''' Same acceptance rules as the four-parameter grid, applied to the single-parameter grid.
    ''' </summary>
    Private Sub TableLayoutPanel2_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TableLayoutPanel2.DragEnter
        If e.Data.GetDataPresent(GetType(DefineRow_HGM6100N)) Then
            If (e.AllowedEffect And DragDropEffects.Copy) = DragDropEffects.Copy Then
                e.Effect = DragDropEffects.Copy
            ElseIf (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
        ElseIf e.Data.GetDataPresent(GetType(DefinePage_HGM6100N)) Then
            Dim obj As DefinePage_HGM6100N = e.Data.GetData(GetType(DefinePage_HGM6100N))
            If obj.PageType = Enum_PageType.NewPage Then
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
    ''' <summary>
    ''' Same acceptance rules as the four-parameter grid, applied to the two-parameter grid.
    ''' </summary>
    Private Sub TableLayoutPanel3_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TableLayoutPanel3.DragEnter
        If e.Data.GetDataPresent(GetType(DefineRow_HGM6100N)) Then
            If (e.AllowedEffect And DragDropEffects.Copy) = DragDropEffects.Copy Then
                e.Effect = DragDropEffects.Copy
            ElseIf (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
        ElseIf e.Data.GetDataPresent(GetType(DefinePage_HGM6100N)) Then
            Dim obj As DefinePage_HGM6100N = e.Data.GetData(GetType(DefinePage_HGM6100N))
            If obj.PageType = Enum_PageType.NewPage Then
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
#Region "加页"
    ''' <summary>
    ''' The add-page picture uses 加页2 while hovered or after release and 加页1 while pressed or after
    ''' the pointer leaves.
    ''' </summary>
    Private Sub PicNewPage_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicNewPage.MouseEnter
        Me.PicNewPage.Image = My.Resources.加页2
    End Sub

    Private Sub PicNewPage_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicNewPage.MouseLeave
        Me.PicNewPage.Image = My.Resources.加页1
    End Sub

    Private Sub PicNewPage_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicNewPage.MouseDown
        Me.PicNewPage.Image = My.Resources.加页1
    End Sub

    Private Sub PicNewPage_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicNewPage.MouseUp
        Me.PicNewPage.Image = My.Resources.加页2
    End Sub
#End Region
#Region "删页按钮"
    ''' <summary>
    ''' These handlers reach Image late-bound through sender, so any control they are attached to
    ''' must have an Image property.
    ''' </summary>
    Private Sub PictureBox4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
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
#End Region
#Region "右键菜单"
    ''' <summary>
    ''' Forwards the label's MouseEnter to the page so the page's hover handling runs.
    ''' </summary>
    Private Sub Label1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.OnMouseEnter(e)
    End Sub
    ''' <summary>
    ''' Switches the page to NormalPage, which re-enables its grids and recomputes the caption.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Me.PageType = Enum_PageType.NormalPage
    End Sub
#End Region
    ''' <summary>
    ''' Forwards the panel's MouseEnter to the page so the page's hover handling runs.
    ''' </summary>
    Private Sub PnlUserpage_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        MyBase.OnMouseEnter(e)
    End Sub
    ''' <summary>
    ''' Lets the move handle act as a drop target; its DragEnter and DragDrop go to the page-surface
    ''' handlers.
    ''' </summary>
    Private Sub DefinePage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PictureBox2.AllowDrop = True
    End Sub

    ''' <summary>
    ''' Starts a page drag only while the left button is held and the pointer has left the threshold
    ''' box. DoDragDrop passes the page itself as data, offers only Move, and returns when the drop
    ''' has finished.
    ''' </summary>
    Private Sub PictureBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove
        If (e.Button And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then
            If (Me.dragBoxFromMouseDown <> Rectangle.Empty) And Not Me.dragBoxFromMouseDown.Contains(e.X, e.Y) Then
                Try

                Catch
                Finally
                    screenOffset = SystemInformation.WorkingArea.Location
                    Dim dropEffect As DragDropEffects = Me.DoDragDrop(Me, DragDropEffects.Move)
                    If dropEffect = DragDropEffects.None Then
                    End If
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clearing the box means later mouse moves cannot start a drag until the box is set again.
    ''' </summary>
    Private Sub PictureBox2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseUp
        Me.dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    Private Sub PictureBox2_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles PictureBox2.QueryContinueDrag
        Dim f As Form = PictureBox2.FindForm()
        If ((Control.MousePosition.X - screenOffset.X) < f.DesktopBounds.Left) Or _
           ((Control.MousePosition.X - screenOffset.X) > f.DesktopBounds.Right) Or _
           ((Control.MousePosition.Y - screenOffset.Y) < f.DesktopBounds.Top) Or _
           ((Control.MousePosition.Y - screenOffset.Y) > f.DesktopBounds.Bottom) Then

        End If
    End Sub

    ''' <summary>
    ''' Object.Equals handles Nothing on either side, so comparing a page with Nothing does not
    ''' throw; VB has no = for class types unless an operator like this is declared.
    ''' </summary>
    Public Shared Operator =(ByVal Node1 As DefinePage_HGM6100N, ByVal Node2 As DefinePage_HGM6100N) As Boolean
        Return Object.Equals(Node1, Node2)

    End Operator

    Public Shared Operator <>(ByVal Node1 As DefinePage_HGM6100N, ByVal Node2 As DefinePage_HGM6100N) As Boolean
        Return Not Object.Equals(Node1, Node2)
    End Operator

    ''' <summary>
    ''' Inserts a new NormalPage before this page. With a full strip, the trailing placeholder is
    ''' removed to make room, and nothing is inserted if the last child is a real page. Example with
    ''' PageCount 4: [A,B,New] has 3 children, so clicking on B gives [A,X,B,New]; a second insert
    ''' removes New and leaves four real pages, so this page's insert buttons are hidden.
    ''' </summary>
    Private Sub PicLeftNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicLeftNew.Click
        Dim obj As FlowLayoutPanel = CType(Me.Parent, FlowLayoutPanel)

        If obj.Controls.Count >= UserPageDefine_HGM6100N.PageCount Then
            Dim objT As DefinePage_HGM6100N = obj.Controls(obj.Controls.Count - 1)
            If objT.PageType = Enum_PageType.NewPage Then
                obj.Controls.Remove(objT)
            Else
                Exit Sub
            End If
        End If
        Dim iCou As Integer = obj.Controls.IndexOf(Me)
        ' IndexOf returns -1 when this page is not in the strip; the new page then goes first.
        If iCou < 0 Then iCou = 0
        Dim objNew As New DefinePage_HGM6100N
        objNew.PageType = Enum_PageType.NormalPage
        obj.Controls.Add(objNew)
        ' Add appends at the end, and SetChildIndex then moves the new page to this page's old
        ' index, pushing this page one place right.
        obj.Controls.SetChildIndex(objNew, iCou)
        SetPageID(obj)
        If obj.Controls.Count >= UserPageDefine_HGM6100N.PageCount Then
            Dim objT As DefinePage_HGM6100N = obj.Controls(obj.Controls.Count - 1)
            If objT.PageType = Enum_PageType.NewPage Then

            Else
                Me.PicLeftNew.Visible = False
                Me.PicRightNew.Visible = False
            End If
        Else

        End If
    End Sub

    ''' <summary>
    ''' Inserts a new NormalPage after this page, using index + 1, with the same room-making and
    ''' button-hiding rules as the insert-left handler.
    ''' </summary>
    Private Sub PicRightNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicRightNew.Click
        Dim obj As FlowLayoutPanel = CType(Me.Parent, FlowLayoutPanel)

        If obj.Controls.Count >= UserPageDefine_HGM6100N.PageCount Then
            Dim objT As DefinePage_HGM6100N = obj.Controls(obj.Controls.Count - 1)
            If objT.PageType = Enum_PageType.NewPage Then
                obj.Controls.Remove(objT)
            Else
                Exit Sub
            End If
        End If
        Dim iCou As Integer = obj.Controls.IndexOf(Me) + 1
        If iCou < 0 Then iCou = 0
        Dim objNew As New DefinePage_HGM6100N
        objNew.PageType = Enum_PageType.NormalPage
        obj.Controls.Add(objNew)
        obj.Controls.SetChildIndex(objNew, iCou)
        SetPageID(obj)
        If obj.Controls.Count >= UserPageDefine_HGM6100N.PageCount Then
            Dim objT As DefinePage_HGM6100N = obj.Controls(obj.Controls.Count - 1)
            If objT.PageType = Enum_PageType.NewPage Then

            Else
                Me.PicLeftNew.Visible = False
                Me.PicRightNew.Visible = False
            End If
        Else

        End If
    End Sub

    ''' <summary>
    ''' The left-insert picture is red while hovered or after release and plain while pressed or
    ''' after the pointer leaves.
    ''' </summary>
    Private Sub PicLeftNew_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicLeftNew.MouseDown
        PicLeftNew.Image = My.Resources.LeftNew
    End Sub

    Private Sub PicLeftNew_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicLeftNew.MouseEnter
        PicLeftNew.Image = My.Resources.LeftNewRed
    End Sub

    Private Sub PicLeftNew_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicLeftNew.MouseLeave
        PicLeftNew.Image = My.Resources.LeftNew
    End Sub

    Private Sub PicLeftNew_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicLeftNew.MouseUp
        PicLeftNew.Image = My.Resources.LeftNewRed
    End Sub

    ''' <summary>
    ''' The right-insert picture is red while hovered or after release and plain while pressed or
    ''' after the pointer leaves.
    ''' </summary>
    Private Sub PicRightNew_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicRightNew.MouseDown
        PicRightNew.Image = My.Resources.RightNew
    End Sub

    Private Sub PicRightNew_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicRightNew.MouseEnter
        PicRightNew.Image = My.Resources.RightNewRed
    End Sub

    Private Sub PicRightNew_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicRightNew.MouseLeave
        PicRightNew.Image = My.Resources.RightNew
    End Sub

    Private Sub PicRightNew_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicRightNew.MouseUp
        PicRightNew.Image = My.Resources.RightNewRed
    End Sub

    ''' <summary>
    ''' Creates a real page from the placeholder. When the placeholder is the strip's only child,
    ''' the four-parameter layout is used without asking; otherwise the dialog result chooses it: OK
    ''' gives 4, Yes gives 2, Cancel gives 1, and any other result aborts.
    ''' </summary>
    Private Sub PicNewPage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicNewPage.Click
        Dim obj As FlowLayoutPanel = CType(Me.Parent, FlowLayoutPanel)
        Dim iPageType As Integer = 4
        If obj.Controls.Count <> 1 Then
            Select Case SelectDialog.ShowDialog()
                Case Windows.Forms.DialogResult.OK
                    iPageType = 4
                Case Windows.Forms.DialogResult.Yes
                    iPageType = 2
                Case Windows.Forms.DialogResult.Cancel
                    iPageType = 1
                Case Else
                    Exit Sub
            End Select
        End If
        ' With a full strip there is no room for another child, so this placeholder itself becomes
        ' the page. The chosen grid is made visible before PageType is set, though the placeholder
        ' picture is still visible then, so the caption gets no layout suffix.
        If obj.Controls.Count >= UserPageDefine_HGM6100N.PageCount Then
            ' Layout 4 shows TableLayoutPanel1, layout 2 shows TableLayoutPanel3, and layout 1
            ' shows TableLayoutPanel2, matching the four-parameter, two-parameter and
            ' single-parameter captions in the setter.
            If iPageType = 4 Then
                Me.TableLayoutPanel1.Visible = True
                Me.TableLayoutPanel2.Visible = False
                Me.TableLayoutPanel3.Visible = False
            ElseIf iPageType = 2 Then
                Me.TableLayoutPanel1.Visible = False
                Me.TableLayoutPanel2.Visible = False
                Me.TableLayoutPanel3.Visible = True
            Else
                Me.TableLayoutPanel1.Visible = False
                Me.TableLayoutPanel2.Visible = True
                Me.TableLayoutPanel3.Visible = False
            End If
            Me.PageType = Enum_PageType.NormalPage
        Else
            ' Otherwise a new page is built with the chosen grid visible before PageType is set,
            ' so the setter can see that grid when choosing the caption.
            Dim objNew As New DefinePage_HGM6100N
            If iPageType = 4 Then
                objNew.TableLayoutPanel1.Visible = True
                objNew.TableLayoutPanel2.Visible = False
                objNew.TableLayoutPanel3.Visible = False
            ElseIf iPageType = 2 Then
                objNew.TableLayoutPanel1.Visible = False
                objNew.TableLayoutPanel2.Visible = False
                objNew.TableLayoutPanel3.Visible = True
            ElseIf iPageType = 1 Then
                objNew.TableLayoutPanel1.Visible = False
                objNew.TableLayoutPanel2.Visible = True
                objNew.TableLayoutPanel3.Visible = False
            End If
            objNew.PageType = Enum_PageType.NormalPage
            obj.Controls.Add(objNew)
            ' Moving the new page to the placeholder's index puts it just before the placeholder:
            ' [A,New] becomes [A,New,X] after Add, then [A,X,New].
            obj.Controls.SetChildIndex(objNew, obj.Controls.IndexOf(Me))
        End If
        SetPageID(obj)
    End Sub
End Class
