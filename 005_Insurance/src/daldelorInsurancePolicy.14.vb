' Keeps an insurance policy's linked invoice and cash receipt in sync with the form's current row,
' and drives the two buttons that open, create or manually enter those documents. Each button is a
' small state machine whose state lives in InvoiceEdit or CashReceiptEdit: Outdoor is the resting
' state, while Accept and Cancel finish a manual number entry. When a child invoice or cash
' receipt form is opened, it receives a delegate (InvoiceModified or CashreceiptModified). Through
' that delegate the child form leads back to UpdateInvoiceAndCashreceiptData, which re-reads both
' links from the database. Pressing Enter or Escape in a number box sets the state and re-runs the
' matching click handler.
Imports CaltaVik.CommonTools
Imports C1.Win.C1Command
Imports C1.Win.C1List
Imports Finance.FinanceTool


Partial Public Class daldelorInsurancePolicy
    Inherits CaltaVik.DataForm

#Region "Variables"
#End Region

#Region "Controls"
#End Region

#Region "Data"

    ''' <summary>
    ''' Reads the policy's invoice and cash receipt links from the database and copies the first
    ''' matching row of each into the bound current row.
    ''' </summary>
    Private Sub UpdateInvoiceAndCashreceiptData()
        Dim StornoRestriction As String = "AND insinv_Storno=0"
        ' With a zero price the storno filter is dropped, so a cancelled document still counts as
        ' linked. With a price of 5000, a storno invoice yields no row and the link is cleared
        ' below.
        If ParentTableCM.Current("ins_Price") = 0 Then StornoRestriction = ""

        ' Joins through the policy's own link column and filters on the form's ID. Only row 0 of
        ' the result is used.
        Dim dtInvoice As DataTable = CaltaVik.Globals.ExecuteReader("SELECT insinv_UniId, insinv_Number FROM istInsurancePolicy, istInsuranceInvoice WHERE ins_insinv_UniId=insinv_UniId " & StornoRestriction & " AND ins_UniId=" & ID.ToString, Connection)
        StornoRestriction = "AND cashrec_Storno=0"
        If ParentTableCM.Current("ins_Price") = 0 Then StornoRestriction = ""
        Dim dtCashreceipt As DataTable = CaltaVik.Globals.ExecuteReader("SELECT cashrec_UniId, cashrec_Number FROM istInsurancePolicy, istCashreceipt WHERE cashrec_UniId=ins_cashrec_UniId " & StornoRestriction & " AND ins_UniId=" & ID.ToString, Connection)

        ' Values are compared before they are assigned, so a field that already matches is left
        ' untouched. The GoTo skips the number assignment when the number is equal.
        If dtInvoice.Rows.Count > 0 Then
            If ParentTableCM.Current("ins_insinv_UniId") <> dtInvoice.Rows(0)("insinv_UniId") Then
                ParentTableCM.Current("ins_insinv_UniId") = dtInvoice.Rows(0)("insinv_UniId")
            End If
            If Not IsDBNull(ParentTableCM.Current("insinv_Number")) Then
                If ParentTableCM.Current("insinv_Number") = dtInvoice.Rows(0)("insinv_Number") Then
                    GoTo NextSection
                End If
            End If
            ParentTableCM.Current("insinv_Number") = dtInvoice.Rows(0)("insinv_Number")
        Else
            ' No matching invoice (none linked, or storno with a nonzero price) resets the link to
            ' 0 and the number to an empty string.
            If ParentTableCM.Current("ins_insinv_UniId") <> 0 Then ParentTableCM.Current("ins_insinv_UniId") = 0
            If Not IsDBNull(ParentTableCM.Current("insinv_Number")) Then
                If ParentTableCM.Current("insinv_Number") = "" Then
                    GoTo NextSection
                End If
            End If
            ParentTableCM.Current("insinv_Number") = ""
        End If

NextSection:

        ' Same logic as the invoice section, applied to the cash receipt columns.
        If dtCashreceipt.Rows.Count > 0 Then
            If ParentTableCM.Current("ins_cashrec_UniId") <> dtCashreceipt.Rows(0)("cashrec_UniId") Then
                ParentTableCM.Current("ins_cashrec_UniId") = dtCashreceipt.Rows(0)("cashrec_UniId")
            End If
            If Not IsDBNull(ParentTableCM.Current("cashrec_Number")) Then
                If ParentTableCM.Current("cashrec_Number") = dtCashreceipt.Rows(0)("cashrec_Number") Then
                    GoTo StartOfSub
                End If
            End If
            ParentTableCM.Current("cashrec_Number") = dtCashreceipt.Rows(0)("cashrec_Number")
        Else
            If ParentTableCM.Current("ins_cashrec_UniId") <> 0 Then ParentTableCM.Current("ins_cashrec_UniId") = 0
            If Not IsDBNull(ParentTableCM.Current("cashrec_Number")) Then
                If ParentTableCM.Current("cashrec_Number") = "" Then
                    GoTo StartOfSub
                End If
            End If
            ParentTableCM.Current("cashrec_Number") = ""
        End If
' Both jumps to this label simply end the method.
StartOfSub:
    End Sub
#End Region

#Region "Invoice"

    ''' <summary>
    ''' The invoice id passed in by the child form is ignored. Both links are re-read from the
    ''' database.
    ''' </summary>
    Private Sub InvoiceModified(ByVal insinv_UniId As Integer)
        UpdateInvoiceAndCashreceiptData()
    End Sub

    Private Sub InvoiceButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoiceButton.Click
        Dim InvoiceForm As Finance.daldelorInsuranceInvoice
        Dim SelectForm As daldelorInsuranceInvoiceSelect

        ' Accept and Cancel arrive here only through insinv_Number_KeyPress. A real button click
        ' happens in the Outdoor state.
        Select Case InvoiceEdit
            ' A manually typed number stays in the row as entered. The form just returns to view
            ' mode.
            Case CommandEditTypes.Accept
                RevertAllCommandButtons()
                InvoiceButton.Text = "Számlázás"
                Me.FormState = CaltaVik.Enums.FormStates.View
                insinv_Number.Enabled = False
                InvoiceEdit = CommandEditTypes.Outdoor
            Case CommandEditTypes.Cancel
                'cancel
                RevertAllCommandButtons()
                InvoiceButton.Text = "Számlázás"
                Me.FormState = CaltaVik.Enums.FormStates.View
                insinv_Number.Enabled = False
                InvoiceEdit = CommandEditTypes.Outdoor
                ' Cancel discards the typed number by blanking the field, then refreshes the
                ' bindings.
                ParentTableCM.Current("insinv_Number") = ""
                Me.ParentTableCM.Refresh()
            Case CommandEditTypes.Outdoor
                ' A non-empty invoice number means an invoice exists, so it opens in view mode
                ' with the callback attached so edits flow back.
                If Not IsDBNull(ParentTableCM.Current("insinv_Number")) AndAlso ParentTableCM.Current("insinv_Number").length > 0 Then
                    'view invoice
                    InvoiceForm = New Finance.daldelorInsuranceInvoice("invoice:" & insco_TechId.ToString, ParentTableCM.Current("ins_insinv_UniId"), CaltaVik.Enums.FormTypes.View)
                    InvoiceForm.InvoiceModified = AddressOf InvoiceModified
                    Me.MdiParent.formbirth(InvoiceForm, Me)
                Else
                    ' A positive price opens the selection form, which gets the dataset plus the
                    ' policy's date and id. A zero or negative price falls to manual number entry
                    ' instead.
                    If ParentTableCM.Current("ins_Price") > 0 Then
                        'create new invoice
                        SelectForm = New daldelorInsuranceInvoiceSelect(CaltaVik.Enums.FormTypes.View)

                        SelectForm.orig_ds = InsurancePolicyDS1
                        SelectForm.insco_TechId = insco_TechId

                        SelectForm.ins_Date = ParentTableCM.Current("ins_Date")
                        SelectForm.ins_UniId = ParentTableCM.Current("ins_UniId")
                        SelectForm.manual = manual
                        Me.MdiParent.formbirth(SelectForm, Me)
                    Else
                        'button
                        InvoiceButton.Text = "OK"
                        Me.FormState = CaltaVik.Enums.FormStates.Edit
                        InvoiceEdit = CommandEditTypes.Accept
                        insinv_Number.Enabled = True
                        insinv_Number.Focus()
                        DisableAllCommandButtons(False, True, False, False, False)
                    End If
                End If
        End Select
    End Sub

    Private Sub insinv_Number_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles insinv_Number.KeyPress
        ' Asc of the typed character is compared with Keys values. Escape is 27 and Enter is 13,
        ' which match their character codes.
        Select Case Asc(e.KeyChar)
            Case Keys.Escape
                InvoiceEdit = CommandEditTypes.Cancel
                ' The handler is re-entered with a new state. It never reads sender or e, so
                ' passing Nothing is harmless.
                InvoiceButton_Click(Me, Nothing)
            Case Keys.Enter
                InvoiceEdit = CommandEditTypes.Accept
                InvoiceButton_Click(Me, Nothing)
        End Select
    End Sub
#End Region

#Region "Cash Receipt"

    Private Sub CashreceiptModified(ByVal cashrec_UniId As Integer)
        UpdateInvoiceAndCashreceiptData()
    End Sub

    ''' <summary>
    ''' Picks a cash register for the logged-in user, client office and center, keyed on the payment
    ''' direction.
    ''' </summary>
    Private Function FindSuitableCashRegister() As Integer
        Dim dt As New DataTable

        Dim user_TechId As Integer = Me.MdiParent.User_Logged.TechId
        Dim committent_TechId As Integer = Me.MdiParent.OfficeTechID_Client
        Dim center_TechId As Integer = Me.MdiParent.CenterTechID
        Dim InOut As Byte

        ' A negative price gives InOut 0. Zero or positive gives 1.
        If ParentTableCM.Current("ins_Price") < 0 Then
            InOut = 0
        Else
            InOut = 1
        End If

        ' If the lookup reports success, the first row's register id is returned. Otherwise the
        ' result is 0.
        If Finance.FinanceTool2.FindSuitableCashregisters(1, 1, InOut, dt, user_TechId, committent_TechId, center_TechId) Then
            Return dt.Rows(0)("cashreg_UniId")
        Else
            Return 0
        End If

    End Function

    Private Sub CashReceiptButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CashReceiptButton.Click
        Dim CashReceiptUniId As Integer
        Dim insuranceDate As Date
        Dim conn As String
        Dim frm As Finance.daldelorCashReceipt

        Select Case CashReceiptEdit
            Case CommandEditTypes.Accept
                insuranceDate = ParentTableCM.Current("ins_Date")
                ' The typed number is left-padded with zeros to six characters, so "42" becomes
                ' "000042".
                ParentTableCM.Current("cashrec_Number") = cashrec_Number.Text.PadLeft(6, "0"c)
                Me.ParentTableCM.Refresh()

                ' The search covers only receipts dated in the policy's calendar year, from
                ' January 1 inclusive to January 1 of the next year exclusive. It also filters on
                ' the cashreg_UniId register, and the quote in the number is doubled.
                CashReceiptUniId = CaltaVik.Globals.ExecuteScalar("SELECT cashrec_UniId FROM istCashReceipt WHERE " & CaltaVik.Globals.Date2SqlStr(New Date(insuranceDate.Year, 1, 1)) & "<=cashrec_Date AND cashrec_Date<" & CaltaVik.Globals.Date2SqlStr(New Date(insuranceDate.Year + 1, 1, 1)) & " AND cashrec_cashreg_UniId=" & cashreg_UniId.ToString & " AND cashrec_Number='" & cashrec_Number.Text.Replace("'", "''") & "'")
                ' A found receipt is linked directly in the database and also in the bound row,
                ' then the button returns to the Outdoor state.
                If CashReceiptUniId > 0 Then
                    conn = "UPDATE istInsurancePolicy SET ins_cashrec_UniId=" & CashReceiptUniId.ToString & " WHERE ins_UniId=" & ParentTableCM.Current("ins_UniId").ToString
                    CaltaVik.Globals.ExecuteNonQurey(conn)

                    RevertAllCommandButtons()
                    CashReceiptButton.Text = CaltaVik.Globals.GetMessage(437)
                    Me.FormState = CaltaVik.Enums.FormStates.View
                    cashrec_Number.Enabled = False
                    CashReceiptEdit = CommandEditTypes.Outdoor

                    ParentTableCM.Current("ins_cashrec_UniId") = CashReceiptUniId
                    Me.ParentTableCM.Refresh()
                Else
                    ' When nothing matches, the state stays Accept. The user can correct the
                    ' number and press Enter again.
                    cashrec_Number.Focus()
                    MsgBox(CaltaVik.Globals.GetMessage(431), MsgBoxStyle.Exclamation, CaltaVik.Globals.GetMessage(380))
                End If
            Case CommandEditTypes.Cancel
                'cancel
                RevertAllCommandButtons()
                CashReceiptButton.Text = CaltaVik.Globals.GetMessage(437)
                Me.FormState = CaltaVik.Enums.FormStates.View
                cashrec_Number.Enabled = False
                CashReceiptEdit = CommandEditTypes.Outdoor
                ' Cancel blanks the typed receipt number and returns to view mode.
                ParentTableCM.Current("cashrec_Number") = ""
                Me.ParentTableCM.Refresh()
            Case CommandEditTypes.Outdoor
                ' An existing receipt opens in Browse mode, with the callback attached so changes
                ' re-sync this form.
                If Not IsDBNull(ParentTableCM.Current("cashrec_Number")) AndAlso ParentTableCM.Current("cashrec_Number") <> "" Then
                    'view cashreceipt
                    frm = New Finance.daldelorCashReceipt(ParentTableCM.Current("ins_cashrec_UniId"), CaltaVik.Enums.FormTypes.Browse)
                    frm.CashreceiptModified = AddressOf CashreceiptModified
                    Me.MdiParent.FormBirth(frm, Me)
                Else
                    ' A zero price goes straight to manual entry. Any other price shows the
                    ' context menu 20 pixels below the button's top-left corner.
                    If ParentTableCM.Current("ins_Price") = 0 Then
                        ManualCashReceipt_MenuItem_Click(Nothing, Nothing)
                    Else
                        CashReceipt_ContextMenu.ShowContextMenu(Me.CashReceiptButton, New System.Drawing.Point(0, 20))
                    End If
                End If
        End Select
    End Sub
#End Region

End Class
