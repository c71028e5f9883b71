Imports Xunit

Namespace Global.CaltaVik.Tests

    ''' <summary>The framework's own controls: the About screen's scrolling text and the token screen's list column.</summary>
    <Collection("Globals")>
    Public Class ControlTests

        ''' <summary>
        ''' This calls a non-public instance method by reflection and picks the overload from the
        ''' runtime types of args. No argument may therefore be Nothing, because GetType on it would
        ''' throw.
        ''' </summary>
        Private Shared Function Run(ByVal o As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
            Return o.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, Array.ConvertAll(args, Function(a) a.GetType()), Nothing).Invoke(o, args)
        End Function

        <Fact>
        Public Sub ScrollTextTakesShorterTextAfterLoad()
            Using f As New Form, s As New ScrollText
                f.Controls.Add(s)
                f.Show()
                ' The timer is stopped so that only the explicit tick below moves the text.
                s.tmrScroll.Stop()
                ' vbCr separates the two lines. After one tick, the second line is expected on the
                ' panel's child at index 3.
                s.SetText = "Közreműködtek:" & vbCr & "Minta Ádám"
                Run(s, "tmrScroll_Tick", s, System.EventArgs.Empty)
                Assert.Equal("Minta Ádám", s.Controls("Panel").Controls(3).Text)
            End Using
        End Sub

        ''' <summary>A grid of rows whose text-typed Code is picked from Codes (A: Első, B: Második).</summary>
        Private Shared Function Grid(ByVal f As Form, ByVal ParamArray codes() As String) As DataGridComboBoxColumn
            ' Code is a text column in both tables, so the combo column matches codes as strings.
            Dim Lookup As New DataTable : Lookup.Columns.Add("Code") : Lookup.Columns.Add("Name")
            Lookup.Rows.Add("A", "Első") : Lookup.Rows.Add("B", "Második")
            Dim Rows As New DataTable("Rows") : Rows.Columns.Add("Code")
            ' Codes without a lookup row are allowed; "Z" in the paint test is one.
            For Each c As String In codes : Rows.Rows.Add(c) : Next
            Dim Col As New DataGridComboBoxColumn With {.MappingName = "Code", .DataSource = Lookup, .DisplayMember = "Name", .ValueMember = "Code"}
            Dim Style As New DataGridTableStyle With {.MappingName = "Rows"}
            Style.GridColumnStyles.Add(Col)
            Dim g As New DataGrid With {.Dock = DockStyle.Fill}
            g.TableStyles.Add(Style)
            f.Controls.Add(g)
            g.DataSource = Rows
            Return Col
        End Function

        <Fact>
        Public Sub ComboColumnPaintsATextCodeAndOneWithNoRow()
            ' Painting goes into a 100 by 20 bitmap rather than the screen. The test passes as
            ' long as Paint throws for neither row.
            Using f As New Form, b As New Drawing.Bitmap(100, 20), gr As Drawing.Graphics = Drawing.Graphics.FromImage(b)
                Dim Col As DataGridComboBoxColumn = Grid(f, "B", "Z")
                ' Paint reads each row's value through the CurrencyManager of the grid's data
                ' source.
                Dim cm As CurrencyManager = CType(f.BindingContext(Col.DataGridTableStyle.DataGrid.DataSource), CurrencyManager)
                For r As Integer = 0 To 1
                    ' Row 0 holds "B", which has a lookup row, and row 1 holds "Z", which has
                    ' none.
                    Run(Col, "Paint", gr, New Drawing.Rectangle(0, 0, 100, 20), cm, r, Drawing.Brushes.White, Drawing.Brushes.Black, False)
                Next
            End Using
        End Sub

        ' Moving from cell to cell, picking nothing: a row taken up leaves the combo's edit mark clear.
        <Fact>
        Public Sub ComboColumnTakingUpARowIsNoEdit()
            Using f As New Form
                Dim Col As DataGridComboBoxColumn = Grid(f, "A", "B", "A")
                f.Show()
                Application.DoEvents()
                For r As Integer = 0 To 2
                    ' Setting CurrentCell enters each cell as the user would. DoEvents lets the
                    ' column's edit handling run before the private field is read.
                    Col.DataGridTableStyle.DataGrid.CurrentCell = New DataGridCell(r, 0)
                    Application.DoEvents()
                    ' isEditing is private and read by name, so renaming it breaks this test.
                    Assert.False(CBool(GetType(DataGridComboBoxColumn).GetField("isEditing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Col)))
                Next
            End Using
        End Sub

    End Class

End Namespace
