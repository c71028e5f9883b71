Imports System.IO
Imports System.Reflection
Imports System.Data.SqlClient
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Namespace Global.Reporting.Tests

    ''' <summary>The main window's logged-in user and viewed office, which the screens read from MdiParent.</summary>
    Public Class MainWindow
        Inherits CaltaVik.MainForm

        ''' <summary>
        ''' Only TechId is carried, defaulting to 1, the same id the constructor puts into
        ''' CaltaVik.Globals.UserTechIdLogged.
        ''' </summary>
        Public Class User
            Public TechId As Integer = 1
        End Class

        ''' <summary>
        ''' These are shared fields, so every MainWindow and every test sees the same objects; the
        ''' logged-in and viewed users are separate instances, both with TechId 1, and the viewed
        ''' office is 1 too.
        ''' </summary>
        Public Shared User_Logged As New User
        Public Shared User_View As New User
        Public Shared OfficeTechId_View As Integer = 1
    End Class

    ''' <summary>
    ''' The report wizard (Kimutatás tündér) and the favourite-report screen, opened in a main window as the
    ''' superuser, against the SQL Server stand-in; the layout is the placeholder Reports\Jogcimek.rpt.
    ''' </summary>
    Public Class ReportTests
        Implements IDisposable

        ''' <summary>
        ''' xUnit builds a new instance of this class for each test, so each test gets its own Sql
        ''' and main window, and Dispose releases both; parallel runs are disabled for the assembly,
        ''' which keeps the globals set in the constructor from mixing between tests.
        ''' </summary>
        Private ReadOnly Sql As New SqlStandIn()
        Private ReadOnly Main As New MainWindow
        ''' <summary>The message boxes and error reports shown, each answered with OK.</summary>
        Private ReadOnly Shown As New List(Of String)
        ''' <summary>
        ''' Its Tick is handled by AnswerModal and runs on the message loop, so it also fires inside
        ''' a modal dialog's own loop and can close a dialog that would otherwise block the test.
        ''' </summary>
        Private WithEvents Answer As New Timer

        ''' <summary>
        ''' Order matters: the timer starts first and the main window is shown last, after the
        ''' working directory and every global it may read have been set.
        ''' </summary>
        Public Sub New()
            Answer.Interval = 200
            Answer.Start()
            ' Relative paths such as Reports\ then resolve against the test output folder.
            Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
            CaltaVik.Globals.MyDir = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory).FullName.TrimEnd("/"c) & "\"
            CaltaVik.Globals.ConnectionString = Sql.ConnectionString
            CaltaVik.Globals.Version = New Version(3, 0)
            CaltaVik.Globals.UserTechIdLogged = 1
            ' Permissions are loaded for id 1, matching UserTechIdLogged above.
            CaltaVik.Globals.LoadPermissions(1)
            Main.Show()
        End Sub

        ''' <summary>
        ''' Answers at most one dialog per tick: the first visible modal form found gets its text
        ''' recorded in Shown and DialogResult OK, which closes it; a second dialog waits for the
        ''' next tick, 200 ms later.
        ''' </summary>
        Private Sub AnswerModal(ByVal sender As Object, ByVal e As System.EventArgs) Handles Answer.Tick
            For Each f As Form In Application.OpenForms
                If f.Modal AndAlso f.Visible Then
                    Dim Text As String = f.Text
                    ' Only direct children are read, not controls nested inside them.
                    For Each c As Control In f.Controls
                        Text &= " " & c.Text
                    Next
                    ' Text held in non-public string fields of the dialog's type also goes into
                    ' the record; a field holding Nothing adds just a space.
                    For Each fi As FieldInfo In f.GetType.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
                        If fi.FieldType Is GetType(String) Then Text &= " " & CStr(fi.GetValue(f))
                    Next
                    Shown.Add(Text)
                    ' Setting DialogResult on a modal form ends its ShowDialog; Exit For stops the
                    ' loop over the open forms, which this form will leave.
                    f.DialogResult = DialogResult.OK
                    Exit For
                End If
            Next
        End Sub

        ''' <summary>
        ''' The timer stops first, so no tick touches forms being closed; the children close before
        ''' the main window is disposed, and Sql is disposed last.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            Answer.Stop()
            For Each f As Form In Main.MdiChildren
                ' Each DataForm child gets NoConfirmOnClose before Close, as the tests do
                ' elsewhere before closing a screen; with the timer stopped, no dialog would be
                ' answered at this point.
                If TypeOf f Is CaltaVik.DataForm Then CType(f, CaltaVik.DataForm).NoConfirmOnClose = True
                f.Close()
            Next
            Main.Dispose()
            Sql.Dispose()
        End Sub

        ''' <summary>
        ''' FormBirth on the main window opens the screen; DoEvents lets its load and show handling
        ''' run, so the returned screen's controls can be read at once.
        ''' </summary>
        Private Function Open(Of T As Form)(ByVal Screen As T) As T
            Main.FormBirth(Screen, Nothing)
            Application.DoEvents()
            Return Screen
        End Function

        ''' <summary>
        ''' Searches the whole control tree below Parent; no match throws on the (0) index and a
        ''' control of another type throws on the cast, so a misspelt name fails the test at once.
        ''' </summary>
        Private Shared Function Find(Of T As Control)(ByVal Parent As Control, ByVal Name As String) As T
            Return CType(Parent.Controls.Find(Name, True)(0), T)
        End Function

        ''' <summary>
        ''' Walks only two levels, categories and then their reports, and compares Tag as text, so a
        ''' tag of any type whose text is the id matches; with duplicate ids the last one found is
        ''' selected, and with none the selection is left as it was.
        ''' </summary>
        Private Shared Sub SelectReport(ByVal Tree As TreeView, ByVal rep_UniId As Integer)
            For Each Category As TreeNode In Tree.Nodes
                For Each Report As TreeNode In Category.Nodes
                    If Report.Tag.ToString = rep_UniId.ToString Then Tree.SelectedNode = Report
                Next
            Next
            ' Lets the selection change run before the caller clicks OK.
            Application.DoEvents()
        End Sub

        ''' <summary>
        ''' Shared by the first two tests: it runs report 1 from the wizard and returns the print
        ''' view if one opened among the MDI children; if none opened, the wizard must show the
        ''' no-data error on its OK button, and Nothing is returned.
        ''' </summary>
        Private Function RunReport() As CaltaVik.daldelorPrintView
            Dim Wizard As Reporting.daldelorReport = Open(New Reporting.daldelorReport)
            SelectReport(Find(Of TreeView)(Wizard, "ReportTV"), 1)
            Find(Of Button)(Wizard, "OKBTN").PerformClick()
            ' DoEvents lets the click's work finish, including any modal dialog the timer answers,
            ' before the children are searched.
            Application.DoEvents()
            For Each f As Form In Main.MdiChildren
                If TypeOf f Is CaltaVik.daldelorPrintView Then Return CType(f, CaltaVik.daldelorPrintView)
            Next
            Assert.Equal("A megadott feltételeknek megfelelő adat nincs!", Wizard.ErrorProvider.GetError(Find(Of Button)(Wizard, "OKBTN")))
            Return Nothing
        End Function

        <Fact>
        Public Sub TheChosenReportOpensInThePrintViewWithItsData()
            ' Three rows are inserted; the one with TechId 2 is inactive (SysActive 0), which is
            ' why two rows are expected below.
            Sql.Execute("INSERT INTO istPretence (pretence_TechId, pretence_SysActive, pretence_pretencetype_UniId, pretence_Name, pretence_LedgerNumInterior) VALUES (1, 1, 1, @p0, @p1)", "Szállás", "9110")
            Sql.Execute("INSERT INTO istPretence (pretence_TechId, pretence_SysActive, pretence_pretencetype_UniId, pretence_Name, pretence_LedgerNumInterior) VALUES (2, 0, 1, @p0, @p1)", "Régi", "9100")
            Sql.Execute("INSERT INTO istPretence (pretence_TechId, pretence_SysActive, pretence_pretencetype_UniId, pretence_Name, pretence_LedgerNumInterior) VALUES (3, 1, 1, @p0, @p1)", "Repülőjegy", "9120")

            Dim View As CaltaVik.daldelorPrintView = RunReport()

            ' Nothing was shown: no message box or error report was answered while the report ran.
            Assert.Empty(Shown)
            Assert.NotNull(View)
            ' The data set behind the view is private, so reflection reads it.
            Dim Data As Reporting.PrintViewDS = CType(GetType(CaltaVik.daldelorPrintView).GetField("_DataSet", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(View), Reporting.PrintViewDS)
            Assert.Equal(2, Data.isvPretence.Rows.Count)
            ' Row 0 is the third row inserted, so the expected order is not the insert order.
            Assert.Equal("Repülőjegy", CType(Data.isvPretence.Rows(0), Reporting.PrintViewDS.isvPretenceRow).pretence_Name)
            ' pretence type 1 of the seed
            Assert.Equal("Számlaelemek", CType(Data.isvPretence.Rows(1), Reporting.PrintViewDS.isvPretenceRow).Tipus)
        End Sub

        <Fact>
        Public Sub AReportWithoutDataOpensNoPrintView()
            ' No istPretence rows are inserted here, so report 1 finds no data and RunReport takes
            ' its no-view branch.
            Assert.Null(RunReport())
        End Sub

        ''' <summary>
        ''' A report with a "~" (contains) condition followed by another condition finds its rows, and the wizard
        ''' runs it a second time (its OK button comes back after a run), then on a text with an apostrophe.
        ''' </summary>
        <Fact>
        Public Sub ALikeConditionWithAnotherFindsItsRowsAndTheReportRunsAgain()
            ' Worked example: run 1 with "~" and "Száll" matches Szállás (9110) and Szállás extra
            ' (9130), and the ledger condition 9110 leaves only Szállás; run 2 with "m's" matches
            ' only Tom's apartman (9110), so the apostrophe must reach the search intact.
            For Each p As Object() In New Object()() {New Object() {1, "Szállás", "9110"}, New Object() {2, "Szállás extra", "9130"}, New Object() {3, "Repülőjegy", "9120"}, New Object() {4, "Tom's apartman", "9110"}}
                Sql.Execute("INSERT INTO istPretence (pretence_TechId, pretence_SysActive, pretence_pretencetype_UniId, pretence_Name, pretence_LedgerNumInterior) VALUES (@p0, 1, 1, @p1, @p2)", p(0), p(1), p(2))
            Next
            ' SelectReport(…, 2) below relies on this report getting UniId 2, after report 1 that
            ' the other tests run.
            Sql.Execute("INSERT INTO istReport (rep_repcat_UniId, rep_rule_UniId, rep_Name, rep_Desc, rep_ReportFileName, rep_ReportDSName) VALUES (2, 0, @p0, '', @p1, @p2)", "Jogcímek szűrve", "Jogcimek.rpt", "PrintViewDS")
            Sql.Execute("INSERT INTO istReportTable (reptab_rep_UniId, reptab_TableName, reptab_Query) VALUES (2, 'isvPretence', 'SELECT * FROM isvPretence WHERE pretence_SysActive=1')")
            ' Both filters name reptab_UniId 2, the id the table inserted just above is expected
            ' to get; Sort 1 and 2 set their order, and the test addresses them as
            ' Checkbox0/Control0 for the name and Checkbox1/Control1 for the ledger number.
            Sql.Execute("INSERT INTO istReportTableFilter (reptabfil_reptab_UniId, reptabfil_Name, reptabfil_DatabaseField, reptabfil_ControlType, reptabfil_Type, reptabfil_Sort, reptabfil_Relation) VALUES (2, 'Megnevezés', 'pretence_Name', 1, 1, 1, 1)")
            Sql.Execute("INSERT INTO istReportTableFilter (reptabfil_reptab_UniId, reptabfil_Name, reptabfil_DatabaseField, reptabfil_ControlType, reptabfil_Type, reptabfil_Sort, reptabfil_Relation) VALUES (2, 'Főkönyvi szám', 'pretence_LedgerNumInterior', 1, 1, 2, 1)")

            Dim Wizard As Reporting.daldelorReport = Open(New Reporting.daldelorReport)
            SelectReport(Find(Of TreeView)(Wizard, "ReportTV"), 2)
            Find(Of CheckBox)(Wizard, "Checkbox0").Checked = True
            ' Only the name condition gets "~"; the ledger condition keeps the combo's default
            ' relation.
            Find(Of ComboBox)(Wizard, "RelationComboBox0").SelectedItem = "~"
            Find(Of CheckBox)(Wizard, "Checkbox1").Checked = True
            Find(Of TextBox)(Wizard, "Control1").Text = "9110"
            ' The wizard hides while its print view is open and shows again when that closes.
            For Run As Integer = 1 To 2
                ' The ledger value and both checkboxes stay as set; only the name text changes
                ' between runs.
                Find(Of TextBox)(Wizard, "Control0").Text = If(Run = 1, "Száll", "m's")
                Find(Of Button)(Wizard, "OKBTN").PerformClick()
                Application.DoEvents()
                Dim View As CaltaVik.daldelorPrintView = Nothing
                ' The previous view is closed at the end of each run, so the view found is the one
                ' this run opened.
                For Each f As Form In Main.MdiChildren
                    If TypeOf f Is CaltaVik.daldelorPrintView Then View = CType(f, CaltaVik.daldelorPrintView)
                Next
                Assert.NotNull(View)
                Dim Data As Reporting.PrintViewDS = CType(GetType(CaltaVik.daldelorPrintView).GetField("_DataSet", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(View), Reporting.PrintViewDS)
                Assert.Equal(1, Data.isvPretence.Rows.Count)
                Assert.Equal(If(Run = 1, "Szállás", "Tom's apartman"), CType(Data.isvPretence.Rows(0), Reporting.PrintViewDS.isvPretenceRow).pretence_Name)
                View.Close()
                Application.DoEvents()
                ' The wizard must be visible again, ready for the second run.
                Assert.True(Wizard.Visible)
            Next
        End Sub

        ''' <summary>A report parameter read from a filter of the report's second table gets that filter's value once.</summary>
        <Fact>
        Public Sub AParameterFromTheSecondTablesFilterIsSetOnce()
            Sql.Execute("INSERT INTO istPretence (pretence_TechId, pretence_SysActive, pretence_pretencetype_UniId, pretence_Name, pretence_LedgerNumInterior) VALUES (1, 1, 1, @p0, @p1)", "Szállás", "9110")
            ' This adds a second table to report 1; the filter below names reptab_UniId 2, the id
            ' this table is expected to get.
            Sql.Execute("INSERT INTO istReportTable (reptab_rep_UniId, reptab_TableName, reptab_Query) VALUES (1, 'istCurrency', 'SELECT * FROM istCurrency')")
            Sql.Execute("INSERT INTO istReportTableFilter (reptabfil_reptab_UniId, reptabfil_Name, reptabfil_DatabaseField, reptabfil_ControlType, reptabfil_Type, reptabfil_Sort) VALUES (2, 'Pénznem', 'curr_Name', 1, 1, 1)")
            ' The parameter's function uses the name Kod, which the function parameter below binds
            ' to a filter.
            Sql.Execute("INSERT INTO istReportParameters (repparam_rep_UniId, repparam_Name, repparam_Function) VALUES (1, 'Penznem', 'SELECT Kod')")
            ' Links parameter 1 to filter 1, taking the filter inserted above to be the first row
            ' of istReportTableFilter.
            Sql.Execute("INSERT INTO istReportFunctionParameters (repfuncparam_repparam_UniId, repfuncparam_reptabfil_UniId, repfuncparam_Name) VALUES (1, 1, 'Kod')")

            Dim Wizard As Reporting.daldelorReport = Open(New Reporting.daldelorReport)
            SelectReport(Find(Of TreeView)(Wizard, "ReportTV"), 1)
            Find(Of CheckBox)(Wizard, "Checkbox0").Checked = True
            ' The test addresses the currency filter as Checkbox0/Control0.
            Find(Of TextBox)(Wizard, "Control0").Text = "HUF"
            Find(Of Button)(Wizard, "OKBTN").PerformClick()
            Application.DoEvents()

            ' Array.Find returns the first print view among the MDI children.
            Dim View As CaltaVik.daldelorPrintView = CType(Array.Find(Main.MdiChildren, Function(f) TypeOf f Is CaltaVik.daldelorPrintView), CaltaVik.daldelorPrintView)
            Dim Parameters As Specialized.NameValueCollection = CType(GetType(CaltaVik.daldelorPrintView).GetField("ReportParameters", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(View), Specialized.NameValueCollection)
            ' NameValueCollection joins repeated values under one key with commas, so a parameter
            ' added twice would read "HUF,HUF"; exactly "HUF" shows it was set once.
            Assert.Equal("HUF", Parameters("Penznem"))
        End Sub

        ''' <summary>An invoice on a prefixed cheque form tells the prefixed item subreport whether it is a package.</summary>
        <Fact>
        Public Sub APrefixedChequeInvoiceSetsItsItemSubreport()
            ' An empty file under that name exists while the view is built and is removed as soon
            ' as the view is open.
            Dim Form As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Reports", "X_SzamlaCsekk.rpt")
            File.WriteAllBytes(Form, New Byte() {})
            Dim Data As New DataSet
            ' The data holds a single invoice, UniId 5 with inv_Package True, matching the
            ' selection formula passed to the view.
            Data.Tables.Add("istInvoice").Columns.Add("inv_UniId", GetType(Integer))
            Data.Tables("istInvoice").Columns.Add("inv_Package", GetType(Boolean))
            Data.Tables("istInvoice").Rows.Add(5, True)
            Dim View As CaltaVik.daldelorPrintView = Open(New CaltaVik.daldelorPrintView("X_SzamlaCsekk.rpt", Data, "{istInvoice.inv_UniId} = 5", Nothing, Nothing, ""))
            File.Delete(Form)

            Dim Texts As String = ""
            ' Walk is declared before it is assigned so the lambda can call itself; it gathers the
            ' text of every control at any depth, one per line.
            Dim Walk As Action(Of Control) = Nothing
            Walk = Sub(c)
                       Texts &= c.Text & vbLf
                       For Each k As Control In c.Controls
                           Walk(k)
                       Next
                   End Sub
            Walk(View)
            ' The expected text pairs the X_-prefixed item subreport with invoice 5's inv_Package
            ' value.
            Assert.Contains("Csomagos (X_Szamlaelemek.rpt): True", Texts)
        End Sub

        ''' <summary>A user with no favourite yet adds the first one; the wizard then lists it.</summary>
        <Fact>
        Public Sub AFirstFavouriteIsSavedAndListedInTheWizard()
            Dim Favourites As Reporting.daldelorUserReport = Open(New Reporting.daldelorUserReport)

            SelectReport(Find(Of TreeView)(Favourites, "ReportTV"), 1)
            ' The report selected in the tree is added, then the navigator's Save event is raised
            ' directly on the screen to store it.
            Find(Of Button)(Favourites, "AddReportButton").PerformClick()
            Favourites.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN))
            Application.DoEvents()

            ' A direct query confirms one row for user 1 and report 1, independent of what the
            ' screen shows.
            Using c As New SqlConnection(Sql.ConnectionString), cmd As New SqlCommand("SELECT COUNT(*) FROM istUserReport WHERE userrep_user_TechId = 1 AND userrep_rep_UniId = 1", c)
                c.Open()
                Assert.Equal(1, CInt(cmd.ExecuteScalar()))
            End Using
            ' A new wizard is opened after the save, so its tree is built with the favourite
            ' already stored.
            Dim Wizard As Reporting.daldelorReport = Open(New Reporting.daldelorReport)
            Dim Listed As TreeNode = Find(Of TreeView)(Wizard, "ReportTV").Nodes(0)
            ' The favourites node comes first in the tree and holds only the report just added;
            ' its text puts a parenthesised prefix before the report name.
            Assert.Equal("Kedvencek", Listed.Text)
            Assert.Equal(1, Listed.Nodes.Count)
            Assert.Equal("(Pénzügy) Jogcímek", Listed.Nodes(0).Text)
        End Sub

    End Class

End Namespace
