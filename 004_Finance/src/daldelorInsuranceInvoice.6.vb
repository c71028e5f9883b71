' Drives the insurance invoice form for one insurance company (insco_TechId), through the event
' handlers of the CaltaVik DataForm base. _InitializeDataForm runs first: it builds the search
' filter from the office and finance year chosen in the MDI parent, binds the invoice header and
' its detail lines, and loads the lookup lists. Load then reads the number of printed copies and
' puts the company name in the title. Position and state changes decide, from the current record's
' storno, printed and price values, which navigator buttons and commands are enabled. Print, save,
' paste and delete act on ParentTableCM.Current.
Imports CaltaVik.Enums

Partial Public Class daldelorInsuranceInvoice
    Inherits CaltaVik.DataForm

    '------------------------------------------------------------------------------
    ' Létrehozza a SearchView-ot
    '------------------------------------------------------------------------------
    Private Sub daldelorInsuranceInvoice__InitializeDataForm() Handles Me._InitializeDataForm
        ' Collects "column=value AND " pieces; the last piece, added at SetParentDataSource, has
        ' no trailing AND and closes the text. For office 3 and company 7 the result is
        ' "insinv_office_TechId=3 AND  insinv_insco_TechId=7".
        Dim SearchCriteria As String = ""

        ' With no office chosen, or with a single record opened by ID, the query parameter gets 0
        ' and no office condition is added. Or evaluates both sides, which is harmless here.
        If MdiParent.OfficeTechId_View = 0 Or ID > 0 Then
            InsuranceInvoiceDA.SelectCommand.Parameters("@office_TechId").Value = 0
        Else
            SearchCriteria = SearchCriteria & "insinv_office_TechId=" & _
                MdiParent.OfficeTechId_View.ToString & " AND "
            InsuranceInvoiceDA.SelectCommand.Parameters("@office_TechId").Value = _
                MdiParent.OfficeTechId_View
        End If

        ' Same rule as the office filter: the year of issue (KiallitasEv, the year of
        ' insinv_MakeOutDate) is only used when a finance year is set and no single record is opened.
        If MdiParent.FinanceYear = 0 Or ID > 0 Then
            InsuranceInvoiceDA.SelectCommand.Parameters("@FinanceYear").Value = 0
        Else
            SearchCriteria = SearchCriteria & "KiallitasEv=" & _
                MdiParent.FinanceYear.ToString & " AND "
            InsuranceInvoiceDA.SelectCommand.Parameters("@FinanceYear").Value = _
                MdiParent.FinanceYear
        End If

        ' The three arrays are parallel: caption, column and width for each search column. ID gets
        ' width 0, and each other column gets 100.
        InitSearch( _
            New String() {"ID", "Sorszám", "Számlaösszeg", _
                "Vevő neve", "Irányítószám", "Helység", "Cím", "Számla kelte"}, _
            New String() {"insinv_UniId", "insinv_Number", "insinv_Price", _
                "insinv_Name", "insinv_PostCode", "insinv_City", "insinv_Address", "insinv_MakeOutDate"}, _
            New Int16() {0, 100, 100, 100, 100, 100, 100, 100})

        ' The company filter is applied in every case, even when ID opens one record.
        InsuranceInvoiceDA.SelectCommand.Parameters("@insco_TechId").Value = insco_TechId

        ' All seven navigator flags start enabled; PositonChanged later passes computed values for
        ' the third and fourth flags (Modify, Delete).
        SetNaviButtons(True, True, True, True, True, True, True)

        ' Records are ordered by year of issue, then by invoice number.
        SetParentDataSource(InsuranceInvoiceDA, "KiallitasEv, insinv_Number", SearchCriteria & _
            " insinv_insco_TechId=" & insco_TechId.ToString)

        ' Detail lines are linked to the header by insinv_UniId = insinvdet_insinv_UniId.
        AddChildDataSource(InsuranceInvoiceDS1.istInsuranceInvoiceDetail, _
            InsuranceInvoiceDetailDA, "insinv_UniId", "insinvdet_insinv_UniId", True)

        AddAssistantView("SELECT country_UniId, country_NameHun FROM istCountry ORDER BY country_NameHun", _
            InsuranceInvoiceDS1.istCountry, "--- Üres ---", 1)
        AddAssistantView("SELECT user_UniId, user_TechId, user_Name FROM istUser WHERE user_SysActive=1 ORDER BY user_Name", _
            InsuranceInvoiceDS1.istUser, "--- Üres ---", 2)
        AddAssistantView("SELECT office_UniId, office_TechId, office_Name, office_PostCode, office_City, office_Address, office_NorrivikCode FROM istOffice WHERE office_SysActive=1 ORDER BY office_Name", _
            InsuranceInvoiceDS1.istOffice, "--- Üres ---", 2)
        ' Payment modes are limited to the four listed UniIds. This list gets no "--- Üres ---"
        ' entry, so an empty payment mode cannot be picked.
        AddAssistantView("SELECT paymode_UniId, paymode_NameHun FROM istPaymentMode WHERE paymode_SysActive=1 AND (paymode_UniId=1 OR paymode_UniId=2 OR paymode_UniId=4 OR paymode_UniId=8) ORDER BY paymode_NameHun", _
            InsuranceInvoiceDS1.istPaymentMode, "", -1)
        AddAssistantView("SELECT insco_UniId, insco_TechId, insco_Name, insco_CompanyName, insco_PostCode, insco_city_UniId, insco_Address, insco_Telephone, insco_TAXNumber FROM istInsuranceCompany WHERE insco_SysActive=1 ORDER BY insco_Name", _
            InsuranceInvoiceDS1.istInsuranceCompany, "--- Üres ---", 2)
        AddAssistantView("SELECT city_UniId, city_Name, city_Postcode FROM istCity WHERE city_SysActive=1 ORDER BY city_Name", InsuranceInvoiceDS1.istCity, "--- Üres ---", 1)

        ' DetailCM tracks the detail lines of the current invoice; the Save handler uses its Count
        ' to require at least one line.
        DetailCM = Me.BindingContext(DetailView)
        ' Mono: the lines grid, its last line removed while current (Cancel Detail of a new line, Delete Detail), stays past its
        ' lines and fails on the next click or key (error reports, then the program ended): it is bound again. The handler runs
        ' after the list manager's.
        AddHandler DetailView.ListChanged, Sub(s As Object, e As System.ComponentModel.ListChangedEventArgs) KeepOnRows(DetailGrid, DetailView, e)
    End Sub

    '------------------------------------------------------------------------------
    ' Az Új állapot felvitelének előkészítése
    '------------------------------------------------------------------------------
    Private Sub daldelorInsuranceInvoice__AddNew() Handles Me._AddNew
        ' Detail buttons are reset before the default values are filled, so a new invoice starts
        ' with the lines in view mode.
        initDetailButtons()

        FillDefaultValues()

        c_insinv_Name.Focus()
    End Sub

    '------------------------------------------------------------------------------
    ' Módosítás módban a láthatóságok beállítása
    '------------------------------------------------------------------------------
    Private Sub daldelorInsuranceInvoice__Modify() Handles Me._Modify
        initDetailButtons()
    End Sub

    '------------------------------------------------------------------------------
    ' Vissza a lekérdezés állapotba
    '------------------------------------------------------------------------------
    Private Sub daldelorInsuranceInvoice__Canceled() Handles Me._Canceled
        ' Rerunning the position logic restores the storno label and the Modify/Delete buttons for
        ' the record shown after the cancel.
        ClearErrors() : daldelorInsuranceInvoice__PositonChanged()
    End Sub

    '------------------------------------------------------------------------------
    ' Visszatérés a lekérdezés állapotba
    '------------------------------------------------------------------------------
    Private Sub daldelorInsuranceInvoice__SearchCanceled() Handles Me._SearchCanceled
        daldelorInsuranceInvoice__PositonChanged()
    End Sub

    '------------------------------------------------------------------------------
    ' Állapot  változásának lekezelése
    '------------------------------------------------------------------------------
    Private Sub daldelorInsuranceInvoice__FormStateChanged(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles Me._FormStateChanged
        ' New and Search detach the finance info grid (ParentId -1) and hide the storno label,
        ' because no saved invoice is current. Every state except View disables PayInBTN.
        Select Case FormState
            Case FormStates.[New]
                FinanceInfoGridInsurance1.ParentId = -1

                StornoLabel.Visible = False

                PayInBTN.Enabled = False

            Case FormStates.View

                CalculatePayedAndRemainder()

            Case FormStates.Modify

                PayInBTN.Enabled = False

            Case FormStates.Search

                FinanceInfoGridInsurance1.ParentId = -1

                StornoLabel.Visible = False

                PayInBTN.Enabled = False

        End Select

        ' Runs after each state branch, so the detail buttons follow every state change.
        initDetailButtons()
    End Sub

    '------------------------------------------------------------------------------
    ' Nyomtatás lekezelése
    '------------------------------------------------------------------------------
    Private Sub daldelorInsuranceInvoice__Print(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.PrintEventArg) Handles Me._Print

        ' Both currency names come from the current invoice's insinv_curr_UniId. The short name
        ' fills two header fields, and the long name follows the price written in words.
        Dim Currency As String = CStr(CaltaVik.Globals.ExecuteScalar("SELECT curr_Name from istCurrency where curr_UniId=" & ParentTableCM.Current("insinv_curr_UniId"), Nothing, False))
        Dim LongCurrency As String = CStr(CaltaVik.Globals.ExecuteScalar("SELECT curr_Longname from istCurrency where curr_UniId=" & ParentTableCM.Current("insinv_curr_UniId"), Nothing, False))
        Dim VoucherNr As String
        Dim HeaderFields() As String = {"Betusitve", "Szamlaszam", "Peldany", "Penznem", "Penznem2", "FoglalasSzam", "PoziSzam", "StornozottSzamlaDatuma"}

        ' VoucherNr holds the first active bank account number whose currency UniId is 1, and it
        ' is printed in the "Szamlaszam" header field.
        VoucherNr = CStr(CaltaVik.Globals.ExecuteScalar("SELECT TOP 1 bankacc_AccountNumber FROM istBankAccount WHERE bankacc_SysActive=1 AND bankacc_curr_UniId=1", Nothing, False))

        ' HeaderValues is parallel to HeaderFields and must keep the same order and count: eight
        ' values for eight fields.
        Dim HeaderValues() As String = {CaltaVik.Globals.ConvertWord(ParentTableCM.Current("insinv_Price").ToString) & " " & LongCurrency, _
               VoucherNr, _InvoiceIssueNr.ToString, Currency, Currency, ParentTableCM.Current("FoglalasSzam"), ParentTableCM.Current("PoziSzam"), _
               GetInsuranceInvoiceMakeoutDate()}
        Dim daldelorPrint As CaltaVik.daldelorPrintView
        Dim key As String

        key = ""

        ' This check runs after the currency and account queries. With a copy count of 0 nothing
        ' is printed and the insinv_Printed flag is left unchanged.
        If _InvoiceIssueNr < 1 Then
            MsgBox("Nincs beállítva biztosítási számlapéldány. Ellenőrizze a Központ képernyőn!", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, Text)
            Exit Sub
        End If

        ' The IssueNr table is cleared first, so a second print does not carry copy rows over from
        ' the first one.
        InsuranceInvoiceDS1.IssueNr.Rows.Clear()
        ' Builds one row per copy. With _InvoiceIssueNr = 3 the rows are Nr 1..3, with texts "1/3
        ' számú példány", "Példány/Issue: 1/3" and so on, each tied to the current invoice UniId.
        For i As Byte = 1 To _InvoiceIssueNr
            Dim IssueNrRow As InsuranceInvoiceDS.IssueNrRow

            IssueNrRow = CType(InsuranceInvoiceDS1.IssueNr.NewRow, InsuranceInvoiceDS.IssueNrRow)
            IssueNrRow.Nr = i
            IssueNrRow.inv_UniId = ParentTableCM.Current.Item("insinv_UniId")
            IssueNrRow.IssueTextHun = i.ToString & "/" & _InvoiceIssueNr.ToString & " számú példány"
            IssueNrRow.IssueTextEng = "Példány/Issue: " & i.ToString & "/" & _InvoiceIssueNr.ToString
            IssueNrRow.IssueTextGer = i.ToString & "/" & _InvoiceIssueNr.ToString & " Példány/Exemplare"
            IssueNrRow.IssueTextFra = i.ToString & "/" & _InvoiceIssueNr.ToString & " Példány/Exemplaire"
            InsuranceInvoiceDS1.IssueNr.AddIssueNrRow(IssueNrRow)
        Next

        ' The statement is handed to the print view as its key. It sets insinv_Printed, which
        ' PositonChanged reads to disable Modify.
        key = "UPDATE istInsuranceInvoice SET insinv_Printed=1, insinv_PrintCount=insinv_PrintCount+1 WHERE insinv_UniId=" & _
            ParentTableCM.Current("insinv_UniId").ToString

        ' The selection formula limits the report to the current invoice.
        daldelorPrint = New CaltaVik.daldelorPrintView("BiztositasSzamla.rpt", _
            InsuranceInvoiceDS1, "{isvInsuranceInvoice.insinv_UniId}=" & _
            ParentTableCM.Current("insinv_UniId").ToString, _
            HeaderFields, HeaderValues, key, Nothing, Nothing, Nothing, "", 0, 0, 0, 0)
        daldelorPrint.RefreshAfterPrint = AddressOf RefreshAfterPrint

        ' Browse opens the preview as a child form. PrintDirect and Export do their work and close
        ' the view at once. Other buttons leave the view unused.
        Select Case e.NavigatorBTN
            Case NavigatorButtons.Browse
                MdiParent.FormBirth(daldelorPrint, Me)
            Case NavigatorButtons.PrintDirect
                daldelorPrint.Print() : daldelorPrint.Close()
            Case NavigatorButtons.Export
                daldelorPrint.Export() : daldelorPrint.Close()
        End Select
    End Sub

    '------------------------------------------------------------------------------
    ' Törlés esetén a ConfirmMessage kitöltése
    '------------------------------------------------------------------------------
    Private Sub daldelorInsuranceInvoice__Delete(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Delete
        e.ConfirmMessage = CaltaVik.Globals.GetMessage(457)
    End Sub

    '------------------------------------------------------------------------------
    ' A kijelölt sor törlése után elvégzendő műveletek
    '------------------------------------------------------------------------------
    Private Sub daldelorInsuranceInvoice__Deleted(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Deleted
        ' Listeners registered on InvoiceModified get the UniId of the current record; with no
        ' listener nothing is raised.
        If Not IsNothing(InvoiceModified) Then
            InvoiceModified(ParentTableCM.Current("insinv_UniId"))
        End If

        ' After a delete the form moves to the first record.
        _Move(NavigatorButtons.First)
    End Sub

    '------------------------------------------------------------------------------
    ' Pozíció változás lekezelése (button-ok állapota)
    '------------------------------------------------------------------------------
    Public Sub daldelorInsuranceInvoice__PositonChanged() Handles Me._PositonChanged
        ' StatusBarNeeded is always True here, so the label's visibility follows only the form's
        ' Visible.
        Dim StatusBarNeeded As Boolean = True

        ' With no records nothing is changed, and the buttons keep their previous state.
        If ParentTableCM.Count > 0 Then
            ' A set insinv_Storno shows "Stornózva". Otherwise a filled insinv_StornoDate shows
            ' "Stornó". With neither, the label is hidden.
            If CType(ParentTableCM.Current("insinv_Storno"), Boolean) Then
                StornoLabel.Text = "Stornózva"
                StornoLabel.Visible = StatusBarNeeded And Visible
            Else
                If Not IsDBNull(ParentTableCM.Current("insinv_StornoDate")) Then
                    StornoLabel.Text = "Stornó"
                    StornoLabel.Visible = StatusBarNeeded And Visible
                Else
                    StornoLabel.Visible = False
                End If
            End If

            Dim ModifyEnabled, DeleteEnabled As Boolean

            ' Modify needs a non-negative price, no storno and no print. Delete needs only the
            ' first two. A printed invoice of 1000 can be deleted but not modified; one of -1000
            ' can be neither.
            ModifyEnabled = ParentTableCM.Current("insinv_Price") >= 0 And Not ParentTableCM.Current("insinv_Storno") And Not ParentTableCM.Current("insinv_Printed")

            DeleteEnabled = ParentTableCM.Current("insinv_Price") >= 0 And Not ParentTableCM.Current("insinv_Storno")

            ' Both the MDI commands and the form's navigator get the same flags, so menu and
            ' buttons agree.
            MdiParent.Modify_Command.enabled = ModifyEnabled
            MdiParent.Delete_Command.enabled = DeleteEnabled

            SetNaviButtons(True, True, ModifyEnabled, DeleteEnabled, True, True, True)

            CalculatePayedAndRemainder()
        End If
    End Sub

    '------------------------------------------------------------------------------
    ' Mentés lekezelése
    '------------------------------------------------------------------------------
    Private Sub daldelorInsuranceInvoice__Save(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Save
        ' When AllSaveCheckDisabled is set, the save goes through with no field or line checks.
        If Not AllSaveCheckDisabled Then
            ValidateFormData()
            ' ValidateFormData marks errors on ErrorProvider, and any counted error cancels the
            ' save.
            If CaltaVik.Globals.GetObjectErrorCounter(Me, ErrorProvider, False, False, True) > 0 Then
                e.Cancel = True
                Exit Sub
            End If

            ' An invoice with no lines is refused, and the Detail tab is brought forward so the
            ' user can add one.
            If DetailCM.Count = 0 Then
                TabControl1.SelectedTab = DetailTabPage
                MsgBox("Vigyen fel legalább egy számlatételt!", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Biztosítás számla")
                e.Cancel = True
                Exit Sub
            End If
        End If

    End Sub

    '------------------------------------------------------------------------------
    ' Copy funkció alkalmazása
    '------------------------------------------------------------------------------
    Private Sub daldelorInsuranceInvoice__Paste(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles Me._Paste
        ' Name and country come from the picked client row. The three address fields come from its
        ' postal address, so each address part is read from the same address type.
        ParentTableCM.Current.Item("insinv_Name") = e.DataRowView("client_Name")
        ParentTableCM.Current.Item("insinv_country_UniId") = e.DataRowView("client_country_UniId")
        ParentTableCM.Current.Item("insinv_PostCode") = e.Avail.GetAddress(CaltaVik.Avail.AddressType.Post).PostCode
        ParentTableCM.Current.Item("insinv_City") = e.Avail.GetAddress(CaltaVik.Avail.AddressType.Post).City
        ParentTableCM.Current.Item("insinv_Address") = e.Avail.GetAddress(CaltaVik.Avail.AddressType.Post).Address

        ' Refresh pushes the new values into the bound controls, and the earlier errors are
        ' cleared because the fields have changed.
        ParentTableCM.Refresh()
        ClearErrors()
    End Sub

    '------------------------------------------------------------------------------
    ' Mentés után elvégzendő műveletek
    '------------------------------------------------------------------------------
    Private Sub daldelorInsuranceInvoice__Saved(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Saved
        If Not IsNothing(InvoiceModified) Then
            InvoiceModified(ParentTableCM.Current("insinv_UniId"))
        End If
    End Sub

    '------------------------------------------------------------------------------
    ' Frissítés gomb lekezelése
    '------------------------------------------------------------------------------
    Private Sub daldelorInsuranceInvoice__Refresh(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles Me._Refresh
        ' Refresh recalculates the paid and remaining amounts and reloads the finance grid.
        CalculatePayedAndRemainder()
        FinanceInfoGridInsurance1.RefreshGrid()
    End Sub

    '------------------------------------------------------------------------------
    ' Formra belépéskor
    '------------------------------------------------------------------------------
    Private Sub daldelorInsuranceInvoice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearErrors()
        ' Under Mono a grid on a tab page not shown yet has no window, and a line added to its list
        ' (the invoice selection adds its policies) can't become its current cell without one.
        Dim DetailGridWindow As IntPtr = DetailGrid.Handle
        ' The copy count is read from the active center record of the current center and converted
        ' to Byte (0–255). A 0 here blocks printing later.
        _InvoiceIssueNr = CByte(CaltaVik.Globals.ExecuteScalar("SELECT center_InsuranceInvoiceCopy FROM istCenter WHERE center_sysactive=1 AND center_TechId=" & MdiParent.CenterTechID.ToString, Connection, False))
        ' Looks up the company in istInsuranceCompany, the table the assistant view query targets.
        ' Select(...)(0) needs a row with this insco_TechId.
        Me.Text = Me.Text + InsuranceInvoiceDS1.istInsuranceCompany.Select("insco_TechId=" + insco_TechId.ToString)(0)("insco_CompanyName")
        initDetailButtons()
    End Sub

    '------------------------------------------------------------------------------
    ' Esedékesség beállítása
    '------------------------------------------------------------------------------
    Private Sub insinv_payment_UniId_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles insinv_payment_UniId.Validated
        ' Only payment mode 2 sets the deadline, to 8 days after the make-out date: a make-out on
        ' the 10th gives the 18th. Other modes leave the deadline unchanged.
        If ParentTableCM.Current("insinv_payment_UniId") = 2 Then
            ParentTableCM.Current("insinv_DeadlineDate") = ParentTableCM.Current("insinv_MakeOutDate").AddDays(8)
            ParentTableCM.Refresh()
        End If
    End Sub

    Private Sub ImportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportButton.Click
        ' The client menu opens 18 pixels below the top of the button.
        ClientMenu.ShowContextMenu(ImportButton, New Point(0, 18))
    End Sub

    Private Sub ImportClient_Menu_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ImportClient_Menu.Click
        MdiParent.FormBirth(New daldelorClient(ClientType.Helping, FormTypes.Avail), Me)
    End Sub

    Private Sub ClientDelete_Menu_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ClientDelete_Menu.Click
        ' Clears the client fields pasted in by the Paste handler; the country goes to 0 rather
        ' than empty.
        ParentTableCM.Current.Item("insinv_Name") = ""
        ParentTableCM.Current.Item("insinv_country_UniId") = 0
        ParentTableCM.Current.Item("insinv_PostCode") = ""
        ParentTableCM.Current.Item("insinv_City") = ""
        ParentTableCM.Current.Item("insinv_Address") = ""

        ParentTableCM.Refresh()
    End Sub

    '------------------------------------------------------------------------------
    ' Detail Button-ok láthatóságának és hozzáférhetőségének beállítása
    '------------------------------------------------------------------------------
    Private Sub setDetailButtonsMode(ByVal editmode As Boolean)
        ' In edit mode only Save/Cancel are shown; otherwise only Add/Modify/Delete.
        AddNewDetailBTN.Visible = Not editmode
        ModifyDetailBTN.Visible = Not editmode
        DeleteDetailBTN.Visible = Not editmode
        SaveDetailBTN.Visible = editmode
        SaveDetailBTN.Enabled = editmode
        CancelDetailBTN.Visible = editmode
        CancelDetailBTN.Enabled = editmode

        ' The form state is saved on entering detail editing and restored on leaving it. Calls
        ' must therefore alternate True/False: two True calls in a row would save Detail as the
        ' old state.
        If editmode Then
            insinvdet_InsNumber.Focus()
            _oldFormState = FormState
            FormState = FormStates.Detail
        Else
            FormState = _oldFormState
        End If

        ' Opens or closes the inputs on the detail tab to match editmode.
        CaltaVik.Globals.OpenCloseInput(DetailTabPage, editmode, "INPUT", "CONTROL")
    End Sub

End Class
