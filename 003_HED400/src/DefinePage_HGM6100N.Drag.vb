Partial Class DefinePage_HGM6100N
    ''' <summary>Marks where a drag of the page by its handle may start (see PictureBox2_MouseMove).</summary>
    Private Sub PictureBox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' The drag box is SystemInformation.DragSize centred on the press point; e.g. a 4×4 size
        ' at (10, 10) gives a box starting at (8, 8).
        Dim dragSize As Size = SystemInformation.DragSize
        dragBoxFromMouseDown = New Rectangle(New Point(e.X - (dragSize.Width \ 2), e.Y - (dragSize.Height \ 2)), dragSize)
    End Sub
End Class

Partial Class DefinePage_HGM6100N_1
    ''' <summary>
    ''' This builds the same drag box as DefinePage_HGM6100N does, for the other page class.
    ''' </summary>
    Private Sub PictureBox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim dragSize As Size = SystemInformation.DragSize
        dragBoxFromMouseDown = New Rectangle(New Point(e.X - (dragSize.Width \ 2), e.Y - (dragSize.Height \ 2)), dragSize)
    End Sub
End Class
