''' <summary>
''' Scrolls the lines of _Text upward as a stack of Labels inside Panel, one pixel per timer tick,
''' and fades each label's colour near the top and bottom edges.
''' </summary>
Public Class ScrollText
    Private _Text As String
    Private _AutoSize As Boolean
    Private TextToScroll(1) As Lines
    ''' <summary>
    ''' One 15-pixel row per line of height, plus two so the panel stays covered while one label
    ''' leaves and another enters; a height of 208 gives 208/15+2 = 15.87, stored as 16. Being a
    ''' Byte, it overflows once the height passes about 3800 pixels.
    ''' </summary>
    Private MaxLines As Byte = ((Me.Height() / 15) + 2)
    Private _Delay As Integer = 20
    Private _BorderStyle As BorderStyle = 0
    Private _TextAlign As ContentAlignment = ContentAlignment.MiddleCenter
    Private _OffSet As Integer = 5
    Private FontSize As Integer = 15
    Private Enum Pos
        X = 0
        Y = 1
    End Enum

    Private Structure Lines
        Public Label As Label
        Public PosInArray As Byte
    End Structure

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' If no text was set through SetText before the control loads, the built-in credits list is
    ''' used.
    ''' </summary>
    Protected Sub ScrollingText_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Panel.Dock = DockStyle.Fill
        If String.IsNullOrEmpty(_Text) Then _Text = "Közreműködtek:" + vbCr + vbCr + "Minta Ágnes" + vbCr + "Példa Béla" + vbCr + "Teszt Csaba" + vbCr + "Próba Dóra" + vbCr + "Kitalált Elemér" + vbCr + "Képzelt Flóra" + vbCr + "Álnév Gábor" + vbCr + "Mintás Hajnalka" + vbCr + "Fiktív Imre" + vbCr + "Névtelen Judit" + vbCr + "Helyettes Károly"
        Loadtext()
        'Making The Timer Interval the same as the delay
        Me.tmrScroll.Interval = _Delay
        Me.tmrScroll.Enabled = True
    End Sub

    Private Sub Loadtext()
        Dim MaxS As Byte
        Dim lbl As Label
        Dim TextLines As Byte
        ' One label per text line, capped at MaxLines; the default text has 13 lines (last index
        ' 12), so 13 labels are made when MaxLines is 16.
        If MaxLines > UBound(_Text.Split(New Char() {vbCr})) Then
            TextLines = UBound(_Text.Split(New Char() {vbCr}))
        Else
            TextLines = MaxLines
        End If

        ReDim TextToScroll(TextLines)

        For MaxS = 0 To TextLines
            'Create an Array of labels
            lbl = New Label

            With lbl
                ' Labels start below the panel's bottom edge, so the text enters from below.
                .Location = New Point(0, Panel.Height + (MaxS * 15))
                .Size = New Size(Panel.Width, 15)
                .TextAlign = ContentAlignment.MiddleCenter
                .ForeColor = Color.Black
                .Tag = MaxS
                'The alignment of the text in the middle
                .TextAlign = _TextAlign
                ' The labels cover the panel, so they need the same handlers for hovering to pause
                ' the scroll.
                AddHandler .MouseEnter, AddressOf Panel_MouseEnter
                AddHandler .MouseLeave, AddressOf Panel_MouseLeave
                'Adding the Control to the Panel
                Panel.Controls.Add(lbl)
            End With
            TextToScroll(MaxS) = New Lines
            TextToScroll(MaxS).Label = lbl
            TextToScroll(MaxS).PosInArray = MaxS
        Next
        ' Respaces the labels by font height, replacing the 15-pixel spacing set above.
        FixFontSize()
    End Sub

    Private Sub ScrollText_FontChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FontChanged
        FixFontSize()
    End Sub

    Private Sub FixFontSize()
        Dim i As Byte = 0
        Dim x As Byte
        Select Case Me.Font.Size()
            Case 12 To 15
                i = 1
            Case Else
                i = 1
        End Select
        For x = 0 To UBound(TextToScroll)
            ' This also runs on FontChanged before Loadtext, when the entries still have no Label;
            ' the error is swallowed.
            Try
                TextToScroll(x).Label.Height = Me.Font.Height() * i
                TextToScroll(x).Label.Top = Me.Panel.Height + (x * (Me.Font.Height * i))
            Catch Ex As Exception

            End Try
        Next
    End Sub

    ''' <summary>
    ''' Gets/Sets the text to be Scrolled Up, split lines with VbCrLf
    ''' </summary>
    ''' <value>A string with what you will be Scrollling text</value>
    ''' <returns>A string with what you will be Scrollling text</returns> 
    ''' <remarks>
    ''' If you want multiple lines of text then Split each line with a 
    ''' VbCrLf.
    ''' </remarks>
    <System.ComponentModel.Description("Gets/Sets the text to be Scrolled Up, split lines with VbCrLf")> _
    Public Property SetText() As String
        Get
            Return _Text
        End Get
        Set(ByVal value As String)
            _Text = value
        End Set
    End Property

    ''' <summary>
    ''' Gets/Sets the speed of the scrolling text
    ''' </summary>
    ''' <value>A Number for the speed</value>
    ''' <returns>A String for the speed</returns>
    ''' <remarks>
    ''' Using a Number for this with this property is directly proportional to the Timer.Interval 
    ''' property value and thus in turn the speed its scrolling by. 
    ''' </remarks>
    <System.ComponentModel.Description("Gets/Sets the speed of the scrolling text")> _
    Public Property SetDelay() As String
        Get
            Return _Delay
        End Get
        Set(ByVal value As String)
            Me.tmrScroll.Enabled = False
            ' A non-numeric value makes CInt throw. The new delay reaches tmrScroll.Interval only
            ' at the end of the next tick or in scroll().
            _Delay = CInt(value)
            Me.tmrScroll.Enabled = True
        End Set
    End Property

    ''' <summary>
    ''' The Outside Borders of the control
    ''' </summary>
    ''' <value>BorderStyle enumeration</value>
    ''' <returns>BorderStyle enumeration</returns>
    ''' <remarks>
    ''' Please see the BorderStyle Enumberation for More help
    ''' </remarks>
    <System.ComponentModel.Description("Gets/Sets the Outside border of the control")> _
    Public Property BorderStyle() As BorderStyle
        Get
            Return _BorderStyle
        End Get
        Set(ByVal value As BorderStyle)
            _BorderStyle = value
            ' The panel fills the control, so its border serves as the control's border.
            Panel.BorderStyle = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the position of the Text within the Label
    ''' </summary>
    ''' <value>ContentAlignment enumeration</value>
    ''' <returns>ContentAlignment enumeration</returns>
    ''' <remarks>
    ''' Please see the ContentAlignment Enumberation for More help
    ''' </remarks>
    <System.ComponentModel.Description("Determines the position of the Text within the Label")> _
    Public Property TextAlign() As ContentAlignment
        Get
            Return _TextAlign
        End Get
        Set(ByVal value As ContentAlignment)
            _TextAlign = value
        End Set
    End Property
    <System.ComponentModel.Description("Determines the position of the Text within the Label")> _
    Public Property OffSet() As Integer
        Get
            Return _OffSet
        End Get
        Set(ByVal value As Integer)
            _OffSet = value
        End Set
    End Property
    Public Property AutosizeLabels() As Boolean
        Get
            Return _AutoSize
        End Get
        Set(ByVal value As Boolean)
            _AutoSize = value
        End Set
    End Property
    Public Sub scroll()
        For Each old As Lines In TextToScroll
            If old.Label IsNot Nothing Then
                Panel.Controls.Remove(old.Label)
                old.Label.Dispose()
            End If
        Next
        Loadtext()
        FixFontSize()
        'Making The Timer Interval the same as the delay
        Me.tmrScroll.Interval = _Delay
        Me.tmrScroll.Enabled = True
    End Sub

    ''' <summary>
    ''' On each tick, every label gets its text again, moves up one pixel, and is recoloured by its
    ''' height in the panel.
    ''' </summary>
    Private Sub tmrScroll_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrScroll.Tick
        Dim r As Byte = 0
        For Each txt As Lines In TextToScroll
            Application.DoEvents()
            ' Splitting is on vbCr only; Trim drops the vbLf that VbCrLf leaves behind. The label
            ' count was fixed when Loadtext ran, so text with fewer lines set later wraps round
            ' its lines.
            Dim TextLines() As String = _Text.Split(New Char() {vbCr})
            txt.Label.Text = TextLines(CInt(txt.Label.Tag) Mod TextLines.Length).Trim
            If r > UBound(TextLines) Then
                r = 0
            Else
                r = r + 1
            End If
            ' A label stops rising at Top = Height - 35 and jumps back below the panel; a 15-pixel
            ' label wraps at Top -20.
            If txt.Label.Top > txt.Label.Height - 35 Then
                txt.Label.Top = txt.Label.Top - 1
            Else
                txt.Label.Top = Panel.Height
                txt.Label.Tag = (CInt(txt.Label.Tag) + TextToScroll.Length) Mod (UBound(_Text.Split(New Char() {vbCr})) + 1)

            End If
            Application.DoEvents()
            txt.Label.TextAlign = _TextAlign
            txt.Label.AutoSize = _AutoSize
            ' Copied on every tick, so BackColor, TextAlign and OffSet changes take effect without
            ' a rebuild.
            txt.Label.BackColor = Me.BackColor
            txt.Label.Left = _OffSet
            ' The first matching case wins. The top bands run from -15 to 11 and the bottom bands
            ' from Panel.Height-31 to Panel.Height (177 to 208 for a height of 208). Below about
            ' 43 pixels the ranges overlap and the top colours win.
            Select Case txt.Label.Top
                Case -15 To -7
                    txt.Label.ForeColor = Color.Gainsboro
                Case -6 To -3
                    txt.Label.ForeColor = Color.LightGray
                Case -2 To 0
                    txt.Label.ForeColor = Color.Silver
                Case 1 To 3
                    txt.Label.ForeColor = Color.DarkGray
                Case 4 To 7
                    txt.Label.ForeColor = Color.Gray
                Case 8 To 11
                    txt.Label.ForeColor = Color.DimGray

                Case (Panel.Height - 31) To (Panel.Height - 28)
                    txt.Label.ForeColor = Color.DimGray
                Case (Panel.Height - 27) To (Panel.Height - 24)
                    txt.Label.ForeColor = Color.Gray
                Case (Panel.Height - 23) To (Panel.Height - 20)
                    txt.Label.ForeColor = Color.DarkGray
                Case (Panel.Height - 19) To (Panel.Height - 17)
                    txt.Label.ForeColor = Color.Silver
                Case (Panel.Height - 16) To (Panel.Height - 13)
                    txt.Label.ForeColor = Color.LightGray
                Case (Panel.Height - 12) To Panel.Height
                    txt.Label.ForeColor = Color.Gainsboro
                Case Else
                    txt.Label.ForeColor = Me.ForeColor
            End Select
        Next
        'Ok making the interval the same as the Delay after the scroll
        Me.tmrScroll.Interval = _Delay
    End Sub

    Private Sub ScrollText_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Me.tmrScroll.Enabled = False
        ' Only the next Loadtext uses the new MaxLines; labels that already exist are not rebuilt
        ' here.
        MaxLines = ((Me.Height / 15) + 2)
        Me.tmrScroll.Enabled = True
    End Sub
    Private Sub Panel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel.Paint

    End Sub

    ''' <summary>
    ''' Hovering pauses the scroll and leaving resumes it.
    ''' </summary>
    Private Sub Panel_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel.MouseEnter
        tmrScroll.Enabled = False
    End Sub

    Private Sub Panel_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel.MouseLeave
        tmrScroll.Enabled = True
    End Sub
End Class
