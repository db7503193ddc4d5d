' Pastes tab-separated clipboard text into a DataGridView and empties selected cells. Paste splits
' the text into lines at vbNewLine and each line into fields at tabs, and collects the field
' arrays. It then writes them from row 0, column 0 after clearing the grid when every cell is
' selected, or from the current cell otherwise. Any exception raised while writing is caught and
' ignored, so cells written before it keep their values.
Imports System.Windows.Forms

Public Class Common

    Public Shared Sub Paste(ByVal DataGrid As DataGridView, Optional ByVal pNewRow As String = "")
        Dim ar As New ArrayList()
        Dim y As Integer = 0
        Dim RowCount As Integer
        Dim strTemp_tab() As String
        ' Split keeps empty pieces: the empty one after a closing line break is dropped.
        Dim strTemp_entor() As String = Split(Clipboard.GetText, vbNewLine)
        If strTemp_entor.Length > 1 AndAlso strTemp_entor(strTemp_entor.Length - 1) = "" Then ReDim Preserve strTemp_entor(strTemp_entor.Length - 2)


        Try


            ' Each entry of ar is the field array of one line, so lines may have different widths.
            For idx As Integer = 0 To strTemp_entor.Length - 1
                strTemp_tab = Split(strTemp_entor(idx), vbTab)
                ar.Add(strTemp_tab)
            Next

            With DataGrid


                y = .CurrentCell.RowIndex
                RowCount = .Rows.Count - 1

                ' With every cell selected the grid is emptied and data starts at row 0, column 0;
                ' rows are made again for the lines, past the old row count only with NewRow.
                If .AreAllCellsSelected(True) = True Then
                    .Rows.Clear()
                    For idx1 As Integer = 0 To ar.Count - 1      '貼りつけるデータは範囲を制限
                        Dim strArray() As String = ar(idx1)
                        If pNewRow = "NewRow" OrElse idx1 < RowCount Then
                            .Rows.Add()
                        End If

                        For idx2 As Integer = 0 To strArray.Length - 1
                            DataGrid(idx2, idx1).Value = strArray(idx2)
                        Next
                    Next
                Else

                    Dim Csy, Csx As Integer
                    ' The paste origin is CurrentCell, where a dragged range starts.
                    Csy = y
                    Csx = .CurrentCell.ColumnIndex

                    For idx1 As Integer = 0 To ar.Count - 1      '貼りつけるデータは範囲を制限
                        Dim strArray() As String = ar(idx1)
                        If pNewRow = "NewRow" Then
                            If Csy + idx1 >= RowCount Then
                                .Rows.Add()
                            End If
                        End If

                        For idx2 As Integer = 0 To strArray.Length - 1
                            ' Fields beyond the last column are dropped: with 4 columns and origin
                            ' column 2, fields go to columns 2 and 3 and the third is skipped.
                            If Csx + idx2 <= DataGrid.Columns.Count - 1 Then
                                DataGrid(Csx + idx2, Csy + idx1).Value = strArray(idx2)
                            End If
                        Next
                    Next
                End If

            End With
        Catch ex As Exception

        End Try

    End Sub
    Public Shared Sub Delete(ByVal DataGrid As DataGridView)
        Dim xx As Integer
        '選択しているデータをすべて消去
        If DataGrid.AreAllCellsSelected(True) = False Then
            ' Cells are emptied only when not every cell is selected and no whole row is selected;
            ' otherwise Delete does nothing.
            If DataGrid.SelectedRows.Count <= 0 Then

                For xx = 0 To DataGrid.SelectedCells.Count - 1
                    DataGrid.SelectedCells(xx).Value = String.Empty
                Next
            End If
        End If


    End Sub
End Class
