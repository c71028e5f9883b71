' Main MDI window: it loads the user's session and gates menu commands by permission, center
' configuration and licensed modules. On load it hides itself while the splash screen reports
' progress. It then loads data, shows itself, offers release notes and starts polling for updates.
' EnableMenuByConfiguration fills CenterTable and EnabledModules, which EventLogCleanUp,
' ShowGenerateInvoiceFormByPermissionAndConfiguration and EnableMenuByModules read.
' EnableMenuByModules only ANDs module flags into each command's current state, so it can disable
' but never re-enable, and it belongs after the permission and configuration passes.
Imports CaltaVik.Globals

Partial Public Class daldelorMain
    Inherits CaltaVik.MainForm

    Private Function SetSQLTime() As Boolean
        Dim SQL As String
        Dim SQLdate As Date

        SQL = "SELECT GETDATE()"
        ' Asks the database server for its current time; if the result cannot be converted, CDate
        ' throws and the exception reaches the timer tick unhandled.
        SQLdate = CDate(ExecuteScalar(SQL, Nothing, False))
        Return True
    End Function
    Private Sub DateTimeCheckTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimeCheckTimer.Tick
        SetSQLTime()
    End Sub

    ''' <summary>
    ''' Polls for an available update on each tick.
    ''' </summary>
    Private Sub UpdateTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateTimer.Tick
        Dim updateEx As SqlClient.SqlException
        Try
            If Me.CheckForUpdates Then
                ' The timer is stopped before the alert opens, so at most one alert form appears
                ' per run.
                UpdateTimer.Stop()
                Dim updtfrm As New daldelorUpdateAlert
                updtfrm.MdiParent = Me
                updtfrm.Show()
            End If
        Catch updateEx
        End Try
    End Sub

    Private Sub daldelorMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim args() As String
        Try
            Me.Hide()
            args = Environment.GetCommandLineArgs()
            Me.Text = VersionInReport
            ' Or does not short-circuit, so GetAccess(113) is evaluated even for tech id 1; either
            ' condition selects MultiFormHandling 0, everyone else gets 1.
            If GetAccess(113, Nothing) Or UserTechIdLogged = 1 Then
                MultiFormHandling = 0
            Else
                MultiFormHandling = 1
            End If

            spl.SetText(res.GetString("Loading messages..."))
            LoadMessages(Me.GetType.Name, Connection)

            ' Registers this form globally before the later loading steps, which may look it up
            ' through the global.
            CaltaVik.Globals.MainForm = Me

            Me.WindowState = FormWindowState.Maximized

            spl.SetText(res.GetString("Loading user data..."))
            UpdateUserData()
            spl.SetText(res.GetString("EventLog clean up..."))
            Me.EventLogCleanUp()
            spl.SetText(res.GetString("Opening main window..."))
            ' The window becomes visible only after messages, user data and log cleanup have
            ' finished.
            Me.Show()

            Me.ShowReleaseNotes()
            spl.Close()
            ' Update polling starts only once startup is complete, so an update alert cannot
            ' appear over the splash screen.
            Me.UpdateTimer.Start()

            CheckBookkeeper()
        Catch ex As BradeNoException
            Log(ex)
            Application.Exit()
        End Try
    End Sub
    Private Sub EventLogCleanUp()
        ' Keeps center_EventLogMonth months of log: datediff(m, ...) counts month boundaries
        ' crossed, so with a setting of 6 an entry from month 1 is deleted once the current date
        ' reaches month 8 (7 > 6). This needs CenterTable to already hold the active center row.
        ExecuteNonQurey("DELETE FROM istEventLog WHERE datediff(m,eventlog_Date,getdate())>" & CenterTable.Rows(0)("center_EventLogMonth").ToString, Nothing, False)
    End Sub
    Public Sub CheckBookkeeper()
        Dim Bookkeeper As Integer
        Dim comm As SqlClient.SqlCommand
        ' Uses the shared Connection directly; the Finally block closes it even when the query
        ' throws.
        comm = New SqlClient.SqlCommand("SELECT center_bookkeeper_UniId FROM istCenter WHERE center_SysActive=1", Connection)
        Connection.Open()
        Try
            ' With no active center row ExecuteScalar returns Nothing and CInt yields 0, which
            ' matches none of the three bookkeeper types below.
            Bookkeeper = CInt(comm.ExecuteScalar())
        Finally
            Connection.Close()
        End Try
        ' Bookkeeping sending is enabled only for the Likvid_Malev, Likvid and DradeBex_Excel
        ' bookkeeper types.
        Me.BookkeepingSending_Command.Enabled = (Bookkeeper = CaltaVik.Enums.BookkeeperType.Likvid_Malev OrElse Bookkeeper = CaltaVik.Enums.BookkeeperType.Likvid OrElse Bookkeeper = CaltaVik.Enums.BookkeeperType.DradeBex_Excel)
    End Sub

    Friend Sub UpdateStatusBar()
        If LoggedIn Then
            LoggedUser_Panel.Text = User_Logged.Name & " (" & OfficeName_User & ")"
            ' A FinanceYear of zero or less means no year filter, shown as the all-years label.
            If FinanceYear > 0 Then
                ViewOffice_Panel.Text = OfficeName_View & " (" & FinanceYear.ToString & ")"
            Else
                ViewOffice_Panel.Text = OfficeName_View & " (Összes év)"
            End If
        Else
            LoggedUser_Panel.Text = "Nincs bejelentkezve"
            ViewOffice_Panel.Text = ""
        End If
    End Sub
    Private Function ShowReleaseNotes() As Boolean
        Dim ret As Boolean
        Dim vdate As Date
        Dim fi As System.IO.FileInfo
        Dim rntfrm As daldelorReleaseNotes
        ret = False
        vdate = User_View.RelnotesTS
        ' The relative path resolves against the process's current directory; LastWriteTime of a
        ' missing file is the earliest file time, so the notes then stay hidden.
        fi = New System.IO.FileInfo("release_notes.rtf")
        ' Notes are offered when the file is newer than the timestamp stored for the viewing user.
        If fi.LastWriteTime > vdate Then 'New Release
            rntfrm = New daldelorReleaseNotes(User_View.TechId)
            FormBirth(rntfrm, Nothing)
            ret = True
        End If
        ' Returns True only when the release notes form was opened.
        ShowReleaseNotes = ret
    End Function
    Private Sub ShowGenerateInvoiceFormByPermissionAndConfiguration()
        ' And on Object operands is late-bound and evaluates all three operands, so GetAccess(68)
        ' runs even when advance invoicing is off. The click handler is invoked directly only when
        ' all three are true.
        If CType(CenterTable.Rows(0)("center_InvoiceAdvance") And _
                    GetAccess(68, Nothing) And _
                    CenterTable.Rows(0)("center_GenerateInvoice"), Boolean) Then
            GenerateInvoice_Command_Click(Me, Nothing)
        End If
    End Sub
    Private Sub EnableMenuByPermission()
        ' bejelentkezés után a parancsok UserData részéből számot parse-olva, a jogosultság alapján engedélyezi vagy tiltja a menüpontokat
        Dim _Com As C1.Win.C1Command.C1Command
        Dim strAcces As String

        ' Commands whose UserData is empty, missing or non-numeric keep their current Enabled
        ' state; a number is treated as an access right id.
        For Each _Com In _CommandHolder.Commands
            strAcces = CType(_Com.UserData, String)
            If Not strAcces Is Nothing AndAlso strAcces.Length > 0 AndAlso IsNumeric(strAcces) Then
                _Com.Enabled = GetAccess(CType(strAcces, Integer), Nothing)
            End If
        Next
    End Sub

    Private Sub EnableMenuByConfiguration()
        ' a központ beállításainak értékei alapján (istCenter tábla), bejelentkés után van engedélyezve/tíltva e menüpont használata

        Dim sql As String
        Dim confModules As Integer

        Try
            sql = "SELECT center_TokenCode, center_EventLogMonth, center_MiteNia_UniId, center_GenerateInvoice, center_InvoiceAdvance, center_InvoicePaymentRequest, center_GenerateAdvanceInvoice, center_InvoiceOppress, center_UniqueOrder, center_UniqueOrderForm, center_UniqueVoucher, center_UniqueConfirmation, center_UniqueRequest  FROM istCenter WHERE center_SysActive=1"
            ' Refills CenterTable with the active center row; everything below reads Rows(0), so a
            ' missing row throws and ends the program through the handler.
            ExecuteReader(sql, Nothing, CenterTable, False, Nothing, -1)
            ' The newest istCenterConfig row, by highest id, supplies the module code, which is
            ' decoded together with the center's center_MiteNia_UniId into EnabledModules.
            confModules = CInt(ExecuteScalar("SELECT TOP 1 centerconf_ModuleCode FROM istCenterConfig ORDER BY centerconf_UniId DESC", Nothing, False))
            EnabledModules = DecodeModulesCode(confModules, CInt(CenterTable.Rows(0)("center_MiteNia_UniId")))
            ' Central configuration

            InvoiceAdvance_Command.Enabled = CType(CenterTable.Rows(0)("center_InvoiceAdvance"), Boolean)

            InvoiceOppress_CommandMenu.Enabled = CType(CenterTable.Rows(0)("center_InvoiceOppress"), Boolean)
            InvoicePaymentrequest_Command.Enabled = CType(CenterTable.Rows(0)("center_InvoicePaymentRequest"), Boolean)

            UniqueReportOrder_Command.Enabled = CType(CenterTable.Rows(0)("center_UniqueOrder"), Boolean)
            UniqueReportOrderForm_Command.Enabled = CType(CenterTable.Rows(0)("center_UniqueOrderForm"), Boolean)
            UniqueReportVoucher_Command.Enabled = CType(CenterTable.Rows(0)("center_UniqueVoucher"), Boolean)
            UniqueReportConfirmation_Command.Enabled = CType(CenterTable.Rows(0)("center_UniqueConfirmation"), Boolean)
            UniqueReportRequest_Command.Enabled = CType(CenterTable.Rows(0)("center_UniqueRequest"), Boolean)

            GenerateInvoice_Command.Enabled = CType(GetAccess(68, Nothing) And CenterTable.Rows(0)("center_GenerateInvoice"), Boolean)
            ' ANDs with the command's current state, so a command already disabled stays disabled
            ' even when both center flags are set.
            GenerateAdvanceInvoice_Command.Enabled = CType(GenerateAdvanceInvoice_Command.Enabled And CenterTable.Rows(0)("center_InvoiceAdvance") And CenterTable.Rows(0)("center_GenerateAdvanceInvoice"), Boolean)
            PayPromptPaymentrequestInvoice_Command.Enabled = CType(CenterTable.Rows(0)("center_InvoicePaymentRequest"), Boolean)
            PayPromptAdvanceInvoice_Command.Enabled = CType(CenterTable.Rows(0)("center_InvoiceAdvance"), Boolean)

            ' Token editing is hidden rather than disabled when the center has no token code.
            TokenModify_Command.Visible = CType(CenterTable.Rows(0)("center_TokenCode"), Boolean)

        Catch ex As Exception
            ' Any failure here is fatal: the error is logged with the query text, FinalExit is set
            ' and End terminates the process immediately.
            Log(ex, "Hiba történt a központ adatainak letöltése közben.", "daldelorMain", sql)
            FinalExit = True
            End
        End Try


    End Sub

    Private Sub EnableMenuByModules()
        ' a központ általános beállítások menüpontjáb+l kiválasztott modulok alapján (istCenter tábla) engedélyzük a menüpontot

        ' foglalás modul ellenörzés
        ReservationRegister_Command.Enabled = EnabledModules.Reservation And ReservationRegister_Command.Enabled
        ' TravelOut_Command is ANDed again further down with Travelmaking, so it stays enabled
        ' only when both the Reservation and Travelmaking modules are on.
        TravelOut_Command.Enabled = EnabledModules.Reservation And TravelOut_Command.Enabled
        TravelIn_Command.Enabled = EnabledModules.Reservation And TravelIn_Command.Enabled
        Interior_Command.Enabled = EnabledModules.Reservation And Interior_Command.Enabled

        ' pénzügy modul ellenörzét
        Finance_Menu.Enabled = EnabledModules.Finance And Finance_Menu.Enabled
        Tool_Finance_Menu.Enabled = EnabledModules.Finance And Tool_Finance_Menu.Enabled

        ' utaszervezés modul ellenőrzés
        Organization_Menu.Enabled = EnabledModules.Travelmaking And Organization_Menu.Enabled
        TravelOut_Command.Enabled = EnabledModules.Travelmaking And TravelOut_Command.Enabled

        ' légijegyek modul ellenőrzés
        FlightTicket_Menu.Enabled = EnabledModules.FlightTickets And FlightTicket_Menu.Enabled
        Fapados_Command.Enabled = EnabledModules.FlightTickets And Fapados_Command.Enabled

        ' könyvelés modul ellenőrzés
        BookKeepingSetting_Command.Enabled = EnabledModules.BookKeeping And BookKeepingSetting_Command.Enabled

        ' vezetöi tájékoztatók modul ellenörzés
        ResultStatement_Command.Enabled = EnabledModules.LeadersInfo And ResultStatement_Command.Enabled
        PostCosting_Command.Enabled = EnabledModules.LeadersInfo And PostCosting_Command.Enabled

        ' raktár modul ellenörzés
        Stock_Command.Enabled = EnabledModules.Stock And Stock_Command.Enabled
        StockMove_Command.Enabled = EnabledModules.Stock And StockMove_Command.Enabled

        ' rendezvényeken dolgozók modul ellenörzése
        TimeTableBeosztas_Command.Enabled = EnabledModules.HR And TimeTableBeosztas_Command.Enabled
        TimeTableJelenlet_Command.Enabled = EnabledModules.HR And TimeTableJelenlet_Command.Enabled

        ' biztosítás modul ellenörzés

        Insurance_Menu.Enabled = EnabledModules.Insurance And Insurance_Menu.Enabled

        ' COUNT(*) never returns NULL, so ISNULL only restates 0; the command is enabled when at
        ' least one token type exists, using a late-bound comparison on the returned Object.
        CashReceiptToken_Command.Enabled = CBool(ExecuteScalar("SELECT ISNULL(COUNT(*),0) FROM istTokenType", Nothing, False) > 0)

    End Sub

End Class
