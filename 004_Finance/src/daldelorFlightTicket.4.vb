' Drives the flight ticket data form, which is opened either on its own or from the
' daldelorInvoice form, where it works as a ticket picker. Initialization sets the navigation
' buttons and grid style for that caller, binds the ticket table with its segment, tax and payment
' child tables, loads the lookup lists and builds the list filter. The base DataForm then raises
' the handlers below as the user browses, searches, adds, edits, saves, deletes or copies. They
' share the current row of ParentTableCM, the @FilterSQL parameter of FlightTicketDA and the check
' digit editor CheckDigitNE. The child currency managers must exist before the form state changes,
' because the button logic counts their rows.
Imports CaltaVik
Imports CaltaVik.Globals
Imports CaltaVik.MiscFunctions
Imports CaltaVik.GUI
Imports C1.Win.C1Input
Imports CaltaVik.Enums

Partial Public Class daldelorFlightTicket
    Inherits DataForm

    Private Sub UpdateFilterSQL()

        ' Starts from empty so that clauses from an earlier call do not pile up.
        FlightTicketDA.SelectCommand.Parameters("@FilterSQL").Value = ("")
        ' With the box unchecked, only active tickets are listed, and SysActive records that
        ' choice.
        If InactiveTooCB.Checked = False Then
            FlightTicketDA.SelectCommand.Parameters("@FilterSQL").Value += (" AND ft_SysActive=1")
            SysActive = True
        Else
            SysActive = False
        End If

        ' Called from the invoice form, the list offers only tickets that have no invoice and are
        ' not marked ft_NotInvoice, whatever the check boxes say.
        If IsNothing(_CallForm) = False AndAlso _CallForm.Name = "daldelorInvoice" Then
            FlightTicketDA.SelectCommand.Parameters("@FilterSQL").Value += " AND ft_inv_UniId=0 AND ft_NotInvoice=0"
        End If
        'Office local or not
        Dim strSQL As String = "SELECT office_FilterFlightTickets FROM istOffice WHERE office_SysActive=1 AND office_TechId=" & MdiParent.OfficeTechId_View.ToString
        ' The office record's office_FilterFlightTickets flag decides whether the list is limited
        ' to the office being viewed.
        Dim off As Boolean = ExecuteScalar(strSQL, Nothing, False)
        If IsNothing(off) = False Then
            If off = True Then
                FlightTicketDA.SelectCommand.Parameters("@FilterSQL").Value += " AND ft_office_TechId=" & MdiParent.OfficeTechId_View.ToString
            End If
        End If
        If InvoicedTooCB.Checked = False Then
            FlightTicketDA.SelectCommand.Parameters("@FilterSQL").Value += " AND ft_inv_UniId=0 AND ft_NotInvoice=0"
        End If
        ' This clause is added on every call, so the list is always limited to the current
        ' QUALARA. For example, a QUALARA whose integer value is 3 adds " AND ft_qualara_UniId=3".
        FlightTicketDA.SelectCommand.Parameters("@FilterSQL").Value += " AND ft_qualara_UniId=" & CType(QUALARA, Integer).ToString
        ' A currUniId of zero or less leaves the currency unrestricted.
        If currUniId > 0 Then
            FlightTicketDA.SelectCommand.Parameters("@FilterSQL").Value += " AND ft_curr_UniId=" & currUniId.ToString
        End If

        If FlightTicketDA.SelectCommand.Parameters("@FilterSQL").Value.length > 0 Then
            ' Each clause is appended with a leading " AND ", so Substring(4) drops the first "
            ' AND". For example, " AND ft_SysActive=1 AND ft_qualara_UniId=3" becomes " ft_SysActive=1
            ' AND ft_qualara_UniId=3" for the parent table filter.
            ParentTableFilter = FlightTicketDA.SelectCommand.Parameters("@FilterSQL").Value.substring(4)
        Else
            ParentTableFilter = ""
        End If

    End Sub

    ''' <summary>
    ''' Runs once when the base form initializes. The search arrays are matched by position:
    ''' caption, column and width.
    ''' </summary>
    Private Sub daldelorFlightTicket__InitializeDataForm() Handles MyBase._InitializeDataForm

        'change labels for child lists
        InitSearch(New String() {"ID", "Repjegy szám", "Utas név", "Kiállítás dátuma"}, _
                                New String() {"ft_UniId", "ft_Number", "ft_PassangerName", "ft_MakeOutDate"}, _
                                New Short() {0, 100, 300, 150})

        If _CallForm Is Nothing Then
            ' Adding new tickets needs access right 85 and is offered only when the QUALARA is Amadeus
            ' WTDS.
            SetNaviButtons(True, GetAccess(85, Nothing) And QUALARA = Enums.SupportedQUALARA.AmadeusWTDS, GetAccess(86, Nothing), GetAccess(98, Nothing), True, False, True)
            ' Only the table style whose MappingName is "istFlightTicket" is used, so the two
            ' modes swap which of the two styles the grid shows.
            FlightTicketGrid.TableStyles(0).MappingName = ""
            FlightTicketGrid.TableStyles(1).MappingName = "istFlightTicket"
            InactiveTooCB.Visible = True
            InvoicedTooCB.Visible = True
            FilterOnBTN.Visible = False
            FilterOffBTN.Visible = False
            VoidButton.Visible = True
            RefundButton.Visible = True
        ElseIf _CallForm.Name = "daldelorInvoice" Then
            ' In picker mode adding is turned off, the filter buttons are shown, the invoice panel
            ' is hidden, and the grid is the only one made writable.
            SetNaviButtons(True, False, GetAccess(86, Nothing), GetAccess(98, Nothing), True, False, True)
            FlightTicketGrid.TableStyles(0).MappingName = "istFlightTicket"
            FlightTicketGrid.TableStyles(1).MappingName = ""
            InactiveTooCB.Visible = False
            InvoicedTooCB.Visible = False
            FilterOnBTN.Visible = True
            FilterOffBTN.Visible = True
            InvoicePanel.Visible = False
            FlightTicketGrid.ReadOnly = False
            VoidButton.Visible = False
            RefundButton.Visible = False
        End If

        FlightTicketGrid.DataSource = Nothing
        ' Tickets are sorted newest make-out date first, and by ticket number descending within
        ' the same date.
        SetParentDataSource(FlightTicketDA, "ft_MakeOutDate DESC, ft_Number DESC", "")
        ShowListWhileBrowsing(FlightTicketGrid, TabControl1)
        ' Segments, taxes and payments are each tied to the current ticket through ft_UniId and
        ' their own foreign key column.
        AddChildDataSource(FlightTicketDS1.istFlightTicketSegments, FlightTicketSegmentsDA, "ft_UniId", "ftseg_ft_UniId", True)
        AddChildDataSource(FlightTicketDS1.istFlightTicketTax, FlightTicketTaxDA, "ft_UniId", "fttax_ft_UniId", True)
        AddChildDataSource(FlightTicketDS1.istFlightTicketPayment, FlightTicketPaymentDA, "ft_UniId", "ftpay_ft_UniId", True)

        'get data for combos
        AddAssistantView("SELECT airline_UniId, airline_Name, airline_BSPCode, airline_QUALARACode FROM istAirline WHERE airline_SysActive=1 AND airline_important=1 ORDER BY airline_Name", _
                        FlightTicketDS1.istAirline, New Object() {0, "--- Üres ---", "", ""})
        ' The airline list's placeholder row has id 0, which Save treats as "no airline". Currency
        ' and QUALARA are loaded with an empty caption and -1, while the other lists use "--- Üres
        ' ---" and 1.
        AddAssistantView("SELECT * FROM istCurrency WHERE curr_SysActive=1", FlightTicketDS1.istCurrency, "", -1)
        AddAssistantView("SELECT * FROM istPaymentMode WHERE paymode_SysActive=1", FlightTicketDS1.istPaymentMode, "--- Üres ---", 1)
        AddAssistantView("SELECT * FROM istCountry WHERE country_SysActive=1 ORDER BY country_NameHun", FlightTicketDS1.istCountry, "--- Üres ---", 1)
        AddAssistantView("SELECT * FROM istClass", FlightTicketDS1.istClass, "--- Üres ---", 1)
        AddAssistantView("SELECT user_TechId, user_Name FROM istUser WHERE user_SysActive=1 ORDER BY user_Name", FlightTicketDS1.istUser, "--- Üres ---", 1)
        AddAssistantView("SELECT office_TechId, office_Name FROM istoffice WHERE office_SysActive=1 ORDER BY office_Name", FlightTicketDS1.istOffice, "--- Üres ---", 1)
        AddAssistantView("SELECT airport_UniId, airport_Name, airport_Code FROM istAirport WHERE airport_SysActive=1 AND airport_Important=1 ORDER BY airport_Code", FlightTicketDS1.istAirport, "--- Üres ---", 1)
        AddAssistantView("SELECT client_TechId, client_Name FROM istClient WHERE client_SysActive=1 ORDER BY client_Name", FlightTicketDS1.istClient, "--- Üres ---", 1)
        AddAssistantView("SELECT qualara_UniId, qualara_Name FROM istQUALARA ORDER BY qualara_Name", FlightTicketDS1.istQUALARA, "", -1)

        'set currency manager
        FlightTicketSegmentsCM = BindingContext(FlightTicketSegmentsView)
        ' These currency managers are read by the FormStateChanged handler, which enables the
        ' Modify and Delete buttons of a child list only when it has rows.
        FlightTicketTaxCM = BindingContext(FlightTicketTaxView)
        FlightTicketPaymentCM = BindingContext(PaymentView)

        'get SQL filter
        UpdateFilterSQL()
        ' Takes the first active center row. If there is no active center row, Rows(0) throws and
        ' initialization stops here.
        CenterRow = ExecuteReader("SELECT center_FTRegFeeToPrice, center_FTRegFeeToTAX, center_FTRegFeeSeparate, center_FTDiscountToPrice, center_FTDiscountSeparate, center_FlightTicketInvoicing FROM istCenter WHERE center_SysActive=1", Connection, Nothing, False, Nothing, -1).Rows(0)

        ' PercentCalc starts off, and the discount percentage field gets its tooltip.
        PercentCalc = False
        percToolTip = New ToolTip
        percToolTip.SetToolTip(n_ft_Discount2Percent, "Százalékos kedvezmény a repülőjegy árából")

        CurrencyTag = New ToolTip

    End Sub

    Private Sub daldelorFlightTicket__Copy(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles MyBase._Copy
        ' The selected tickets go to the caller through UserData. With none selected, the copy is
        ' cancelled. Mono: the tick clicked last stays in its cell until the cell is left, which the tool bar's Paste doesn't
        ' do; its line takes it first.
        FlightTicketGrid.EndEdit(DataGridBoolColumn1, FlightTicketGrid.CurrentRowIndex, False)
        ParentTableCM.EndCurrentEdit()
        ' Collects every loaded ticket whose selected column is 1, including rows hidden by the
        ' current row filter.
        Dim selRows As DataRow() = FlightTicketDS1.istFlightTicket.Select("selected=1")

        If selRows.Length = 0 Then
            MsgBox("Kérem válasszon ki legalább egy repülőjegyet!", MsgBoxStyle.Exclamation, "Hiba")
            e.Cancel = True
        Else
            e.UserData = selRows
        End If

    End Sub

    ''' <summary>
    ''' On every move to another ticket, fills the invoice fields, recomputes the check digit and
    ''' refreshes the buttons, the origin label and the counted totals.
    ''' </summary>
    Private Sub daldelorFlightTicket__PositionChanged() Handles MyBase._PositonChanged
        Dim taxDR As DataTable
        ' A positive ft_inv_UniId links the ticket to an invoice, whose number and make-out date
        ' are read by id.
        If ParentTableCM.Current("ft_inv_UniId") > 0 Then
            taxDR = New DataTable
            CaltaVik.Globals.ExecuteReader("SELECT inv_Number, inv_MakeOutDate, inv_paymode_UniId FROm istInvoice WHERE inv_UniId=" & ParentTableCM.Current("ft_inv_UniId").ToString, Nothing, taxDR, False, Nothing, -1)
            ' If no invoice row comes back, the fields keep the values of the previously shown
            ' ticket.
            If taxDR.Rows.Count > 0 Then
                inv_Number.Text = taxDR.Rows(0).Item("inv_Number")
                inv_MakeOutDate.Value = taxDR.Rows(0).Item("inv_MakeOutDate")
            End If
        Else
            inv_Number.Text = ""
            inv_MakeOutDate.Value = DBNull.Value
        End If

        'check digit
        Try
            ' The check digit is the ticket number mod 7. For example, "1234567890" gives 3. An
            ' empty or non-numeric number raises FormatException and shows 0.
            CheckDigitNE.Value = Long.Parse(ParentTableCM.Current("ft_Number")) Mod 7
        Catch ex As FormatException
            CheckDigitNE.Value = 0
        End Try

        SetAdditionalCommandButtons()
        UpdateOriginLabel()
        ' The first ticket's values came before the list (UpdateCountedFields): its total is counted here.
        UpdateCountedFields()
    End Sub

    Private Sub daldelorFlightTicket__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles MyBase._FormStateChanged
        ' AllowNew is on only while searching (the search row) or, on the standalone form, adding a record.
        If (e.FormState = FormStates.AddNew AndAlso _CallForm Is Nothing) OrElse e.FormState = FormStates.Search Then
            ParentView.AllowNew = True
        Else
            ParentView.AllowNew = False
        End If

        Select Case e.FormState
            ' Add buttons are always enabled in these states. Modify and Delete are enabled only
            ' for child lists that have rows, and this branch never disables them.
            Case FormStates.AddNew, FormStates.edit
                AddNewBTN.Enabled = True
                AddNewTaxBTN.Enabled = True
                AddPaymentBTN.Enabled = True
                If FlightTicketSegmentsCM.Count > 0 Then
                    ModifyBTN.Enabled = True
                    DeleteBTN.Enabled = True
                End If
                If FlightTicketTaxCM.Count > 0 Then
                    ModifyTaxBTN.Enabled = True
                    DeleteTaxBTN.Enabled = True
                End If
                If FlightTicketPaymentCM.Count > 0 Then
                    ModifyPaymentBTN.Enabled = True
                    DeletePaymentBTN.Enabled = True
                End If
                CheckDigitNE.Enabled = True
            ' With no record, every child button and the check digit editor are disabled, and the
            ' error marks are cleared.
            Case FormStates.empty
                AddNewBTN.Enabled = False
                ModifyBTN.Enabled = False
                DeleteBTN.Enabled = False
                AddNewTaxBTN.Enabled = False
                ModifyTaxBTN.Enabled = False
                DeleteTaxBTN.Enabled = False
                AddPaymentBTN.Enabled = False
                ModifyPaymentBTN.Enabled = False
                DeletePaymentBTN.Enabled = False
                CheckDigitNE.Enabled = False
                ClearErrors(True, False, False)
                CheckDigitTick.Visible = False
            Case FormStates.Search
                c_ft_Number.Focus()
        End Select
        ' The additional command buttons are refreshed in every state, including those not listed
        ' above.
        SetAdditionalCommandButtons()
    End Sub

    ''' <summary>
    ''' Prepares a fresh ticket row with default values before the user types.
    ''' </summary>
    Private Sub daldelorFlightTicket__AddNew() Handles MyBase._AddNew
        inv_Number.Text = ""
        inv_MakeOutDate.Value = DBNull.Value

        ' The make-out date comes from the database server's GETDATE(), not from the local clock.
        ParentTableCM.Current("ft_MakeOutDate") = CDate(ExecuteScalar("SELECT GETDATE()", Nothing, False))
        ParentTableCM.Current("ft_user_TechId") = MdiParent.User_View.TechId
        ParentTableCM.Current("ft_office_TechId") = MdiParent.OfficeTechID_Client
        ' New tickets are always recorded under the Amadeus WTDS QUALARA.
        ParentTableCM.Current("ft_qualara_UniId") = Enums.SupportedQUALARA.AmadeusWTDS
        ' Refresh pushes the values written to the current row out to the bound controls.
        ParentTableCM.Refresh()

        ' Resets the check digit, because the new row has no ticket number yet.
        CheckDigitNE.Value = 0
        c_ft_Number.Focus()
    End Sub

    Private Sub daldelorFlightTicket__Modify() Handles MyBase._Modify
        ' A user or office id of 0 is treated as unset and filled from the logged-in user and
        ' client office.
        If ParentTableCM.Current("ft_user_TechId") = 0 Then
            ParentTableCM.Current("ft_user_TechId") = MdiParent.User_View.TechId
        End If

        If ParentTableCM.Current("ft_office_TechId") = 0 Then
            ParentTableCM.Current("ft_office_TechId") = MdiParent.OfficeTechID_Client
        End If

        ' For tickets with a non-empty ft_ImportFile, the identity, price, airline, user and
        ' office fields and all child list buttons are locked for this edit.
        If ParentTableCM.Current("ft_ImportFile") <> "" Then
            c_ft_Number.Enabled = False
            CheckDigitNE.Enabled = False
            c_ft_PassangerName.Enabled = False
            c_ft_PassangerType.Enabled = False
            n_ft_Price.Enabled = False
            n_ft_curr_UniId.Enabled = False
            n_ft_Discount.Enabled = False
            n_ft_DiscountPercent.Enabled = False
            d_ft_MakeOutDate.Enabled = False
            n_ft_airlines_UniId.Enabled = False
            c_ft_ExchangeNumber.Enabled = False
            c_ft_Type.Enabled = False
            n_ft_user_TechId.Enabled = False
            n_ft_office_TechId.Enabled = False
            c_ft_MISRC.Enabled = False
            ft_ConnectingNumber.Enabled = False
            d_ft_MakeOutDate.Enabled = False
            AddNewBTN.Enabled = False
            ModifyBTN.Enabled = False
            DeleteBTN.Enabled = False
            AddNewTaxBTN.Enabled = False
            ModifyTaxBTN.Enabled = False
            DeleteTaxBTN.Enabled = False
            AddPaymentBTN.Enabled = False
            ModifyPaymentBTN.Enabled = False
            DeletePaymentBTN.Enabled = False
        End If

    End Sub

    Private Sub daldelorFlightTicket__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles MyBase._Delete
        ' The delete confirmation text is message 343.
        e.ConfirmMessage = GetMessage(343)
    End Sub

    Private Sub daldelorFlightTicket__Deleted(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles MyBase._Deleted
        ' Binding is resumed only while rows remain after the delete.
        If ParentTableCM.Count > 0 Then ParentTableCM.ResumeBinding()
    End Sub

    ''' <summary>
    ''' Every check runs even after one fails, so all invalid fields are marked at once. Any failure
    ''' sets e.Cancel and blocks the save.
    ''' </summary>
    Private Sub daldelorFlightTicket__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Save
        Dim type As String

        If ParentTableCM.Current("ft_Number") = "" Then
            ErrorProvider.SetError(c_ft_Number, GetMessage(344))
            e.Cancel = True
        End If

        If ParentTableCM.Current("ft_Number") <> "" Then
            Dim numValue As Long
            ' The number must parse as a Long, and its remainder mod 7 must match the entered
            ' check digit. For example, "1234567890" needs 3.
            If Not Long.TryParse(ParentTableCM.Current("ft_Number"), numValue) OrElse (numValue Mod 7) <> CheckDigitNE.Value Then
                ErrorProvider.SetError(CheckDigitNE, GetMessage(346))
                e.Cancel = True
            End If
        End If

        If ParentTableCM.Current("ft_Passangername") = "" Then
            ErrorProvider.SetError(c_ft_PassangerName, GetMessage(344))
            e.Cancel = True
        End If


        ' A zero price is rejected only while the price field is enabled and QUALARA is not
        ' Amadeus WTDS.
        If n_ft_Price.Enabled And ParentTableCM.Current("ft_Price") = 0 AndAlso Not QUALARA = Enums.SupportedQUALARA.AmadeusWTDS Then
            ErrorProvider.SetError(n_ft_Price, GetMessage(344))
            e.Cancel = True
        End If

        ' An airline id of 0 is the placeholder row of the airline list.
        If n_ft_airlines_UniId.Enabled And ParentTableCM.Current("ft_airlines_UniId") = 0 Then
            ErrorProvider.SetError(n_ft_airlines_UniId, GetMessage(344))
            e.Cancel = True
        End If

        type = ParentTableCM.Current("ft_Type")
        ' The ticket type must be "N" or "M" only when adding. Edited tickets are not checked.
        If FormState = Enums.FormStates.AddNew And type <> "N" And type <> "M" Then
            ErrorProvider.SetError(c_ft_Type, GetMessage(410))
            e.Cancel = True
        End If

    End Sub

    Private Sub daldelorFlightTicket__BeforeSearch() Handles MyBase._BeforeSearch
        ' The grid is unbound while searching and bound again once the search is over (ShowListWhileBrowsing).
        UnbindList(FlightTicketGrid, TabControl1)
        ' The search is typed into an empty search row, not over the current ticket.
        ParentView.AllowNew = True
    End Sub

    Private Sub daldelorFlightTicket_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts the form with no error marks.
        ClearErrors(True, False, False)
    End Sub

    Private Sub FilterOnBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FilterOnBTN.Click
        ' The filter is applied only if at least one row is ticked. Otherwise the view is left as
        ' it was.
        If FlightTicketDS1.istFlightTicket.Select("selected=1").Length > 0 Then ParentView.RowFilter = "selected=1"
    End Sub

    Private Sub FilterOffBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FilterOffBTN.Click
        ' Clears the row filter so all loaded tickets show again.
        ParentView.RowFilter = ""
    End Sub

    Private Sub InvoiceBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvoiceBTN.Click

        ' Opens the linked invoice in Modify mode with this form as its caller. Tickets without an
        ' invoice do nothing.
        If ParentTableCM.Current("ft_inv_UniId") > 0 Then
            Dim invForm As daldelorInvoice = New daldelorInvoice(ParentTableCM.Current("ft_inv_UniId"), Enums.FormTypes.Modify)
            MdiParent.FormBirth(invForm, Me)
        End If

    End Sub

End Class
