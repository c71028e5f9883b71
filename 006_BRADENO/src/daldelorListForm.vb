''' <summary>
''' Shows a read-only list whose source table, grid columns, filters, default and filtered queries
''' and detail form all come from the istListForm, istListFormColumn and istListFormFilter rows for
''' the id given to the constructor. On load it reads those rows, gives the bound DataTable its
''' columns with an empty query, builds the grid's table style, creates one line of filter controls
''' per filter row and fills the grid with the default query. Filter controls are found only by
''' name: "Checkbox", "RelationComboBox" and "Control" plus a running counter, and an interval
''' filter uses two counter values. FillDataGrid, CheckedChange and the schema save/open handlers
''' each walk the filter rows in the same order and advance the counter in the same way to rebuild
''' those names. The toolbar runs the filtered query, restores the defaults, exports to Excel or
''' opens the schema menu, and a double-click opens a detail form loaded by reflection with the
''' current row's key.
''' </summary>
Public Class daldelorListForm
    Inherits CaltaVik.DataForm

#Region " Variables "

    ''' <summary>
    ''' Id of the istListForm row this list shows; it is put into the three configuration queries in
    ''' Load as a plain number.
    ''' </summary>
    Private ListFormUniId As Int32
    ''' <summary>
    ''' Only row 0 of this table is ever read, so Load needs the istListForm query to return at
    ''' least one row; with none, every Rows(0) access throws.
    ''' </summary>
    Private ListFormTable As New DataTable
    ''' <summary>
    ''' Column definitions, sorted by listformcolumn_Order and then UniId. That order sets the order
    ''' of Fields and so the column order of the bound DataTable, which ExportDataGridToExcel relies
    ''' on when it reads view columns by the same index.
    ''' </summary>
    Private ListFormColumnTable As New DataTable
    ''' <summary>
    ''' Filter definitions, sorted by listformfilter_Order. Their order fixes the counter suffix of
    ''' each filter's control names, so every method that walks this table must keep the same order.
    ''' </summary>
    Private ListFormFilterTable As New DataTable
    ''' <summary>
    ''' Comma-separated mapping names of all configured columns. It replaces %FIELDS% in both the
    ''' default and the filtered query. It is only ever appended to, so SetupDataGrid must run once
    ''' per form.
    ''' </summary>
    Private Fields As String = ""
    ''' <summary>
    ''' Counter value after the last filter control; it equals the number of name suffixes used,
    ''' with an interval filter counting twice.
    ''' </summary>
    Private ControlNumber As Int32
    ''' <summary>
    ''' Within one FillDataGrid call, turns true once the first checked date filter has written the
    ''' global report dates, so later date filters don't overwrite them.
    ''' </summary>
    Private DateSet As Boolean = False
    ''' <summary>
    ''' True after a filtered fill has run to its end. A checkbox change or the "Default" button
    ''' clears it.
    ''' </summary>
    Private RefreshBTNPressed As Boolean = False
    ''' <summary>
    ''' The table is named "ize" because the grid's table style uses that name as its MappingName;
    ''' if the two names differ, the style doesn't apply and the grid falls back to default columns.
    ''' </summary>
    Private DataTable As New DataTable("ize")

#End Region

    ''' <summary>
    ''' Stores the id before InitializeComponent. No data is read here, because Load does all the
    ''' reading.
    ''' </summary>
    Public Sub New(ByVal ListFormUniId As Int32)
        MyBase.New()

        Me.ListFormUniId = ListFormUniId

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Passes True only for the last of the seven navigation-button flags.
    ''' </summary>
    Private Sub daldelorListForm__InitializeDataForm() Handles Me._InitializeDataForm
        SetNaviButtons(False, False, False, False, False, False, True)
    End Sub


    ''' <summary>
    ''' The order of steps matters. The key-column update runs before the columns are read, so the
    ''' read sees key columns as not visible. SetupDataGrid needs the list and column tables and
    ''' builds Fields. CreateFilterControls needs the filter table. FillDataGridByDefault needs both
    ''' Fields and the grid style. Me.Text comes from listform_Name, and the export also uses it as
    ''' the worksheet name.
    ''' </summary>
    Private Sub daldelorListForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CaltaVik.Globals.LoadMessages("daldelorListForm", Nothing)
        CaltaVik.Globals.LoadMessages("daldelorReport", Nothing)

        'Kezelésmentes oszlopok láthatatlanná tétele
        CaltaVik.Globals.ExecuteNonQurey("UPDATE istListFormColumn SET listformcolumn_Visible=0 WHERE listformcolumn_KeyField=1", Nothing, False)

        'Listform beállításainak felkaputása
        CaltaVik.Globals.ExecuteReader("SELECT * FROM istListForm WHERE listform_UniId=" + Me.ListFormUniId.ToString, Nothing, Me.ListFormTable, False, Nothing, -1)

        'Oszlopok betöltése
        CaltaVik.Globals.ExecuteReader("SELECT * FROM istListFormColumn WHERE listformcolumn_listform_UniId=" + Me.ListFormUniId.ToString + " ORDER BY listformcolumn_Order, listformcolumn_UniId", Nothing, Me.ListFormColumnTable, False, Nothing, -1)

        'Filterek feltöltése
        CaltaVik.Globals.ExecuteReader("SELECT * FROM istListFormFilter WHERE listformfilter_listform_UniId=" + Me.ListFormUniId.ToString + " ORDER BY listformfilter_Order", Nothing, Me.ListFormFilterTable, False, Nothing, -1)

        'Form neve
        Me.Text = Me.ListFormTable.Rows(0).Item("listform_Name")

        'Setup DataGrid
        Me.SetupDataGrid()

        'Filtercontrolok létrehozása
        Me.CreateFilterControls()

        'Datagrid feltöltése alapállapotban
        Me.FillDataGridByDefault()

    End Sub

    ''' <summary>
    ''' Builds Fields, gives the DataTable its columns, binds the view and builds one table style.
    ''' In that style every key column comes first with width 0, and every other shown column
    ''' follows, sized to its header text.
    ''' </summary>
    Private Sub SetupDataGrid()
        Dim NewColumn As Object
        Dim Gr As Graphics
        Dim GridTableStyle As DataGridTableStyle
        Dim StrFormat As StringFormat
        Dim MoreColList As New Collection
        Dim Row As DataRow

        'GridColumnStyles to datatable
        For Each Row In Me.ListFormColumnTable.Rows
            ' Every column row counts here, hidden ones included, so the DataTable holds every
            ' configured column. For example, rows "Id" and "Name" give "Id,Name," before the
            ' trailing comma is cut.
            Me.Fields += Row.Item("listformcolumn_MappingName") + ","
        Next
        ' Cuts the trailing comma. This needs at least one column row: with none, Length - 1 is -1
        ' and Remove throws.
        Me.Fields = Me.Fields.Remove(Me.Fields.Length - 1, 1)

        ' TOP 0 returns no rows but gives the DataTable its column names and types. Later fills
        ' with the same Fields therefore land in matching columns.
        CaltaVik.Globals.ExecuteReader("SELECT TOP 0 " + Me.Fields + " FROM " + Me.ListFormTable.Rows(0).Item("listform_Table"), Nothing, Me.DataTable, False, Nothing, -1)
        ' The grid is bound through ParentView over this table. Its sorted order is the order the
        ' export reads rows in.
        ParentView.Table = Me.DataTable
        ' Mono: an empty grid that allows new rows edits a row it hasn't got when it gets the focus; this grid is read-only.
        ParentView.AllowNew = False

        'Remove all columns from DataGrid
        DataGrid.TableStyles.Clear()

        'New column style
        GridTableStyle = New DataGridTableStyle
        ' Must match the DataTable's name "ize" for the style to apply.
        GridTableStyle.MappingName = "ize"
        GridTableStyle.AllowSorting = True 'Sortable columns?
        GridTableStyle.RowHeadersVisible = True 'Show row headers?
        GridTableStyle.RowHeaderWidth = 15 'Width of RowHeader
        ' Rows alternate between white and the light yellow 255,255,225. The filter inputs use the
        ' same yellow.
        GridTableStyle.AlternatingBackColor = Color.FromArgb(255, 255, 255)
        GridTableStyle.BackColor = Color.FromArgb(255, 255, 225)
        GridTableStyle.ForeColor = Color.Black
        GridTableStyle.GridLineColor = SystemColors.Control
        GridTableStyle.HeaderBackColor = SystemColors.Control
        GridTableStyle.HeaderForeColor = SystemColors.ControlText
        GridTableStyle.LinkColor = Color.FromArgb(51, 94, 168)
        GridTableStyle.SelectionBackColor = Color.FromArgb(51, 94, 168)
        GridTableStyle.SelectionForeColor = Color.FromArgb(255, 255, 225)

        'Prepare for width calculate
        Gr = Graphics.FromHwnd(DataGrid.Handle)
        ' The typographic format measures without the default extra padding, so the width depends
        ' on the text alone plus the explicit 25.
        StrFormat = New StringFormat(StringFormat.GenericTypographic)

        'Loop for add new gridcolumns
        For I As Integer = 0 To Me.ListFormColumnTable.Rows.Count - 1
            ' A column enters the grid if it is a key or is visible. Load has already set Visible
            ' to 0 for every key row, so key columns get in only through the KeyField flag.
            If Me.ListFormColumnTable.Rows(I).Item("listformcolumn_KeyField") Or Me.ListFormColumnTable.Rows(I).Item("listformcolumn_Visible") Then
                ' Boolean columns become checkbox columns. They get no Format, so AutoSizeCol
                ' measures their raw value text.
                If Me.ListFormColumnTable.Rows(I).Item("listformcolumn_Boolean") Then
                    NewColumn = New DataGridBoolColumn
                Else
                    NewColumn = New DataGridTextBoxColumn
                    ' The Format string is reused by AutoSizeCol, which measures cell text in this
                    ' format.
                    NewColumn.Format = Me.ListFormColumnTable.Rows(I).Item("listformcolumn_Format")
                End If
                NewColumn.HeaderText = Me.ListFormColumnTable.Rows(I).Item("listformcolumn_Name")
                NewColumn.NullText = ""
                ' A key column gets width 0, which keeps it in the grid but out of sight. The
                ' export skips width-0 columns, and AutoSizeCol leaves them at 0.
                If Not Me.ListFormColumnTable.Rows(I).Item("listformcolumn_KeyField") Then
                    ' Width is the header text measured in the grid font plus 25. For example, a
                    ' header measuring 60 px gives 85. Wrapping at 500 keeps very long headers to
                    ' about 525.
                    NewColumn.Width = Gr.MeasureString(CType(Me.ListFormColumnTable.Rows(I).Item("listformcolumn_Name"), String), DataGrid.Font, 500, StrFormat).Width + 25
                Else
                    NewColumn.Width = 0
                End If
                NewColumn.MappingName = Me.ListFormColumnTable.Rows(I).Item("listformcolumn_MappingName")
                ' Alignment code 1 is left, 2 is centre and 3 is right; any other value, NULL
                ' included, falls to left.
                Select Case Me.ListFormColumnTable.Rows(I).Item("listformcolumn_Alignment")
                    Case 1
                        NewColumn.Alignment = HorizontalAlignment.Left
                    Case 2
                        NewColumn.Alignment = HorizontalAlignment.Center
                    Case 3
                        NewColumn.Alignment = HorizontalAlignment.Right
                    Case Else
                        NewColumn.alignment = HorizontalAlignment.Left
                End Select
                ' Non-key columns are held back and added after the loop, so all key columns come
                ' first. Column 0 is therefore a key column, which the double-click reads as the
                ' record id.
                If Not Me.ListFormColumnTable.Rows(I).Item("listformcolumn_KeyField") Then
                    MoreColList.Add(NewColumn)
                Else
                    GridTableStyle.GridColumnStyles.Add(NewColumn)
                End If
            End If
        Next
        For Each NewColumn In MoreColList
            GridTableStyle.GridColumnStyles.Add(NewColumn)
        Next
        ' Disposes the Graphics made from the grid handle, now that all headers are measured.
        Gr.Dispose()

        'Add new TableStyle
        DataGrid.TableStyles.Add(GridTableStyle)
    End Sub

#Region " Filter control functions "

    Private Sub CreateFilterControls()
        ' Disposing a control removes it from the panel, so the count falls and the loop ends.
        ' Each control's own Font is disposed as well.
        Do While Me.FilterPanel.Controls.Count > 0
            Dim OldControl As Control = Me.FilterPanel.Controls(0)
            Dim OldFont As Font = OldControl.Font
            OldControl.Dispose()
            ' A control that was given no font of its own shares the panel's font, which must stay
            ' alive.
            If Not OldFont Is Me.FilterPanel.Font Then OldFont.Dispose()
        Loop
        Me.FilterPanel.Controls.Clear()

        Dim CheckBox As CheckBox
        Dim Label As Label
        Dim ComboBox As ComboBox
        Dim ValueComboBox As ComboBox
        Dim TextBox As TextBox
        Dim NumericUpDown As NumericUpDown
        Dim DateFilter As C1.Win.C1Input.C1DateEdit
        Dim StartX As Int16
        Dim TabIndex As Int32 = 1000
        ' Suffix for every name made in this loop. It goes up by one per filter, and by one more
        ' inside each interval branch, so an interval filter uses n and n+1.
        Dim Counter As Int32 = 0
        ' Number of filters placed so far. An odd value puts the next filter in the right half.
        Dim Column As Int32 = 0
        Dim Row As Int32 = 0

        ' Column / 2 differs from Column \ 2 only for odd Column. For example, Column 3 gives 1.5
        ' against 1, so StartX is 410; even values start at 0.
        For Each DataRow As DataRow In Me.ListFormFilterTable.Rows
            'Elrendezés 2 oszlopban
            If Column / 2 <> Column \ 2 Then : StartX = 410 : Else : StartX = 0 : End If

            'Checkbox
            CheckBox = New CheckBox
            CheckBox.Size = New Size(16, 20)
            CheckBox.Name = "Checkbox" + Counter.ToString
            CheckBox.Location = New Point(5 + StartX, Row * 24 + 5)
            CheckBox.TabIndex = TabIndex
            ' A required filter is checked and can't be unchecked, so its inputs start enabled and
            ' it always takes part in the query.
            If DataRow.Item("listformfilter_Required") Then
                CheckBox.Checked = True
                CheckBox.Enabled = False
            End If
            Me.FilterPanel.Controls.Add(CheckBox)
            ' The handler is attached after Checked is set, so pre-checking a required filter
            ' doesn't run CheckedChange and doesn't toggle anything.
            AddHandler CheckBox.CheckedChanged, AddressOf Me.CheckedChange
            TabIndex += 1

            'Label
            Label = New Label
            Label.Size = New Size(130, 20)
            Label.Name = "Label" + Counter.ToString
            Label.Text = DataRow.Item("listformfilter_Name")
            Label.TextAlign = ContentAlignment.MiddleLeft
            Label.TabIndex = TabIndex
            ' Each label gets its own Font instance, which the disposal loop at the top frees on
            ' the next rebuild.
            Label.Font = New Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            Label.Location = New Point(23 + StartX, Row * 24 + 5)
            Me.FilterPanel.Controls.Add(Label)
            TabIndex += 1

            'Relation combobox
            ComboBox = New ComboBox
            ComboBox.DropDownStyle = ComboBoxStyle.DropDownList
            ' Relation symbols put into the SQL as written. FillDataGrid later turns "#" into
            ' "<>", and MakeQueryStringLikeSQL works on the finished query.
            ComboBox.Items.AddRange(New Object() {"=", "#", "~", "<", ">", "<=", ">="})
            ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            ComboBox.Size = New Size(40, 20)
            ComboBox.Name = "RelationComboBox" + Counter.ToString
            ComboBox.BackColor = Color.FromArgb(255, 255, 225)
            ComboBox.TabIndex = TabIndex
            ' Index 0 makes "=" the relation for every filter until the user or a loaded schema
            ' changes it.
            ComboBox.SelectedIndex = 0
            ' The relation starts disabled whatever the checkbox state; CheckedChange flips it
            ' together with the input.
            ComboBox.Enabled = False
            ComboBox.Location = New Point(155 + StartX, Row * 24 + 5)
            Me.FilterPanel.Controls.Add(ComboBox)
            TabIndex += 1

            'Controls
            Select Case DataRow.Item("listformfilter_ControlType")
                ' Text input. The relation combobox stays visible only when the filter row's
                ' listformfilter_Relation flag is set.
                Case 1 'Textbox
                    TextBox = New TextBox
                    TextBox.Font = New Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                    TextBox.BackColor = Color.FromArgb(255, 255, 225)
                    TextBox.Size = New Size(180, 20)
                    TextBox.Location = New Point(197 + StartX, Row * 24 + 5)
                    TextBox.TabIndex = TabIndex
                    ' The input starts enabled only if its checkbox is checked, that is for a
                    ' required filter. From then on CheckedChange keeps the two in step by
                    ' toggling.
                    TextBox.Enabled = CheckBox.Checked
                    ' "Control" plus the counter is the name that FillDataGrid, CheckedChange and
                    ' the schema handlers use to find this input.
                    TextBox.Name = "Control" + Counter.ToString
                    Me.FilterPanel.Controls.Add(TextBox)
                    TabIndex += 1
                    If Not DataRow.Item("listformfilter_Relation") Then
                        ComboBox.Visible = False
                    End If
                Case 2 'Combobox
                    Dim Table As New DataTable

                    ' The filter row carries its own SQL for the list values. Unlike the
                    ' configuration reads, this one passes Me.Connection.
                    CaltaVik.Globals.ExecuteReader(DataRow.Item("listformfilter_QueryForCombobox"), Me.Connection, Table, False, Nothing, -1)
                    ValueComboBox = New ComboBox
                    ' With listformfilter_DropDown set, the box is editable and holds display
                    ' strings only, so FillDataGrid uses the typed Text. Otherwise it is a bound
                    ' list, and FillDataGrid uses SelectedValue from the ValueMember column.
                    If DataRow.Item("listformfilter_DropDown") Then
                        ValueComboBox.DropDownStyle = ComboBoxStyle.DropDown
                        For Each DR As DataRow In Table.Rows
                            ValueComboBox.Items.Add(DR.Item(DataRow.Item("listformfilter_DisplayMember")))
                        Next
                    Else
                        ValueComboBox.DropDownStyle = ComboBoxStyle.DropDownList
                        ValueComboBox.DataSource = Table
                        ValueComboBox.DisplayMember = DataRow.Item("listformfilter_DisplayMember")
                        ValueComboBox.ValueMember = DataRow.Item("listformfilter_ValueMember")
                    End If
                    ValueComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                    ValueComboBox.BackColor = Color.FromArgb(255, 255, 225)
                    ValueComboBox.Size = New Size(180, 20)
                    ValueComboBox.Name = "Control" + Counter.ToString
                    ' The open list is wider than the 180-px box, so longer display values fit.
                    ValueComboBox.DropDownWidth = 220
                    ValueComboBox.TabIndex = TabIndex
                    ValueComboBox.Enabled = CheckBox.Checked
                    ValueComboBox.Location = New Point(197 + StartX, Row * 24 + 5)
                    Me.FilterPanel.Controls.Add(ValueComboBox)
                    TabIndex += 1
                    If Not DataRow.Item("listformfilter_Relation") Then
                        ComboBox.Visible = False
                    End If
                ' Yes/no choice. FillDataGrid turns "IGEN" into 1 and anything else into 0. The
                ' relation is always hidden, but its default "=" is still used.
                Case 3 'Boolean
                    ValueComboBox = New ComboBox
                    ValueComboBox.DropDownStyle = ComboBoxStyle.DropDownList
                    ValueComboBox.BackColor = Color.FromArgb(255, 255, 225)
                    ValueComboBox.Items.AddRange(New Object() {"IGEN", "NEM"})
                    ValueComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                    ValueComboBox.Size = New Size(180, 20)
                    ValueComboBox.Name = "Control" + Counter.ToString
                    ValueComboBox.TabIndex = TabIndex
                    ValueComboBox.Enabled = CheckBox.Checked
                    ValueComboBox.SelectedIndex = 0
                    ValueComboBox.Location = New Point(197 + StartX, Row * 24 + 5)
                    Me.FilterPanel.Controls.Add(ValueComboBox)
                    TabIndex += 1
                    ComboBox.Visible = False
                Case 4 'Date
                    ' An interval shows two 150-px date editors on consecutive lines, with "-tól"
                    ' and "-ig" labels beside them. They are Control n and Control n+1 and share
                    ' the one checkbox n; no Checkbox n+1 is created.
                    If DataRow.Item("listformfilter_IsInterval") Then
                        DateFilter = New C1.Win.C1Input.C1DateEdit
                        DateFilter.Size = New Size(150, 20)
                        DateFilter.Name = "Control" + Counter.ToString
                        DateFilter.Location = New Point(197 + StartX, Row * 24 + 5)
                        DateFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                        DateFilter.tabindex = TabIndex
                        ' Codes 1 to 4 give year, month name, year with month name, and full date;
                        ' any other value leaves CustomFormat unset. FillDataGrid uses the same
                        ' codes to choose its SQL comparison.
                        Select Case DataRow.Item("listformfilter_DateFormat")
                            Case 1
                                DateFilter.CustomFormat = "yyyy"
                            Case 2
                                DateFilter.CustomFormat = "MMMM"
                            Case 3
                                DateFilter.CustomFormat = "yyyy. MMMM"
                            Case 4
                                DateFilter.CustomFormat = "yyyy. MM. dd"
                        End Select
                        DateFilter.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
                        DateFilter.AllowDbNull = False
                        DateFilter.Calendar.ShowClearButton = False
                        DateFilter.Value = Now
                        DateFilter.Enabled = CheckBox.Checked
                        DateFilter.Calendar.ShowWeekNumbers = True
                        DateFilter.BackColor = Color.FromArgb(255, 255, 225)
                        ' The start is prefilled from the global ReportDate1 when it is later than
                        ' 1899-01-01. FillDataGrid writes that day as the "no date" marker.
                        If CaltaVik.Globals.ReportDate1 > DateSerial(1899, 1, 1) Then
                            DateFilter.Value = CaltaVik.Globals.ReportDate1
                        Else
                            DateFilter.Value = Now
                        End If
                        Me.FilterPanel.Controls.Add(DateFilter)
                        TabIndex += 1
                        ComboBox.Visible = False
                        ' The label is named "Lab" plus the counter and sits right of the editor.
                        ' No method looks it up by name.
                        Label = New Label
                        Label.Location = New Point(348 + StartX, Row * 24 + 5)
                        Label.Name = "Lab" + Counter.ToString
                        Label.Size = New Size(30, 20)
                        Label.TabIndex = TabIndex
                        Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                        Label.Text = "-tól"
                        TabIndex += 1
                        Me.FilterPanel.Controls.Add(Label)

                        'ÚJ SOR
                        Counter += 1
                        ' Moves to the next line for the range end. The counter was already
                        ' advanced, so this editor becomes Control n+1.
                        Row += 1

                        DateFilter = New C1.Win.C1Input.C1DateEdit
                        DateFilter.Size = New Size(150, 20)
                        DateFilter.Name = "Control" + Counter.ToString
                        DateFilter.Location = New Point(197 + StartX, Row * 24 + 5)
                        DateFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                        ' Enabled follows the same checkbox as the start editor. CheckedChange
                        ' flips this editor through its "no Checkbox n+1" test.
                        DateFilter.Enabled = CheckBox.Checked
                        DateFilter.TabIndex = TabIndex
                        Select Case DataRow.Item("listformfilter_DateFormat")
                            Case 1
                                DateFilter.CustomFormat = "yyyy"
                            Case 2
                                DateFilter.CustomFormat = "MMMM"
                            Case 3
                                DateFilter.CustomFormat = "yyyy. MMMM"
                            Case 4
                                DateFilter.CustomFormat = "yyyy. MM. dd"
                        End Select
                        DateFilter.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
                        DateFilter.Calendar.ShowClearButton = False
                        DateFilter.AllowDbNull = False
                        DateFilter.Value = Now
                        DateFilter.Calendar.ShowWeekNumbers = True
                        DateFilter.BackColor = Color.FromArgb(255, 255, 225)
                        ' The range end is prefilled from ReportDate2 under the same 1899-01-01
                        ' rule.
                        If CaltaVik.Globals.ReportDate2 > DateSerial(1899, 1, 1) Then
                            DateFilter.Value = CaltaVik.Globals.ReportDate2
                        Else
                            DateFilter.Value = Now
                        End If
                        Me.FilterPanel.Controls.Add(DateFilter)
                        TabIndex += 1

                        Label = New Label
                        Label.Location = New Point(348 + StartX, Row * 24 + 5)
                        Label.Name = "Lab" + Counter.ToString
                        Label.Size = New Size(30, 20)
                        Label.TabIndex = TabIndex
                        Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                        Label.Text = "-ig"
                        TabIndex += 1
                        Me.FilterPanel.Controls.Add(Label)
                        ' Returns to the filter's own line, so the row stepping at the end of the
                        ' loop works from it. The extra line used by the end editor is reserved
                        ' there.
                        Row -= 1
                    Else
                        ' A single date gets one 180-px editor. It keeps its relation only when
                        ' the Relation flag is set.
                        DateFilter = New C1.Win.C1Input.C1DateEdit
                        DateFilter.Size = New Size(180, 20)
                        DateFilter.Name = "Control" + Counter.ToString
                        DateFilter.Location = New Point(197 + StartX, Row * 24 + 5)
                        DateFilter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                        DateFilter.tabindex = TabIndex
                        Select Case DataRow.Item("listformfilter_DateFormat")
                            Case 1
                                DateFilter.CustomFormat = "yyyy"
                            Case 2
                                DateFilter.CustomFormat = "MMMM"
                            Case 3
                                DateFilter.CustomFormat = "yyyy. MMMM"
                            Case 4
                                DateFilter.CustomFormat = "yyyy. MM. dd"
                        End Select
                        DateFilter.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
                        DateFilter.AllowDbNull = False
                        DateFilter.Calendar.ShowClearButton = False
                        DateFilter.Value = Now
                        DateFilter.Enabled = CheckBox.Checked
                        DateFilter.Calendar.ShowWeekNumbers = True
                        DateFilter.BackColor = Color.FromArgb(255, 255, 225)
                        If CaltaVik.Globals.ReportDate1 > DateSerial(1899, 1, 1) Then
                            DateFilter.Value = CaltaVik.Globals.ReportDate1
                        Else
                            DateFilter.Value = Now
                        End If
                        Me.FilterPanel.Controls.Add(DateFilter)
                        TabIndex += 1
                        If Not DataRow.Item("listformfilter_Relation") Then
                            ComboBox.Visible = False
                        End If
                    End If
                ' Numeric filter, built the same way as the date filter: one box, or an interval
                ' pair Control n and n+1 on two lines.
                Case 5 'Numeric
                    If DataRow.Item("listformfilter_IsInterval") Then
                        NumericUpDown = New NumericUpDown
                        NumericUpDown.Size = New Size(150, 20)
                        NumericUpDown.BackColor = Color.FromArgb(255, 255, 225)
                        NumericUpDown.Name = "Control" + Counter.ToString
                        NumericUpDown.Location = New Point(197 + StartX, Row * 24 + 5)
                        NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                        NumericUpDown.TabIndex = TabIndex
                        NumericUpDown.Enabled = CheckBox.Checked
                        ' Bounds come from the filter row through CInt, so fractional limits are
                        ' rounded. Both boxes of an interval share the same bounds.
                        NumericUpDown.Minimum = CInt(DataRow.Item("listformfilter_MinValue"))
                        NumericUpDown.Maximum = CInt(DataRow.Item("listformfilter_MaxValue"))
                        Me.FilterPanel.Controls.Add(NumericUpDown)
                        TabIndex += 1

                        Label = New Label
                        ' The label sits at x 378, right of the 150-px box that starts at 197.
                        Label.Location = New Point(378 + StartX, Row * 24 + 5)
                        Label.Name = "Lab" + Counter.ToString
                        Label.Size = New Size(30, 20)
                        Label.TabIndex = TabIndex
                        Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                        Label.Text = "-tól"
                        TabIndex += 1
                        Me.FilterPanel.Controls.Add(Label)

                        ComboBox.Visible = False

                        'ÚJ SOR
                        Counter += 1
                        Row += 1

                        NumericUpDown = New NumericUpDown
                        NumericUpDown.Size = New Size(150, 20)
                        NumericUpDown.BackColor = Color.FromArgb(255, 255, 225)
                        NumericUpDown.Name = "Control" + Counter.ToString
                        NumericUpDown.Location = New Point(197 + StartX, Row * 24 + 5)
                        NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                        NumericUpDown.TabIndex = TabIndex
                        NumericUpDown.Minimum = CInt(DataRow.Item("listformfilter_MinValue"))
                        NumericUpDown.Maximum = CInt(DataRow.Item("listformfilter_MaxValue"))
                        NumericUpDown.Enabled = CheckBox.Checked
                        Me.FilterPanel.Controls.Add(NumericUpDown)
                        TabIndex += 1

                        Label = New Label
                        Label.Location = New Point(378 + StartX, Row * 24 + 5)
                        Label.Name = "Lab" + Counter.ToString
                        Label.Size = New Size(30, 20)
                        Label.TabIndex = TabIndex
                        Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                        Label.Text = "-ig"
                        TabIndex += 1
                        Me.FilterPanel.Controls.Add(Label)
                        ' Back to the filter's own line, as for the date interval.
                        Row -= 1
                    Else
                        NumericUpDown = New NumericUpDown
                        NumericUpDown.Size = New Size(180, 20)
                        NumericUpDown.BackColor = Color.FromArgb(255, 255, 225)
                        NumericUpDown.Name = "Control" + Counter.ToString
                        NumericUpDown.Location = New Point(197 + StartX, Row * 24 + 5)
                        NumericUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                        NumericUpDown.TabIndex = TabIndex
                        NumericUpDown.Enabled = CheckBox.Checked
                        NumericUpDown.Minimum = CInt(DataRow.Item("listformfilter_MinValue"))
                        NumericUpDown.Maximum = CInt(DataRow.Item("listformfilter_MaxValue"))
                        Me.FilterPanel.Controls.Add(NumericUpDown)
                        TabIndex += 1
                        If Not DataRow.Item("listformfilter_Relation") Then
                            ComboBox.Visible = False
                        End If
                    End If
            End Select
            ' Counted after the filter is placed, so an even Column means the right half was just
            ' filled.
            Column += 1

            'Kiugró sor számítás
            If (Column Mod 2) = 0 Then
                ' After a right-half filter, the next pair starts one line lower.
                Row += 1
            End If
            ' For a right-half filter, a missing Checkbox at Counter - 1 means the left-half
            ' filter on this line was an interval, whose end index has no checkbox. One more line
            ' is added so its end editor keeps its own line.
            If Me.getControlFromName(FilterPanel, "Checkbox" + (Counter - 1).ToString) Is Nothing And Column Mod 2 = 0 Then
                Row += 1
            End If
            ' A missing Checkbox at the current Counter means this right-half filter is itself an
            ' interval. Together with the test above, a pair gets exactly one extra line if either
            ' filter is an interval. Example: left interval (0,1) and right plain (2) move Row
            ' from 0 to 1, then to 2.
            If Me.getControlFromName(FilterPanel, "Checkbox" + (Counter).ToString) Is Nothing And Column Mod 2 = 0 Then
                Row += 1
            End If
            ' Advances past this filter's last index; an interval has already had one step.
            Counter += 1
        Next

        'Mentés az osztályváltozóba
        Me.ControlNumber = Counter

        'FilterPanel magasságának növelése
        If Column > 0 Then
            Me.FilterPanel.Size = New Size(Me.FilterPanel.Width, getControlFromName(FilterPanel, "Control" + (Counter - 1).ToString).Location.Y + 25)
        End If
    End Sub

    ''' <summary>
    ''' Handles every filter checkbox. The suffix of the sender's name, such as "7" from
    ''' "Checkbox7", finds Control7 and RelationComboBox7. Both are toggled, not set from Checked,
    ''' so they stay in step only because they start in step with the box.
    ''' </summary>
    Private Sub CheckedChange(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.getControlFromName(FilterPanel, "Control" + sender.Name.Replace("Checkbox", "")).Enabled = Not Me.getControlFromName(FilterPanel, "Control" + sender.Name.Replace("Checkbox", "")).Enabled
        Me.getControlFromName(FilterPanel, "RelationComboBox" + sender.Name.Replace("Checkbox", "")).Enabled = Not Me.getControlFromName(FilterPanel, "RelationComboBox" + sender.Name.Replace("Checkbox", "")).Enabled
        'Date interwall
        If Me.getControlFromName(FilterPanel, "Checkbox" + (CType(sender.Name.Replace("Checkbox", ""), Int32) + 1).ToString) Is Nothing Then
            ' The check above found no Checkbox at n+1, so index n+1 is either the end editor of
            ' an interval or nothing, when this is the last plain filter. This test skips the
            ' nothing case.
            If Not Me.getControlFromName(FilterPanel, "Control" + (CType(sender.Name.Replace("Checkbox", ""), Int32) + 1).ToString) Is Nothing Then
                Me.getControlFromName(FilterPanel, "Control" + (CType(sender.Name.Replace("Checkbox", ""), Int32) + 1).ToString).Enabled = Not Me.getControlFromName(FilterPanel, "Control" + (CType(sender.Name.Replace("Checkbox", ""), Int32) + 1).ToString).Enabled
            End If
        End If
        ' Any change to the filters marks the shown result as not from the current filter.
        Me.RefreshBTNPressed = False
    End Sub

    ''' <summary>
    ''' Searches only the container's direct children and returns the first whose trimmed name
    ''' matches, ignoring case. That is why "RelationCombobox" lookups find controls named
    ''' "RelationComboBox". It returns Nothing when there is no match, and also after a logged
    ''' exception.
    ''' </summary>
    Private Function getControlFromName(ByRef containerObj As Object, ByVal name As String) As Control
        Try
            Dim ctrl As Control
            For Each ctrl In containerObj.Controls
                ' Both sides are upper-cased and trimmed, so case and surrounding spaces in names
                ' never matter.
                If ctrl.Name.ToUpper.Trim = name.ToUpper.Trim Then
                    Return ctrl
                End If
            Next
            Return Nothing
        Catch ex As Exception
            CaltaVik.Globals.Log(ex, "Hiba a (getControlFromName) függvényben", Me.GetType.ToString)
        End Try
    End Function

#End Region

#Region " Filter "

    ''' <summary>
    ''' Runs listform_DefaultQuery with %FIELDS% filled in and ignores the filter controls.
    ''' </summary>
    Private Sub FillDataGridByDefault()
        ' With an empty default query nothing runs: the grid keeps whatever rows it holds, and the
        ' caption and cursor stay as they are.
        If ListFormTable.Rows(0).Item("listform_DefaultQuery").Length > 0 Then
            Cursor = System.Windows.Forms.Cursors.WaitCursor

            'ADATOK FELTÖLTÉSE
            Me.DataTable.Rows.Clear()
            ' Mono: a bound grid follows rows added one by one only in part (its current row stays on the first);
            ' it is unbound while the list fills.
            Me.DataGrid.DataSource = Nothing
            ' Rows land in the columns that the TOP 0 read set up, because the query uses the same
            ' Fields.
            CaltaVik.DataReader.Execute(Me.ListFormTable.Rows(0).Item("listform_DefaultQuery").Replace("%FIELDS%", Fields), Me.DataTable)
            Me.DataGrid.DataSource = ParentView
            ' The caption is the configured default caption followed by the row count.
            Me.DataGrid.CaptionText = Me.ListFormTable.Rows(0).Item("listform_DefaultCaption") + " (" + DataTable.Rows.Count.ToString + " találat)"

            ' Widens columns to their content once the rows are in.
            AutoSizeGrid()

            Cursor = System.Windows.Forms.Cursors.Arrow
        End If
    End Sub

    ''' <summary>
    ''' Row index saved by the double-click before the detail form opens; the _Refresh handler
    ''' selects it again.
    ''' </summary>
    Private CurrentRowIndex As Integer = 0
    ''' <summary>
    ''' Highlights the whole current row. The Count guard skips an empty view, which has no row to
    ''' select.
    ''' </summary>
    Private Sub DataGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid.CurrentCellChanged
        If Me.ParentView.Count > 0 Then
            Me.DataGrid.Select(Me.DataGrid.CurrentRowIndex)
            ' Mono: the grid ignores a current cell set while it sets one (its edit box would stay under the mouse and
            ' take a double-click's second click); it is set once the grid is done, so the edit box keeps to the key column.
            Me.BeginInvoke(New MethodInvoker(Sub() Me.DataGrid.CurrentCell = New DataGridCell(Me.DataGrid.CurrentRowIndex, 0)))
        End If
    End Sub

    ''' <summary>
    ''' Builds a WHERE fragment from every checked filter and fills in the office and user
    ''' placeholders. It puts the fragment before any ORDER BY, checks that a criterion exists and
    ''' that the date range is valid, then refills the grid. It also records the first checked date
    ''' filter in the global report dates.
    ''' </summary>
    Private Sub FillDataGrid()
        Cursor = System.Windows.Forms.Cursors.WaitCursor
        Dim PrintDS As New Reporting.PrintViewDS
        Dim CriteriaExist As Boolean = False
        Dim FromDateOK As Boolean = True

        Dim FromDate, ToDate, PickedDate As Date
        Dim Relation As String
        Dim CounterRow As Int16 = 0
        Dim Counter As Int32 = 0

        DateSet = False

        ' Base SQL for the filtered list. It may contain %FIELDS%, %OFFICE_TECHID%, %USER_TECHID%
        ' and square-bracketed optional parts.
        Dim Query As String = CType(Me.ListFormTable.Rows(0).Item("listform_Query"), String)

        'LÉTREHOZAUNK EGY STRING-ET AZ ADATOK FIFLTER FELÜL TÖRTÉNŐ VÁLASZTÁSÁNAK EREDMÉNYÉNEK TÁROLÁSÁRA
        Dim FilterStr As String = ""

        ' Walks the filters in creation order and advances Counter the same way, so "Checkbox",
        ' "RelationCombobox" and "Control" plus Counter name this filter's controls.
        For Each DR As DataRow In Me.ListFormFilterTable.Rows
            'végigjárjuk az összes FİLTER-t

            If CType(Me.getControlFromName(FilterPanel, "Checkbox" + Counter.ToString), CheckBox).Checked Then
                'MINDEGYIK olyan filtert ami KIVÁLASZTOTT

                'elırejelezzük hogy a kiválasztások között talált legalább egyet
                CriteriaExist = True

                'ELDÖNTJÜK HOGY A FILTER MILYEN TÍPÚSÚ

                Select Case DR.Item("listformfilter_ControlType")
                    ' Text input. Every fragment begins with " AND ", which is stripped from the
                    ' first one later; the length saved here lets a bad number be rolled back.
                    Case 1
                        'Textbox
                        Dim FilterStrLength As Int32 = FilterStr.Length

                        'A MEZİ NEVE
                        'A RELÁCIÓ TÍPUSA
                        FilterStr += " AND " + DR.Item("listformfilter_DatabaseField") + CType(Me.getControlFromName(Me.FilterPanel, "RelationCombobox" + Counter.ToString), ComboBox).Text
                        'A FILTER ÉRTÉKE - SZÖVEG
                        Select Case DR.Item("listformfilter_Type")
                            ' Type 1 compares a quoted string; the text first goes through
                            ' ClearInputBoxText.
                            Case 1
                                FilterStr += "'" + CaltaVik.Globals.ClearInputBoxText(CType(Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString), TextBox).Text) + "'"
                            Case 2
                                Dim NumericValue As Decimal
                                ' Type 2 parses with invariant culture and Float style, so "12.5"
                                ' becomes 12.5. "1,5" fails, because thousands separators and
                                ' commas aren't allowed.
                                If Decimal.TryParse(CaltaVik.Globals.ClearInputBoxText(CType(Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString), TextBox).Text), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, NumericValue) Then
                                    FilterStr += NumericValue.ToString(Globalization.CultureInfo.InvariantCulture)
                                Else
                                    ' On a failed parse, the " AND field<relation>" just added is
                                    ' cut off, so the filter is left out without a message;
                                    ' CriteriaExist stays true.
                                    FilterStr = FilterStr.Substring(0, FilterStrLength)
                                End If
                        End Select
                    ' List value. Field and relation are written first, then the value in one of
                    ' three forms.
                    Case 2
                        'Combobox

                        'A MEZİ NEVE
                        'A RELÁCIÓ TÍPUSA
                        FilterStr += " AND " + DR.Item("listformfilter_DatabaseField") + CType(Me.getControlFromName(Me.FilterPanel, "RelationCombobox" + Counter.ToString), ComboBox).Text
                        'A FILTER ÉRTÉKE - SZÖVEG
                        If DR.Item("listformfilter_DropDown") Then
                            ' Typed text is quoted with its single quotes doubled, so O'Neil
                            ' becomes 'O''Neil'.
                            FilterStr += "'" + CType(Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString), ComboBox).Text.Replace("'", "''") + "'"
                        Else
                            Select Case DR.Item("listformfilter_Type")
                                Case 1
                                    ' Type 1 quotes SelectedValue with its quotes doubled, while
                                    ' type 2 adds it raw. Any other type adds no value after the
                                    ' relation.
                                    FilterStr += "'" + CType(Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString), ComboBox).SelectedValue.ToString.Replace("'", "''") + "'"
                                Case 2
                                    FilterStr += CType(Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString), ComboBox).SelectedValue.ToString
                            End Select
                        End If
                    ' Yes/no value. Its relation box is hidden but still gives its "=" unless a
                    ' loaded schema changed it.
                    Case 3
                        'Boolean

                        'A MEZİ NEVE
                        'A RELÁCIÓ TÍPUSA
                        FilterStr += " AND " + DR.Item("listformfilter_DatabaseField") + CType(Me.getControlFromName(Me.FilterPanel, "RelationCombobox" + Counter.ToString), ComboBox).Text
                        'A FILTER ÉRTÉKE - SZÖVEG
                        If CType(Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString), ComboBox).Text = "IGEN" Then
                            ' "IGEN" compares with 1; every other choice compares with 0.
                            FilterStr += "1"
                        Else
                            FilterStr += "0"
                        End If
                    Case 4
                        'Date
                        If DR.Item("listformfilter_IsInterval") Then
                            'INTERVAL

                            '1. MEZİ BEOLVASÁSA
                            FromDate = CType(Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString), C1.Win.C1Input.C1DateEdit).Value

                            '2. MEZİ BEOLVASÁSA
                            ToDate = CType(Me.getControlFromName(Me.FilterPanel, "Control" + (Counter + 1).ToString), C1.Win.C1Input.C1DateEdit).Value

                            ' An inverted range only sets the flag here. The fragment is still
                            ' built, but the query is stopped before it runs.
                            If FromDate > ToDate Then
                                FromDateOK = False
                            End If

                            'A MEZİ NEVE
                            ToDate = DateAdd(DateInterval.Day, 1, ToDate)
                            ' Half-open range from FromDate up to ToDate plus one day, written as
                            ' M/D/Y text, so the whole end day counts whatever the time part. For
                            ' example, the 1st to the 31st of month 3 gives >='3/1/y' AND
                            ' <'4/1/y'.
                            FilterStr += (" AND " + DR.Item("listformfilter_DatabaseField") + ">='" + FromDate.Month.ToString + "/" + FromDate.Day.ToString + "/" + FromDate.Year.ToString + "' AND " + DR.Item("listformfilter_DatabaseField") + "<'" + ToDate.Month.ToString + "/" + ToDate.Day.ToString + "/" + ToDate.Year.ToString + "'")

                            'ha az elsı datefilter lett lekérdezve, akkor ez kiolvasásra kerül a globális változóba is
                            If Not DateSet Then
                                ' Only the first checked date filter reaches the globals. The next
                                ' CreateFilterControls prefills the date editors from them.
                                CaltaVik.Globals.ReportDate1 = FromDate
                                ' The day added for the query is taken off again, so the stored
                                ' end is the day the user picked.
                                CaltaVik.Globals.ReportDate2 = ToDate.AddDays(-1)
                                DateSet = True
                            End If
                        Else
                            'NO INTERVAL

                            'if there is no interval is selected
                            'then the searching is for a particular date

                            'THE DATE'S VALUE 
                            PickedDate = CType(Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString), C1.Win.C1Input.C1DateEdit).Value
                            'THE RELATION'S VALUE
                            Relation = CType(Me.getControlFromName(Me.FilterPanel, "RelationCombobox" + Counter.ToString), ComboBox).Text

                            ' The code matches the editor's display format. 1 compares YEAR() and
                            ' 2 compares MONTH(). 3 compares YEAR*100+MONTH, a single number
                            ' ordered by year then month: year y, month 4 gives y*100+4. 4
                            ' compares the full M/D/Y date.
                            Select Case DR.Item("listformfilter_DateFormat")
                                Case 1
                                    FilterStr += " AND YEAR(" + DR.Item("listformfilter_DatabaseField") + ") " + Relation + PickedDate.Year.ToString
                                Case 2
                                    FilterStr += " AND MONTH(" + DR.Item("listformfilter_DatabaseField") + ") " + Relation + PickedDate.Month.ToString
                                Case 3
                                    FilterStr += " AND (YEAR(" + DR.Item("listformfilter_DatabaseField") + ")*100+MONTH(" + DR.Item("listformfilter_DatabaseField") + ")) " + Relation + (PickedDate.Year * 100 + PickedDate.Month).ToString
                                Case 4
                                    ' The literal has no time part, so "=" matches only rows
                                    ' stored at midnight of that day.
                                    FilterStr += " AND " + DR.Item("listformfilter_DatabaseField") + Relation + "'" + PickedDate.Month.ToString + "/" + PickedDate.Day.ToString + "/" + PickedDate.Year.ToString + "'"
                            End Select

                            'ha az elsı datefilter lett lekérdezve, akkor ez kiolvasásra kerül a globális változóba is
                            If Not DateSet Then
                                ' A single date stores 1899-01-01 as the end, which the editors
                                ' read as "no end date" and replace with Now.
                                CaltaVik.Globals.ReportDate1 = PickedDate
                                CaltaVik.Globals.ReportDate2 = DateSerial(1899, 1, 1)
                                DateSet = True
                            End If
                        End If
                    ' The numeric interval is inclusive at both ends, uses the two boxes' Text and
                    ' ignores the hidden relation.
                    Case 5
                        'Numeric
                        If DR.Item("listformfilter_IsInterval") Then
                            'INTERVAL

                            '1. ÉRTÉK
                            FilterStr += " AND " + DR.Item("listformfilter_DatabaseField") + ">=" + CType(Me.getControlFromName(FilterPanel, "Control" + Counter.ToString), NumericUpDown).Text + " AND " + DR.Item("listformfilter_DatabaseField") + "<=" + CType(Me.getControlFromName(FilterPanel, "Control" + (Counter + 1).ToString), NumericUpDown).Text
                        Else
                            'NO INTERVAL

                            'A MEZİ NEVE
                            'A RELÁCIÓ TÍPUSA
                            FilterStr += " AND " + DR.Item("listformfilter_DatabaseField") + CType(Me.getControlFromName(Me.FilterPanel, "RelationCombobox" + Counter.ToString), ComboBox).Text
                            'AZ ÉRTÉK
                            FilterStr += CType(Me.getControlFromName(FilterPanel, "Control" + Counter.ToString), NumericUpDown).Text
                        End If
                End Select
            End If

            ' Must step exactly as CreateFilterControls did, two for an interval and one
            ' otherwise, or later filters would read another filter's controls.
            If DR.Item("listformfilter_IsInterval") Then
                Counter += 2
            Else
                Counter += 1
            End If
        Next

        'Isfmain specialitás
        'Office_View és User_View TechId-jának cseréje
        If Query.IndexOf("%OFFICE_TECHID%") > -1 Then
            ' Office id 0 means no office restriction. Each pass removes the first "[...]"
            ' section, until the placeholder is gone, so the placeholder's clause must sit in
            ' brackets. For example, "WHERE 1=1 [AND o=%OFFICE_TECHID%]" becomes "WHERE 1=1 ".
            If daldelorMain.OfficeTechId_View = 0 Then
                Do
                    Query = Query.Remove(Query.IndexOf("["), Query.IndexOf("]") - Query.IndexOf("[") + 1)
                Loop While Query.IndexOf("%OFFICE_TECHID%") > -1
            Else
                ' Otherwise every bracket is dropped and the office id is put in, so "[AND
                ' o=%OFFICE_TECHID%]" with id 5 becomes "AND o=5".
                Query = Query.Replace("[", "").Replace("]", "").Replace("%OFFICE_TECHID%", daldelorMain.OfficeTechId_View.ToString)
            End If
        End If
        If Query.IndexOf("%USER_TECHID%") > -1 Then
            ' The user id is always filled in, and every bracket in the query is removed at the
            ' same time.
            Query = Query.Replace("[", "").Replace("]", "").Replace("%USER_TECHID%", daldelorMain.User_View.TechId.ToString)
        End If

        ' The leading " AND " is stripped, and the fragment gets " AND " if the query already has
        ' "WHERE" anywhere, else " WHERE ". That search is case-sensitive, unlike the ORDER BY
        ' search below.
        If FilterStr.Length > 0 Then
            If Query.IndexOf("WHERE") > -1 Then
                FilterStr = " AND " + FilterStr.Substring(5, FilterStr.Length - 5)
            Else
                FilterStr = " WHERE " + FilterStr.Substring(5, FilterStr.Length - 5)
            End If
            If Query.ToUpper.IndexOf("ORDER BY") > -1 Then
                Dim DoPos As Int32
                DoPos = Query.ToUpper.IndexOf("ORDER BY")
                ' Inserting at DoPos - 1 puts the fragment before the space ahead of ORDER BY. For
                ' example, "FROM T ORDER BY N" becomes "FROM T WHERE x=1 ORDER BY N".
                Query = Query.Insert(DoPos - 1, FilterStr)
            Else
                Query += FilterStr
            End If
        End If

        ' Fields is put in after the filter, so the column list and the WHERE fragment end up in
        ' one query.
        Query = Query.Replace("%FIELDS%", Fields)

        ' At least one filter exists but none is checked: a message is shown, and the grid and its
        ' caption stay unchanged. A form without filters runs the query with no filter.
        If Counter > 0 And Not CriteriaExist Then
            'EREDMÉNY MEZÕ FRISSÍTÉSE ÉS KILÉPÉS SINCE...
            MsgBox(CaltaVik.Globals.GetMessage(175), MsgBoxStyle.Exclamation, "Eredmény")

            Cursor = System.Windows.Forms.Cursors.Arrow
            Exit Sub
        End If

        'BUILDING THE SQL STATEMENT

        'Release all rows from DataGrid
        Me.DataTable.Rows.Clear()

        ' Runs after the rows were cleared. An inverted date range therefore leaves an empty grid,
        ' a blank caption and both global dates reset to the 1899 marker.
        If Not FromDateOK Then
            MsgBox(CaltaVik.Globals.GetMessage(276), MsgBoxStyle.Exclamation, "Eredmény")
            CaltaVik.Globals.ReportDate1 = DateSerial(1899, 1, 1)
            CaltaVik.Globals.ReportDate2 = DateSerial(1899, 1, 1)
            DataGrid.CaptionText = ""
            Cursor = System.Windows.Forms.Cursors.Arrow
            Exit Sub
        Else

            ' The finished query goes through MakeQueryStringLikeSQL; the "#" relation then
            ' becomes SQL "<>".
            Query = CaltaVik.Globals.MakeQueryStringLikeSQL(Query)
            Query = Query.Replace("#", "<>").Trim

            ' Mono: unbound while the list fills, as above.
            Me.DataGrid.DataSource = Nothing
            ' Fills the cleared table with the filtered rows.
            CaltaVik.DataReader.Execute(Query, Me.DataTable)
            Me.DataGrid.DataSource = ParentView
            ' The caption shows the filter result with the row count.
            Me.DataGrid.CaptionText = "A szűrés eredménye (" + Me.DataTable.Rows.Count.ToString + " találat)"

            'MÉRETIGAZÍTÁS
            AutoSizeGrid()

            ' An empty result still shows the empty grid, and the message comes after it.
            If DataTable.Rows.Count = 0 Then
                MsgBox(CaltaVik.Globals.GetMessage(368), MsgBoxStyle.Exclamation, "Eredmény")
            End If

        End If

        ' Reached only when the query ran, not on the two early exits.
        RefreshBTNPressed = True
        Cursor = System.Windows.Forms.Cursors.Arrow
    End Sub

#End Region


#Region " ToolBar (Excel export, funnel, refresh) "

    ''' <summary>
    ''' Buttons are told apart by their Tag text.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Select Case e.Button.Tag
            Case "Refresh"
                Me.FillDataGrid()
            Case "Default"
                ' Rebuilding the controls clears every checkbox and value. Date editors are
                ' prefilled again from the global report dates. Then the default query refills the
                ' grid.
                Me.CreateFilterControls()
                Me.FillDataGridByDefault()
                RefreshBTNPressed = False
            Case "Excel"
                Me.ExportDataGridToExcel()
            Case "Sema"
                ' Opens the schema context menu under the toolbar, at 210,35.
                Me.MyContextMenu.Show(Me.ToolBar1, New Point(210, 35))
        End Select
    End Sub

    ''' <summary>
    ''' Writes the grid's shown columns and all rows to a workbook. Cells are written as text in
    ''' view order, and the header row is bold.
    ''' </summary>
    Private Sub ExportDataGridToExcel()
        Dim ExcelApplic As String
        Dim ExcelWorkbook As CarlosAg.ExcelXmlWriter.Workbook
        Dim ExcelRow As CarlosAg.ExcelXmlWriter.WorksheetRow
        Dim ExcelSheet As CarlosAg.ExcelXmlWriter.Worksheet
        Dim ExcelStyle_Header As CarlosAg.ExcelXmlWriter.WorksheetStyle

        Dim X, Y As Int32

        Try
            ' A cancelled dialog leaves without writing anything.
            With Me.SaveFileDialog
                .Title = "Adatok mentése"
                .InitialDirectory = "c:\"
                .Filter = "MS Excel (*.xls)|*.xls"
                .RestoreDirectory = True
                If .ShowDialog() = DialogResult.OK Then
                    ExcelApplic = Me.SaveFileDialog.FileName
                Else
                    Exit Sub
                End If
            End With

            ExcelWorkbook = New CarlosAg.ExcelXmlWriter.Workbook
            ExcelWorkbook.Properties.Author = "QuaveVo 3"

            'Set Style - Header
            ExcelStyle_Header = ExcelWorkbook.Styles.Add("style1")
            ExcelStyle_Header.Font.Bold = True

            With ExcelWorkbook
                ' The worksheet takes the form's title, listform_Name.
                ExcelSheet = .Worksheets.Add(Me.Text)
                'Header Row
                ExcelRow = New CarlosAg.ExcelXmlWriter.WorksheetRow
                ' Header cells come from the grid style, so only columns with width above 0
                ' appear, in style order, and " ." is removed from header text.
                For Each Column As System.Windows.Forms.DataGridColumnStyle In Me.DataGrid.TableStyles(0).GridColumnStyles
                    'Not KeyField
                    If Column.Width > 0 Then
                        ExcelRow.Cells.Add(Column.HeaderText.Replace(" .", ""), CarlosAg.ExcelXmlWriter.DataType.String, "style1")
                    End If
                Next
                ExcelSheet.Table.Rows.Add(ExcelRow)
                'Detail Rows
                For X = 0 To Me.DataTable.Rows.Count - 1
                    ExcelRow = New CarlosAg.ExcelXmlWriter.WorksheetRow
                    ' Column Y of the view is the Y-th column row, because the DataTable's columns
                    ' were made from Fields in that order. Visible is 0 for every key row, so key
                    ' columns are skipped here just as in the header.
                    For Y = 0 To Me.ListFormColumnTable.Rows.Count - 1
                        If Me.ListFormColumnTable.Rows(Y).Item("listformcolumn_Visible") Then
                            ' NULL becomes an empty cell; every other value is turned into a
                            ' string with CStr.
                            If IsDBNull(Me.ParentView(X).Item(Y)) Then
                                ExcelRow.Cells.Add("")
                            Else
                                ExcelRow.Cells.Add(CStr(Me.ParentView(X).Item(Y)))
                            End If
                        End If
                    Next
                    ExcelSheet.Table.Rows.Add(ExcelRow)
                Next
                ' Written to the path picked in the dialog; the success message follows only if
                ' Save returns.
                .Save(ExcelApplic)

                MsgBox(CaltaVik.Globals.GetMessage(366), MsgBoxStyle.Information, "Mentés")
            End With

        Catch ex As Exception
            ' Any failure, from the dialog through Save, is logged with message 367 and shows no
            ' success message.
            CaltaVik.Globals.Log(ex, CaltaVik.Globals.GetMessage(367), Me.GetType.ToString)
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Opens the detail form for the current row, but only for clicks more than 15 px right of and
    ''' 40 px below the grid's top-left corner. The 15 px match the row-header width.
    ''' </summary>
    Private Sub DataGrid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid.DoubleClick 'Mdichild
        Dim X, Y As Int32

        X = System.Windows.Forms.Control.MousePosition.X
        ' The grid's Location is taken as a point in this form's client area and turned into
        ' screen coordinates, so X and Y are relative to the grid.
        X -= Me.PointToScreen(DataGrid.Location).X

        Y = System.Windows.Forms.Control.MousePosition.Y
        Y -= Me.PointToScreen(DataGrid.Location).Y

        If X > 15 And Y > 40 Then
            If Me.DataTable.Rows.Count > 0 Then
                ' Lists without a configured assembly have no detail form, and a double-click does
                ' nothing.
                If Me.ListFormTable.Rows(0).Item("listform_AssemblyName").Length > 0 Then
                    'Lokális osztályváltozóba mentjük az aktuális pozíciót
                    CurrentRowIndex = DataGrid.CurrentRowIndex

                    ' The assembly file and the form's type name come from the list row. The type
                    ' is found ignoring case and is built with the column-0 key as Int32 and the
                    ' View form type. It is handed, late-bound, to the MDI parent's FormBirth
                    ' together with this form.
                    Dim DynamicAssembly As Reflection.Assembly
                    Dim DynamicFrm As Object

                    ' LoadFrom takes listform_AssemblyName as a file path.
                    DynamicAssembly = Reflection.Assembly.LoadFrom(Me.ListFormTable.Rows(0).Item("listform_AssemblyName"))

                    'Form betallózása
                    DynamicFrm = DynamicAssembly.CreateInstance(Me.ListFormTable.Rows(0).Item("listform_FormName"), True, Reflection.BindingFlags.CreateInstance, Nothing, New Object() {CType(DataGrid.Item(DataGrid.CurrentRowIndex, 0), Int32), CaltaVik.Enums.FormTypes.View}, Nothing, Nothing)

                    'Form életre keltése
                    CType(Me.MdiParent, Object).FormBirth(DynamicFrm, Me)
                End If
            End If
        End If
    End Sub

#Region " Schema - Save/Open "

    ''' <summary>
    ''' Saves the checked filters as lines of control name, tab and value. Each filter writes its
    ''' relation and its value, and an interval also writes Control n+1. OpenSchema reads this
    ''' format back by the same names.
    ''' </summary>
    Private Sub SaveSchema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveSchema.Click
        Dim Counter As Int32 = 0
        Dim Streamer As System.IO.FileStream
        Dim Sw As System.IO.StreamWriter
        Dim Str As String = ""
        Dim Dr As DataRow
        Dim IsValidData As Boolean = False

        'Végigmenni az összes filteren és amelyik van checkbox és jelölve van az legyen írva
        For Each Dr In Me.ListFormFilterTable.Rows
            ' Unchecked filters write nothing, so loading the schema leaves them as they are.
            If CType(Me.getControlFromName(FilterPanel, "Checkbox" + Counter.ToString), CheckBox).Checked Then
                Select Case Dr.Item("listformfilter_ControlType")
                    Case 1
                        Str += Me.CreateLine("RelationCombobox" + Counter.ToString, CType(Me.getControlFromName(Me.FilterPanel, "RelationCombobox" + Counter.ToString), ComboBox).Text)
                        Str += Me.CreateLine("Control" + Counter.ToString, CType(Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString), TextBox).Text)
                        IsValidData = True
                    Case 2
                        If Dr.Item("listformfilter_DropDown") Then
                            Str += Me.CreateLine("RelationCombobox" + Counter.ToString, CType(Me.getControlFromName(Me.FilterPanel, "RelationCombobox" + Counter.ToString), ComboBox).Text)
                            Str += Me.CreateLine("Control" + Counter.ToString, CType(Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString), ComboBox).Text)
                        Else
                            Str += Me.CreateLine("RelationCombobox" + Counter.ToString, CType(Me.getControlFromName(Me.FilterPanel, "RelationCombobox" + Counter.ToString), ComboBox).Text)
                            ' A bound list saves SelectedValue, not the shown text, and OpenSchema
                            ' sets SelectedValue back from it.
                            Str += Me.CreateLine("Control" + Counter.ToString, CType(Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString), ComboBox).SelectedValue.ToString)
                        End If
                        IsValidData = True
                    Case 3
                        Str += Me.CreateLine("RelationCombobox" + Counter.ToString, CType(Me.getControlFromName(Me.FilterPanel, "RelationCombobox" + Counter.ToString), ComboBox).Text)
                        Str += Me.CreateLine("Control" + Counter.ToString, CType(Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString), ComboBox).Text)
                        IsValidData = True
                    Case 4
                        If Dr.Item("listformfilter_IsInterval") Then
                            Str += Me.CreateLine("RelationCombobox" + Counter.ToString, CType(Me.getControlFromName(Me.FilterPanel, "RelationCombobox" + Counter.ToString), ComboBox).Text)
                            ' Dates are saved as short date strings in the current culture, the
                            ' same culture the load uses to read them back.
                            Str += Me.CreateLine("Control" + Counter.ToString, CType(Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString), C1.Win.C1Input.C1DateEdit).Value.ToShortDateString)
                            Str += Me.CreateLine("Control" + (Counter + 1).ToString, CType(Me.getControlFromName(Me.FilterPanel, "Control" + (Counter + 1).ToString), C1.Win.C1Input.C1DateEdit).Value.ToShortDateString)
                        Else
                            Str += Me.CreateLine("RelationCombobox" + Counter.ToString, CType(Me.getControlFromName(Me.FilterPanel, "RelationCombobox" + Counter.ToString), ComboBox).Text)
                            Str += Me.CreateLine("Control" + Counter.ToString, CType(Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString), C1.Win.C1Input.C1DateEdit).Value.ToShortDateString)
                        End If
                        IsValidData = True
                    Case 5
                        If Dr.Item("listformfilter_IsInterval") Then
                            Str += Me.CreateLine("RelationCombobox" + Counter.ToString, CType(Me.getControlFromName(Me.FilterPanel, "RelationCombobox" + Counter.ToString), ComboBox).Text)
                            Str += Me.CreateLine("Control" + Counter.ToString, CType(Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString), NumericUpDown).Value.ToString)
                            Str += Me.CreateLine("Control" + (Counter + 1).ToString, CType(Me.getControlFromName(Me.FilterPanel, "Control" + (Counter + 1).ToString), NumericUpDown).Value.ToString)
                        Else
                            Str += Me.CreateLine("RelationCombobox" + Counter.ToString, CType(Me.getControlFromName(Me.FilterPanel, "RelationCombobox" + Counter.ToString), ComboBox).Text)
                            Str += Me.CreateLine("Control" + Counter.ToString, CType(Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString), NumericUpDown).Value.ToString)
                        End If
                        IsValidData = True
                End Select
            End If
            If Dr.Item("listformfilter_IsInterval") Then
                Counter += 2
            Else
                Counter += 1
            End If
        Next

        ' With filters present but none checked, message 175 is shown and no file dialog opens.
        If Counter > 0 And Not IsValidData Then
            MsgBox(CaltaVik.Globals.GetMessage(175), MsgBoxStyle.Exclamation, "Mentés")
            Exit Sub
        End If

        With Me.SaveFileDialog
            .Title = "Séma mentése"
            .InitialDirectory = "c:\"
            .Filter = "QuaveVo 3 séma (*.nus)|*.nus"
            .RestoreDirectory = True
            If .ShowDialog() = DialogResult.OK Then
                Try
                    ' FileMode.Create replaces an existing file.
                    Streamer = New System.IO.FileStream(.FileName, IO.FileMode.Create)
                    Sw = New System.IO.StreamWriter(Streamer)
                    Sw.Write(Str)
                    MsgBox("A séma mentése sikeres volt!", MsgBoxStyle.Exclamation, "Mentés")
                Catch ex As Exception
                    CaltaVik.Globals.Log(ex, "Hiba lépett fel a séma mentése közben!", Me.GetType.ToString)
                Finally
                    ' The writer is closed first so its buffer reaches the stream before the
                    ' stream closes.
                    If Not Sw Is Nothing Then Sw.Close()
                    If Not Streamer Is Nothing Then Streamer.Close()
                End Try
            Else
                Exit Sub
            End If
        End With

    End Sub

    ''' <summary>
    ''' Reads name and value pairs from a schema file. It then walks the filters with the same
    ''' counter steps, setting each relation and value that is present and checking the filter's
    ''' checkbox when a value was found.
    ''' </summary>
    Private Sub OpenSchema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenSchema.Click
        Dim Counter As Int32 = 0

        With Me.OpenFileDialog
            .Title = "Séma megnyitása"
            .InitialDirectory = "c:\"
            .Filter = "QuaveVo 3 séma (*.nus)|*.nus"
            .RestoreDirectory = True
        End With

        Dim Streamer As System.IO.FileStream
        Dim SR As System.IO.StreamReader
        Dim Str As String
        Dim Hashtable As New Hashtable
        If Me.OpenFileDialog.ShowDialog() = DialogResult.OK Then
            Try
                Streamer = New System.IO.FileStream(Me.OpenFileDialog.FileName, IO.FileMode.Open)
                SR = New System.IO.StreamReader(Streamer)
                Str = SR.ReadLine
                ' Each line splits at its tab into name and value. A repeated name makes
                ' Hashtable.Add throw, and so does a line without a tab; either way the error is
                ' logged and reading stops, but the pairs read so far are still applied.
                While Not Str Is Nothing
                    'Add to hashtable
                    Hashtable.Add(Str.Split(ControlChars.Tab)(0), Str.Split(ControlChars.Tab)(1))
                    Str = SR.ReadLine
                End While
            Catch ex As Exception
                CaltaVik.Globals.Log(ex, "Hiba lépett fel a séma megnyitása közben!", Me.GetType.ToString)
            Finally
                ' Both are closed in the finally block, whether reading stopped early or not.
                If Not SR Is Nothing Then SR.Close()
                If Not Streamer Is Nothing Then Streamer.Close()
            End Try
            Dim Dr As DataRow
            Try
                ' Setting Checked to True fires CheckedChange only on an unchecked box, so inputs
                ' are toggled on once. A box that is already checked keeps its state.
                For Each Dr In Me.ListFormFilterTable.Rows
                    Select Case Dr.Item("listformfilter_ControlType")
                        Case 1
                            'A mezı
                            If Hashtable.Contains("RelationCombobox" + Counter.ToString) Then
                                Me.getControlFromName(Me.FilterPanel, "RelationCombobox" + Counter.ToString).Text = Hashtable.Item("RelationCombobox" + Counter.ToString)
                            End If
                            If Hashtable.Contains("Control" + Counter.ToString) Then
                                Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString).Text = Hashtable.Item("Control" + Counter.ToString)
                                ' The checkbox is set after the value, and only when a value was
                                ' saved; a relation alone doesn't check the filter.
                                CType(Me.getControlFromName(Me.FilterPanel, "Checkbox" + Counter.ToString), CheckBox).Checked = True
                            End If
                        Case 2
                            'Dropdown
                            If Dr.Item("listformfilter_DropDown") Then
                                'A mezı
                                If Hashtable.Contains("RelationCombobox" + Counter.ToString) Then
                                    Me.getControlFromName(Me.FilterPanel, "RelationCombobox" + Counter.ToString).Text = Hashtable.Item("RelationCombobox" + Counter.ToString)
                                End If
                                If Hashtable.Contains("Control" + Counter.ToString) Then
                                    Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString).Text = Hashtable.Item("Control" + Counter.ToString)
                                    CType(Me.getControlFromName(Me.FilterPanel, "Checkbox" + Counter.ToString), CheckBox).Checked = True
                                End If
                            Else
                                If Hashtable.Contains("RelationCombobox" + Counter.ToString) Then
                                    Me.getControlFromName(Me.FilterPanel, "RelationCombobox" + Counter.ToString).Text = Hashtable.Item("RelationCombobox" + Counter.ToString)
                                End If
                                If Hashtable.Contains("Control" + Counter.ToString) Then
                                    ' A bound list gets its saved value back through
                                    ' SelectedValue, so the matching row is picked by ValueMember,
                                    ' not by display text.
                                    CType(Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString), ComboBox).SelectedValue = Hashtable.Item("Control" + Counter.ToString)
                                    CType(Me.getControlFromName(Me.FilterPanel, "Checkbox" + Counter.ToString), CheckBox).Checked = True
                                End If
                            End If
                        Case 3
                            'Boolean
                            If Hashtable.Contains("RelationCombobox" + Counter.ToString) Then
                                Me.getControlFromName(Me.FilterPanel, "RelationCombobox" + Counter.ToString).Text = Hashtable.Item("RelationCombobox" + Counter.ToString)
                            End If
                            If Hashtable.Contains("Control" + Counter.ToString) Then
                                Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString).Text = Hashtable.Item("Control" + Counter.ToString)
                                CType(Me.getControlFromName(Me.FilterPanel, "Checkbox" + Counter.ToString), CheckBox).Checked = True
                            End If
                        Case 4
                            If Dr.Item("listformfilter_IsInterval") Then
                                If Hashtable.Contains("RelationCombobox" + Counter.ToString) Then
                                    Me.getControlFromName(Me.FilterPanel, "RelationCombobox" + Counter.ToString).Text = Hashtable.Item("RelationCombobox" + Counter.ToString)
                                End If
                                If Hashtable.Contains("Control" + Counter.ToString) Then
                                    CType(Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString), C1.Win.C1Input.C1DateEdit).Value = Hashtable.Item("Control" + Counter.ToString)
                                    ' The end editor's value is read under the Control n+1 name,
                                    ' which SaveSchema always writes together with Control n.
                                    CType(Me.getControlFromName(Me.FilterPanel, "Control" + (Counter + 1).ToString), C1.Win.C1Input.C1DateEdit).Value = Hashtable.Item("Control" + (Counter + 1).ToString)
                                    CType(Me.getControlFromName(Me.FilterPanel, "Checkbox" + Counter.ToString), CheckBox).Checked = True
                                End If
                            Else
                                If Hashtable.Contains("RelationCombobox" + Counter.ToString) Then
                                    Me.getControlFromName(Me.FilterPanel, "RelationCombobox" + Counter.ToString).Text = Hashtable.Item("RelationCombobox" + Counter.ToString)
                                End If
                                If Hashtable.Contains("Control" + Counter.ToString) Then
                                    CType(Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString), C1.Win.C1Input.C1DateEdit).Value = Hashtable.Item("Control" + Counter.ToString)
                                    CType(Me.getControlFromName(Me.FilterPanel, "Checkbox" + Counter.ToString), CheckBox).Checked = True
                                End If
                            End If
                        Case 5
                            If Dr.Item("listformfilter_IsInterval") Then
                                If Hashtable.Contains("RelationCombobox" + Counter.ToString) Then
                                    Me.getControlFromName(Me.FilterPanel, "RelationCombobox" + Counter.ToString).Text = Hashtable.Item("RelationCombobox" + Counter.ToString)
                                End If
                                If Hashtable.Contains("Control" + Counter.ToString) Then
                                    ' A saved value outside the box's Minimum and Maximum makes
                                    ' the assignment throw. The catch below then logs it and
                                    ' leaves every later filter untouched.
                                    CType(Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString), NumericUpDown).Value = Hashtable.Item("Control" + Counter.ToString)
                                    CType(Me.getControlFromName(Me.FilterPanel, "Control" + (Counter + 1).ToString), NumericUpDown).Value = Hashtable.Item("Control" + (Counter + 1).ToString)
                                    CType(Me.getControlFromName(Me.FilterPanel, "Checkbox" + Counter.ToString), CheckBox).Checked = True
                                End If
                            Else
                                If Hashtable.Contains("RelationCombobox" + Counter.ToString) Then
                                    Me.getControlFromName(Me.FilterPanel, "RelationCombobox" + Counter.ToString).Text = Hashtable.Item("RelationCombobox" + Counter.ToString)
                                End If
                                If Hashtable.Contains("Control" + Counter.ToString) Then
                                    CType(Me.getControlFromName(Me.FilterPanel, "Control" + Counter.ToString), NumericUpDown).Value = Hashtable.Item("Control" + Counter.ToString)
                                    CType(Me.getControlFromName(Me.FilterPanel, "Checkbox" + Counter.ToString), CheckBox).Checked = True
                                End If
                            End If
                    End Select
                    If Dr.Item("listformfilter_IsInterval") Then
                        Counter += 2
                    Else
                        Counter += 1
                    End If
                Next
            Catch ex As Exception
                ' Any failure while filling the controls stops the loop. Filters before it keep
                ' what was applied.
                CaltaVik.Globals.Log(ex, "Hiba lépett fel a séma betöltése közben!", Me.GetType.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Builds one schema line: name, tab, value, newline. OpenSchema splits on the tab.
    ''' </summary>
    Private Function CreateLine(ByVal val1 As String, ByVal val2 As String) As String
        Return val1 + ControlChars.Tab + val2 + Environment.NewLine
    End Function

#End Region

    ''' <summary>
    ''' Raised through the base form; it selects again the row saved when the detail form was
    ''' opened.
    ''' </summary>
    Private Sub daldelorListForm__Refresh(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles Me._Refresh
        DataGrid.Select(CurrentRowIndex)
    End Sub

#Region " Column size auto fit "

    ''' <summary>
    ''' Calls AutoSizeCol for style indexes 0 up to the number of visible column rows, inclusive. In
    ''' the style's order, key columns come first.
    ''' </summary>
    Public Sub AutoSizeGrid()
        Dim X As Integer
        For X = 0 To Me.ListFormColumnTable.Select("listformcolumn_Visible=1").Length
            AutoSizeCol(X)
        Next
    End Sub

    ''' <summary>
    ''' Widens one column to its widest cell text in the column's format and never narrows it.
    ''' Columns of width 0 stay hidden.
    ''' </summary>
    Public Sub AutoSizeCol(ByVal col As Integer)
        Dim ColumnWidth As Single
        ColumnWidth = DataGrid.TableStyles(0).GridColumnStyles(col).Width
        ' The row count is read late-bound through DataSource.Table. The grid is bound to
        ' ParentView, so this counts the bound DataTable's rows.
        Dim RowCounts As Integer = CType(DataGrid.DataSource.Table, DataTable).Rows.Count
        Dim Gr As Graphics
        Gr = Graphics.FromHwnd(DataGrid.Handle)
        Dim StrFormat As StringFormat
        StrFormat = New StringFormat(StringFormat.GenericTypographic)
        Dim StrSize As SizeF
        Dim Adding As Integer = 0
        For R As Integer = 0 To RowCounts - 1
            ' The width of the text as the column shows it, in the column's format (N2: 150,000.00).
            Dim Text As String = DataGrid.Item(R, col).ToString
            Dim Style As DataGridTextBoxColumn = TryCast(DataGrid.TableStyles(0).GridColumnStyles(col), DataGridTextBoxColumn)
            ' The column's Format string is applied only to text columns that have one and only to
            ' values that implement IFormattable. NULL cells keep their plain ToString text.
            If Not Style Is Nothing AndAlso Style.Format <> "" AndAlso TypeOf DataGrid.Item(R, col) Is IFormattable Then Text = CType(DataGrid.Item(R, col), IFormattable).ToString(Style.Format, Nothing)
            StrSize = Gr.MeasureString(Text, DataGrid.Font, 500, StrFormat)
            ' Measuring wraps at 500, so no single cell can push the width much past 500.
            If StrSize.Width > ColumnWidth Then
                ColumnWidth = StrSize.Width
            End If
        Next
        Gr.Dispose()
        ' The measured width is written back only for columns that are already shown, so key
        ' columns stay at 0.
        If DataGrid.TableStyles(0).GridColumnStyles(col).Width > 0 Then
            DataGrid.TableStyles(0).GridColumnStyles(col).Width = CInt(ColumnWidth) + Adding
        End If
    End Sub

#End Region

End Class
