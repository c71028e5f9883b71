Option Strict Off
Imports CaltaVik.Globals
Imports Microsoft.VisualBasic.DateAndTime
Imports System.Windows.Forms
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Imports C1.Win.C1Input
Imports System.IO

''' <summary>
''' Windows Forms data form that lists reports in a tree, builds filter and sort controls for the
''' selected report from metadata rows, and on OK runs one query per report table into a typed
''' DataSet before opening a print view with it. State flows from the tree selection (NodeTag,
''' ActualReportUniId, the filtered views) through the generated controls to RunReport, which finds
''' those controls again by name.
''' </summary>
Public Class daldelorReport
    Inherits CaltaVik.DataForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Class variables "

    ''' <summary>
    ''' Favorite reports of one user, joined with their category. The %USER_TECHID% placeholder is
    ''' replaced with the logged-in user's TechId during form initialisation, and the ORDER BY
    ''' groups the favorites by category name in the tree.
    ''' </summary>
    Const SQL_GET_FAVORITE_REPORTS As String = _
        "SELECT rep_UniId, rep_Name, repcat_Name " & _
        "FROM istReport, istReportCategory, istUserReport " & _
        "WHERE rep_repcat_UniId=repcat_UniId AND rep_UniId=userrep_rep_UniId " & _
        "AND userrep_user_TechId=%USER_TECHID% " & _
        "ORDER BY repcat_Name, rep_Name"

    ''' <summary>
    ''' Filled from MdiParent.User_Logged at initialisation and used only for the favorites query;
    ''' SetDynamicParameters takes its user id from MdiParent.User_View instead.
    ''' </summary>
    Dim userTechId As Integer

    ''' <summary>
    ''' Metadata tables loaded once at initialisation: categories, reports, the queries of each
    ''' report (reptab_ rows) and the filters of each query (reptabfil_ rows).
    ''' </summary>
    Dim Categorys As New DataTable
    Dim Reports As New DataTable
    Dim Tables As New DataTable
    Dim Filters As New DataTable
    ''' <summary>
    ''' These views are refiltered by several methods, so each reader sets the RowFilter it needs
    ''' first. RunReport reads Reports_View(0) on the assumption that the filter is still the
    ''' selected report's rep_UniId, as set in ReportTV_AfterSelect and CreateSortControls.
    ''' </summary>
    Dim Reports_View, Tables_View, Filters_View As DataView
    ''' <summary>
    ''' Set by CreateMainPanelControls after the controls are built; RunReport and
    ''' SetReportparameters use it to pick the report's queries and parameters.
    ''' </summary>
    Dim ActualReportUniId As Integer
    ''' <summary>
    ''' SortFields and SortDirections hold one entry per sort control row. SortTables holds one
    ''' entry per sort field of the report file, formula fields included, so its indices follow the
    ''' report's sort field list and not the control rows.
    ''' </summary>
    Dim SortFields(), SortDirections(), SortTables() As String
    ''' <summary>
    ''' Index of the last sort control row, i.e. the row count minus one. It is -1 when no row was
    ''' built, which leaves RunReport with empty sort arrays.
    ''' </summary>
    Dim SortControlsCount As Integer
    ''' <summary>
    ''' Readable descriptions of the filters applied in one run, one per checked filter. RunReport
    ''' resets it to Nothing and grows it with ReDim Preserve.
    ''' </summary>
    Dim FeltetelekParam() As String
    ''' <summary>
    ''' Tag of the last selected tree node. "0" marks the favorites root and the category nodes,
    ''' which disables OK; an equal tag makes AfterSelect skip rebuilding the panel.
    ''' </summary>
    Dim NodeTag As String = ""
    ''' <summary>
    ''' Captured on Load, before AfterSelect appends the report name to the title.
    ''' </summary>
    Dim DefaultTitle As String
    ''' <summary>
    ''' Number of filter control indices used by the last CreateFilterControls call; the Closing
    ''' handler loops up to it.
    ''' </summary>
    Dim ControlNumber As Integer
    ''' <summary>
    ''' Makes only the first date filter of a run write ReportDate1 and ReportDate2.
    ''' </summary>
    Dim DateSet As Boolean = False
    ''' <summary>
    ''' Cleared by RunReport as soon as any query of the report returns no rows.
    ''' </summary>
    Dim ExistData As Boolean

    Const FILTER_SIZE_OFFSET As Integer = 0

    ''' <summary>
    ''' Report parameter name to computed value, rebuilt on each run by SetReportparameters and
    ''' handed to the print view.
    ''' </summary>
    Dim ReportParameters As New Collections.Specialized.NameValueCollection
    ''' <summary>
    ''' Keyed by reptabfil_UniId, each value a String array of SQL-ready texts: one element for a
    ''' single value, two for an interval, or {"NULL"} for an unchecked filter. RunReport fills it
    ''' and SetReportparameters reads it, so it must be complete before parameters are computed.
    ''' </summary>
    Dim ReportTableFilters As New Hashtable

    Dim Favorites As New DataTable

#End Region

    ''' <summary>
    ''' Computes each report parameter by taking its SQL template (repparam_Function), replacing the
    ''' names of its function parameters with the values RunReport stored for the linked table
    ''' filters, and running the result as a scalar query. With a single value every occurrence of
    ''' the name is replaced; with an interval the name followed by (0) and (1) gets the first and
    ''' second value, so a numeric interval {"3","7"} turns P(0) into 3 and P(1) into 7.
    ''' </summary>
    Private Sub SetReportparameters(ByVal rep_UniId As Integer)

        Dim ReportParams As DataTable
        Dim ActualQuery As String

        Dim RPResultStr As String = ""

        ReportParams = ExecuteReader("SELECT repparam_UniId, repparam_Name FROM istReportParameters WHERE repparam_rep_UniId=" & rep_UniId)

        For Each Param As DataRow In ReportParams.Rows
            ' One row per function parameter of this report parameter; each row also carries the
            ' parameter's template and its table filter id.
            Dim RPResult As DataTable = ExecuteReader("SELECT istReportParameters.*, istReportFunctionParameters.* , istReportTableFilter.* FROM istReportParameters INNER JOIN istReportFunctionParameters ON repparam_UniId=repfuncparam_repparam_UniId INNER JOIN istReport ON repparam_rep_UniId=rep_UniId INNER JOIN istReportTableFilter ON reptabfil_UniId=repfuncparam_reptabfil_UniId WHERE rep_UniId=" & rep_UniId & " AND repparam_UniId=" & Param("repparam_UniId").ToString, Connection)
            ' Reset per parameter, so the template comes from the first joined row and later rows
            ' only substitute into it.
            ActualQuery = ""

            For Each RepRow As DataRow In RPResult.Rows
                ' Every filter referenced by a function parameter needs an entry in
                ' ReportTableFilters; RunReport adds one for each filter of the report's queries,
                ' checked or not.
                Dim Filterek() As String = CType(ReportTableFilters(RepRow("reptabfil_UniId")), String())
                If RPResult.Rows.Count > 0 Then
                    Dim ReplacableText As String = CType(RepRow("repfuncparam_Name"), String)
                    If ActualQuery = "" Then ActualQuery = CType(RepRow("repparam_Function"), String)
                    If Filterek.Length = 1 Then
                        ActualQuery = ActualQuery.Replace(ReplacableText, Filterek(0))
                    ElseIf Filterek.Length > 1 Then
                        Dim I As Integer = 0
                        For Each Filt As String In Filterek
                            ActualQuery = ActualQuery.Replace(ReplacableText & "(" & I.ToString & ")", Filt)
                            I = I + 1
                        Next
                    End If
                End If
            Next
            ' Report-parameter mode: %OFFICE_TECHID% is always substituted with the office id
            ' here, never stripped, whatever the all-office checkbox says.
            ActualQuery = SetDynamicParameters(ActualQuery, True)
            RPResultStr = ExecuteScalar(ActualQuery).ToString
            ' NameValueCollection.Add appends to an existing name instead of replacing it, so two
            ' parameters with the same name end up as one comma-separated value.
            ReportParameters.Add(CType(Param("repparam_Name"), String), RPResultStr)
        Next
    End Sub

    ''' <summary>
    ''' A typed filter value goes to the query as parameter @FilterN; "~" (contains) becomes LIKE with the text between
    ''' wildcards. Returns the filters with the parameter's name added.
    ''' </summary>
    Private Shared Function AddFilterParameter(ByVal Filters As String, ByVal Text As String, ByVal Number As Integer, ByVal Parameters As List(Of SqlParameter)) As String
        ' Example: Filters " AND name~", Text "abc", Number 3 gives " AND name LIKE @Filter3" with
        ' parameter value "%abc%"; for " AND name=" it gives " AND name=@Filter3" with "abc". A
        ' "#" relation is left as it is and becomes "<>" when RunReport rewrites the whole query.
        If Filters.EndsWith("~") Then Filters = Filters.TrimEnd("~"c) & " LIKE " : Text = "%" & Text & "%"
        Parameters.Add(New SqlParameter("@Filter" & Number.ToString, Text))
        Return Filters & "@Filter" & Number.ToString
    End Function

    ''' <summary>
    ''' Resolves the %OFFICE_TECHID% and %USER_TECHID% placeholders in a metadata query. Optional
    ''' parts sit between square brackets: for a table query with no office selected (actId 0) or
    ''' with the all-office box ticked, every bracketed part is cut out; otherwise only the bracket
    ''' characters are removed and the id is filled in.
    ''' </summary>
    Private Function SetDynamicParameters(ByVal SQL_Query_String As String, ByVal isReportParameter As Boolean) As String

        Dim actId As Integer = MdiParent.OfficeTechId_View

        If SQL_Query_String.IndexOf("%OFFICE_TECHID%") > -1 Then
            If (actId = 0 Or AllOfficeCB.Checked = True) And isReportParameter = False Then
                ' Each pass removes the first [...] segment, whichever placeholder it holds, so
                ' each %OFFICE_TECHID% must sit inside a bracket pair for the loop to end.
                ' Example: "SELECT * FROM t WHERE x=1 [AND o=%OFFICE_TECHID%]" becomes "SELECT *
                ' FROM t WHERE x=1 " in all-office mode, and "... WHERE x=1 AND o=5" for office 5.
                While SQL_Query_String.IndexOf("%OFFICE_TECHID%") > -1
                    SQL_Query_String = SQL_Query_String.Remove(SQL_Query_String.IndexOf("["), SQL_Query_String.IndexOf("]") - SQL_Query_String.IndexOf("[") + 1)
                End While
            Else
                SQL_Query_String = SQL_Query_String.Replace("[", "").Replace("]", "").Replace("%OFFICE_TECHID%", actId.ToString)
            End If
        End If

        If SQL_Query_String.IndexOf("%USER_TECHID%") > -1 Then
            ' The user placeholder has no removal mode: brackets are always dropped and the id of
            ' MdiParent.User_View is inserted.
            SQL_Query_String = SQL_Query_String.Replace("[", "").Replace("]", "").Replace("%USER_TECHID%", MdiParent.User_View.TechId.ToString)
        End If

        Return SQL_Query_String

    End Function

    ''' <summary>
    ''' Table-query mode, in which the all-office checkbox can cut office-bound parts out of the
    ''' query.
    ''' </summary>
    Private Function SetDynamicParameters(ByVal SQL_Query_String As String) As String

        Return SetDynamicParameters(SQL_Query_String, False)

    End Function

    ''' <summary>
    ''' Initialisation order matters: the metadata tables and the views over them must exist before
    ''' FillTreeView, which filters Reports_View and reads Favorites.
    ''' </summary>
    Private Sub daldelorReport__InitializeDataForm() Handles MyBase._InitializeDataForm

        userTechId = MdiParent.User_Logged.TechId

        ' The all-office checkbox is shown only when GetAccess(120) returns True; AfterSelect then
        ' decides whether it is enabled.
        AllOfficeCB.Visible = GetAccess(120)
        SetNaviButtons(False, False, False, False, False, False, True)

        ' The same scalar is read up to three times. When it returns 2, 20 or 1 all categories
        ' load; otherwise category id 10 is left out of the tree. Option Strict Off makes these
        ' comparisons late-bound.
        If ExecuteScalar("SELECT center_mitenia_UniId FROM istCenter WHERE center_sysactive=1", Nothing, False) = 2 Or _
            ExecuteScalar("SELECT center_mitenia_UniId FROM istCenter WHERE center_sysactive=1", Nothing, False) = 20 Or _
            ExecuteScalar("SELECT center_mitenia_UniId FROM istCenter WHERE center_sysactive=1", Nothing, False) = 1 Then
            ExecuteReader("SELECT * FROM istReportCategory ORDER BY repcat_Name", Connection, Categorys)
        Else
            ExecuteReader("SELECT * FROM istReportCategory WHERE repcat_UniId<>10 ORDER BY repcat_Name", Connection, Categorys)
        End If

        ExecuteReader("SELECT * FROM istReport ORDER BY rep_Name", Connection, Reports)
        ExecuteReader("SELECT * FROM istReportTable", Connection, Tables)
        ExecuteReader("SELECT * FROM istReportTableFilter", Connection, Filters)

        ' The Integer user id is turned into text for Replace by the Option Strict Off conversion.
        ExecuteReader(SQL_GET_FAVORITE_REPORTS.Replace("%USER_TECHID%", userTechId), Connection, Favorites)

        Reports_View = New DataView(Reports)
        Tables_View = New DataView(Tables)
        Filters_View = New DataView(Filters)

        FillTreeView()

    End Sub

    ''' <summary>
    ''' Loads this form's message texts, which GetMessage reads later, and sets up the progress bar.
    ''' </summary>
    Private Sub daldelorReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadMessages(Me.GetType().Name, Connection)
        MainLabel.Visible = False
        DefaultTitle = Me.Text

        ProgressBar1.Minimum = 0
        ' RunReport steps twice per report query and once more before opening the print view, so
        ' one query reaches exactly 3; with more queries PerformStep stops at Maximum.
        ProgressBar1.Maximum = 3
        ProgressBar1.Step = 1

    End Sub

    ''' <summary>
    ''' Rebuilds the whole tree: first a favorites root holding the user's favorite reports labelled
    ''' "(category) name", then one node per category holding the reports the user may open. Report
    ''' nodes carry their rep_UniId as Tag, roots carry "0".
    ''' </summary>
    Private Sub FillTreeView()

        ' BeginUpdate holds off redrawing until EndUpdate, so the tree is not repainted once per
        ' added node.
        ReportTV.BeginUpdate()
        ReportTV.Nodes.Clear()

        Dim NewNode As TreeNode

        'Favorites
        Dim newNode2 As TreeNode
        newNode2 = New TreeNode("Kedvencek")
        ' The string "0" marks a node that is not a report; AfterSelect and IdJump compare tags
        ' with late binding, so "0" and the Integer report ids can be compared.
        newNode2.Tag = "0"

        Dim row3 As DataRow
        ' Favorites are added without the rep_rule_UniId access check used for the category lists.
        For Each row3 In Favorites.Rows
            Dim newNode3 As TreeNode = New TreeNode("(" + row3("repcat_Name") + ") " + row3("rep_Name"))

            newNode3.Tag = CType(row3("rep_UniId"), Integer)
            newNode2.Nodes.Add(newNode3)
        Next

        ReportTV.Nodes.Add(newNode2)

        For Each row As DataRow In Categorys.Rows
            NewNode = New TreeNode(row("repcat_Name"))
            NewNode.Tag = "0"
            ' Leaves Reports_View filtered to the last category; AfterSelect sets its own filter
            ' before reading it.
            Reports_View.RowFilter = "rep_repcat_UniId=" & row("repcat_UniId").ToString
            For Each row2 As DataRowView In Reports_View
                ' A rule id of 0 lets every user see the report; otherwise GetAccess must grant
                ' that rule. Or is not short-circuiting, so GetAccess is called for rule 0 as
                ' well.
                If row2("rep_rule_UniId") = 0 Or GetAccess(CType(row2("rep_rule_UniId"), Integer)) Then
                    Dim newNode4 As TreeNode = New TreeNode(CType(row2("rep_Name"), String))
                    newNode4.Tag = row2("rep_UniId")
                    NewNode.Nodes.Add(newNode4)
                End If
            Next
            ReportTV.Nodes.Add(NewNode)
        Next

        ReportTV.EndUpdate()
        ' The favorites root is expanded after EndUpdate so it shows open when the form appears.
        newNode2.Expand()
    End Sub

    ''' <summary>
    ''' A report appears under favorites and under its category with the same tag, so moving between
    ''' the two nodes, or reselecting one, keeps the current panel and the values the user typed
    ''' instead of rebuilding it.
    ''' </summary>
    Private Sub ReportTV_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles ReportTV.AfterSelect
        If NodeTag <> e.Node.Tag Then


            ' Favorites root or a category: hide the filter panel, show the generic help and
            ' disable OK and the all-office checkbox.
            If e.Node.Tag = "0" Then
                MainPanel.Visible = False

                HelpLBL.Text = GetMessage(120)
                Me.Text = DefaultTitle
                AllOfficeCB.Enabled = False
                OKBTN.Enabled = False

            Else
                MainPanel.Visible = True
                ' Narrows Reports_View to the selected report; Reports_View(0) is that report's
                ' row until something refilters the view.
                Reports_View.RowFilter = "rep_UniId=" & e.Node.Tag.ToString
                HelpLBL.Text = CType(Reports_View(0)("rep_Desc"), String)
                Me.Text = DefaultTitle & " - " & Reports_View(0)("rep_Name")
                CreateMainPanelControls(e.Node.Tag.ToString)

                ' Shows the selected id in the jump box and selects it so a new id can be typed
                ' over it.
                IdJumpTextBox.Value = e.Node.Tag.ToString
                IdJumpTextBox.SelectAll()

                'Ha a Riporttáblán van az Office_TechId, akkor engedélyezünk egy checkboxot, hogy lehessen minden óvodára lekérdezni
                If Tables.Select("reptab_Query LIKE '%OFFICE_TECHID%' AND reptab_rep_UniId=" & e.Node.Tag.ToString).Length > 0 Then
                    AllOfficeCB.Enabled = True
                Else
                    AllOfficeCB.Enabled = False
                End If
                OKBTN.Enabled = True
            End If
            ' Stored only after the panel is built, so an exception during building leaves the old
            ' tag and the next selection of this node retries.
            NodeTag = e.Node.Tag
            ErrorProvider.SetError(OKBTN, "")
        End If
    End Sub

    ''' <summary>
    ''' Shows the waiting label while the report's filter and sort controls are built. DoEvents lets
    ''' the label paint before the slow part, which includes loading the report file.
    ''' </summary>
    Private Sub CreateMainPanelControls(ByVal ReportUniId As String)

        MainPanel.Visible = False
        MainLabel.BringToFront()
        MainLabel.Visible = True
        Application.DoEvents()
        CreateFilterControls(ReportUniId)
        CreateSortControls(ReportUniId)
        ' Set even when CreateSortControls left early because the report file is missing.
        ActualReportUniId = CType(ReportUniId, Integer)
        MainLabel.SendToBack()
        MainLabel.Visible = False
        MainPanel.Visible = True

    End Sub

    ''' <summary>
    ''' Builds one row per filter of the report's queries in reptabfil_Sort order: checkbox at x 5,
    ''' name label at x 23, relation combo ending at x 227 and value control at x 227, with row y =
    ''' counter * 24 + 5. Rows are named Checkbox{n}, Label{n}, RelationComboBox{n} and Control{n};
    ''' an interval filter takes two indices, Control{n} and Control{n+1}, but has only Checkbox{n}.
    ''' RunReport and CheckedChange find controls by these names, so both must count indices the
    ''' same way.
    ''' </summary>
    Private Sub CreateFilterControls(ByVal ReportUniId As String)

        FilterPanel.Controls.Clear()
        ' RunReport walks the same views with the same filter and sort, which keeps its counter in
        ' step with the indices assigned here.
        Tables_View.RowFilter = "reptab_rep_UniId=" & ReportUniId


        Dim counter As Integer = 0
        ' Filter controls take tab indices from 1000 upward and sort controls from 3000, so
        ' filters come first in the tab order.
        Dim TabIdx As Integer = 1000

        For Each row As DataRowView In Tables_View
            Filters_View.RowFilter = "reptabfil_reptab_UniId=" & row("reptab_UniId").ToString
            Filters_View.Sort = "reptabfil_Sort"
            For Each Filterrow As DataRowView In Filters_View

                'Checkbox létrehozása, és hozzáadása a panelhoz
                Dim Checkbox1 As New CheckBox
                Checkbox1.Size = New Size(16, 20)
                Checkbox1.Name = "Checkbox" & counter.ToString
                Checkbox1.Location = New System.Drawing.Point(5, counter * 24 + 5)
                Checkbox1.TabIndex = TabIdx

                ' A required filter is checked and locked; since every value control is created
                ' with Enabled = Checkbox1.Checked, its inputs start enabled.
                If Filterrow("reptabfil_Required") Then
                    Checkbox1.Checked = True
                    Checkbox1.Enabled = False
                End If

                FilterPanel.Controls.Add(Checkbox1)
                ' Detached again in the Closing handler.
                AddHandler Checkbox1.CheckedChanged, AddressOf CheckedChange

                TabIdx = TabIdx + 1

                'Label létrehozása, és hozzáadása a panelhoz
                Dim Label1 As New Label
                Label1.Size = New Size(160, 20)
                Label1.Name = "Label" & counter.ToString
                Label1.Text = Filterrow("reptabfil_Name")
                Label1.TextAlign = ContentAlignment.MiddleLeft
                Label1.TabIndex = TabIdx
                Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, _
                            System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                Label1.Location = New System.Drawing.Point(23, counter * 24 + 5)
                Label1.AutoSize = True
                FilterPanel.Controls.Add(Label1)

                TabIdx = TabIdx + 1


                'ComboBox létrehozása, ha szükség,és hozzáadása a panelhoz
                Dim ComboBox1 As New ComboBox
                ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
                ' "#" ends up as "<>" in the final query and "~" as a LIKE '%value%' match; the
                ' others go into the SQL as written. Index 0 makes "=" the default.
                ComboBox1.Items.AddRange(New Object() {"=", "#", "~", "<", ">", "<=", ">="})
                ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, _
                        System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                ComboBox1.Size = New Size(40, 20)
                ComboBox1.Name = "RelationComboBox" & counter.ToString
                ComboBox1.BackColor = Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
                ComboBox1.TabIndex = TabIdx
                ComboBox1.SelectedIndex = 0
                ' Starts disabled; CheckedChange toggles it with the row's checkbox.
                ComboBox1.Enabled = False

                ' Placed so its right edge meets the value control at x 227.
                ComboBox1.Location = New System.Drawing.Point(227 - ComboBox1.Width, counter * 24 + 5)
                FilterPanel.Controls.Add(ComboBox1)

                TabIdx = TabIdx + 1

                '   Szürés elemek létrehozása, ha szükséges
                Select Case Filterrow("reptabfil_ControlType")

                        '   Textbox 
                    Case 1
                        Dim TBox As New TextBox

                        TBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, _
                            System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                        TBox.BackColor = Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
                        TBox.Size = New Size(180, 20)
                        TBox.Location = New System.Drawing.Point(227, counter * 24 + 5)
                        TBox.TabIndex = TabIdx
                        TBox.Enabled = Checkbox1.Checked
                        TBox.Name = "Control" & counter.ToString
                        FilterPanel.Controls.Add(TBox)
                        TabIdx = TabIdx + 1
                        ' A hidden relation combo still holds its default "=", which RunReport
                        ' concatenates into the filter, so hidden means plain equality.
                        If Not Filterrow("reptabfil_Relation") Then
                            ComboBox1.Visible = False
                        End If

                        '   ComboBox
                    Case 2

                        Dim CBoxtable As DataTable
                        CBoxtable = New DataTable
                        Dim CBoxQuery As String
                        ' The lookup query goes through SetDynamicParameters in table-query mode,
                        ' so the all-office checkbox state at build time decides which rows the
                        ' list offers.
                        CBoxQuery = SetDynamicParameters(Filterrow("reptabfil_QueryForCombobox"))
                        ExecuteReader(CBoxQuery, Connection, CBoxtable)


                        Dim CBox As New ComboBox
                        CBox.DataSource = CBoxtable
                        ' ValueMember supplies SelectedValue, which RunReport uses as the filter
                        ' value when the box is a fixed list.
                        CBox.DisplayMember = Filterrow("reptabfil_DisplayMember")
                        CBox.ValueMember = Filterrow("reptabfil_ValueMember")
                        ' An editable box lets the user type free text, which RunReport sends as a
                        ' query parameter instead of the selected value.
                        If Filterrow("reptabfil_DropDown") Then
                            CBox.DropDownStyle = ComboBoxStyle.DropDown
                        Else
                            CBox.DropDownStyle = ComboBoxStyle.DropDownList
                        End If
                        CBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, _
                            System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                        CBox.BackColor = Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
                        CBox.Size = New Size(180, 20)
                        CBox.Name = "Control" & counter.ToString
                        CBox.DropDownWidth = 520
                        CBox.TabIndex = TabIdx
                        CBox.Enabled = Checkbox1.Checked
                        CBox.Location = New System.Drawing.Point(227, counter * 24 + 5)

                        FilterPanel.Controls.Add(CBox)
                        TabIdx = TabIdx + 1

                        If Not Filterrow("reptabfil_Relation") Then
                            ComboBox1.Visible = False
                        End If
                        '   YesNo
                    Case 3
                        Dim YNCBox As New ComboBox
                        YNCBox.DropDownStyle = ComboBoxStyle.DropDownList
                        YNCBox.BackColor = Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
                        ' RunReport turns "IGEN" into 1 and any other text into 0.
                        YNCBox.Items.AddRange(New Object() {"IGEN", "NEM"})
                        YNCBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, _
                                System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                        YNCBox.Size = New Size(180, 20)
                        YNCBox.Name = "Control" & counter.ToString
                        YNCBox.TabIndex = TabIdx
                        YNCBox.Enabled = Checkbox1.Checked

                        YNCBox.SelectedIndex = 0
                        YNCBox.Location = New System.Drawing.Point(227, counter * 24 + 5)
                        FilterPanel.Controls.Add(YNCBox)
                        TabIdx = TabIdx + 1
                        ' Yes/no filters never show a relation, so they always compare with "=".
                        ComboBox1.Visible = False

                        '   Dátum
                    Case 4

                        ' An interval date filter takes two rows: the "from" picker at index n
                        ' with the "-tól" label, then the "to" picker at index n+1 with the "-ig"
                        ' label. The counter is raised once in between and once more after the
                        ' Select, so the next filter starts at n+2.
                        If Filterrow("reptabfil_IsInterval") Then

                            Dim Datepick1 As New C1.Win.C1Input.C1DateEdit
                            Datepick1.Size = New Size(150, 20)
                            Datepick1.Name = "Control" & counter.ToString
                            Datepick1.Location = New System.Drawing.Point(227, counter * 24 + 5)
                            Datepick1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, _
                                System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                            Datepick1.TabIndex = TabIdx

                            ' Formats 1 to 4 show year, month name, year and month, or the full
                            ' date. RunReport uses the same code to decide which date parts go
                            ' into a single-date filter.
                            Select Case Filterrow("reptabfil_DateFormat")
                                Case 1
                                    Datepick1.CustomFormat = "yyyy"
                                Case 2
                                    Datepick1.CustomFormat = "MMMM"
                                Case 3
                                    Datepick1.CustomFormat = "yyyy. MMMM"
                                Case 4
                                    Datepick1.CustomFormat = "yyyy. MM. dd"
                            End Select

                            Datepick1.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
                            Datepick1.AllowDbNull = False
                            Datepick1.Calendar.ShowClearButton = False
                            Datepick1.Value = Now
                            Datepick1.Enabled = Checkbox1.Checked
                            Datepick1.Calendar.ShowWeekNumbers = True
                            Datepick1.BackColor = Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))

                            ' ReportDate1 is later than the DateSerial(1899, 1, 1) sentinel only
                            ' after a previous run stored its first date filter, so a rebuilt
                            ' panel starts from the last used start date.
                            If ReportDate1 > DateSerial(1899, 1, 1) Then
                                Datepick1.Value = ReportDate1

                            Else
                                Datepick1.Value = Now
                            End If
                            FilterPanel.Controls.Add(Datepick1)
                            TabIdx = TabIdx + 1

                            ComboBox1.Visible = False

                            Dim Lab1 As New Label
                            Lab1.Location = New System.Drawing.Point(378, counter * 24 + 5)
                            Lab1.Name = "Lab" & counter.ToString
                            Lab1.Size = New Size(30, 20)
                            Lab1.TabIndex = TabIdx
                            Lab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, _
                            System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                            Lab1.Text = "-tól"
                            TabIdx = TabIdx + 1
                            FilterPanel.Controls.Add(Lab1)
                            ' Moves to the next index so the "to" picker and its label sit on the
                            ' next row and are named Control{n+1}.
                            counter = counter + 1

                            Dim Datepick2 As New C1.Win.C1Input.C1DateEdit
                            Datepick2.Size = New Size(150, 20)
                            Datepick2.Name = "Control" & counter.ToString
                            Datepick2.Location = New System.Drawing.Point(227, counter * 24 + 5)
                            Datepick2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, _
                                System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                            Datepick2.Enabled = Checkbox1.Checked
                            Datepick2.TabIndex = TabIdx

                            Select Case Filterrow("reptabfil_DateFormat")
                                Case 1
                                    Datepick2.CustomFormat = "yyyy"
                                Case 2
                                    Datepick2.CustomFormat = "MMMM"
                                Case 3
                                    Datepick2.CustomFormat = "yyyy. MMMM"
                                Case 4
                                    Datepick2.CustomFormat = "yyyy. MM. dd"
                            End Select

                            Datepick2.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
                            Datepick2.Calendar.ShowClearButton = False

                            Datepick2.AllowDbNull = False
                            Datepick2.Value = Now
                            Datepick2.Calendar.ShowWeekNumbers = True
                            Datepick2.BackColor = Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
                            ' RunReport stores the inclusive end date here, so the picker shows
                            ' the end the user chose and not the exclusive bound used in SQL.
                            If ReportDate2 > DateSerial(1899, 1, 1) Then
                                Datepick2.Value = ReportDate2
                            Else
                                Datepick2.Value = Now
                            End If
                            FilterPanel.Controls.Add(Datepick2)
                            TabIdx = TabIdx + 1

                            Dim Lab2 As New Label
                            Lab2.Location = New System.Drawing.Point(378, counter * 24 + 5)
                            Lab2.Name = "Lab" & counter.ToString
                            Lab2.Size = New Size(30, 20)
                            Lab2.TabIndex = TabIdx
                            Lab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, _
                            System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                            Lab2.Text = "-ig"
                            TabIdx = TabIdx + 1
                            FilterPanel.Controls.Add(Lab2)
                            ' Entering the "to" picker copies the "from" value into it through
                            ' CopyDateFromValue.
                            AddHandler Datepick2.Enter, AddressOf NewDateTimePicker2_OnEnter
                        Else

                            ' Single date: one wider picker, and a relation combo that stays
                            ' visible when reptabfil_Relation allows it.
                            Dim Datepick1 As New C1.Win.C1Input.C1DateEdit
                            Datepick1.Size = New Size(180, 20)
                            Datepick1.Name = "Control" & counter.ToString
                            Datepick1.Location = New System.Drawing.Point(227, counter * 24 + 5)
                            Datepick1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, _
                                System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                            Datepick1.TabIndex = TabIdx

                            Select Case Filterrow("reptabfil_DateFormat")
                                Case 1
                                    Datepick1.CustomFormat = "yyyy"
                                Case 2
                                    Datepick1.CustomFormat = "MMMM"
                                Case 3
                                    Datepick1.CustomFormat = "yyyy. MMMM"
                                Case 4
                                    Datepick1.CustomFormat = "yyyy. MM. dd"
                            End Select


                            Datepick1.FormatType = C1.Win.C1Input.FormatTypeEnum.CustomFormat
                            Datepick1.Calendar.ShowClearButton = False
                            Datepick1.AllowDbNull = False
                            Datepick1.Value = Now
                            Datepick1.Enabled = Checkbox1.Checked
                            Datepick1.Calendar.ShowWeekNumbers = True
                            Datepick1.BackColor = Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))

                            If ReportDate1 > DateSerial(1899, 1, 1) Then
                                Datepick1.Value = ReportDate1
                            Else
                                Datepick1.Value = Now
                            End If

                            FilterPanel.Controls.Add(Datepick1)
                            TabIdx = TabIdx + 1

                            If Not Filterrow("reptabfil_Relation") Then
                                ComboBox1.Visible = False
                            End If
                        End If

                        '   Numeric
                    Case 5
                        ' Numeric interval: two NumericUpDown rows sharing the metadata's minimum
                        ' and maximum, laid out like the date interval.
                        If Filterrow("reptabfil_IsInterval") Then
                            Dim Num1 As New NumericUpDown
                            Num1.Size = New Size(150, 20)
                            Num1.BackColor = Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
                            Num1.Name = "Control" & counter.ToString
                            Num1.Location = New System.Drawing.Point(227, counter * 24 + 5)
                            Num1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, _
                                System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                            Num1.TabIndex = TabIdx
                            Num1.Enabled = Checkbox1.Checked

                            ' The metadata bounds are converted to Integer and then widened to the
                            ' Decimal that NumericUpDown expects.
                            Num1.Minimum = CType(Filterrow("reptabfil_MinValue"), Integer)
                            Num1.Maximum = CType(Filterrow("reptabfil_MaxValue"), Integer)
                            FilterPanel.Controls.Add(Num1)
                            TabIdx = TabIdx + 1

                            Dim Lab1 As New Label
                            Lab1.Location = New System.Drawing.Point(378, counter * 24 + 5)
                            Lab1.Name = "Lab" & counter.ToString
                            Lab1.Size = New Size(30, 20)
                            Lab1.TabIndex = TabIdx
                            Lab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, _
                            System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                            Lab1.Text = "-tól"
                            TabIdx = TabIdx + 1
                            FilterPanel.Controls.Add(Lab1)
                            ComboBox1.Visible = False
                            counter = counter + 1

                            Dim Num2 As New NumericUpDown
                            Num2.Size = New Size(150, 20)
                            Num2.BackColor = Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
                            Num2.Name = "Control" & counter.ToString
                            Num2.Location = New System.Drawing.Point(227, counter * 24 + 5)
                            Num2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, _
                                System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                            Num2.TabIndex = TabIdx
                            Num2.Minimum = CType(Filterrow("reptabfil_MinValue"), Integer)
                            Num2.Maximum = CType(Filterrow("reptabfil_MaxValue"), Integer)
                            Num2.Enabled = Checkbox1.Checked
                            FilterPanel.Controls.Add(Num2)
                            TabIdx = TabIdx + 1

                            Dim Lab2 As New Label
                            Lab2.Location = New System.Drawing.Point(378, counter * 24 + 5)
                            Lab2.Name = "Lab" & counter.ToString
                            Lab2.Size = New Size(30, 20)
                            Lab2.TabIndex = TabIdx
                            Lab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, _
                            System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                            Lab2.Text = "-ig"
                            TabIdx = TabIdx + 1
                            FilterPanel.Controls.Add(Lab2)

                        Else
                            Dim num1 As New NumericUpDown
                            num1.Size = New Size(180, 20)
                            num1.BackColor = Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
                            num1.Name = "Control" & counter.ToString
                            num1.Location = New System.Drawing.Point(227, counter * 24 + 5)
                            num1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, _
                                System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                            num1.TabIndex = TabIdx
                            num1.Enabled = Checkbox1.Checked
                            num1.Minimum = CType(Filterrow("reptabfil_MinValue"), Integer)
                            num1.Maximum = CType(Filterrow("reptabfil_MaxValue"), Integer)
                            FilterPanel.Controls.Add(num1)
                            TabIdx = TabIdx + 1

                            If Not Filterrow("reptabfil_Relation") Then
                                ComboBox1.Visible = False
                            End If
                        End If

                End Select

                counter = counter + 1
            Next

        Next
        ' One past the last index used, since the counter is raised after every row.
        ControlNumber = counter

    End Sub

    ''' <summary>
    ''' Loads the report file from the Reports folder under the current directory and builds a field
    ''' combo and a direction combo per sort row, preselecting the report's own order. It also
    ''' records, for every sort field of the report, the table the field belongs to.
    ''' </summary>
    Private Sub CreateSortControls(ByVal ReportUniId As String)

        SortFieldPanel.Controls.Clear()
        Dim SortControl As ComboBox
        Dim DirectionControl As ComboBox

        Dim counter As Short = 0
        Dim ctrlcounter As Short = 0
        Dim TabIdx As Integer = 3000


        Dim SortField As SortField
        Dim Report As ReportDocument
        Dim rowisatlanc As Boolean
        Reports_View.RowFilter = "rep_UniId=" & ReportUniId
        ' Without the file no sort controls are built and the method returns before touching the
        ' sort state.
        If Not System.IO.File.Exists(Environment.CurrentDirectory & "\Reports\" & Reports_View(0)("rep_ReportFileName")) Then
            MsgBox("Nem találom a következő nyomtatványt: " & Reports_View(0)("rep_ReportFileName"), MsgBoxStyle.Exclamation, "Hiba")
            Exit Sub
        End If
        Report = New ReportDocument
        Report.Load(Environment.CurrentDirectory & "\Reports\" & Reports_View(0)("rep_ReportFileName"))

        rowisatlanc = True

        ' A row is skipped when any sort field of the report has "(" or "{" in its name and no row
        ' has been skipped yet, i.e. while counter still equals ctrlcounter. Example: with fields
        ' A and {F}, the first pass is skipped and the second builds the only row, named with
        ' index 0, with A preselected.
        For counter = 0 To Report.DataDefinition.SortFields.Count - 1

            rowisatlanc = True
            For Each SortField In Report.DataDefinition.SortFields
                If (SortField.Field.Name.IndexOf("(") > -1 Or SortField.Field.Name.IndexOf("{") > -1) And counter = ctrlcounter Then
                    rowisatlanc = False
                    Exit For
                End If
            Next

            If rowisatlanc Then


                SortControl = New ComboBox
                SortControl.DropDownStyle = ComboBoxStyle.DropDownList
                SortControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, _
                System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                SortControl.Size = New Size(200, 20)
                SortControl.BackColor = Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
                ' Named with ctrlcounter, so control rows are numbered 0, 1, ... with no gaps;
                ' RunReport reads them back by these names up to SortControlsCount.
                SortControl.Name = "SortComboBox" & ctrlcounter.ToString
                SortControl.TabIndex = TabIdx


                SortControl.Location = New System.Drawing.Point(5, ctrlcounter * 24 + 5)
                SortFieldPanel.Controls.Add(SortControl)
                TabIdx = TabIdx + 1


                ' Only plain field names are offered; names with "(" or "{" are left out of every
                ' list.
                For Each SortField In Report.DataDefinition.SortFields
                    If SortField.Field.Name.IndexOf("(") = -1 And SortField.Field.Name.IndexOf("{") = -1 Then
                        SortControl.Items.Add(SortField.Field.Name)
                    End If
                Next
                ' Control row n starts on the n-th plain field of the list.
                SortControl.SelectedIndex = ctrlcounter
                DirectionControl = New ComboBox
                DirectionControl.DropDownStyle = ComboBoxStyle.DropDownList
                DirectionControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, _
                 System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                DirectionControl.Size = New Size(200, 20)
                DirectionControl.BackColor = Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
                DirectionControl.Name = "SortDirectionComboBox" & ctrlcounter.ToString
                DirectionControl.TabIndex = TabIdx


                DirectionControl.Location = New System.Drawing.Point(207, ctrlcounter * 24 + 5)
                SortFieldPanel.Controls.Add(DirectionControl)
                ' RunReport passes the chosen text, not the index, to the print view.
                DirectionControl.Items.Add("Növekvő")
                DirectionControl.Items.Add("Csökkenő")
                ' The direction comes from the sort field at index counter. A direction other than
                ' ascending or descending leaves the combo with nothing selected.
                Select Case Report.DataDefinition.SortFields.Item(counter).SortDirection
                    Case CrystalDecisions.Shared.SortDirection.AscendingOrder
                        DirectionControl.SelectedIndex = 0
                    Case CrystalDecisions.Shared.SortDirection.DescendingOrder
                        DirectionControl.SelectedIndex = 1
                End Select

            End If

            ' One entry per sort field. The table name is the text before the first dot of the
            ' formula name minus its leading brace, e.g. "{Orders.Amount}" gives "Orders"; formula
            ' names containing "(" get an empty entry.
            ReDim Preserve SortTables(counter)
            If Report.DataDefinition.SortFields.Item(counter).Field.FormulaName.IndexOf("(") = -1 Then
                SortTables(counter) = Report.DataDefinition.SortFields.Item(counter).Field.FormulaName.Split(".")(0).Remove(0, 1)
            Else
                SortTables(counter) = ""
            End If
            If rowisatlanc Then
                TabIdx = TabIdx + 1
                ctrlcounter = ctrlcounter + 1
            End If
        Next
        ' Index of the last control row, or -1 when all rows were skipped.
        SortControlsCount = ctrlcounter - 1

    End Sub

    ''' <summary>
    ''' Exceptions from RunReport still leave this handler after the Finally block has run.
    ''' </summary>
    Private Sub OKBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKBTN.Click
        Try
            RunReport()
        Finally
            ' OK is off while the report runs; it came back only on a repaint, which Mono doesn't raise here.
            If NodeTag <> "0" Then OKBTN.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Runs the selected report: creates its typed DataSet, builds and runs one filtered query per
    ''' report table, computes report parameters, validates the input, collects sort settings and
    ''' filter descriptions, and opens the print view. Queries run before the checks for missing
    ''' filters, date order and empty data.
    ''' </summary>
    Private Sub RunReport()

        ' Reports_View is expected to be filtered to the current report here; it is refiltered
        ' explicitly only before the print view is created.
        If Not System.IO.File.Exists(Environment.CurrentDirectory & "\Reports\" & Reports_View(0)("rep_ReportFileName")) Then
            MsgBox("Nem találom a következő nyomtatványt: " & Reports_View(0)("rep_ReportFileName"), MsgBoxStyle.Exclamation, "Hiba")
            Exit Sub
        End If

        DateSet = False
        ' OKBTN_Click re-enables the button after this method returns, whichever way it ends.
        OKBTN.Enabled = False
        ExistData = True


        Dim Data As DataSet
        Dim ActualQuery As String
        Dim ActualFilters As String
        Dim FilterString As String

        Dim Ertek1Date, Ertek2Date As Date

        Dim ii As Integer

        ' The typed DataSet class is found by name in the executing assembly under the
        ' "Reporting." namespace; CreateInstance gives Nothing when no such type exists.
        Data = CType(System.Reflection.Assembly.GetExecutingAssembly.CreateInstance("Reporting." & Reports_View(0)("rep_ReportDSName")), DataSet)
        If IsNothing(Data) Then
            MsgBox("A kimutatás beállításaival probléma van: a DataSet nem példányosítható.", MsgBoxStyle.Exclamation, Me.Text)
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor

        Dim DataFound As Boolean = False
        Dim DateCorrect As Boolean = True

        ' Off so query results that do not meet the typed DataSet's constraints can still be
        ' loaded.
        Data.EnforceConstraints = False
        ErrorProvider.SetError(OKBTN, "")

        ' The same filter CreateFilterControls used, so the walk over queries and filters meets
        ' the controls in the order their indices were assigned.
        Tables_View.RowFilter = "reptab_rep_UniId=" & ActualReportUniId.ToString
        Dim Feltetelekcounter As Short = 0
        Dim Filtercounter As Integer = 0
        ReportParameters.Clear()
        ' Hashtable.Add throws on a repeated key, so entries from the previous run must go before
        ' this run adds one per filter.
        ReportTableFilters.Clear()
        FeltetelekParam = Nothing
        For Each row As DataRowView In Tables_View

            ActualQuery = CType(row("reptab_Query"), String)
            ActualFilters = ""
            ' One parameter list per query; @FilterN names cannot clash within a query because N
            ' is the control index.
            Dim FilterParameters As New List(Of SqlParameter)

            Filters_View.RowFilter = "reptabfil_reptab_UniId=" & row("reptab_UniId").ToString
            Filters_View.Sort = "reptabfil_Sort"
            For Each fieldrow As DataRowView In Filters_View
                ' Filtercounter follows the control index: +1 per filter, +2 per interval, checked
                ' or not.
                Dim Checkbox1 As Windows.Forms.CheckBox = CType(getControlFromName(FilterPanel, "Checkbox" & Filtercounter.ToString), Windows.Forms.CheckBox)
                Dim Checked As Boolean = Checkbox1.Checked

                If Not Checked Then
                    ' An unchecked filter gives the literal NULL to any report parameter function
                    ' that uses it.
                    ReportTableFilters.Add(fieldrow("reptabfil_UniId"), New String() {"NULL"})
                End If

                If CType(getControlFromName(FilterPanel, "Checkbox" & Filtercounter.ToString), Windows.Forms.CheckBox).Checked() Then
                    ' True once any filter is checked; required filters are always checked, so a
                    ' report with one never fails the "nothing selected" check.
                    DataFound = True

                    Select Case fieldrow("reptabfil_ControlType")
                        'Szöveg
                        Case 1

                            ' Each filter appends " AND field<relation>" and then its value; the
                            ' leading " AND " is cut off when the filters are attached to the
                            ' query. Example: field name, relation "=", text "x" gives " AND
                            ' name=@Filter0" with the value passed as a parameter.
                            ActualFilters = ActualFilters & " AND " & fieldrow("reptabfil_DatabaseField") & CType(getControlFromName(FilterPanel, "RelationCombobox" & Filtercounter.ToString), Windows.Forms.ComboBox).Text
                            Select Case fieldrow("reptabfil_Type")
                                Case 1
                                    ActualFilters = AddFilterParameter(ActualFilters, CType(getControlFromName(FilterPanel, "Control" & Filtercounter.ToString), Windows.Forms.TextBox).Text, Filtercounter, FilterParameters)
                                    ' The report-parameter form doubles single quotes, so O'Neil
                                    ' becomes 'O''Neil'.
                                    FilterString = "'" & CType(getControlFromName(FilterPanel, "Control" & Filtercounter.ToString), Windows.Forms.TextBox).Text.Replace("'", "''") & "'"
                                Case 2
                                    ' Numeric text is parsed with the invariant culture: "3.5" is
                                    ' accepted, while "3,5" fails because the Float style allows
                                    ' no group separators. On failure the run stops with a message
                                    ' and the progress bar reset.
                                    Dim NumText As String = CType(getControlFromName(FilterPanel, "Control" & Filtercounter.ToString), Windows.Forms.TextBox).Text.Trim
                                    Dim NumValue As Decimal
                                    If Not Decimal.TryParse(NumText, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, NumValue) Then
                                        Me.Cursor = Cursors.Arrow
                                        ProgressBar1.Value = 0
                                        MsgBox("Érvénytelen számérték: " & fieldrow("reptabfil_Name"), MsgBoxStyle.Exclamation, Me.Text)
                                        Exit Sub
                                    End If
                                    ' The parsed number goes into the SQL as invariant text, e.g.
                                    ' " AND price>=3.5".
                                    ActualFilters = ActualFilters & NumValue.ToString(Globalization.CultureInfo.InvariantCulture)
                                    FilterString = NumValue.ToString(Globalization.CultureInfo.InvariantCulture)

                            End Select

                            'AppendFeltetelekParam
                            ReDim Preserve FeltetelekParam(Feltetelekcounter)
                            ' Description line for the report header: filter name, relation and
                            ' the typed text.
                            FeltetelekParam(Feltetelekcounter) = fieldrow("reptabfil_Name") & " " & CType(getControlFromName(FilterPanel, "RelationCombobox" & Filtercounter.ToString), Windows.Forms.ComboBox).Text & " " & CType(getControlFromName(FilterPanel, "Control" & Filtercounter.ToString), Windows.Forms.TextBox).Text
                            Feltetelekcounter = Feltetelekcounter + 1

                            If Checked Then
                                ReportTableFilters.Add(fieldrow("reptabfil_UniId"), New String() {FilterString})
                            End If

                            '   Combobox
                        Case 2

                            ' An editable lookup sends its typed text as a parameter, so a "~"
                            ' relation becomes LIKE here. A fixed list writes SelectedValue
                            ' straight into the SQL, quoted for type 1 and bare for type 2.
                            If fieldrow("reptabfil_DropDown") Then
                                ActualFilters = ActualFilters & " AND " & fieldrow("reptabfil_DatabaseField") & CType(getControlFromName(FilterPanel, "RelationCombobox" & Filtercounter.ToString), Windows.Forms.ComboBox).Text
                                ActualFilters = AddFilterParameter(ActualFilters, CType(getControlFromName(FilterPanel, "Control" & Filtercounter.ToString), Windows.Forms.ComboBox).Text, Filtercounter, FilterParameters)
                                FilterString = CType(getControlFromName(FilterPanel, "Control" & Filtercounter.ToString), Windows.Forms.ComboBox).Text
                            Else
                                ActualFilters = ActualFilters & " AND " & fieldrow("reptabfil_DatabaseField") & CType(getControlFromName(FilterPanel, "RelationCombobox" & Filtercounter.ToString), Windows.Forms.ComboBox).Text
                                ' Holds the relation text until the type case replaces it; a type
                                ' other than 1 or 2 keeps it.
                                FilterString = CType(getControlFromName(FilterPanel, "RelationCombobox" & Filtercounter.ToString), Windows.Forms.ComboBox).Text
                                Select Case fieldrow("reptabfil_Type")
                                    Case 1
                                        ActualFilters = ActualFilters & "'" & CType(getControlFromName(FilterPanel, "Control" & Filtercounter.ToString), Windows.Forms.ComboBox).SelectedValue.ToString & "'"
                                        FilterString = "'" & CType(getControlFromName(FilterPanel, "Control" & Filtercounter.ToString), Windows.Forms.ComboBox).SelectedValue.ToString & "'"
                                    Case 2
                                        ActualFilters = ActualFilters & CType(getControlFromName(FilterPanel, "Control" & Filtercounter.ToString), Windows.Forms.ComboBox).SelectedValue.ToString
                                        FilterString = CType(getControlFromName(FilterPanel, "Control" & Filtercounter.ToString), Windows.Forms.ComboBox).SelectedValue.ToString
                                End Select
                            End If
                            'AppendFeltetelekParam
                            ReDim Preserve FeltetelekParam(Feltetelekcounter)
                            ' The description shows the combo's display text, while the SQL uses
                            ' its value.
                            FeltetelekParam(Feltetelekcounter) = fieldrow("reptabfil_Name") & " " & CType(getControlFromName(FilterPanel, "RelationCombobox" & Filtercounter.ToString), Windows.Forms.ComboBox).Text & " " & CType(getControlFromName(FilterPanel, "Control" & Filtercounter.ToString), Windows.Forms.ComboBox).Text
                            Feltetelekcounter = Feltetelekcounter + 1

                            If Checked Then
                                ReportTableFilters.Add(fieldrow("reptabfil_UniId"), New String() {FilterString})
                            End If

                            '   Igen/Nem
                        Case 3


                            ' The relation combo is hidden for yes/no rows, so this appends "="
                            ' and then 1 or 0.
                            ActualFilters = ActualFilters & " AND " & fieldrow("reptabfil_DatabaseField") & CType(getControlFromName(FilterPanel, "RelationCombobox" & Filtercounter.ToString), Windows.Forms.ComboBox).Text

                            If CType(getControlFromName(FilterPanel, "Control" & Filtercounter.ToString), Windows.Forms.ComboBox).Text = "IGEN" Then
                                ActualFilters = ActualFilters & "1"
                                FilterString = "1"
                            Else
                                ActualFilters = ActualFilters & "0"
                                FilterString = "0"
                            End If

                            'AppendFeltetelekParam
                            ReDim Preserve FeltetelekParam(Feltetelekcounter)
                            FeltetelekParam(Feltetelekcounter) = fieldrow("reptabfil_Name") & " " & CType(getControlFromName(FilterPanel, "RelationCombobox" & Filtercounter.ToString), Windows.Forms.ComboBox).Text & " " & CType(getControlFromName(FilterPanel, "Control" & Filtercounter.ToString), Windows.Forms.ComboBox).Text
                            Feltetelekcounter = Feltetelekcounter + 1

                            If Checked Then
                                ReportTableFilters.Add(fieldrow("reptabfil_UniId"), New String() {FilterString})
                            End If


                            '   Dátum
                        Case 4
                            ' The interval reads Control{n} and Control{n+1}. The end date is
                            ' raised by one day and used as an exclusive bound, so rows anywhere
                            ' on the chosen last day still match; both bounds are written as
                            ' month/day/year literals.
                            If fieldrow("reptabfil_IsInterval") Then
                                Ertek1Date = CType(CType(getControlFromName(FilterPanel, "Control" & Filtercounter.ToString), C1.Win.C1Input.C1DateEdit).Value, Date)
                                Ertek2Date = CType(CType(getControlFromName(FilterPanel, "Control" & (Filtercounter + 1).ToString), C1.Win.C1Input.C1DateEdit).Value, Date)


                                ' A reversed range only marks the run as failed; the queries still
                                ' run and the error is shown after the loop.
                                If Ertek1Date > Ertek2Date Then
                                    DateCorrect = False
                                End If
                                Ertek2Date = DateAdd(DateInterval.Day, 1, Ertek2Date)


                                ActualFilters = ActualFilters & " AND " & fieldrow("reptabfil_DatabaseField") & ">='" & Ertek1Date.Month.ToString & "/" & Ertek1Date.Day.ToString & "/" & Ertek1Date.Year.ToString & "' AND " & fieldrow("reptabfil_DatabaseField") & "<'" & Ertek2Date.Month.ToString & "/" & Ertek2Date.Day.ToString & "/" & Ertek2Date.Year.ToString & "'"

                                'AppendFeltetelekParam
                                ReDim Preserve FeltetelekParam(Feltetelekcounter)
                                ' The description shows the exclusive end, i.e. the day after the
                                ' chosen one.
                                FeltetelekParam(Feltetelekcounter) = fieldrow("reptabfil_Name") & ">=" & Ertek1Date.ToShortDateString & " ÉS " & fieldrow("reptabfil_Name") & "<" & Ertek2Date.ToShortDateString
                                Feltetelekcounter = Feltetelekcounter + 1

                                ' Only the first date filter of a run is kept, with the inclusive
                                ' end restored by taking the added day back off;
                                ' CreateFilterControls prefills the pickers from these values.
                                If Not DateSet Then
                                    ReportDate1 = Ertek1Date
                                    ReportDate2 = Ertek2Date.AddDays(-1)
                                    DateSet = True
                                End If

                                If Checked Then
                                    ' Stores the start and the exclusive end; the trip through
                                    ' ToShortDateString and back to Date drops the time of day.
                                    ReportTableFilters.Add(fieldrow("reptabfil_UniId"), New String() {"'" & DateToSqlDateString(CType(Ertek1Date.ToShortDateString, Date)) & "'", "'" & DateToSqlDateString(CType(Ertek2Date.ToShortDateString, Date)) & "'"})
                                End If
                            Else
                                ' A single date uses the relation per format: 1 compares
                                ' YEAR(field), 2 MONTH(field), 3 both with the same relation, and
                                ' 4 the whole date as a month/day/year literal. Example: format 1
                                ' with ">=" gives " AND YEAR(field) >=" followed by the year.
                                Ertek1Date = CType(CType(getControlFromName(FilterPanel, "Control" & Filtercounter.ToString), C1.Win.C1Input.C1DateEdit).Value, Date)
                                FilterString = CType(getControlFromName(FilterPanel, "RelationCombobox" & Filtercounter.ToString), Windows.Forms.ComboBox).Text
                                Select Case fieldrow("reptabfil_DateFormat")
                                    Case 1
                                        ActualFilters = ActualFilters & " AND YEAR(" & fieldrow("reptabfil_DatabaseField") & ") " & FilterString & Ertek1Date.Year.ToString
                                    Case 2
                                        ActualFilters = ActualFilters & " AND MONTH(" & fieldrow("reptabfil_DatabaseField") & ") " & FilterString & Ertek1Date.Month.ToString
                                    Case 3
                                        ActualFilters = ActualFilters & " AND YEAR(" & fieldrow("reptabfil_DatabaseField") & ") " & FilterString & Ertek1Date.Year.ToString & " AND MONTH(" & fieldrow("reptabfil_DatabaseField") & ") " & FilterString & Ertek1Date.Month.ToString
                                    Case 4
                                        ActualFilters = ActualFilters & " AND " & fieldrow("reptabfil_DatabaseField") & FilterString & "'" & Ertek1Date.Month.ToString & "/" & Ertek1Date.Day.ToString & "/" & Ertek1Date.Year.ToString & "'"
                                End Select

                                'AppendFeltetelekParam
                                ReDim Preserve FeltetelekParam(Feltetelekcounter)
                                FeltetelekParam(Feltetelekcounter) = fieldrow("reptabfil_Name") & " " & CType(getControlFromName(FilterPanel, "RelationCombobox" & Filtercounter.ToString), Windows.Forms.ComboBox).Text & " " & CType(getControlFromName(FilterPanel, "Control" & Filtercounter.ToString), C1.Win.C1Input.C1DateEdit).Text
                                Feltetelekcounter = Feltetelekcounter + 1

                                If Not DateSet Then
                                    ReportDate1 = Ertek1Date
                                    ' The sentinel tells the next panel build to start the second
                                    ' picker at Now.
                                    ReportDate2 = DateSerial(1899, 1, 1)
                                    DateSet = True
                                End If
                                If Checked Then
                                    ReportTableFilters.Add(fieldrow("reptabfil_UniId"), New String() {"'" & DateToSqlDateString(CType(Ertek1Date.ToShortDateString, Date)) & "'"})
                                End If
                            End If

                            '   Numeric
                        Case 5
                            If fieldrow("reptabfil_IsInterval") Then

                                ' Both ends of a numeric interval are inclusive.
                                ActualFilters = ActualFilters & " AND " & fieldrow("reptabfil_DatabaseField") & ">=" & CType(getControlFromName(FilterPanel, "Control" & Filtercounter.ToString), Windows.Forms.NumericUpDown).Value.ToString & " AND " & fieldrow("reptabfil_DatabaseField") & "<=" & CType(getControlFromName(FilterPanel, "Control" & (Filtercounter + 1).ToString), Windows.Forms.NumericUpDown).Value.ToString

                                'AppendFeltetelekParam
                                ReDim Preserve FeltetelekParam(Feltetelekcounter)
                                FeltetelekParam(Feltetelekcounter) = fieldrow("reptabfil_Name") & ">=" & CType(getControlFromName(FilterPanel, "Control" & Filtercounter.ToString), Windows.Forms.NumericUpDown).Value.ToString & " ÉS " & fieldrow("reptabfil_Name") & "<=" & CType(getControlFromName(FilterPanel, "Control" & (Filtercounter + 1).ToString), Windows.Forms.NumericUpDown).Value.ToString
                                Feltetelekcounter = Feltetelekcounter + 1

                                ' The report parameter values are the interval ends converted to
                                ' Integer.
                                Dim Ertek1Str As Integer = Convert.ToInt32(CType(getControlFromName(FilterPanel, "Control" & Filtercounter.ToString), Windows.Forms.NumericUpDown).Value)
                                Dim Ertek2Str As Integer = Convert.ToInt32(CType(getControlFromName(FilterPanel, "Control" & (Filtercounter + 1).ToString), Windows.Forms.NumericUpDown).Value)

                                If Checked Then
                                    ReportTableFilters.Add(fieldrow("reptabfil_UniId"), New String() {CType(Ertek1Str, String), CType(Ertek2Str, String)})
                                End If

                            Else
                                ActualFilters = ActualFilters & " AND " & fieldrow("reptabfil_DatabaseField") & CType(getControlFromName(FilterPanel, "RelationCombobox" & Filtercounter.ToString), Windows.Forms.ComboBox).Text

                                ActualFilters = ActualFilters & CType(getControlFromName(FilterPanel, "Control" & Filtercounter.ToString), Windows.Forms.NumericUpDown).Value.ToString

                                'AppendFeltetelekParam
                                ReDim Preserve FeltetelekParam(Feltetelekcounter)
                                FeltetelekParam(Feltetelekcounter) = fieldrow("reptabfil_Name") & " " & CType(getControlFromName(FilterPanel, "RelationCombobox" & Filtercounter.ToString), Windows.Forms.ComboBox).Text & " " & CType(getControlFromName(FilterPanel, "Control" & Filtercounter.ToString), Windows.Forms.NumericUpDown).Value.ToString
                                Feltetelekcounter = Feltetelekcounter + 1

                                Dim ErtekStr As String = CType(CType(getControlFromName(FilterPanel, "Control" & Filtercounter.ToString), Windows.Forms.NumericUpDown).Value, String)

                                If Checked Then
                                    ReportTableFilters.Add(fieldrow("reptabfil_UniId"), New String() {ErtekStr})
                                End If
                            End If
                    End Select
                End If
                ' Advances by the number of indices the filter took in CreateFilterControls,
                ' whether or not it was checked.
                If fieldrow("reptabfil_IsInterval") Then
                    Filtercounter = Filtercounter + 2
                Else
                    Filtercounter = Filtercounter + 1
                End If
            Next

            ' Placeholders are resolved before the filters are appended, so bracketed parts are
            ' cut only from the metadata query text.
            ActualQuery = SetDynamicParameters(ActualQuery)

            ' Example: "SELECT * FROM t" with " AND a=1" becomes "SELECT * FROM t WHERE a=1". The
            ' test is a case-sensitive search for WHERE anywhere in the text, so a WHERE in a
            ' subquery also makes the filters start with AND.
            If ActualFilters.Length > 0 Then
                'Ha van where a queryben, akkor and kell,
                'ha nincs akkor where 

                    If ActualQuery.IndexOf("WHERE") > -1 Then
                        ActualFilters = " AND " & ActualFilters.Substring(5, ActualFilters.Length - 5)
                    Else
                        ActualFilters = " WHERE " & ActualFilters.Substring(5, ActualFilters.Length - 5)
                    End If
                    ActualQuery = ActualQuery & ActualFilters

            End If
            ' The trailing space gives the last "~" value a place to receive its closing "%'"
            ' before the end of the text.
            ActualQuery &= " "
            ' Turns an inline quoted value after "~" into an unquoted one: the closing quote is
            ' removed first, then the opening one. Example: "x~'abc' AND" becomes "x~abc AND".
            While ActualQuery.IndexOf("~'") > -1
                ii = ActualQuery.IndexOf("'", ActualQuery.IndexOf("~'") + 2)
                ActualQuery = ActualQuery.Remove(ii, 1)
                ii = ActualQuery.IndexOf("~'")
                ActualQuery = ActualQuery.Remove(ii + 1, 1)
            End While

            ' Turns "~value" into " LIKE '%value%'". The closing "%'" goes before the next AND
            ' after the "~", or before the trailing space when none follows. Example: "x~abc AND
            ' y=1 " becomes "x LIKE '%abc%' AND y=1 ". Parameterised filters were already turned
            ' into LIKE by AddFilterParameter, so this handles inline values.
            While ActualQuery.IndexOf("~") > -1
                If ActualQuery.IndexOf("AND", ActualQuery.IndexOf("~") - 1) > -1 Then
                    ActualQuery = ActualQuery.Insert(ActualQuery.IndexOf("AND", ActualQuery.IndexOf("~") - 1) - 1, "%'")
                Else
                    ActualQuery = ActualQuery.Insert(ActualQuery.Length - 1, "%'")
                End If

                ActualQuery = ActualQuery.Insert(ActualQuery.IndexOf("~"), " LIKE '%")
                ActualQuery = ActualQuery.Remove(ActualQuery.IndexOf("~"), 1)
            End While

            ' Every "#" in the query becomes "<>", the query text from the metadata included.
            ActualQuery = ActualQuery.Replace("#", "<>")
            ActualQuery = ActualQuery.Trim

            ProgressBar1.PerformStep()

            ' Fills the DataSet table named by reptab_TableName, passing this query's @FilterN
            ' parameters.
            ExecuteReader(ActualQuery, Connection, Data.Tables(row("reptab_TableName")), False, , 0, FilterParameters.ToArray)
            ' A single empty result blocks the whole report.
            If Data.Tables(row("reptab_TableName")).Rows.Count = 0 Then
                ExistData = False
            End If

            ProgressBar1.PerformStep()

        Next
        ' Runs after all queries because ReportTableFilters must hold an entry for every filter;
        ' it runs even when a check below stops the report.
        SetReportparameters(ActualReportUniId)

        Me.Cursor = Cursors.Arrow
        ' Stops when the report has filters but none is checked.
        If Filtercounter > 0 And DataFound = False Then
            ErrorProvider.SetError(OKBTN, GetMessage(175))
            ProgressBar1.Value = 0
            Exit Sub
        End If

        If DateCorrect = False Then
            ErrorProvider.SetError(OKBTN, GetMessage(276))
            ' Clears the stored dates so the next panel build does not prefill the reversed range.
            ReportDate1 = DateSerial(1899, 1, 1)
            ReportDate2 = DateSerial(1899, 1, 1)
            ProgressBar1.Value = 0
            Exit Sub
        End If


        If Not ExistData Then
            ErrorProvider.SetError(OKBTN, GetMessage(353))
            ProgressBar1.Value = 0
            Exit Sub
        End If

        ' One entry per sort control row; with SortControlsCount at -1 both arrays are empty and
        ' the loop does not run.
        ReDim SortFields(SortControlsCount)
        ReDim SortDirections(SortControlsCount)

        For ii = 0 To SortControlsCount
            SortFields(ii) = CType(getControlFromName(SortFieldPanel, "SortComboBox" & ii.ToString), ComboBox).Text
            SortDirections(ii) = CType(getControlFromName(SortFieldPanel, "SortDirectionComboBox" & ii.ToString), ComboBox).Text
        Next

        ' Three report values: two header text blocks and the report title. Filter descriptions
        ' alternate between the blocks, e.g. with three descriptions the first and third go into
        ' the first block and the second into the other, each ended with Chr(13).
        Dim feltetelek() As String = New String() {"Feltetelek1", "Feltetelek2", "Cim"}
        Dim feltetelekValue() As String = New String() {"Feltételek:" & Chr(13), Chr(13), Reports_View(0)("rep_Name")}


        If Not FeltetelekParam Is Nothing Then
            For ii = 0 To UBound(FeltetelekParam)
                If (ii Mod 2 = 0) Then
                    feltetelekValue(0) = feltetelekValue(0) & FeltetelekParam(ii) & Chr(13)
                End If
                If (ii Mod 2 = 1) Then
                    feltetelekValue(1) = feltetelekValue(1) & FeltetelekParam(ii) & Chr(13)
                End If
            Next
        End If


        ' Refiltered explicitly so the print view gets the current report's row whatever the view
        ' held before.
        Reports_View.RowFilter = "rep_UniId=" & ActualReportUniId.ToString
        Dim frm As New CaltaVik.daldelorPrintView(Reports_View(0)("rep_ReportFileName"), Data, feltetelek, feltetelekValue, Me.SortFields, Me.SortDirections, Me.SortTables, "", Me.ReportParameters, Reports_View(0)("rep_Name"), CType(Reports_View(0)("rep_UniId"), Integer).ToString)
        ProgressBar1.PerformStep()

        ' FormBirth receives the new print view together with this form.
        MdiParent.FormBirth(frm, Me)
        ProgressBar1.Value = 0

    End Sub

    ''' <summary>
    ''' Finds a direct child of the container whose name matches after trimming and ignoring case,
    ''' which is why RunReport's "RelationCombobox" finds "RelationComboBox" controls. Nested
    ''' controls are not searched. It returns Nothing when no child matches, and also after an
    ''' exception, which is logged.
    ''' </summary>
    Private Function getControlFromName(ByRef containerObj As Object, ByVal name As String) As Control
        Dim targetControl As Control
        Try
            For Each targetControl In containerObj.Controls
                If targetControl.Name.ToUpper.Trim = name.ToUpper.Trim Then
                    Return targetControl
                End If
            Next
            Return Nothing
        Catch ex As Exception
            CaltaVik.Globals.Log(ex, "Hiba a (getControlFromName) függvényben", Me.GetType.ToString)
        End Try
    End Function


#Region "Buttons"

    Private Sub CancelBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBTN.Click
        Close()
    End Sub

#End Region

    ''' <summary>
    ''' Toggles rather than copies the checkbox state: Control{n} and RelationComboBox{n} start with
    ''' Enabled equal to Checked, so each change flips them along with the box. When no
    ''' Checkbox{n+1} exists but Control{n+1} does, that control is the second half of an interval
    ''' and is flipped too. Example: an interval at index 2 has Checkbox2, Control2 and Control3;
    ''' Checkbox3 is missing, so Control3 follows Checkbox2.
    ''' </summary>
    Private Sub CheckedChange(ByVal sender As Object, ByVal e As EventArgs)
        getControlFromName(FilterPanel, "Control" & sender.Name.Replace("Checkbox", "")).Enabled = Not getControlFromName(FilterPanel, "Control" & sender.Name.Replace("Checkbox", "")).Enabled
        getControlFromName(FilterPanel, "RelationComboBox" & sender.Name.Replace("Checkbox", "")).Enabled = Not getControlFromName(FilterPanel, "RelationComboBox" & sender.Name.Replace("Checkbox", "")).Enabled

        Dim ActualRowI As Integer = CType(sender.Name.Replace("Checkbox", ""), Integer) + 1

        If getControlFromName(FilterPanel, "Checkbox" & ActualRowI.ToString) Is Nothing Then
            ActualRowI = CType(sender.Name.Replace("Checkbox", ""), Integer) + 1

            If Not getControlFromName(FilterPanel, "Control" & ActualRowI.ToString) Is Nothing Then
                ActualRowI = CType(sender.Name.Replace("Checkbox", ""), Integer) + 1

                getControlFromName(FilterPanel, "Control" & ActualRowI.ToString).Enabled = Not getControlFromName(FilterPanel, "Control" & ActualRowI.ToString).Enabled

            End If
        End If
    End Sub

    ''' <summary>
    ''' Detaches CheckedChange from every filter checkbox. Indices with no checkbox, such as the
    ''' second half of an interval, are skipped by the Nothing test.
    ''' </summary>
    Private Sub daldelorReport_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        For ii As Integer = 0 To ControlNumber
            If getControlFromName(FilterPanel, "Checkbox" & ii.ToString) IsNot Nothing Then
                RemoveHandler CType(getControlFromName(FilterPanel, "Checkbox" & ii.ToString), CheckBox).CheckedChanged, AddressOf CheckedChange
            End If
        Next
    End Sub

    ''' <summary>
    ''' A repaint re-enables OK whenever a report node is selected.
    ''' </summary>
    Private Sub daldelorReport_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        If NodeTag <> "0" Then
            OKBTN.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Copies the start date into an interval's end picker. The start picker has TabIndex t, its
    ''' "-tól" label t+1 and the end picker t+2, so subtracting 2 finds the start picker of the same
    ''' interval, e.g. 1007 for an end picker at 1009. Nothing is copied when the start picker is
    ''' disabled.
    ''' </summary>
    Public Sub CopyDateFromValue(ByVal C1DEFrom As C1.Win.C1Input.C1DateEdit)
        Dim ActualControl As Control

        For Each ActualControl In FilterPanel.Controls
            If ActualControl.TabIndex = C1DEFrom.TabIndex - 2 Then
                If ActualControl.Enabled AndAlso ActualControl.GetType().Name = "C1DateEdit" Then
                    C1DEFrom.Value = CType(ActualControl, C1.Win.C1Input.C1DateEdit).Value
                    Return
                End If
            End If
        Next
    End Sub

    Public Sub NewDateTimePicker2_OnEnter(ByVal sender As Object, ByVal e As EventArgs)
        ' With Option Strict Off the sender is passed late-bound as the C1DateEdit that raised
        ' Enter.
        CopyDateFromValue(sender)
    End Sub

    Private Sub daldelorReport_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If CType(sender, Control).Visible Then
            ' Puts focus in the tree each time the form becomes visible.
            ReportTV.Focus()
        End If
    End Sub

    'Kimutatás Id. megadása és keresése
    Private Sub IdJumpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IdJumpButton.Click
        ' An empty jump box holds DBNull. Roots are searched in tree order and the favorites root
        ' comes first, so a report that is also a favorite is found under favorites. Setting
        ' SelectedNode raises AfterSelect, which builds the panel.
        If Not IsDBNull(IdJumpTextBox.Value) Then
            Dim jumpToId As Integer = CType(IdJumpTextBox.Value, Integer)
            Dim foundNode As TreeNode

            For Each rn As TreeNode In ReportTV.Nodes
                foundNode = searchForTagInNodes(rn, jumpToId)

                If Not IsNothing(foundNode) Then
                    ReportTV.SelectedNode = foundNode
                    foundNode.Expand()
                    ReportTV.Focus()
                    Exit Sub
                End If
            Next

            MsgBox("A keresett kimutatás nem található.", MsgBoxStyle.Exclamation, Me.Text)
            IdJumpTextBox.Focus()
            IdJumpTextBox.SelectAll()
        Else
            MsgBox("Írjon be egy kimutatás azonosítót!", MsgBoxStyle.Information, Me.Text)
            IdJumpTextBox.Focus()
        End If
    End Sub

    'A TreeNode Tag értékében keresés
    Private Function searchForTagInNodes(ByVal tn As TreeNode, ByVal tag As Object) As TreeNode
        ' Late-bound comparison of the node tag with the id; the "0" tag of the favorites root
        ' matches an id of 0, which AfterSelect then handles as a non-report node.
        If tn.Tag = tag Then
            Return tn
        End If

        Dim foundNode As TreeNode

        For Each fn As TreeNode In tn.Nodes
            foundNode = searchForTagInNodes(fn, tag)

            If Not IsNothing(foundNode) Then
                Return foundNode
            End If
        Next

        Return Nothing
    End Function

    'Enterre ugrunk
    Private Sub IdJumpTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles IdJumpTextBox.KeyPress
        ' Enter runs the jump here; the Enter handler below clears AcceptButton so the same key
        ' does not also press OK.
        If e.KeyChar = Chr(Keys.Enter) Then
            IdJumpButton_Click(Me, Nothing)
        End If
    End Sub

    'Belépéskor nem generál OK-t!
    Private Sub IdJumpTextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IdJumpTextBox.Enter
        ' Restored by the Leave handler, so Enter runs the report again once focus moves on.
        AcceptButton = Nothing
    End Sub

    'Kilépéskor ismét generál OK-t.
    Private Sub IdJumpTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IdJumpTextBox.Leave
        Me.AcceptButton = OKBTN
    End Sub
End Class
