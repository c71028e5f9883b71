' Lists overdue, not fully paid, non-cancelled invoices of one invoice type and prints
' payment-reminder letters from them. The constructor stores the type, and the _InitializeDataForm
' handler turns it into a grid caption and a type id. That handler then builds the invoice query,
' binds the grid and fills the client combo. The refresh button sets or clears a name filter on
' ParentView. The _Print handler checks whether that filter is set: if so, it puts every visible
' invoice into one detailed letter; if not, it uses only the current row, then fills the dataset
' tables and prints, exports or opens the report.
Option Strict Off
Imports CaltaVik
Imports CaltaVik.Enums
Imports Microsoft.VisualBasic

Public Class daldelorPayPrompt

    ''' <summary>
    ''' Scratch table for the active center's address and logo; it is cleared before each fill so
    ''' that Rows(0) always holds the current center.
    ''' </summary>
    Private OfficeTable As New DataTable
    ''' <summary>
    ''' Scratch table used only in the single-invoice print path, refilled with the active accounts
    ''' in the invoice's currency.
    ''' </summary>
    Private BankAccountTable As New DataTable
    Private _InvoiceType As InvoiceType
    ''' <summary>
    ''' Type id set in the init handler (Inv = "1", Szaml_Ek = "2", Zbek = "3"); it is concatenated
    ''' into the grid query and stored as an integer on the detailed report's Office row.
    ''' </summary>
    Private invtype_UniId As String

    ''' <summary>
    ''' The type is stored before InitializeComponent because the init handler reads it later to
    ''' choose the caption and query.
    ''' </summary>
    Sub New(ByVal InvoiceType As CaltaVik.Enums.InvoiceType)
        MyBase.New()
        _InvoiceType = InvoiceType
        InitializeComponent()
    End Sub

    Private Sub daldelorPayPrompt__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(False, False, False, False, False, True, True)

        ' Each case sets both the grid caption and the numeric type id used in the WHERE clause.
        Select Case _InvoiceType
            Case InvoiceType.Inv
                Me.PayPromptDG.CaptionText = "Vevői számlák"
                invtype_UniId = "1"
            Case InvoiceType.Zbek
                Me.PayPromptDG.CaptionText = "Fizetésbekérők"
                invtype_UniId = "3"
            Case InvoiceType.Szaml_Ek
                Me.PayPromptDG.CaptionText = "Előlegszámlák"
                invtype_UniId = "2"
        End Select

        ' MdiParent is called late-bound under Option Strict Off. A positive OfficeTechID_View
        ' limits the list to invoices of offices with that TechID; otherwise every office is
        ' shown. Both queries keep only non-storno invoices whose deadline has passed and whose
        ' paid amount is below the price.
        If CType(MdiParent, Object).OfficeTechID_View > 0 Then
            PayPromptDA.SelectCommand.CommandText = _
            "SELECT inv_UniId, inv_Number, inv_MakeOutDate, inv_Name, inv_Price, curr_Name, Fizetve, inv_DeadlineDate FROM isvInvoice WHERE inv_inv_UniId_Storno=0 AND inv_deadlinedate<GETDATE() AND inv_invtype_UniId=" & invtype_UniId & " AND Fizetve<inv_Price AND inv_office_UniId IN (SELECT office_UniId FROM istOffice WHERE office_TechID=" & CType(MdiParent, Object).OfficeTechID_View.ToString & ")"
        Else
            PayPromptDA.SelectCommand.CommandText = _
                        "SELECT inv_UniId, inv_Number, inv_MakeOutDate, inv_Name, inv_Price, curr_Name, Fizetve, inv_DeadlineDate FROM isvInvoice WHERE inv_inv_UniId_Storno=0 AND inv_deadlinedate<GETDATE() AND inv_invtype_UniId=" & invtype_UniId & " AND Fizetve<inv_Price"
        End If
        ' Mono: a bound grid moved to the first row while its list fills fails in Edit (IndexOutOfRange) and
        ' keeps to that row (a click on row 2 stayed on row 1, and the letter printed row 1); it is unbound while
        ' the list fills.
        PayPromptDG.DataSource = Nothing
        SetParentDataSource(Me.PayPromptDA, "inv_Deadlinedate")
        PayPromptDG.DataSource = ParentView

        ' Loads active clients into the combo sorted by name, then appends a pseudo row with
        ' TechId 0. Setting SelectedValue to 0 shows that row, and RefreshBTN_Click compares
        ' against the same text, so the two literals must match.
        ExecuteReader("SELECT client_TechId, client_Name FROM istClient WHERE client_sysactive=1 AND client_Client=1 ORDER BY client_Name", , PayPromptDS.istClient)
        Dim NV_Client As PayPromptDS.istClientRow
        NV_Client = PayPromptDS.istClient.NewRow
        NV_Client.client_Name = "--- Nincs szűrés ---"
        NV_Client.client_TechId = 0
        PayPromptDS.istClient.AddistClientRow(NV_Client)
        clientCB.DataSource = PayPromptDS.istClient
        clientCB.DisplayMember = "client_Name"
        clientCB.ValueMember = "client_TechId"
        clientCB.SelectedValue = 0
    End Sub

    ''' <summary>
    ''' Keeps the whole row selected and moves the current cell to column 0. The single-invoice
    ''' print reads column 0 of the current row as inv_UniId, which only works while inv_UniId is
    ''' the first column selected. The Count guard skips empty lists.
    ''' </summary>
    Private Sub PayPromptDG_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PayPromptDG.CurrentCellChanged
        If ParentView.Count > 0 Then
            PayPromptDG.Select(PayPromptDG.CurrentRowIndex)
            PayPromptDG.CurrentCell = New DataGridCell(PayPromptDG.CurrentRowIndex, 0)
        End If
    End Sub

    ''' <summary>
    ''' Does nothing when the grid is unbound or empty. The four report tables are cleared first so
    ''' rows from an earlier print do not reach the new report.
    ''' </summary>
    Private Sub daldelorPayPrompt__Print(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.PrintEventArg) Handles MyBase._Print
        Dim i As Short
        Dim invCountryUniId As Integer

        If Not PayPromptDG.DataSource Is Nothing AndAlso CType(PayPromptDG.DataSource, DataView).Count > 0 Then
            Me.PayPromptDS.isvInvoiceReport.Rows.Clear()
            Me.PayPromptDS.Office.Rows.Clear()
            Me.PayPromptDS.istBankAccount.Rows.Clear()
            Me.PayPromptDS.istCenter.Rows.Clear()
            Dim FVI As CaltaVik.daldelorPrintView
            Dim ReportName As String

            ' A non-empty RowFilter means a client is chosen, so all visible rows go into the
            ' detailed letter; with no filter only the grid's current row is printed.
            If ParentView.RowFilter <> "" Then
                ReportName = "FizetesiFelszolitasReszletes.rpt"
                ' Appends each visible invoice's full row; the country id is read only from the
                ' last one, e.g. with 3 rows i runs 0, 1, 2 and the country comes from row 2.
                For i = 0 To ParentView.Count - 1
                    ExecuteReader("SELECT * FROM isvInvoice WHERE inv_UniId=" & ParentView(i).Item("inv_UniId").ToString, , Me.PayPromptDS.isvInvoiceReport)
                    If i = ParentView.Count - 1 Then
                        invCountryUniId = CInt(ExecuteScalar("SELECT inv_country_UniId FROM isvInvoice WHERE inv_UniId=" & ParentView(i).Item("inv_UniId").ToString))
                    End If
                Next
                ' A single Office row carries both the sender header (the active center) and the
                ' recipient address for the whole detailed letter.
                Dim NewRow As PayPromptDS.OfficeRow
                NewRow = Me.PayPromptDS.Office.NewRow
                NewRow.center_Name = CType(ExecuteScalar("SELECT center_Name FROM istCenter WHERE center_sysactive=1"), String)

                Me.OfficeTable.Rows.Clear()
                ExecuteReader("SELECT center_CompanyLogo, center_PostCode,center_City,center_Address,center_Telephone,center_Email,center_Fax FROM istCenter WHERE center_sysactive=1", , Me.OfficeTable)

                ' The center fields are read from Rows(0), so the center query must return at
                ' least one row.
                NewRow.office_PostCode = CStr(Me.OfficeTable.Rows(0).Item("center_PostCode"))
                NewRow.office_City = CStr(Me.OfficeTable.Rows(0).Item("center_City"))
                NewRow.office_Address = CStr(Me.OfficeTable.Rows(0).Item("center_Address"))
                NewRow.office_Phone = CStr(Me.OfficeTable.Rows(0).Item("center_Telephone"))
                NewRow.office_EMail = CStr(Me.OfficeTable.Rows(0).Item("center_Email"))
                NewRow.office_Fax = CStr(Me.OfficeTable.Rows(0).Item("center_Fax"))
                NewRow.center_CompanyLogo = CType(Me.OfficeTable.Rows(0).Item("center_CompanyLogo"), Byte())

                Dim InvoiceClient As New DataTable
                ' adatok az esetlegesen beallitott vevonkent fizetendo ertekre vonatkozoan
                ExecuteReader("SELECT inv_client_UniId_Agent, inv_Name, inv_PostCode, inv_City, inv_Address FROM isvInvoice WHERE inv_UniId=" & ParentView(ParentView.Count - 1).Item("inv_UniId").ToString, , InvoiceClient)
                ' With an agent client set, the letter goes to the agent's name and Countryagent
                ' address, and the country comes from that address. Otherwise the invoice's own
                ' name and address are used, with the country id read in the loop above.
                If InvoiceClient.Rows(0).Item("inv_client_UniId_Agent") > 0 Then
                    Dim ClientTable As New DataTable
                    ' The agent is found by client_UniId, but AvailGrid is keyed by client_TechId,
                    ' so the TechId is read first.
                    ExecuteReader("SELECT client_TechId, client_Name, client_country_UniId FROM istClient WHERE client_UniId=" & InvoiceClient.Rows(0).Item("inv_client_UniId_Agent").ToString, , ClientTable)
                    Dim foAvail As CaltaVik.AvailGrid
                    foAvail = New CaltaVik.AvailGrid
                    foAvail.ForeignTable = "istClient"
                    foAvail.ForeignId = CInt(ClientTable.Rows(0).Item("client_TechId"))
                    foAvail.LoadData()
                    NewRow.inv_Name = CStr(ClientTable.Rows(0).Item("client_Name"))
                    NewRow.inv_PostCode = foAvail.GetAddress(CaltaVik.Avail.AddressType.Countryagent).PostCode
                    NewRow.inv_City = foAvail.GetAddress(CaltaVik.Avail.AddressType.Countryagent).City
                    NewRow.inv_Address = foAvail.GetAddress(CaltaVik.Avail.AddressType.Countryagent).Address
                    NewRow.inv_Country = CStr(ExecuteScalar("SELECT country_NameHun FROM istCountry WHERE country_UniId=" & foAvail.GetAddress(CaltaVik.Avail.AddressType.Countryagent).Country.ToString))
                Else
                    NewRow.inv_Name = CStr(InvoiceClient.Rows(0).Item("inv_Name"))
                    NewRow.inv_PostCode = CStr(InvoiceClient.Rows(0).Item("inv_PostCode"))
                    NewRow.inv_City = CStr(InvoiceClient.Rows(0).Item("inv_City"))
                    NewRow.inv_Address = CStr(InvoiceClient.Rows(0).Item("inv_Address"))
                    NewRow.inv_Country = CStr(ExecuteScalar("SELECT country_NameHun FROM istCountry WHERE country_UniId=" & invCountryUniId.ToString))
                End If
                NewRow.inv_invtype_UniId = CInt(invtype_UniId)
                Me.PayPromptDS.Office.AddOfficeRow(NewRow)

                ' The detailed letter lists every active bank account, whatever its currency.
                ExecuteReader("SELECT bankacc_BankName, bankacc_AccountNumber FROM istBankAccount WHERE bankacc_sysactive=1", , Me.PayPromptDS.istBankAccount)
            Else
                ' Loads only the current row's invoice, then edits that loaded row in place with
                ' the recipient, sender and bank data.
                ReportName = "FizetesiFelszolitas.rpt"
                ExecuteReader("SELECT * FROM isvInvoice WHERE inv_UniId=" & PayPromptDG.Item(PayPromptDG.CurrentCell.RowNumber, 0).ToString, , Me.PayPromptDS.isvInvoiceReport)
                Dim InvoiceRow As PayPromptDS.isvInvoiceReportRow
                InvoiceRow = Me.PayPromptDS.isvInvoiceReport.Select("inv_UniId=" & PayPromptDG.Item(PayPromptDG.CurrentCell.RowNumber, 0).ToString)(0)
                ' Same agent substitution as the detailed path. Here the country id on the invoice
                ' row is overwritten, so the country-name lookup below uses the agent's country.
                If InvoiceRow.inv_client_UniId_Agent > 0 Then
                    Dim ClientTable As New DataTable
                    ExecuteReader("SELECT client_TechId, client_Name, client_country_UniId FROM istClient WHERE client_UniId=" & InvoiceRow.inv_client_UniId_Agent.ToString, , ClientTable)
                    Dim foAvail As CaltaVik.AvailGrid
                    foAvail = New CaltaVik.AvailGrid
                    foAvail.ForeignTable = "istClient"
                    foAvail.ForeignId = CInt(ClientTable.Rows(0).Item("client_TechId"))
                    foAvail.LoadData()
                    InvoiceRow.inv_Name = CStr(ClientTable.Rows(0).Item("client_Name"))
                    InvoiceRow.inv_PostCode = foAvail.GetAddress(CaltaVik.Avail.AddressType.Countryagent).PostCode
                    InvoiceRow.inv_City = foAvail.GetAddress(CaltaVik.Avail.AddressType.Countryagent).City
                    InvoiceRow.inv_Address = foAvail.GetAddress(CaltaVik.Avail.AddressType.Countryagent).Address
                    InvoiceRow.inv_country_UniId = foAvail.GetAddress(CaltaVik.Avail.AddressType.Countryagent).Country
                End If

                InvoiceRow.center_Name = CStr(ExecuteScalar("SELECT center_Name FROM istCenter WHERE center_sysactive=1"))

                Me.OfficeTable.Rows.Clear()
                ExecuteReader("SELECT center_CompanyLogo, center_PostCode,center_City,center_Address,center_Telephone,center_Email,center_Fax FROM istCenter WHERE center_sysactive=1", , Me.OfficeTable)

                InvoiceRow.office_PostCode = CStr(Me.OfficeTable.Rows(0).Item("center_PostCode"))
                InvoiceRow.office_City = CStr(Me.OfficeTable.Rows(0).Item("center_City"))
                InvoiceRow.office_Address = CStr(Me.OfficeTable.Rows(0).Item("center_Address"))
                InvoiceRow.office_Phone = CStr(Me.OfficeTable.Rows(0).Item("center_Telephone"))
                InvoiceRow.office_EMail = CStr(Me.OfficeTable.Rows(0).Item("center_Email"))
                InvoiceRow.office_Fax = CStr(Me.OfficeTable.Rows(0).Item("center_Fax"))
                InvoiceRow.center_CompanyLogo = CType(Me.OfficeTable.Rows(0).Item("center_CompanyLogo"), Byte())

                InvoiceRow.inv_Country = CStr(ExecuteScalar("SELECT country_NameHun FROM istCountry WHERE country_UniId=" & InvoiceRow.inv_country_UniId.ToString))

                Me.BankAccountTable.Rows.Clear()
                ' Only accounts in the invoice's currency are loaded, and only the first match is
                ' copied to the row.
                ExecuteReader("SELECT bankacc_BankName, bankacc_AccountNumber FROM istBankAccount WHERE bankacc_sysactive=1 AND bankacc_curr_UniId=" & InvoiceRow.inv_curr_UniId.ToString, , Me.BankAccountTable)

                InvoiceRow.bankacc_BankName = CStr(Me.BankAccountTable.Rows(0).Item("bankacc_BankName"))
                InvoiceRow.bankacc_AccountNumber = CStr(Me.BankAccountTable.Rows(0).Item("bankacc_AccountNumber"))
                ' Commits the in-place edits so the invoice row carries no pending changes when
                ' handed to the report.
                InvoiceRow.AcceptChanges()
            End If

            ' The reminder text is loaded for both paths, into istCenter inside the dataset passed
            ' to the report.
            ExecuteReader("SELECT center_PaypromptTextOnReservation FROM istCenter WHERE center_SysActive=1", Connection, Me.PayPromptDS.istCenter)

            ' The report file chosen above and the filled dataset go to the print view. Birth
            ' hands the view to the MDI parent; print and export close it after use.
            FVI = New CaltaVik.daldelorPrintView(ReportName, Me.PayPromptDS)
            Select Case e.NavigatorBTN
                Case Enums.NavigatorButtons.Birth
                    CType(MdiParent, Object).FormBirth(FVI, Me)
                Case Enums.NavigatorButtons.SendTo_Print
                    FVI.Print()
                    FVI.Close()
                Case Enums.NavigatorButtons.SendToExcel
                    FVI.Export()
                    FVI.Close()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Filters on an exact inv_Name match, doubling apostrophes for RowFilter syntax (A'B becomes
    ''' 'A''B'). Empty text or the no-filter text clears the filter and resets the combo, which also
    ''' switches printing back to the single-invoice report.
    ''' </summary>
    Private Sub RefreshBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshBTN.Click
        If clientCB.Text.Length > 0 AndAlso clientCB.Text <> "--- Nincs szűrés ---" Then
            ParentView.RowFilter = "inv_Name='" & Replace(clientCB.Text, "'", "''") & "'"
        Else
            ParentView.RowFilter = ""
            clientCB.SelectedValue = 0
        End If
    End Sub

End Class
