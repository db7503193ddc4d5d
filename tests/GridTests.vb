Imports System.Reflection
Imports CsvFileEditer3

Public Class GridTests

    ' Form1's grid, shown, with the given rows above the new row at the bottom.
    Private Shared Function ShownGrid(rows As Integer) As DataGridView
        ' NewMainForm clears the default Form1 and its registry key, so each test starts from a
        ' new grid and a first start.
        Dim main = NewMainForm()
        main.Show()
        ' Rows.Add with a count below one throws, so zero leaves only the new row.
        If rows > 0 Then main.DataGridView1.Rows.Add(rows)
        Return main.DataGridView1
    End Function

    ' A key pressed in the grid: its KeyDown event reaches Form1's handler.
    Private Shared Sub PressKey(grid As DataGridView, keyData As Keys)
        ' OnKeyDown is protected, so reflection calls it to raise the grid's KeyDown as a real key
        ' press would.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New KeyEventArgs(keyData)})
    End Sub

    Private Shared Function RowText(grid As DataGridView, index As Integer) As String
        ' Cell values are joined with commas, and an empty cell adds nothing, so a blank row of
        ' ten columns reads as nine commas.
        Return String.Join(",", grid.Rows(index).Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)))
    End Function

    ' A range dragged from (1, 1) up to (1, 0), and a closing line break as a spreadsheet copies it.
    <Fact>
    Public Sub CtrlVPastesTabSeparatedLinesFromTheCurrentCellAddingRowsPastTheLast()
        Dim grid = ShownGrid(2)
        ' The current cell is (1, 1) while (1, 0) above it is also selected; row 0 staying blank
        ' shows that pasting starts at the current cell.
        grid.CurrentCell = grid(1, 1)
        grid(1, 0).Selected = True
        ' The closing line break adds no row: three lines fill rows 1 to 3, giving four rows plus
        ' the new row, five.
        Clipboard.SetText("a" & vbTab & "b" & vbNewLine & "c" & vbTab & "d" & vbNewLine & "e" & vbNewLine)

        PressKey(grid, Keys.Control Or Keys.V)

        Assert.Equal(",,,,,,,,,", RowText(grid, 0))
        Assert.Equal(",a,b,,,,,,,", RowText(grid, 1))
        Assert.Equal(",c,d,,,,,,,", RowText(grid, 2))
        Assert.Equal(",e,,,,,,,,", RowText(grid, 3))
        Assert.Equal(5, grid.Rows.Count)
    End Sub

    <Fact>
    Public Sub PasteWithAllCellsSelectedReplacesTheGrid()
        Dim grid = ShownGrid(3)
        grid.CurrentCell = grid(0, 0)
        ' All three rows are selected, so the two pasted lines replace them: two rows plus the new
        ' row, three.
        grid.SelectAll()
        Clipboard.SetText("a" & vbTab & "b" & vbNewLine & "c")

        PressKey(grid, Keys.Control Or Keys.V)

        Assert.Equal("a,b,,,,,,,,", RowText(grid, 0))
        Assert.Equal("c,,,,,,,,,", RowText(grid, 1))
        Assert.Equal(3, grid.Rows.Count)

        grid.SelectAll()
        Clipboard.SetText("d" & vbNewLine & "e" & vbNewLine & "f")
        ' Called without the "NewRow" argument, the paste still fills the first rows from the top
        ' and leaves three rows in all.
        Common.Paste(grid)

        Assert.Equal("d,,,,,,,,,", RowText(grid, 0))
        Assert.Equal("e,,,,,,,,,", RowText(grid, 1))
        Assert.Equal(3, grid.Rows.Count)
    End Sub

    <Fact>
    Public Sub PastedOnTheNewRowAddsRowsAndDropsColumnsPastTheLast()
        Dim grid = ShownGrid(0)
        ' Column 8 of the new row: with ten columns, x and y land in 8 and 9 and z and w are
        ' dropped, and the two lines add two rows, making three.
        grid.CurrentCell = grid(8, 0)
        Clipboard.SetText("x" & vbTab & "y" & vbTab & "z" & vbNewLine & "u" & vbTab & "v" & vbTab & "w")

        PressKey(grid, Keys.Control Or Keys.V)

        Assert.Equal(3, grid.Rows.Count)
        Assert.Equal(",,,,,,,,x,y", RowText(grid, 0))
        Assert.Equal(",,,,,,,,u,v", RowText(grid, 1))
    End Sub

    <Fact>
    Public Sub DeleteClearsTheSelectedCellsButNothingWhileAWholeRowIsSelected()
        Dim grid = ShownGrid(2)
        For Each cell As DataGridViewCell In grid.Rows(0).Cells.Cast(Of DataGridViewCell)().Concat(grid.Rows(1).Cells.Cast(Of DataGridViewCell)())
            cell.Value = "v"
        Next
        grid.CurrentCell = grid(1, 0)
        ' Cells (1, 0) and (2, 0) are selected, so Delete empties only columns 1 and 2 of row 0.
        grid(2, 0).Selected = True

        PressKey(grid, Keys.Delete)

        Assert.Equal("v,,,v,v,v,v,v,v,v", RowText(grid, 0))
        Assert.Equal("v,v,v,v,v,v,v,v,v,v", RowText(grid, 1))

        grid.ClearSelection()
        ' With the whole of row 1 selected, Common.Delete changes nothing.
        grid.Rows(1).Selected = True
        Common.Delete(grid)

        Assert.Equal("v,v,v,v,v,v,v,v,v,v", RowText(grid, 1))
    End Sub
End Class
