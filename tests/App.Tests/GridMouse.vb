Imports System.Reflection
Imports System.Windows.Forms

''' <summary>Clicks a grid as the mouse does: the right button goes down and up over a cell.</summary>
Friend Module GridMouse
    Public Sub RightClick(grid As DataGridView, column As Integer, row As Integer)
        Dim cell = grid.GetCellDisplayRectangle(column, row, False)
        Dim click = New MouseEventArgs(MouseButtons.Right, 1, cell.X + 2, cell.Y + 2, 0)
        For Each name In {"OnMouseDown", "OnMouseUp"}
            GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {click})
        Next
    End Sub
End Module
