' Drives a data-entry screen for bookings: a parent list of bookings, three child lists (fares,
' passengers, segments) linked to it by fp_UniId, and several lookup tables loaded from active
' rows. Setup runs once in the InitializeDataForm handler, which picks the grid style by FormType,
' binds the parent with the invoiced filter and adds the child sources and lookups. After that,
' the form-state, add, modify, save and copy handlers keep the grid, the validation and the
' buttons in step with FormState. Each child tab has its own Add/Modify/Delete/Save/Cancel cycle
' with a tab state of its own. Opening a tab for input pushes the main window's navigator state
' onto the shared FormStateStack, and closing it pops that state back, so every open needs exactly
' one close.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports CaltaVik
Imports CaltaVik.Search

Partial Public Class daldelorFapadTicket
    Inherits CaltaVik.DataForm

#Region " Form Code "


    ''' <summary>
    ''' InitializeDataForm handler
    ''' </summary>
    Private Sub daldelorFapadTicket__InitializeDataForm() Handles Me._InitializeDataForm
        ' showFields, fieldNames and colSize are parallel arrays handed to InitSearch: each index
        ' pairs a shown caption with its column and its width, so a new search column must be
        ' added at the same position in all three; the ID column is given width 0.
        Dim showFields As String() = New String() {"ID", _
                                                   "Foglalás dátuma", _
                                                   "Foglalás lok. szám", _
                                                   "Foglaló", _
                                                   "Útvonal"}
        Dim fieldNames As String() = New String() {"fp_UniId", _
                                                  "fp_BookDate", _
                                                  "fp_LCC", _
                                                  "fp_BookerName", _
                                                  "fp_Route"}
        Dim colSize As Short() = New Short() {0, 100, 100, 200, 150}
        InitSearch(showFields, fieldNames, colSize)

        ' Exactly one of the two table styles carries the view's mapping name "isvFapadTicket" at
        ' a time, and that choice sets which columns the grid uses. As a child editing its parent,
        ' the grid is editable, takes no new parent rows and hides the invoiced box; in every
        ' other form type the grid is read-only and new rows are allowed.
        Select Case FormType
            Case CaltaVik.Enums.FormTypes.AS_CHILD_EDIT_PARENT
                SetNaviButtons(True, False, True, False, True, False, True)
                Me.DataGridTableStyle1.MappingName = ""
                Me.DataGridTableStyle5.MappingName = "isvFapadTicket"
                Me.DataGrid1.ReadOnly = False
                Me.ParentView.AllowNew = False
                InvoicedTooBTN.Visible = False

            Case Else
                SetNaviButtons(True, True, True, True, True, False, True)
                Me.DataGridTableStyle5.MappingName = ""
                Me.DataGridTableStyle1.MappingName = "isvFapadTicket"
                Me.DataGrid1.ReadOnly = True
                Me.ParentView.AllowNew = True
                InvoicedTooBTN.Visible = True

        End Select

        ' The parent list is sorted newest booking first. Mono: the list grid, bound as the records came, kept to row 1 (its
        ' ticks took no click); it is bound only while the list has records (ShowListWhileBrowsing).
        DataGrid1.DataSource = Nothing
        ' The parent adapter is given the sort "fp_BookDate DESC" and an empty third argument; the
        ' grid was unbound just before, so it does not show the old source while the new one is
        ' set up.
        SetParentDataSource( _
                FapadTicketDA, _
                "fp_BookDate DESC", _
                "" _
        )
        ShowListWhileBrowsing(DataGrid1, TabControl1)
        ' The invoiced box sets two things together: the local ParentTableFilter and the
        ' @InvoicedToo parameter of the select query. Unchecked gives the filter "inv_UniId=0" and
        ' parameter 0, so only bookings whose inv_UniId is 0 are listed; checked gives no filter
        ' and parameter 1. InvoicedTooBTN_CheckedChanged sets the same pair, so both places must
        ' change together.
        If InvoicedTooBTN.Checked Then
            ParentTableFilter = ""
            Me.FapadTicketDA.SelectCommand.Parameters("@InvoicedToo").Value = 1
        Else
            ParentTableFilter = "inv_UniId=0"
            Me.FapadTicketDA.SelectCommand.Parameters("@InvoicedToo").Value = 0
        End If

        ' Each child table is tied to the parent by the parent's fp_UniId and its own key column
        ' (fpfare_fp_UniId, fppass_fp_UniId, fpseg_fp_UniId); all three pass True as the last
        ' argument.
        AddChildDataSource( _
            FapadTicketDS1.istFapadTicketFare, _
            FapadTicketFareDA, _
            "fp_UniId", _
            "fpfare_fp_UniId", _
            True _
        )
        AddChildDataSource( _
            FapadTicketDS1.istFapadTicketPassenger, _
            FapadTicketPassengerDA, _
            "fp_UniId", _
            "fppass_fp_UniId", _
            True _
        )
        Me.AddChildDataSource( _
            FapadTicketDS1.istFapadTicketSegment, _
            FapadTicketSegmentDA, _
            "fp_UniId", _
            "fpseg_fp_UniId", _
            True _
        )

        ' The lookup tables are filled only from rows with SysActive=1. Payment mode and currency
        ' pass an empty text with -1, while airline, office, airport and person pass the "--- Üres
        ' ---" text with 1.
        AddAssistantView( _
            "SELECT paymode_UniId, paymode_NameHun FROM istPaymentMode WHERE paymode_SysActive=1", _
            FapadTicketDS1.istPaymentMode, _
            "", -1 _
        )
        AddAssistantView( _
            "SELECT airline_UniId, airline_Name FROM istAirline WHERE airline_SysActive=1 ORDER BY airline_Name", _
            FapadTicketDS1.istAirline, _
            "--- Üres ---", 1 _
        )
        AddAssistantView( _
            "SELECT curr_UniId, curr_Name FROM istCurrency WHERE curr_SysActive=1", _
            FapadTicketDS1.istCurrency, _
            "", -1 _
        )
        AddAssistantView( _
            "SELECT office_TechId, office_Name FROM istOffice WHERE office_SysActive=1 ORDER BY office_Name", _
            FapadTicketDS1.istOffice, _
            "--- Üres ---", 1 _
        )
        ' Only active airports flagged airport_Important=1 are loaded into istAirport, together
        ' with their code column.
        AddAssistantView( _
            "SELECT airport_UniId, airport_Name, airport_Code FROM istAirport WHERE airport_SysActive=1 AND airport_Important=1 ORDER BY airport_Name", _
            FapadTicketDS1.istAirport, _
            "--- Üres ---", 1 _
        )
        AddAssistantView( _
            "SELECT mist_UniId, mist_Name FROM istMister WHERE mist_SysActive=1 ORDER BY mist_Name", _
            FapadTicketDS1.istMister, _
            "--- Üres ---", 1 _
        )

        ' The three currency managers are held in fields so that the tab handlers can read Current
        ' and Position directly. The Update*CommandButtons methods read their Position, so these
        ' fields must be set before those methods are called.
        SegmentCM = BindingContext.Item(SegmentView)
        PassengerCM = BindingContext.Item(PassengerView)
        FareCM = BindingContext.Item(FareView)
        ' Mono: a read-only grid given the focus (a click, Tab) on an empty list that takes new rows edits a row it hasn't
        ' got (IndexOutOfRange; Tab ended the program); the lists take a new row only as one is added (Hozzáadás).
        SegmentView.AllowNew = False
        PassengerView.AllowNew = False
        FareView.AllowNew = False
    End Sub

    ''' <summary>
    ''' Refresh form state
    ''' </summary>
    Private Sub daldelorFapadTicket__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles Me._FormStateChanged
        ' On return to BROWSE the grid is rebound to the parent view and marks the booking shown (Mono's grid starts on
        ' row 1, where a click then changed nothing), leftover errors are cleared and every sub-list's buttons are
        ' refreshed to their read-only state.
        If Me.FormState = CaltaVik.Enums.FormStates.BROWSE Then
            DataGrid1.DataSource = Me.ParentView
            If DataGrid1.CurrentRowIndex <> ParentTableCM.Position Then DataGrid1.CurrentRowIndex = ParentTableCM.Position
            ClearErrorsRecursive(Me, ErrorProvider, False, False)
            UpdatePassengerCommandButtons()
            UpdateSegmentCommandButtons()
            UpdateFareCommandButtons()
        End If
        ' When the form enters COPY, the cursor goes to the c_fp_LCC field.
        If Me.FormState = CaltaVik.Enums.FormStates.COPY Then
            Me.c_fp_LCC.Focus()
        End If
        ' The invoice and supplier buttons are enabled only in BROWSE with a current booking
        ' (Position is -1 on an empty list). The position-changed handler repeats these two lines,
        ' so both state changes and row moves keep the buttons right.
        InvoiceBTN.Enabled = ParentTableCM.Position > -1 And Me.FormState = CaltaVik.Enums.FormStates.BROWSE
        SupplierButton.Enabled = ParentTableCM.Position > -1 And Me.FormState = CaltaVik.Enums.FormStates.BROWSE
    End Sub


    ''' <summary>
    ''' AddNew handler
    ''' </summary>
    Private Sub daldelorFapadTicket__AddNew() Handles Me._AddNew
        ' Defaults go into the new row before the sub-list buttons are refreshed. The refresh then
        ' sees FormState ADDNEW and enables each tab's Add button.
        Me.FillDefaultValues()
        UpdatePassengerCommandButtons()
        UpdateSegmentCommandButtons()
        UpdateFareCommandButtons()
        Me.c_fp_LCC.Focus()
    End Sub

    ''' <summary>
    ''' Modify handler
    ''' </summary>
    Private Sub daldelorFapadTicket__Modify() Handles Me._Modify
        ' Entering MODIFY enables the sub-lists' Add, and also Modify and Delete wherever a row is
        ' current.
        UpdatePassengerCommandButtons()
        UpdateSegmentCommandButtons()
        UpdateFareCommandButtons()
        Me.c_fp_LCC.Focus()
    End Sub

    ''' <summary>
    ''' The checks run in order, and the first one that fails throws InputErrorException carrying a
    ''' control and a message. The catch marks that control with the ErrorProvider and sets e.Cancel
    ''' to stop the save. Example: a booking with locator and date filled but no fares stops at the
    ''' fare check, the error is shown on TabControl1, and the passenger check is never reached.
    ''' </summary>
    Private Sub daldelorFapadTicket__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Save
        Try
            ClearErrorsRecursive(Me, ErrorProvider, False, False)
            If Me.ParentTableCM.Current("fp_LCC") = "" Then Throw New InputErrorException(c_fp_LCC, "Kötelező mező")
            If IsDBNull(Me.ParentTableCM.Current("fp_BookDate")) Then Throw New InputErrorException(fp_BookDate, "Kötelező mező")
            If Me.FareView.Count = 0 Then Throw New InputErrorException(Me.TabControl1, "Díj(ak) felvitele kötelező.")
            If Me.PassengerView.Count = 0 Then Throw New InputErrorException(Me.TabControl1, "Utas(ok) felvitele kötelező.")
        Catch ex As InputErrorException
            Me.ErrorProvider.SetError(ex.ctrl, ex.msg)
            e.Cancel = True
        End Try
    End Sub

    Private Sub daldelorFapadTicket__Copy(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles Me._Copy
        ' Copy works on rows ticked with selected=1 in the loaded list, not on the current row.
        ' The selected rows are handed on through e.UserData. With none ticked the copy is
        ' cancelled. Mono: the tick clicked last stays in its cell until the cell is left, which the tool bar's Paste doesn't
        ' do; its line takes it first.
        DataGrid1.EndEdit(DataGridBoolColumn1, DataGrid1.CurrentRowIndex, False)
        ' EndCurrentEdit commits the current row's pending edit to the table, so the Select below
        ' sees the last tick; without it the row being edited would still report its old selected
        ' value.
        ParentTableCM.EndCurrentEdit()
        ' Select filters every loaded row of isvFapadTicket, not just the one on screen, so ticks
        ' on several rows are all copied.
        Dim selectedRows As DataRow() = Me.FapadTicketDS1.isvFapadTicket.Select("selected=1")
        If selectedRows.Length = 0 Then
            MsgBox("Kérem válasszon ki legalább egy foglalást!", MsgBoxStyle.Exclamation, "Hiba")
            e.Cancel = True
        Else
            e.UserData = selectedRows
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Same enabling rule as in the form-state handler, applied here on every move of the parent
    ''' position.
    ''' </summary>
    Private Sub daldelorFapadTicket__PositonChanged() Handles Me._PositonChanged
        InvoiceBTN.Enabled = ParentTableCM.Position > -1 And Me.FormState = CaltaVik.Enums.FormStates.BROWSE
        SupplierButton.Enabled = ParentTableCM.Position > -1 And Me.FormState = CaltaVik.Enums.FormStates.BROWSE
    End Sub

    Private Sub daldelorFapadTicket_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono: a DataGrid on a tab page not shown yet refuses a current cell (AddNew) until it has its window.
        For Each Grid As DataGrid In New DataGrid() {DataGrid1, SegmentsGrid, PassengerGrid, FareGrid}
            ' The text returned is thrown away; reading Handle is done only so that each grid's
            ' window gets created.
            Grid.Handle.ToString()
        Next

        ClearErrorsRecursive(Me, ErrorProvider, False, False)
        ' The segment tab starts in BROWSE, so its first button update shows Add/Modify/Delete
        ' rather than Save/Cancel.
        SegmentTabpageState = CaltaVik.Enums.FormStates.BROWSE
    End Sub

#Region " Cities "

    '/*****************************************************************************************************************************
    '* Procedure     : fp_BookerZip_Validated
    '* Created       : 19990901
    '* Comments      : Looking up the related city name
    '*****************************************************************************************************************************/
    Private Sub fp_BookerZip_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles fp_BookerZip.Validated
        ' Validated comes after the binding has pushed the typed zip into the row, so
        ' Current("fp_BookerZip") already holds the new value. The looked-up city is written into
        ' the row, and Refresh makes the bound city box show it.
        Me.ParentTableCM.Current("fp_BookerCity") = GetCityNameByZip(Me.ParentTableCM.Current("fp_BookerZip"))
        Me.ParentTableCM.Refresh()
    End Sub
    '/*****************************************************************************************************************************
    '* Procedure     : fp_InvoiceZip_Validated
    '* Created       : 19990901
    '* Comments      : Looking up the related city name
    '*****************************************************************************************************************************/
    Private Sub fp_InvoiceZip_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Does the same zip-to-city lookup for the invoice address columns.
        Me.ParentTableCM.Current("fp_InvoiceCity") = GetCityNameByZip(Me.ParentTableCM.Current("fp_InvoiceZip"))
        Me.ParentTableCM.Refresh()
    End Sub


#End Region


    Private Sub InvoiceBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvoiceBTN.Click
        Dim ChildForm As Finance.daldelorInvoice
        ' The invoice opens only when the booking has one (inv_UniId > 0). It opens as CHILD_ONLY
        ' through the MDI parent's FormBirth, with this form as its owner; when inv_UniId is 0
        ' nothing happens.
        If Me.ParentTableCM.Current("inv_UniId") > 0 Then
            ChildForm = New Finance.daldelorInvoice(Me.ParentTableCM.Current("inv_UniId"), CaltaVik.Enums.FormTypes.CHILD_ONLY)
            Me.MdiParent.FormBirth(ChildForm, Me)
        End If
    End Sub

    Private Sub InvoicedTooBTN_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvoicedTooBTN.CheckedChanged
        ' The filter and the query's parameter follow the box together, as the screen sets them when it opens.
        ParentTableFilter = IIf(InvoicedTooBTN.Checked, "", "inv_UniId=0")
        Me.FapadTicketDA.SelectCommand.Parameters("@InvoicedToo").Value = IIf(InvoicedTooBTN.Checked, 1, 0)
        ' The reload is needed because the parameter changes only what the next query returns; the
        ' rows already loaded stay as they are until the reload runs.
        Reload_ParentTable()
    End Sub

#Region " Segments "

    ''' <summary>
    ''' The tab state is set to ADDNEW before the button update so that only Save and Cancel show.
    ''' OpenInputSegments pushes the navigator state, and SaveBTN_Click or CancelBTN_Click pops it
    ''' back through CloseInputSegments.
    ''' </summary>
    Private Sub AddNewBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewBTN.Click
        AddNewLine(SegmentsGrid, SegmentView)
        Me.SegmentTabpageState = CaltaVik.Enums.FormStates.ADDNEW
        OpenInputSegments()
        UpdateSegmentCommandButtons()
    End Sub

    ''' <summary>
    ''' Edits the current segment in place; no row is added.
    ''' </summary>
    Private Sub ModifyBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyBTN.Click
        Me.SegmentTabpageState = CaltaVik.Enums.FormStates.MODIFY
        OpenInputSegments()
        UpdateSegmentCommandButtons()
    End Sub

    Private Sub DeleteBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteBTN.Click
        If MsgBox("Törölhető a szegmens?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Me.Text) = MsgBoxResult.Yes Then
            ' Delete is enabled only when Position > -1, so RemoveAt always gets a real row.
            ' RecalculateRoute is called after every change to the segment list, here and after a
            ' segment save.
            SegmentCM.RemoveAt(SegmentCM.Position)
            RecalculateRoute()
            UpdateSegmentCommandButtons()
        End If
    End Sub

    Private Sub SaveBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBTN.Click
        Try
            ClearErrorsRecursive(Me.SegmentTabPage, ErrorProvider, False, False)
            ' An airport or airline id of 0 counts as no choice made. If any check fails, the
            ' steps after it are skipped, so the tab stays in input state with the error shown;
            ' the form-level save is not involved.
            If Me.SegmentCM.Current("fpseg_departureairport_UniId") = 0 Then Throw New InputErrorException(fpseg_departureairport_UniId, "Kötelező mező")
            If Me.SegmentCM.Current("fpseg_arrivalairport_UniId") = 0 Then Throw New InputErrorException(fpseg_arrivalairport_UniId, "Kötelező mező")
            If Me.SegmentCM.Current("fpseg_airline_UniId") = 0 Then Throw New InputErrorException(fpseg_airline_UniId, "Kötelező mező")
            If IsDBNull(Me.SegmentCM.Current("fpseg_Date")) Then Throw New InputErrorException(fpseg_Date, "Kötelező mező")
            If Me.SegmentCM.Current("fpseg_Class") = "" Then Throw New InputErrorException(fpseg_Class, "Kötelező mező")

            ' Each airport code is copied from the text its airport box shows into the row's code
            ' column, before EndCurrentEdit commits the row.
            Me.SegmentCM.Current("departureairport_Code") = Me.fpseg_departureairport_UniId.Text
            Me.SegmentCM.Current("arrivalairport_Code") = Me.fpseg_arrivalairport_UniId.Text
            Me.SegmentCM.EndCurrentEdit()

            ' The route is recalculated only after the commit, so it sees the saved segment.
            RecalculateRoute()

            ' The tab state goes back to BROWSE before closing and updating, so the update shows
            ' Add/Modify/Delete again.
            Me.SegmentTabpageState = CaltaVik.Enums.FormStates.BROWSE
            CloseInputSegments()
            UpdateSegmentCommandButtons()

        Catch ex As InputErrorException
            Me.ErrorProvider.SetError(ex.ctrl, ex.msg)
        End Try

    End Sub


    Private Sub CancelBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBTN.Click
        ' Drops the uncommitted changes to the current segment, then clears the errors and returns
        ' the tab to BROWSE in the same order as a save.
        SegmentCM.CancelCurrentEdit()
        ClearErrorsRecursive(Me.SegmentTabPage, ErrorProvider, False, False)
        Me.SegmentTabpageState = CaltaVik.Enums.FormStates.BROWSE
        CloseInputSegments()
        UpdateSegmentCommandButtons()
    End Sub

    '/**********************************/
    '/* Enable input fields
    '/**********************************/
    Private Sub OpenInputSegments()
        ' The main window's navigator state is saved on FormStateStack and set to INPUT while the
        ' tab is open. The matching close pops it back, so an open without a close, or a close
        ' without an open, leaves the stack shared by the three tabs out of step.
        OpenCloseInput(SegmentTabPage, True, "INPUT", "CONTROL")
        Me.SegmentsGrid.ResetBindings()
        Me.FormStateStack.Push(CType(Me.MdiParent, CaltaVik.MainForm).NavigatorState)
        CType(Me.MdiParent, CaltaVik.MainForm).NavigatorState = Enums.FormStates.INPUT
    End Sub
    Private Sub CloseInputSegments()
        OpenCloseInput(SegmentTabPage, False, "INPUT", "CONTROL")
        Me.SegmentsGrid.Refresh()
        ' Pop returns an Object, so CInt turns the saved navigator state back into a number.
        CType(Me.MdiParent, CaltaVik.MainForm).NavigatorState = CInt(Me.FormStateStack.Pop)
    End Sub

    '/**********************************/
    '/* Segment command buttons
    '/**********************************/
    Private Sub UpdateSegmentCommandButtons()
        ' In BROWSE the three edit buttons are shown but enabled only while the whole form is in
        ' ADDNEW or MODIFY, and Modify and Delete also need a current segment. Example: with the
        ' form in MODIFY and no segments, only Add is enabled; with the form in BROWSE, none are.
        ' In input state only Save and Cancel are shown.
        If Me.SegmentTabpageState = CaltaVik.Enums.FormStates.BROWSE Then
            Me.SaveBTN.Visible = False
            Me.CancelBTN.Visible = False
            Me.AddNewBTN.Visible = True
            Me.ModifyBTN.Visible = True
            Me.DeleteBTN.Visible = True
            Me.AddNewBTN.Enabled = (Me.FormState = CaltaVik.Enums.FormStates.ADDNEW) Or (Me.FormState = CaltaVik.Enums.FormStates.MODIFY)
            Me.ModifyBTN.Enabled = Me.SegmentCM.Position > -1 And ((Me.FormState = CaltaVik.Enums.FormStates.ADDNEW) Or (Me.FormState = CaltaVik.Enums.FormStates.MODIFY))
            Me.DeleteBTN.Enabled = Me.SegmentCM.Position > -1 And ((Me.FormState = CaltaVik.Enums.FormStates.ADDNEW) Or (Me.FormState = CaltaVik.Enums.FormStates.MODIFY))
        Else
            Me.SaveBTN.Visible = True
            Me.CancelBTN.Visible = True
            Me.AddNewBTN.Visible = False
            Me.ModifyBTN.Visible = False
            Me.DeleteBTN.Visible = False
        End If
    End Sub

#End Region

#Region " Passengers "

    Private Sub AddPassengerBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewPassengerBTN.Click
        ' Follows the same add cycle as the segment tab, using the passenger grid, view and tab
        ' state.
        AddNewLine(PassengerGrid, PassengerView)
        Me.PassengerTabpageState = CaltaVik.Enums.FormStates.ADDNEW
        OpenInputPassenger()
        UpdatePassengerCommandButtons()
    End Sub

    Private Sub ModifyPassengerBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyPassengerBTN.Click
        Me.PassengerTabpageState = CaltaVik.Enums.FormStates.MODIFY
        OpenInputPassenger()
        UpdatePassengerCommandButtons()
    End Sub

    Private Sub DeletePassengerBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeletePassengerBTN.Click
        If MsgBox("Törölhető az utas?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Me.Text) = MsgBoxResult.Yes Then
            PassengerCM.RemoveAt(PassengerCM.Position)
            UpdatePassengerCommandButtons()
        End If
    End Sub

    Private Sub SavePassengerBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavePassengerBTN.Click
        Try
            ClearErrorsRecursive(Me.PassengerTabPage, ErrorProvider, False, False)
            ' A passenger needs a name; nothing else is checked before the commit.
            If Me.PassengerCM.Current("fppass_Name") = "" Then Throw New InputErrorException(fppass_Name, "Kötelező mező")
            PassengerCM.EndCurrentEdit()
            PassengerTabpageState = CaltaVik.Enums.FormStates.BROWSE
            CloseInputPassenger()
            UpdatePassengerCommandButtons()
            ' Fare totals are recalculated after a passenger is saved as well as after a fare is
            ' saved.
            RecalculateFareTotals()
        Catch ex As InputErrorException
            Me.ErrorProvider.SetError(ex.ctrl, ex.msg)
        End Try
    End Sub

    Private Sub CancelPassengerBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelPassengerBTN.Click
        ' Cancelling drops the uncommitted passenger changes and pops the navigator state through
        ' CloseInputPassenger.
        Me.PassengerCM.CancelCurrentEdit()
        ClearErrorsRecursive(Me.PassengerTabPage, ErrorProvider, False, False)
        PassengerTabpageState = CaltaVik.Enums.FormStates.BROWSE
        CloseInputPassenger()
        Me.UpdatePassengerCommandButtons()
    End Sub

    '/**********************************/
    '/* Enable input fields
    '/**********************************/
    Private Sub OpenInputPassenger()
        ' Same push/pop pairing as the segment tab; CloseInputPassenger holds the matching Pop.
        OpenCloseInput(PassengerTabPage, True, "INPUT", "CONTROL")
        Me.PassengerGrid.ResetBindings()
        Me.FormStateStack.Push(CType(Me.MdiParent, CaltaVik.MainForm).NavigatorState)
        CType(Me.MdiParent, CaltaVik.MainForm).NavigatorState = Enums.FormStates.INPUT
    End Sub
    Private Sub CloseInputPassenger()
        OpenCloseInput(PassengerTabPage, False, "INPUT", "CONTROL")
        Me.PassengerGrid.Refresh()
        CType(Me.MdiParent, CaltaVik.MainForm).NavigatorState = CInt(Me.FormStateStack.Pop)
    End Sub

    '/**********************************/
    '/* Passenger command buttons
    '/**********************************/
    Private Sub UpdatePassengerCommandButtons()
        ' Same enabling rules as the segment buttons; in input state, Save and Cancel are also
        ' enabled explicitly.
        If Me.PassengerTabpageState = CaltaVik.Enums.FormStates.BROWSE Then
            Me.SavePassengerBTN.Visible = False
            Me.CancelPassengerBTN.Visible = False
            Me.AddNewPassengerBTN.Visible = True
            Me.ModifyPassengerBTN.Visible = True
            Me.DeletePassengerBTN.Visible = True
            Me.AddNewPassengerBTN.Enabled = (Me.FormState = CaltaVik.Enums.FormStates.ADDNEW) Or (Me.FormState = CaltaVik.Enums.FormStates.MODIFY)
            Me.ModifyPassengerBTN.Enabled = Me.PassengerCM.Position > -1 And ((Me.FormState = CaltaVik.Enums.FormStates.ADDNEW) Or (Me.FormState = CaltaVik.Enums.FormStates.MODIFY))
            Me.DeletePassengerBTN.Enabled = Me.PassengerCM.Position > -1 And ((Me.FormState = CaltaVik.Enums.FormStates.ADDNEW) Or (Me.FormState = CaltaVik.Enums.FormStates.MODIFY))
        Else
            Me.SavePassengerBTN.Visible = True
            Me.CancelPassengerBTN.Visible = True
            Me.AddNewPassengerBTN.Visible = False
            Me.ModifyPassengerBTN.Visible = False
            Me.DeletePassengerBTN.Visible = False
            Me.SavePassengerBTN.Enabled = True
            Me.CancelPassengerBTN.Enabled = True
        End If
    End Sub

#End Region

#Region " fares "

    Private Sub AddNewFareBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewFareBTN.Click
        ' Follows the same add cycle for fares, with FareTabpageState deciding which buttons show.
        AddNewLine(FareGrid, FareView)
        Me.FareTabpageState = CaltaVik.Enums.FormStates.ADDNEW
        OpenInputFare()
        UpdateFareCommandButtons()
    End Sub

    Private Sub ModifyFareBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyFareBTN.Click
        Me.FareTabpageState = CaltaVik.Enums.FormStates.MODIFY
        OpenInputFare()
        UpdateFareCommandButtons()
    End Sub

    Private Sub DeleteFareBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteFareBTN.Click
        If MsgBox("Törölhető az díj?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Me.Text) = MsgBoxResult.Yes Then
            ' Delete is enabled only when FareCM.Position > -1, so the removed row always exists.
            Me.FareCM.RemoveAt(Me.FareCM.Position)
            UpdateFareCommandButtons()
        End If
    End Sub

    Private Sub SaveFareBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveFareBTN.Click
        Try
            ClearErrorsRecursive(Me.FareTabPage, ErrorProvider, False, False)
            ' A base fare of 0 counts as missing, so a fare row cannot be saved with a zero base
            ' fare.
            If Me.FareCM.Current("fpfare_BaseFare") = 0 Then Throw New InputErrorException(fpfare_BaseFare, "Kötelező mező")
            FareCM.EndCurrentEdit()
            FareTabpageState = CaltaVik.Enums.FormStates.BROWSE
            CloseInputFare()
            Me.UpdateFareCommandButtons()
            ' Totals are recalculated after the commit and after the tab has closed, so they
            ' include the saved fare.
            RecalculateFareTotals()
        Catch ex As InputErrorException
            Me.ErrorProvider.SetError(ex.ctrl, ex.msg)
        End Try
    End Sub

    Private Sub CancelFareBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelFareBTN.Click
        ' Drops the uncommitted fare changes and returns the tab to BROWSE.
        Me.FareCM.CancelCurrentEdit()
        ClearErrorsRecursive(Me.FareTabPage, ErrorProvider, False, False)
        Me.FareTabpageState = CaltaVik.Enums.FormStates.BROWSE
        CloseInputFare()
        Me.UpdateFareCommandButtons()
    End Sub

    Private Sub OpenInputFare()
        ' Same push/pop pairing on FormStateStack as the other two tabs.
        OpenCloseInput(FareTabPage, True, "INPUT", "CONTROL")
        Me.FareGrid.ResetBindings()
        Me.FormStateStack.Push(CType(Me.MdiParent, CaltaVik.MainForm).NavigatorState)
        CType(Me.MdiParent, CaltaVik.MainForm).NavigatorState = Enums.FormStates.INPUT
    End Sub
    Private Sub CloseInputFare()
        OpenCloseInput(FareTabPage, False, "INPUT", "CONTROL")
        Me.FareGrid.Refresh()
        CType(Me.MdiParent, CaltaVik.MainForm).NavigatorState = CInt(Me.FormStateStack.Pop)
    End Sub

    Private Sub UpdateFareCommandButtons()
        If Me.FareTabpageState = CaltaVik.Enums.FormStates.BROWSE Then
            Me.SaveFareBTN.Visible = False
            Me.CancelFareBTN.Visible = False
            Me.AddNewFareBTN.Visible = True
            Me.ModifyFareBTN.Visible = True
            Me.DeleteFareBTN.Visible = True
            ' Same rules as the other tabs: edits are allowed only while the whole form is in
            ' ADDNEW or MODIFY, and Modify and Delete also need a current fare.
            Me.AddNewFareBTN.Enabled = (Me.FormState = CaltaVik.Enums.FormStates.ADDNEW) Or (Me.FormState = CaltaVik.Enums.FormStates.MODIFY)
            Me.ModifyFareBTN.Enabled = Me.FareCM.Position > -1 And ((Me.FormState = CaltaVik.Enums.FormStates.ADDNEW) Or (Me.FormState = CaltaVik.Enums.FormStates.MODIFY))
            Me.DeleteFareBTN.Enabled = Me.FareCM.Position > -1 And ((Me.FormState = CaltaVik.Enums.FormStates.ADDNEW) Or (Me.FormState = CaltaVik.Enums.FormStates.MODIFY))
        Else
            Me.SaveFareBTN.Visible = True
            Me.CancelFareBTN.Visible = True
            Me.AddNewFareBTN.Visible = False
            Me.ModifyFareBTN.Visible = False
            Me.DeleteFareBTN.Visible = False
            Me.SaveFareBTN.Enabled = True
            Me.CancelFareBTN.Enabled = True
        End If
    End Sub

#End Region

#Region " FillDefaultValues "

    Private Sub FillDefaultValues()
        ' A new booking is the office's it is booked in.
        Me.ParentTableCM.Current("fp_office_TechId") = CInt(CType(MdiParent, Object).OfficeTechID_Client)
        Me.ParentTableCM.Refresh()
    End Sub

#End Region


End Class
