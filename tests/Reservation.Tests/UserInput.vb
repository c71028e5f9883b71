Imports System.Reflection

''' <summary>Clicks and keys as a user gives them to the screens (shared by Reservation.Tests and BRADENO.Tests).</summary>
Friend Module UserInput

    ''' <summary>
    ''' A real click on the grid's row (in its second column unless another is given), or a double-click (Clicks 2): each
    ''' press goes as the mouse's does to what lies at the point, the grid or an edit box shown over it, and a second press on
    ''' the same control is a double-click.
    ''' </summary>
    Friend Sub ClickRow(ByVal Grid As DataGrid, ByVal Row As Integer, Optional ByVal Column As Integer = 1, Optional ByVal Clicks As Integer = 1)
        Dim Cell As Drawing.Rectangle = Grid.GetCellBounds(Row, Column)
        Dim At As New Drawing.Point(Cell.Left + 5, Cell.Top + Cell.Height \ 2)
        Dim Pressed As Control = Nothing
        For i As Integer = 1 To Clicks
            Dim Target As Control = If(Grid.GetChildAtPoint(At, GetChildAtPointSkip.Invisible), Grid)
            ClickAt(Target, Target.PointToClient(Grid.PointToScreen(At)), Target Is Pressed)
            Pressed = Target
        Next
    End Sub

    ''' <summary>
    ''' A real click at a point of the control (in its middle unless given): its window gets the left button's down (the
    ''' second of a double-click) and up messages, as from the mouse; the down gives it the focus.
    ''' </summary>
    Friend Sub ClickAt(ByVal Target As Control, Optional ByVal At As Drawing.Point? = Nothing, Optional ByVal Again As Boolean = False)
        Dim p As Drawing.Point = If(At, New Drawing.Point(Target.Width \ 2, Target.Height \ 2))
        For Each Msg As Integer In New Integer() {If(Again, &H203, &H201), &H202}
            Dim m As System.Windows.Forms.Message = System.Windows.Forms.Message.Create(Target.Handle, Msg, New IntPtr(If(Msg = &H202, 0, 1)), New IntPtr((p.Y << 16) Or (p.X And &HFFFF)))
            GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, New Object() {m})
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>A row's tick clicked by mouse as Mono's grid takes it: the row is chosen, then its tick cell, whose second click sets it.</summary>
    Friend Sub Tick(ByVal Grid As DataGrid, ByVal Row As Integer, ByVal Column As Integer)
        ClickRow(Grid, Row, 0)
        ClickRow(Grid, Row, Column)
        ClickRow(Grid, Row, Column)
    End Sub

    ''' <summary>The dark pixels of a grid's cell as drawn (a tick drawn in a tick cell has some, an empty tick none).</summary>
    Friend Function DarkPixels(ByVal Grid As DataGrid, ByVal Row As Integer, ByVal Column As Integer) As Integer
        Dim Shot As New Drawing.Bitmap(Grid.Width, Grid.Height)
        Grid.DrawToBitmap(Shot, New Drawing.Rectangle(0, 0, Grid.Width, Grid.Height))
        Dim Cell As Drawing.Rectangle = Drawing.Rectangle.Intersect(Grid.GetCellBounds(Row, Column), Grid.ClientRectangle)
        For x As Integer = Cell.Left To Cell.Right - 1
            For y As Integer = Cell.Top To Cell.Bottom - 1
                If Shot.GetPixel(x, y).GetBrightness < 0.2 Then DarkPixels += 1
            Next
        Next
    End Function

    ''' <summary>
    ''' Keys typed by the user (SendKeys notation), one after the other as real keys to the control that has the focus
    ''' (SendKeys sends them all at once, to the active window, which a display with no window manager doesn't have).
    ''' </summary>
    Friend Sub TypeKeys(ByVal Keys As String)
        Dim Xplat As Type = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI")
        GetType(SendKeys).GetMethod("Parse", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, New Object() {Keys})
        Dim Parsed As Collections.Queue = CType(GetType(SendKeys).GetField("keys", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), Collections.Queue)
        Do While Parsed.Count > 0
            Dim One As New Collections.Queue
            One.Enqueue(Parsed.Dequeue())
            Xplat.GetMethod("SendInput", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, New Object() {Xplat.GetMethod("GetFocus", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, Nothing), One})
            Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' Tab pressed in the control that has the focus, as the message loop takes it: the control's PreProcessMessage moves the
    ''' focus on (Application.DoEvents, behind TypeKeys, gives keys to the control without it).
    ''' </summary>
    Friend Sub PressTab(ByVal Focused As Control)
        PressKey(Focused, Keys.Tab)
    End Sub

    ''' <summary>A key pressed in the control that has the focus, as the message loop gives it: first to PreProcessMessage, then to its window.</summary>
    Friend Sub PressKey(ByVal Focused As Control, ByVal Key As Keys)
        Dim m As System.Windows.Forms.Message = System.Windows.Forms.Message.Create(Focused.Handle, &H100, New IntPtr(Key), IntPtr.Zero)
        If Not Focused.PreProcessMessage(m) Then GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Focused, New Object() {m})
        Application.DoEvents()
    End Sub

End Module
