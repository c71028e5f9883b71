''' <summary>
''' Lists the reservations, or for the advance kind the payment requests, that a stored procedure
''' reports as ready to invoice. The user ticks rows, filters them by date and user, and generates
''' one invoice per ticked row through another stored procedure. The invoice kind given to the
''' constructor decides, at every stage, which list query, grid style, price column and date column
''' are used. Initialization reads the center settings and loads the list. The generate button
''' validates every ticked row, runs the list query again to skip rows invoiced in the meantime,
''' builds the invoices, offers export, print or viewing, and then reloads the list.
''' </summary>
Public Class daldelorGenerateInvoice
    Inherits CaltaVik.DataForm
    ''' <summary>
    ''' Read from the first active center row during initialization.
    ''' </summary>
    Private _GenerateDays As Short
    ''' <summary>
    ''' When True, every ticked row must have a client chosen from the client master (a nonzero id)
    ''' before any invoice is generated.
    ''' </summary>
    Private _center_InvoiceClientTransfer As Boolean
    ''' <summary>
    ''' Assigned only in the constructor, and read by initialization, validation, generation and
    ''' filtering to choose between the Default and Advance paths.
    ''' </summary>
    Dim _InvoiceType As CaltaVik.Enums.InvoiceType

    ''' <summary>
    ''' The kind is stored before InitializeComponent, so it is already set when the base form
    ''' raises its initialization event, which reads it.
    ''' </summary>
    Public Sub New(ByVal InvoiceType As CaltaVik.Enums.InvoiceType)
        MyBase.New()

        _InvoiceType = InvoiceType
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Events"

    ''' <summary>
    ''' Runs on the base form's initialization event. It configures the navigator, loads the center
    ''' settings, binds the parent data source, picks the query and grid style for the kind, loads
    ''' the rows, and clears the date filter fields.
    ''' </summary>
    Private Sub daldelorGenerateInvoice__InitializeDataForm() Handles MyBase._InitializeDataForm
        'Navigátor gombjainak elrejtése
        SetNaviButtons(False, False, False, False, False, False, True)

        'Center adatok lekérdezése
        Dim sql As String = ""
        Dim Center As New DataTable
        ' Only the first active center row is used. If no center is active, Rows(0) throws and the
        ' form does not finish initializing.
        CaltaVik.Globals.ExecuteReader("SELECT center_GenerateDays, center_InvoiceClientTransfer, center_GenerateInvoiceWithBrokerage FROM istCenter WHERE center_sysactive=1", Nothing, Center, False, Nothing, -1)
        _GenerateDays = Center.Rows(0)("center_GenerateDays")
        _center_InvoiceClientTransfer = Center.Rows(0)("center_InvoiceClientTransfer")

        'Az űrlap nyitásának pillanatában lévő rekordok feltölése
        SetParentDataSource(Me.isvReservationDA, "res_Number", "")

        Dim spname As String
        ' Under Mono a bound grid ends an edit of its not yet laid out rows when a style's name changes: its
        ' styles are named while it is unbound.
        ReservationGrid.DataSource = Nothing
        ' Only the Default and Advance kinds are handled; any other kind leaves the select command
        ' and both table styles as they are.
        Select Case _InvoiceType
            Case CaltaVik.Enums.InvoiceType.Default
                spname = "EXEC [dbo].[AutomaticInvoiceGenerateTest]"
                Me.isvReservationDA.SelectCommand.CommandText = spname
                ' Both styles describe the same table and only one may carry the mapping name. The
                ' other style is emptied first, so the two never share the name at the same
                ' moment.
                ReservationGrid.TableStyles(1).MappingName = ""
                ReservationGrid.TableStyles(0).MappingName = "isvReservation"
                ' The label names the column that the date filter in RefreshBTN_Click works on:
                ' res_DateTo for Default and inv_PaymentDate for Advance.
                Label1.Text = "Utazás vége:"
            Case CaltaVik.Enums.InvoiceType.Advance
                spname = "EXEC [dbo].[AutomaticAdvanceGenerateTest]"
                Me.isvReservationDA.SelectCommand.CommandText = spname
                ReservationGrid.TableStyles(0).MappingName = ""
                ReservationGrid.TableStyles(1).MappingName = "isvReservation"
                Label1.Text = "Fizetés dátuma:"
        End Select
        ' The grid is rebound only after the style names are final, so it picks up the style
        ' mapped to isvReservation.
        ReservationGrid.DataSource = ReservationView
        ' The list shows what the kind's query finds.
        Reload_ParentTable()
        ' The progress bar is shown only while invoices are being generated.
        ProgressBar1.Visible = False

        'Dátumok beállítása
        DateFrom.Value = DBNull.Value
        ' With both dates null, RefreshBTN_Click applies no date condition.
        DateTo.Value = DBNull.Value

        'Assistant view-k
        AddAssistantView("SELECT user_TechId, user_Name FROM istUser WHERE user_SysActive=1 ORDER BY user_Name", Me.ReservationViewDS.istUser, "--- Összes ---", 1)


    End Sub

    ''' <summary>
    ''' Ticks every loaded row. AcceptChanges keeps each row Unchanged, so the tick does not count
    ''' as a pending edit in the dataset.
    ''' </summary>
    Private Sub SelectAllBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllBTN.Click
        Dim i As Integer
        For i = 0 To Me.ReservationViewDS.isvReservation.Rows.Count - 1
            Me.ReservationViewDS.isvReservation.Rows(i)("Generate") = True
            Me.ReservationViewDS.isvReservation.Rows(i).AcceptChanges()
        Next i
    End Sub

    ''' <summary>
    ''' Mirrors SelectAllBTN_Click: it clears the tick on every row and accepts the change so each
    ''' row stays Unchanged.
    ''' </summary>
    Private Sub ClearAllBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearAllBTN.Click
        Dim i As Integer
        For i = 0 To Me.ReservationViewDS.isvReservation.Rows.Count - 1
            Me.ReservationViewDS.isvReservation.Rows(i)("Generate") = False
            Me.ReservationViewDS.isvReservation.Rows(i).AcceptChanges()
        Next i
    End Sub

    ''' <summary>
    ''' Runs in four stages: require at least one tick, validate all ticked rows, confirm, then
    ''' generate. After generation it offers export, print or viewing and refills the list.
    ''' </summary>
    Private Sub GenerateInvoiceBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerateInvoiceBTN.Click
        Dim ReservationCount As Integer = 0

        Dim bMarkToGenerate As Boolean = False
        ' The first pass only looks for any tick and stops at the first one it finds.
        For ReservationCount = 0 To (Me.ReservationViewDS.isvReservation.Rows.Count - 1)
            If CBool(Me.ReservationViewDS.isvReservation.Rows(ReservationCount)("Generate")) Then
                bMarkToGenerate = True
                Exit For
            End If
        Next ReservationCount

        ' With nothing ticked, the handler stops before any database query runs.
        If (bMarkToGenerate = False) Then
            MsgBox(CaltaVik.Globals.GetMessage(269), MsgBoxStyle.Exclamation, "Hiba")
            Exit Sub
        End If

        'Ha a feladói számlának beállítás aktív, akkor ellenőrizni kell, 
        'hogy a megrendelő a vevőtörzsből lett-e kiválasztva (az összes generálandó foglalásra)
        Dim bClientTransferError As Boolean
        bClientTransferError = False
        Dim sSql As String
        ' The second pass checks every ticked row and shows one message per problem. It aborts
        ' only after the loop, so the user sees every failing row in a single run.
        For ReservationCount = 0 To (Me.ReservationViewDS.isvReservation.Rows.Count - 1)
            If CBool(Me.ReservationViewDS.isvReservation.Rows(ReservationCount)("Generate")) Then
                If _center_InvoiceClientTransfer = True Then
                    Select Case _InvoiceType
                        Case CaltaVik.Enums.InvoiceType.Default
                            ' The scalar is turned into text, commas become dots, and the result
                            ' goes through CDbl; a value of 0 means no master client is set.
                            ' Default checks the reservation's client, while Advance checks the
                            ' client on the payment request's invoice row.
                            If CDbl(CaltaVik.Globals.ExecuteScalar("SELECT res_client_TechId FROM istReservation WHERE res_UniId=" & Me.ReservationViewDS.isvReservation.Rows(ReservationCount)("res_UniId").ToString, Nothing, False).ToString.Replace(",", ".")) = 0 Then
                                MsgBox("A következő sorszámú foglaláson a megrendelő nem a vevőtörzsből lett kiválasztva: " + Me.ReservationViewDS.isvReservation.Rows(ReservationCount)("res_Number"), MsgBoxStyle.Exclamation, "Hiba")
                                bClientTransferError = True
                            End If
                        Case CaltaVik.Enums.InvoiceType.Advance
                            If CDbl(CaltaVik.Globals.ExecuteScalar("SELECT inv_client_UniId FROM istInvoice WHERE inv_UniId=" & Me.ReservationViewDS.isvReservation.Rows(ReservationCount)("inv_UniId").ToString, Nothing, False).ToString.Replace(",", ".")) = 0 Then
                                MsgBox("A következő sorszámú fizetésbekérőn a megrendelő nem a vevőtörzsből lett kiválasztva: " + Me.ReservationViewDS.isvReservation.Rows(ReservationCount)("inv_Number"), MsgBoxStyle.Exclamation, "Hiba")
                                bClientTransferError = True
                            End If
                    End Select
                End If

                'Számlázandó összeg ellenőrzése
                sSql = "SELECT COUNT(*) FROM istReservationDetail WHERE resdet_res_TechId=" + Me.ReservationViewDS.isvReservation.Rows(ReservationCount)("res_TechId").ToString() + " AND resdet_InvoiceAble=1 AND resdet_SysActive=1"
                ' A reservation with no active invoiceable detail line counts as an error. It sets
                ' the same flag as the client check, so it also blocks the whole run.
                If CaltaVik.Globals.ExecuteScalar(sSql, Nothing, False) = 0 Then
                    MsgBox(CaltaVik.Globals.GetMessage(462).Replace("{1}", Me.ReservationViewDS.isvReservation.Rows(ReservationCount)("res_Number").ToString()), MsgBoxStyle.Exclamation, CaltaVik.Globals.GetMessage(463))
                    bClientTransferError = True
                End If
            End If
        Next ReservationCount
        If bClientTransferError = True Then
            MsgBox("A számlagenerálás megszakítva!", MsgBoxStyle.Exclamation, "Hiba")
            Exit Sub
        End If

        ' DefaultButton2 makes No the default answer, so pressing Enter does not start generation.
        If MsgBox(CaltaVik.Globals.GetMessage(271), MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Generálás") = MsgBoxResult.Yes Then

            ' The list's own stored procedure runs again on the form's connection. This captures
            ' the current candidates at the moment of generation, and rows that are no longer
            ' returned are skipped in the loop below.
            Dim dtNotGenerateReservations As DataTable = CaltaVik.Globals.ExecuteReader(isvReservationDA.SelectCommand.CommandText, Connection, Nothing, False, Nothing, -1)
            ' The capacity is the number of listed rows, which is the most invoices one run can
            ' create.
            Dim InvoiceArrayList As New ArrayList(Me.ReservationViewDS.isvReservation.Rows.Count)

            'Buttonok letiltása
            Me.SelectAllBTN.Enabled = False
            Me.ClearAllBTN.Enabled = False
            Me.GenerateInvoiceBTN.Enabled = False
            Me.ProgressBar1.Visible = True

            ' Despite their names, these three strings hold UniId values. They are looked up from
            ' the TechIds that the MDI parent exposes through late binding.
            Dim OfficeTechId As String = CaltaVik.Globals.ExecuteScalar("SELECT office_UniId FROM istOffice WHERE office_sysactive=1 and office_TechId=" + CType(Me.MdiParent, Object).OfficeTechID_Client.ToString, Nothing, False).ToString
            Dim UserTechId As String = CaltaVik.Globals.ExecuteScalar("SELECT user_UniId FROM istUser WHERE user_sysactive=1 and user_TechId=" + CType(Me.MdiParent, Object).User_View.TechId.ToString, Nothing, False).ToString

            Dim CenterTechId As String = CaltaVik.Globals.ExecuteScalar("SELECT center_UniId FROM istCenter WHERE center_sysactive=1 and center_TechId=" + CType(Me.MdiParent, Object).CenterTechId.ToString, Nothing, False).ToString
            Dim sSqlCommand As String

            For ReservationCount = 0 To (Me.ReservationViewDS.isvReservation.Rows.Count - 1)
                ' This check runs before the tick test, so a message appears for every listed row
                ' the fresh query no longer returns, whether ticked or not.
                If dtNotGenerateReservations.Select("res_UniId=" + Me.ReservationViewDS.isvReservation.Rows(ReservationCount)("res_UniId").ToString).Length = 0 Then
                    MsgBox("Az alábbi foglaláshoz időközben már elkészült a generálandó számla: " + Me.ReservationViewDS.isvReservation.Rows(ReservationCount)("res_Number"), MsgBoxStyle.Information, Me.Text)
                    Continue For
                End If
                If CBool(Me.ReservationViewDS.isvReservation.Rows(ReservationCount)("Generate")) Then

                    'A szám paramétereinek megadása
                    sSqlCommand = "EXEC istGenerateInvoiceFromReservation "
                    sSqlCommand += "@inv_office_UniId=" + OfficeTechId + ","
                    sSqlCommand += "@inv_user_UniId=" + UserTechId + ","
                    sSqlCommand += "@inv_center_UniId=" + CenterTechId + ","

                    Select Case _InvoiceType
                        Case CaltaVik.Enums.InvoiceType.Default
                            sSqlCommand += "@inv_invtype_UniId=1,"
                            ' Commas become dots so that a value shown with a decimal comma, such
                            ' as 12500,5, reaches SQL as 12500.5.
                            sSqlCommand += "@inv_Price=" + Me.ReservationViewDS.isvReservation.Rows(ReservationCount)("Szamlazando").ToString.Replace(",", ".") + ","
                            sSqlCommand += "@inv_paymode_UniId=8,"
                            sSqlCommand += "@FulFilmentDate=NULL,"
                        Case CaltaVik.Enums.InvoiceType.Advance
                            sSqlCommand += "@inv_invtype_UniId=2,"
                            sSqlCommand += "@inv_Price=" + Me.ReservationViewDS.isvReservation.Rows(ReservationCount)("NeedToPay").ToString.Replace(",", ".") + ","
                            sSqlCommand += "@inv_paymode_UniId=8,"
                            Dim dtPaymentDate As Date = CDate(Me.ReservationViewDS.isvReservation.Rows(ReservationCount)("inv_PaymentDate"))
                            ' The date is written as month/day/year; for example, day 7 of month
                            ' 11 is sent as '11/7/' followed by the year.
                            sSqlCommand += "@FulFilmentDate='" + dtPaymentDate.Month.ToString + "/" + dtPaymentDate.Day.ToString + "/" + dtPaymentDate.Year.ToString + "',"
                    End Select

                    sSqlCommand += "@res_UniId=" + Me.ReservationViewDS.isvReservation.Rows(ReservationCount)("res_UniId").ToString + ","

                    ' The seller address is taken from the sales client of the reservation
                    ' (res_client_TechId_Sales) and loaded from istClient.
                    Dim ReservationClientSales As New CaltaVik.AvailGrid
                    ReservationClientSales.ForeignTable = "istClient"
                    ReservationClientSales.ForeignId = CInt(CaltaVik.Globals.ExecuteScalar("SELECT res_client_TechId_Sales FROM istReservation WHERE res_UniId=" + Me.ReservationViewDS.isvReservation.Rows(ReservationCount)("res_UniId").ToString, Nothing, False).ToString.Replace(",", ".") + ",")
                    ReservationClientSales.LoadData()
                    ' A non-empty seller contact is used as the name; otherwise the client_Name is
                    ' read from istClient. Single quotes are doubled throughout, so an apostrophe
                    ' in a name stays inside the SQL literal.
                    If ReservationClientSales.GetAddress(CaltaVik.Avail.AddressType.Seller).Contact <> "" Then
                        sSqlCommand += "@clientsales_Name='" + Replace(ReservationClientSales.GetAddress(CaltaVik.Avail.AddressType.Seller).Contact, "'", "''") + "',"
                    Else
                        sSqlCommand += "@clientsales_Name='" + Replace(CStr(CaltaVik.Globals.ExecuteScalar("SELECT client_Name FROM istClient WHERE client_SysActive=1 AND client_TechId=" + ReservationClientSales.ForeignId.ToString, Connection, False)), "'", "''") + "',"
                    End If
                    sSqlCommand += "@clientsales_PostCode='" + Replace(ReservationClientSales.GetAddress(CaltaVik.Avail.AddressType.Seller).PostCode, "'", "''") + "',"
                    sSqlCommand += "@clientsales_City='" + Replace(ReservationClientSales.GetAddress(CaltaVik.Avail.AddressType.Seller).City, "'", "''") + "',"
                    sSqlCommand += "@clientsales_address='" + Replace(ReservationClientSales.GetAddress(CaltaVik.Avail.AddressType.Seller).Address, "'", "''") + "',"
                    ' The country is sent unquoted as a number, and with no trailing comma because
                    ' it is the last parameter.
                    sSqlCommand += "@clientsales_country_UniId=" + ReservationClientSales.GetAddress(CaltaVik.Avail.AddressType.Seller).Country.ToString

                    ' The procedure's scalar result is taken as the new invoice id and collected
                    ' for the export, print and view steps.
                    Dim newInv_Id As Integer = CInt(CaltaVik.Globals.ExecuteScalar(sSqlCommand, Nothing, False))
                    InvoiceArrayList.Add(newInv_Id)

                    'Ha fizetésbekérőre generál akkor annak az azonosítóját menteni kell
                    If _InvoiceType = CaltaVik.Enums.InvoiceType.Advance Then
                        ' For a payment request, the new invoice id is stored in
                        ' inv_inv_UniId_Advance on the request's invoice row.
                        CaltaVik.Globals.ExecuteNonQurey("UPDATE istInvoice SET inv_inv_UniId_Advance=" + newInv_Id.ToString + " WHERE inv_UniId=" + Me.ReservationViewDS.isvReservation.Rows(ReservationCount)("inv_UniId").ToString, Nothing, False)
                    End If

                    If _InvoiceType = CaltaVik.Enums.InvoiceType.Default Then
                        ' For a Default invoice, the reservation's res_resstat_UniId is set to 7.
                        CaltaVik.Globals.ExecuteNonQurey("UPDATE istReservation SET res_resstat_UniId=7 WHERE res_UniId=" + Me.ReservationViewDS.isvReservation.Rows(ReservationCount)("res_UniId").ToString, Nothing, False)
                    End If
                    'A progressbar léptetése
                    ProgressBar1.Value = 100 * (ReservationCount + 1) / Me.ReservationViewDS.isvReservation.Rows.Count
                End If
            Next ReservationCount
            ' The bar is hidden and the buttons are enabled again only after every row has been
            ' processed.
            Me.ProgressBar1.Visible = False

            'Buttonok engedélyezése
            Me.SelectAllBTN.Enabled = True
            Me.ClearAllBTN.Enabled = True
            Me.GenerateInvoiceBTN.Enabled = True

            ' The count is the number of invoices actually created. It can be lower than the
            ' number of ticked rows when some rows were skipped as already invoiced.
            MsgBox("A számlagenerálás sikeres volt! " & InvoiceArrayList.Count.ToString & " db. számla készült.", MsgBoxStyle.Information, "Számlagenerálás")

            If InvoiceArrayList.Count > 0 Then

                Dim PrintInvoice As Boolean = False
                Dim ExportInvoice As Boolean = False
                Dim PrintedAllInvoice As Boolean = False
                ' Export defaults to Yes, while print defaults to No.
                ExportInvoice = (MsgBox("Exportálja a számlákat?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Exportálás") = MsgBoxResult.Yes)

                PrintInvoice = (MsgBox("Nyomtatja a számlákat?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Generálás") = MsgBoxResult.Yes)

                ' Each invoice is opened through the parent's FormBirth. It is exported via its
                ' print handler with a PrintEventArg, printed via the same handler with no
                ' arguments, and then closed.
                For Each InvID As Integer In InvoiceArrayList
                    Dim InvoiceForm As New daldelorInvoice(InvID, CaltaVik.Enums.FormTypes.Modify)
                    CType(Me.MdiParent, Object).FormBirth(InvoiceForm, Nothing)
                    If ExportInvoice Then
                        Dim PrintArg As New CaltaVik.EventArgs.PrintEventArg(False, CaltaVik.Enums.NavigatorButtons.Print)
                        InvoiceForm.daldelorInvoice__Print(Me, PrintArg)
                    End If
                    If PrintInvoice Then
                        InvoiceForm.daldelorInvoice__Print(Me, Nothing)
                        ' Once any invoice has been printed, the offer to view the invoices is
                        ' skipped.
                        PrintedAllInvoice = True
                    End If
                    InvoiceForm.Close()
                Next

                ' Viewing opens one invoice form per new id and leaves all of them open.
                If PrintedAllInvoice = False Then
                    If MsgBox("Megtekinti a számlákat?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Számlák") = MsgBoxResult.Yes Then
                        For Each InvID As Integer In InvoiceArrayList
                            Dim InvoiceForm As New daldelorInvoice(InvID, CaltaVik.Enums.FormTypes.Modify)
                            CType(Me.MdiParent, Object).FormBirth(InvoiceForm, Nothing)
                        Next
                    End If
                End If

            End If

            ' The rows are cleared and the adapter refills them with the kind's stored procedure
            ' set during initialization. Ticks are lost, and only the remaining candidates are
            ' shown.
            Me.ReservationViewDS.isvReservation.Rows.Clear()
            Me.ReservationViewDS.AcceptChanges()
            Me.isvReservationDA.Fill(Me.ReservationViewDS)
        End If


    End Sub

    ''' <summary>
    ''' Filters the loaded rows on the client side through the view's RowFilter; the database is not
    ''' queried again.
    ''' </summary>
    Private Sub RefreshBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshBTN.Click
        Dim sFilter As String = ""

        '# Dátum mezők ellenőrzése
        If IsDBNull(DateFrom.Value) Or IsDBNull(DateTo.Value) OrElse DateFrom.Value > DateTo.Value Then
            ' If either date is missing, or From is later than To, both fields are cleared and no
            ' date condition is applied.
            sFilter = ""

            DateFrom.Value = DBNull.Value
            DateTo.Value = DBNull.Value
        Else
            Dim dtFromOnly As Date = CDate(DateFrom.Value)
            ' The upper bound is the day after To and is exclusive, so all of the To day is
            ' included; for example, To on day 10 of month 3 becomes < '3/11/' followed by the
            ' year.
            Dim dtTo As Date = DateTo.Value.AddDays(1)
            Select Case _InvoiceType
                Case CaltaVik.Enums.InvoiceType.Default
                    sFilter = "res_DateTo>='" + dtFromOnly.Month.ToString + "/" + dtFromOnly.Day.ToString + "/" + dtFromOnly.Year.ToString + "'"
                    sFilter = sFilter + " AND res_DateTo<'" + dtTo.Month.ToString + "/" + dtTo.Day.ToString + "/" + dtTo.Year.ToString + "'"
                Case CaltaVik.Enums.InvoiceType.Advance
                    sFilter = "inv_PaymentDate>='" + dtFromOnly.Month.ToString + "/" + dtFromOnly.Day.ToString + "/" + dtFromOnly.Year.ToString + "'"
                    sFilter = sFilter + " AND inv_PaymentDate<'" + dtTo.Month.ToString + "/" + dtTo.Day.ToString + "/" + dtTo.Year.ToString + "'"
            End Select
        End If

        ' The user condition is added only for a non-null selection greater than 0, so 0 means all
        ' users.
        If Not IsDBNull(UserFilterCB.SelectedValue) Then
            If UserFilterCB.SelectedValue > 0 Then
                ' The date and user conditions are joined with AND when both are present.
                If sFilter.Length > 0 Then sFilter = sFilter + " AND "
                sFilter = sFilter + "user_TechId=" + UserFilterCB.SelectedValue.ToString
            End If
        End If

        ' An empty filter string removes any earlier filter and shows all loaded rows.
        Me.ReservationView.RowFilter = sFilter

    End Sub

    ''' <summary>
    ''' Starting the selection at 0 means the first refresh applies no user condition.
    ''' </summary>
    Private Sub daldelorGenerateInvoice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        UserFilterCB.SelectedValue = 0
    End Sub

#End Region

End Class
