Public Enum Enum_PageType As Byte
    NewPage = 0
    NormalPage = 1
    FullPage_Alarm = 2
    FullPage_UserPage = 3
End Enum

''' <summary>
''' Values differ from Enum_PageType, so convert between them by name, not number.
''' </summary>
Public Enum Enum_NodeType As Byte
    NoDragMove = 0
    FullPage_Alarm = 1
    FullPage_UserPage = 2
    StatusRow = 3
    FullRow_Str = 4
    FullRow_Icon = 5
    FullRow_Value = 6
    HalfRow_Str = 7
    HalfRow_Icon = 8
    HalfRow_Value = 9
    ' The user-page editors name the same row kinds by their layout: a one-column (two-row) item
    ' spans both cells of its row, a two-column (one-row) item takes one cell.
    OneColumn_Txt = 4
    OneColumn_Img = 5
    OneColumn_Para = 6
    TwoColumn_Txt = 7
    TwoColumn_Img = 8
    TwoColumn_Para = 9
    TwoRow = 4
    TwoRow2 = 5
    TwoRow3 = 6
    Row1 = 7
    Row2 = 8
    Row3 = 9
End Enum
