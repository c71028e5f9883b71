' Edits the finance settings of the current center row through a data-bound form that shares
' ParentTableCM.Current as the record being edited. At initialization, lookup queries fill the
' CenterDS tables behind the combo boxes, and the form is bound to SetFinanceDA. Checkboxes choose
' which parts appear in the flight ticket and Fapad ticket invoice texts, and each change rebuilds
' a sample preview. Saving checks the chosen parts and the receipt/invoice order options, then
' copies the discount radio choice into the row. Click handlers write into the row only while
' FormState is Edit, and leaving for Browse clears the error marks.
Imports CaltaVik

Partial Public Class daldelorSetFinance
    Inherits CaltaVik.DataForm

    Private Sub center_FTinvoiceNumber_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles center_FTinvoiceNumber.CheckedChanged
        UpdateFlightticketInvoicePattern()
    End Sub

    Private Sub center_FTinvoicePassanger_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles center_FTinvoicePassanger.CheckedChanged
        UpdateFlightticketInvoicePattern()
    End Sub

    Private Sub center_FTinvoiceRealizeService_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles center_FTinvoiceRealizeService.CheckedChanged
        UpdateFlightticketInvoicePattern()
    End Sub

    Private Sub center_FTinvoicePretence_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles center_FTinvoicePretence.CheckedChanged
        UpdateFlightticketInvoicePattern()
    End Sub

    Private Sub center_FTInvoiceRoute_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles center_FTInvoiceRoute.CheckedChanged
        UpdateFlightticketInvoicePattern()
    End Sub

    Private Sub center_FTInvoiceComment_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles center_FTInvoiceComment.CheckedChanged
        UpdateFlightticketInvoicePattern()
    End Sub

    ''' <summary>
    ''' Rebuilds the preview from scratch using fixed sample values, so the text shows the order the
    ''' parts will take. That order comes from this If sequence, not from the order of clicks. For
    ''' example, checking only number and route gives "1234567890 BUD-&gt;LHR-&gt;BUD ". With
    ''' nothing checked, the preview is empty.
    ''' </summary>
    Private Sub UpdateFlightticketInvoicePattern()
        FlightticketInvoicePattern.Text = ""
        If center_FTinvoiceNumber.Checked Then
            FlightticketInvoicePattern.Text &= "1234567890 "
        End If
        If center_FTinvoicePassanger.Checked Then
            FlightticketInvoicePattern.Text &= "Teszt Elek "
        End If
        If center_FTinvoiceRealizeService.Checked Then
            FlightticketInvoicePattern.Text &= "Menetrendszerinti légi személyszállítás "
        End If
        If center_FTinvoicePretence.Checked Then
            FlightticketInvoicePattern.Text &= "Légi személyszállítás "
        End If
        If center_FTInvoiceRoute.Checked Then
            FlightticketInvoicePattern.Text &= "BUD->LHR->BUD "
        End If
        If center_FTInvoiceComment.Checked Then
            FlightticketInvoicePattern.Text &= "megjegyzés"
        End If
    End Sub

    ''' <summary>
    ''' Works like the flight ticket preview, but in a different fixed order that starts with the
    ''' service. For example, checking service and airline gives "Repülőjegy Malév ". Each part
    ''' except the last one in this list ends with a space.
    ''' </summary>
    Private Sub UpdateFapadTicketInvoicePattern()
        FapadTicketInvoicePattern.Text = ""
        If center_FPinvoiceRealizeService.Checked Then
            FapadTicketInvoicePattern.Text &= "Repülőjegy "
        End If
        If center_FPinvoiceNumber.Checked Then
            FapadTicketInvoicePattern.Text &= "EJMC8XK "
        End If
        If center_FPinvoicePassanger.Checked Then
            FapadTicketInvoicePattern.Text &= "Teszt Elek "
        End If
        If center_FPinvoiceAirline.Checked Then
            FapadTicketInvoicePattern.Text &= "Malév "
        End If
        If center_FPinvoiceRoute.Checked Then
            FapadTicketInvoicePattern.Text &= "BUD->LHR "
        End If
    End Sub

    Private Sub center_FPinvoiceRealizeService_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles center_FPinvoiceRealizeService.CheckedChanged
        UpdateFapadTicketInvoicePattern()
    End Sub

    Private Sub center_FPinvoiceNumber_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles center_FPinvoiceNumber.CheckedChanged
        UpdateFapadTicketInvoicePattern()
    End Sub

    Private Sub center_FPinvoicePassanger_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles center_FPinvoicePassanger.CheckedChanged
        UpdateFapadTicketInvoicePattern()
    End Sub

    Private Sub center_FPinvoiceAirline_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles center_FPinvoiceAirline.CheckedChanged
        UpdateFapadTicketInvoicePattern()
    End Sub

    Private Sub center_FPinvoiceRoute_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles center_FPinvoiceRoute.CheckedChanged
        UpdateFapadTicketInvoicePattern()
    End Sub

    Private Sub daldelorSetFinance__InitializeDataForm() Handles Me._InitializeDataForm
        SetNaviButtons(False, False, True, False, False, False, True)
        ' Each lookup query fills its CenterDS table and adds a placeholder entry such as "- Üres
        ' -". The trailing integer is passed through as given.
        AddAssistantView("SELECT bookkeep_UniId, bookkeep_Name FROM istBookKeeper WHERE bookkeep_SysActive=1 ORDER BY bookkeep_Name", CenterDS.istBookKeeper, "- Üres -", 1)
        AddAssistantView("SELECT invtype_UniId, invtype_Name FROM istInvoiceType WHERE invtype_SysActive=1", CenterDS.istInvoiceType, "", -1)
        AddAssistantView("SELECT realserv_TechId, realserv_pretence_TechId, realserv_Name=CASE WHEN istRealizeService.realserv_Comment IS NULL THEN istRealizeService.realserv_Name WHEN istRealizeService.realserv_Comment='' THEN istRealizeService.realserv_Name ELSE istRealizeService.realserv_Name+' ('+istRealizeService.realserv_Comment+')' END FROM istRealizeService WHERE realserv_SysActive=1 AND realserv_Active=1 ORDER BY realserv_Name", CenterDS.istRealizeService, "--- Üres ---", 2)
        ' This table takes a full placeholder row instead of a text, with 0 for each id column and
        ' the placeholder text as the name.
        AddAssistantView("SELECT pretence_TechId, pretence_Name, pretence_UniId, pretence_pretencetype_UniId FROM istPretence WHERE pretence_SysActive=1 ORDER BY pretence_Name", CenterDS.istPretence, New Object() {0, "--- Üres ---", 0, 0})
        AddAssistantView("SELECT curr_UniId, curr_Name FROM istCurrency WHERE curr_SysActive=1", CenterDS.istCurrency, "", -1)
        AddAssistantView("SELECT tokenstat_UniId, tokenstat_Name FROM istTokenStatus", CenterDS.istTokenStatus, "--- Változatlan ---", 1)
        AddAssistantView("SELECT office_TechId, office_Name FROM istOffice WHERE office_SysActive=1 ORDER BY office_Name", CenterDS.istOffice, "--- Üres ---", 1)
        ' Binds the form's parent record to SetFinanceDA, using center_Name as the field the call
        ' receives.
        SetParentDataSource(SetFinanceDA, "center_Name", "")
    End Sub

    Private Sub daldelorSetFinance__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Save
        ' The flags are read from the bound row, not from the checkboxes. If all six are off, the
        ' save is cancelled and the flight ticket tab is shown. The Fapad check below still runs,
        ' so both errors can appear in one pass. When both fail, the Fapad tab is the one left
        ' selected.
        If Not ParentTableCM.Current("center_FTinvoiceNumber") _
            And Not ParentTableCM.Current("center_FTinvoicePassanger") _
            And Not ParentTableCM.Current("center_FTinvoiceRealizeService") _
            And Not ParentTableCM.Current("center_FTinvoicePretence") _
            And Not ParentTableCM.Current("center_FTInvoiceRoute") _
            And Not ParentTableCM.Current("center_FTInvoiceComment") Then
            ErrorProvider.SetError(FlightticketInvoicePattern, "A minta beállítása érvénytelen, válasszon ki legalább egy komponenst!")
            e.Cancel = True
            TabControl1.SelectedTab = TicketTabPage
        Else
            ErrorProvider.SetError(FlightticketInvoicePattern, "")
        End If

        ' Same rule for the five Fapad ticket parts: at least one must be set, or the save is
        ' cancelled.
        If Not ParentTableCM.Current("center_FPinvoiceRealizeService") _
            And Not ParentTableCM.Current("center_FPinvoiceNumber") _
            And Not ParentTableCM.Current("center_FPinvoicePassanger") _
            And Not ParentTableCM.Current("center_FPinvoiceAirline") _
            And Not ParentTableCM.Current("center_FPinvoiceRoute") Then
            ErrorProvider.SetError(FapadTicketInvoicePattern, "A minta beállítása érvénytelen, válasszon ki legalább egy komponenst!")
            e.Cancel = True
            TabControl1.SelectedTab = FapadTabPage
        Else
            ErrorProvider.SetError(FapadTicketInvoicePattern, "")
        End If

        ' The two receipt/invoice order options are mutually exclusive, so checking both cancels
        ' the save and marks both controls with message 202. There is no Else branch here; these
        ' marks are removed by ClearErrors when the form returns to Browse.
        If center_CashReceiptandInvoice.Checked AndAlso center_InvoiceandCashReceipt.Checked Then
            ErrorProvider.SetError(center_CashReceiptandInvoice, CaltaVik.Globals.GetMessage(202))
            ErrorProvider.SetError(center_InvoiceandCashReceipt, CaltaVik.Globals.GetMessage(202))
            e.Cancel = True
        End If

        ' Maps the radio buttons to center_PackageDiscount values 1, 2 or 3. If none is checked,
        ' the stored value is left unchanged. This runs even when an earlier check cancelled the
        ' save.
        If Kedv1RB.Checked Then
            ParentTableCM.Current.Item("center_PackageDiscount") = 1
        End If
        If Kedv2RB.Checked Then
            ParentTableCM.Current.Item("center_PackageDiscount") = 2
        End If
        If Kedv3RB.Checked Then
            ParentTableCM.Current.Item("center_PackageDiscount") = 3
        End If
    End Sub

    Private Sub daldelorSetFinance__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles Me._FormStateChanged
        ' Browse clears the validation marks from an earlier failed save. Entering Edit syncs the
        ' storno checkbox's enabled state with the advance invoice flag.
        If FormState = CaltaVik.Enums.FormStates.Browse Then
            ClearErrors()
        End If
        If FormState = CaltaVik.Enums.FormStates.Edit Then
            CheckReservationStornoInvoiceAdvance()
        End If
    End Sub

    ''' <summary>
    ''' Handles Click rather than CheckedChanged, so it reacts to the user's clicks and not to
    ''' binding updates. The order option and center_InvoiceRequired are written into the row
    ''' together. Unchecking also clears the InvoiceRequired checkbox.
    ''' </summary>
    Private Sub center_CashReceiptandInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles center_CashReceiptandInvoice.Click
        If FormState = CaltaVik.Enums.FormStates.Edit Then
            ParentTableCM.Current.Item("center_CashReceiptandInvoice") = center_CashReceiptandInvoice.Checked
            ParentTableCM.Current.Item("center_InvoiceRequired") = center_CashReceiptandInvoice.Checked
            If Not ParentTableCM.Current.Item("center_CashReceiptandInvoice") Then
                center_InvoiceRequired.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the handler above for the opposite order, tying center_ReceiptRequired to
    ''' center_InvoiceandCashReceipt.
    ''' </summary>
    Private Sub center_InvoiceandCashReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles center_InvoiceandCashReceipt.Click
        If FormState = CaltaVik.Enums.FormStates.Edit Then
            ParentTableCM.Current.Item("center_InvoiceandCashReceipt") = center_InvoiceandCashReceipt.Checked
            ParentTableCM.Current.Item("center_ReceiptRequired") = center_InvoiceandCashReceipt.Checked
            If Not ParentTableCM.Current.Item("center_InvoiceandCashReceipt") Then
                center_ReceiptRequired.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' The reverse of the mapping done at save: when the record changes, the stored discount 1, 2
    ''' or 3 selects its radio button. Any other value leaves the radios as they were.
    ''' </summary>
    Private Sub daldelorSetFinance__PositonChanged() Handles Me._PositonChanged
        If ParentTableCM.Current.Item("center_PackageDiscount") = 1 Then
            Kedv1RB.Checked = True
        End If
        If ParentTableCM.Current.Item("center_PackageDiscount") = 2 Then
            Kedv2RB.Checked = True
        End If
        If ParentTableCM.Current.Item("center_PackageDiscount") = 3 Then
            Kedv3RB.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Writes the flag into the row before the check runs, so the storno flag is cleared in the
    ''' same row when the advance invoice is turned off.
    ''' </summary>
    Private Sub center_InvoiceAdvance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles center_InvoiceAdvance.Click
        If FormState = CaltaVik.Enums.FormStates.Edit Then
            ParentTableCM.Current.Item("center_InvoiceAdvance") = center_InvoiceAdvance.Checked
            CheckReservationStornoInvoiceAdvance()
        End If
    End Sub

    ''' <summary>
    ''' The storno advance option only applies when advance invoicing is on. Its checkbox is enabled
    ''' only in that case. Turning advance invoicing off forces the stored storno flag to False, so
    ''' a hidden True cannot be saved.
    ''' </summary>
    Private Sub CheckReservationStornoInvoiceAdvance()
        center_ReservationStornoInvoiceAdvance.Enabled = center_InvoiceAdvance.Checked
        If Not center_InvoiceAdvance.Checked Then
            ParentTableCM.Current("center_ReservationStornoInvoiceAdvance") = False
        End If
    End Sub

    ''' <summary>
    ''' Builds both previews from the checkbox states present at load, since the CheckedChanged
    ''' handlers only update them after a change. It also removes any error marks.
    ''' </summary>
    Private Sub daldelorSetFinance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ToolTip1.SetToolTip(center_PaymentDeadlineText, CaltaVik.Globals.GetMessage(460))
        UpdateFlightticketInvoicePattern()
        UpdateFapadTicketInvoicePattern()
        ClearErrors()
    End Sub

    ''' <summary>
    ''' This requires the form to be hosted in an daldelorMain; any other parent makes the cast fail
    ''' after a successful save.
    ''' </summary>
    Private Sub daldelorSetFinance__Saved(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Saved
        CType(Me.ParentForm, daldelorMain).CheckBookkeeper()
    End Sub

    ''' <summary>
    ''' Resets every control that the save validation can mark, so the list must grow if the save
    ''' handler marks new controls.
    ''' </summary>
    Private Sub ClearErrors()
        ErrorProvider.SetError(FapadTicketInvoicePattern, "")
        ErrorProvider.SetError(FlightticketInvoicePattern, "")
        ErrorProvider.SetError(center_CashReceiptandInvoice, "")
        ErrorProvider.SetError(center_InvoiceandCashReceipt, "")
    End Sub

    ''' <summary>
    ''' Only acts while adding or editing a record, so changes made by data binding in Browse are
    ''' not written back.
    ''' </summary>
    Private Sub center_PackageWithGeneralProfit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles center_PackageWithGeneralProfit.CheckedChanged
        If FormState = CaltaVik.Enums.FormStates.AddNew Or FormState = CaltaVik.Enums.FormStates.Edit Then
            ' Takes the typed row behind the current DataRowView so its fields can be set
            ' directly. BeginEdit and EndEdit group both assignments into one edit.
            Dim row As BRADENO.CenterDS.istCenterRow = CType(CType(ParentTableCM.Current, DataRowView).Row, BRADENO.CenterDS.istCenterRow)
            row.BeginEdit()
            row.center_NonPackageWithGeneralProfit = Not ParentTableCM.Current("center_PackageWithGeneralProfit")
            row.center_PackageWithGeneralProfit = Not ParentTableCM.Current("center_PackageWithGeneralProfit")
            row.EndEdit()
        End If
    End Sub
End Class
