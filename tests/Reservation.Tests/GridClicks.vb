Imports System.Reflection

''' <summary>Clicks as a user does on the screens' grids (shared by Reservation.Tests and BRADENO.Tests).</summary>
Friend Module GridClicks

    ''' <summary>A real click (mouse down and up) on the grid's row, in its second column unless told.</summary>
    Friend Sub ClickRow(ByVal Grid As DataGrid, ByVal Row As Integer, Optional ByVal Column As Integer = 1)
        Dim Cell As Drawing.Rectangle = Grid.GetCellBounds(Row, Column)
        ' As a real click, it goes to what lies there: the grid or an edit box shown over it.
        Dim At As New Drawing.Point(Cell.Left + 5, Cell.Top + Cell.Height \ 2)
        Dim Target As Control = If(Grid.GetChildAtPoint(At, GetChildAtPointSkip.Invisible), Grid)
        At = Target.PointToClient(Grid.PointToScreen(At))
        ' A click gives the focus to what it hits (a grid starts editing its current cell on it).
        Target.Focus()
        For Each Handler As String In New String() {"OnMouseDown", "OnMouseUp"}
            GetType(Control).GetMethod(Handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, New Object() {New MouseEventArgs(MouseButtons.Left, 1, At.X, At.Y, 0)})
        Next
        Application.DoEvents()
    End Sub

End Module
