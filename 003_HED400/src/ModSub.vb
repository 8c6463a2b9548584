' Renumbers the page controls in a flow panel and, in one case, fills a page with four default
' rows. It also provides a helper that empties a control collection and disposes what it removed.
' SetPageID walks the panel in control order and gives each page that is not a new page a running
' number, while new pages get a blank label. It reads and clears the shared DeleteOne flag, so the
' caller sets that flag before calling it after a delete.
Imports SmartGen.Common

Module ModSub

    Public Sub SetPageID(ByRef tempFLP As FlowLayoutPanel)
        Dim PageIndex As Integer
        ' Numbers follow the panel's control order and skip new pages, so pages ordered normal,
        ' new, normal are labelled "1", "" and "2".
        For s As Integer = 0 To tempFLP.Controls.Count - 1
            If TypeOf (tempFLP.Controls(s)) Is DefinePage_HGM6100N Then
                Dim DefinePage As DefinePage_HGM6100N = tempFLP.Controls(s)
                If DefinePage.PageType <> Enum_PageType.NewPage Then
                    PageIndex = PageIndex + 1
                    DefinePage.LblID.Text = PageIndex
                Else
                    DefinePage.LblID.Text = ""
                End If
                Try
                    ' This runs only when exactly two controls remain and DeleteOne is set. The
                    ' flag is cleared on the first matching page, so at most one page is rebuilt
                    ' per call.
                    If tempFLP.Controls.Count = 2 And DeleteOne = True Then
                        DeleteOne = False
                        ' The default content is added only when the first layout is hidden. A
                        ' page already showing that layout is left unchanged.
                        If Not DefinePage.TableLayoutPanel1.Visible Then

                            DefinePage.TableLayoutPanel1.Visible = True
                            DefinePage.TableLayoutPanel2.Visible = False
                            DefinePage.TableLayoutPanel3.Visible = False
                            If Language = _Language.Chinese Then
                                DefinePage.Label7.Text = "正常运行(4参数)"
                            Else
                                DefinePage.Label7.Text = "Normal Running(4 Config)"
                            End If

                            ' The four rows fill a two-by-two grid at column,row positions 0,0,
                            ' 1,0, 0,1 and 1,1, with node indexes 1 to 4 in that order.
                            Dim tempRow As New DefineRow_HGM6100N
                            tempRow.NodeType = Enum_NodeType.HalfRow_Str
                            If Language = _Language.Chinese Then
                                tempRow.DispalyText = "      1500rpm     1 发动机转速"
                            Else
                                tempRow.DispalyText = "      1500rpm     1 EngineSpeed"
                            End If
                            tempRow.NodeIndex = 1
                            tempRow.ParentPage = DefinePage
                            DefinePage.TableLayoutPanel1.SetColumnSpan(tempRow, 1)
                            DefinePage.TableLayoutPanel1.Controls.Add(tempRow, 0, 0)

                            tempRow = New DefineRow_HGM6100N
                            tempRow.NodeType = Enum_NodeType.HalfRow_Str
                            If Language = _Language.Chinese Then
                                tempRow.DispalyText = "      60℃        2 冷却液温度"
                            Else
                                tempRow.DispalyText = "      60℃        2 CoolantTemp"
                            End If
                            tempRow.NodeIndex = 2
                            tempRow.ParentPage = DefinePage
                            DefinePage.TableLayoutPanel1.SetColumnSpan(tempRow, 1)
                            DefinePage.TableLayoutPanel1.Controls.Add(tempRow, 1, 0)

                            tempRow = New DefineRow_HGM6100N
                            tempRow.NodeType = Enum_NodeType.HalfRow_Str
                            If Language = _Language.Chinese Then
                                tempRow.DispalyText = "      1000kPa     3 机油压力"
                            Else
                                tempRow.DispalyText = "      1000kPa     3 OilPressure"
                            End If
                            tempRow.NodeIndex = 3
                            tempRow.ParentPage = DefinePage
                            DefinePage.TableLayoutPanel1.SetColumnSpan(tempRow, 1)
                            DefinePage.TableLayoutPanel1.Controls.Add(tempRow, 0, 1)


                            tempRow = New DefineRow_HGM6100N
                            tempRow.NodeType = Enum_NodeType.HalfRow_Str
                            If Language = _Language.Chinese Then
                                tempRow.DispalyText = "      24.5V       4 电池电压"
                            Else
                                tempRow.DispalyText = "      24.5V       4 Bat.Volt"
                            End If
                            tempRow.NodeIndex = 4
                            tempRow.ParentPage = DefinePage
                            DefinePage.TableLayoutPanel1.SetColumnSpan(tempRow, 1)
                            DefinePage.TableLayoutPanel1.Controls.Add(tempRow, 1, 1)

                        End If
                    End If
                Catch ex As Exception
                End Try

            Else
                ' Every control that is not the first page type is treated as the second page
                ' type. It is numbered with the same counter but never receives default rows.
                Dim DefinePage1 As DefinePage_HGM6100N_1 = tempFLP.Controls(s)
                If DefinePage1.PageType <> Enum_PageType.NewPage Then
                    PageIndex = PageIndex + 1
                    DefinePage1.LblID.Text = PageIndex
                Else
                    DefinePage1.LblID.Text = ""
                End If
            End If
        Next

    End Sub

    ''' <summary>Removes every control of the collection and disposes it.</summary>
    Public Sub ClearAndDispose(ByVal Controls As Control.ControlCollection)
        ' The controls are copied out first because Clear empties the live collection. With no
        ' controls the array has length zero and nothing is disposed.
        Dim removed(Controls.Count - 1) As Control
        Controls.CopyTo(removed, 0)
        ' Each control is detached from its parent before it is disposed, so the collection never
        ' holds a disposed control.
        Controls.Clear()
        For Each c As Control In removed
            c.Dispose()
        Next
    End Sub

End Module
