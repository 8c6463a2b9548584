''' <summary>
''' State shared by the user-page editor: the page limit, the page and row showing their buttons,
''' the five words per page being edited and whether a drag from the editor is open.
''' </summary>
Public Module UserPageDefine_HGM6100N
    Public PageCount As Integer = 10
    Public CurrentPage As DefinePage_HGM6100N
    Public CurrentPage_1 As DefinePage_HGM6100N_1
    Public CurrentRow As DefineRow_HGM6100N
    Public UserPageData(49) As UShort
    Public DragFrm As Boolean
End Module
