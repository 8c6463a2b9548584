''' <summary>
''' One row of a user page: an icon and the text of the tree node it came from. It is dragged
''' between the cells of the page tiles, shows a delete button while it is the current row and
''' remembers the page and panel that hold it.
''' </summary>
Public Class DefineRow_HGM6100N
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents PictureBox1 As New PictureBox
    Friend WithEvents Label1 As New Label
    Friend WithEvents PicDelete As New PictureBox
    Public NodeType As Enum_NodeType
    Public NodeIndex As Integer
    Public ParentPage As DefinePage_HGM6100N
    Public ParentPage_1 As DefinePage_HGM6100N_1
    Public BelongPanel As Integer

    Sub New()
        PictureBox1.SetBounds(0, 0, 20, 20)
        PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
        Label1.SetBounds(22, 0, 160, 20)
        Label1.AutoEllipsis = True
        PicDelete.SetBounds(184, 2, 16, 16)
        PicDelete.SizeMode = PictureBoxSizeMode.Zoom
        PicDelete.Image = My.Resources.关闭红
        PicDelete.Visible = False
        Me.Controls.AddRange(New Control() {PictureBox1, Label1, PicDelete})
        Me.Size = New Size(200, 20)
        Me.Dock = DockStyle.Fill
    End Sub

    Sub New(ByVal _NodeType As Enum_NodeType)
        Me.New()
        NodeType = _NodeType
    End Sub

    Public Property DispalyText() As String
        Get
            Return Label1.Text
        End Get
        Set(ByVal value As String)
            Label1.Text = value
        End Set
    End Property

    Public Sub setBelongPanel(ByVal panel As Integer)
        BelongPanel = panel
    End Sub

    Public Sub SetButtonVisible(Optional ByVal isShow As Boolean = False)
        PicDelete.Visible = isShow
    End Sub

    Public Sub DeleteMe()
        If UserPageDefine_HGM6100N.CurrentRow Is Me Then UserPageDefine_HGM6100N.CurrentRow = Nothing
        If Me.Parent IsNot Nothing Then Me.Parent.Controls.Remove(Me)
        Me.Dispose()
    End Sub

    Private Sub Row_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Label1.MouseDown, PictureBox1.MouseDown
        If UserPageDefine_HGM6100N.CurrentRow IsNot Nothing AndAlso UserPageDefine_HGM6100N.CurrentRow IsNot Me Then
            UserPageDefine_HGM6100N.CurrentRow.SetButtonVisible(False)
        End If
        UserPageDefine_HGM6100N.CurrentRow = Me
        SetButtonVisible(True)
        If e.Button = MouseButtons.Left Then Me.DoDragDrop(Me, DragDropEffects.Move)
    End Sub

    Private Sub PicDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PicDelete.Click
        DeleteMe()
    End Sub
End Class
