' Handles a reservation finance form: it checks the invoice amount and issues the invoice through
' the istGenerateInvoiceFromReservation procedure, checks token numbers and codes against the
' token tables, recomputes amounts when fields lose focus, and filters the cash registers and
' currencies on offer. The handlers share form state: SzamlaTipusa sets inv_invtype_UniId, which
' InvoiceBTN_Click and SetCashReceiptButtonState then read. InvoiceBTN_Click sets Invoice_UniId,
' InvoiceGenerated and _Trouble. The Closing handler reads these values, together with
' CashReceiptGenerated and CashReceipt_UniId, to decide whether the form may close and to link the
' receipt to the invoice.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports C1.Win.C1Input
Imports CaltaVik.Enums
Imports CaltaVik


Partial Public Class daldelorFinanceTool
    Inherits CaltaVik.DataForm

#Region "Windows Form Designer generated code "

    'A felhasználó kódja ide kerül.
    Private Sub CurrencyRateHUF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CurrencyRateHUF.Leave

        ' Only SzamolHUF runs when a rate field is left; the amount fields below also call
        ' SzamolArfolyam.
        SzamolHUF(CurrencyRateHUF)

    End Sub

    Private Sub cashrec_BankReceiptNumber_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cashrec_BankReceiptNumber.Validated

        ' An empty number clears nothing, so an error set earlier stays visible until a number is
        ' typed.
        If cashrec_BankReceiptNumber.Text.Length > 0 Then
            ErrorProvider.SetError(cashrec_BankReceiptNumber, "")
        End If

    End Sub

    ''' <summary>
    ''' The close guard runs only when daldelorReservation opened the form and the payment mode is
    ''' 1, 3 or 4; setting e.Cancel keeps the form open. The linking step after it runs for any
    ''' caller.
    ''' </summary>
    Private Sub daldelorFinanceTool_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        If _CallFormName = "daldelorReservation" Then
            Select Case PaymentMode.SelectedValue
                Case 1, 3, 4
                    ' Receipt-then-invoice workflow: the form may not close while the receipt
                    ' exists and the invoice does not. This is skipped when _Trouble is True,
                    ' which InvoiceBTN_Click sets when the amount check fails while Sum is locked.
                    If InvoiceRequired And CashReceiptandInvoice And CashReceiptGenerated And Not InvoiceGenerated Then
                        If Not _Trouble Then
                            MsgBox(Globals.GetMessage(204), MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Hiba")
                            e.Cancel = True
                        End If
                    End If

                    If ReceiptRequired And InvoiceandCashReceipt And InvoiceGenerated And Not CashReceiptGenerated Then
                        ' The database is queried here instead of a flag, so a receipt already
                        ' linked to this invoice some other way also lets the form close.
                        If ExecuteScalar("SELECT COUNT(*) FROM istCashReceipt WHERE cashrec_inv_UniId=" & Invoice_UniId.ToString, Nothing, False) = 0 Then
                            MsgBox(Globals.GetMessage(203), MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Hiba")
                            e.Cancel = True
                        End If
                    End If
            End Select
        End If
        ' When both documents exist, neither guard above can cancel, because each one needs one of
        ' the two flags to be False. The form then closes after these updates.
        If InvoiceGenerated AndAlso CashReceiptGenerated Then
            ExecuteNonQurey("UPDATE istCashReceipt SET cashrec_inv_UniId=" & Invoice_UniId.ToString & " WHERE cashrec_UniId=" & CashReceipt_UniId.ToString, Nothing, False)
            Dim _date As Date
            ' Mode 2 takes the payment date from the bank receipt date control. Other modes use
            ' the server's GETDATE, not the client clock.
            If PaymentMode.SelectedValue = 2 Then
                _date = cashrec_BankReceiptDate.Value
            Else
                _date = ExecuteScalar("SELECT GETDATE()", Nothing, False)
            End If
            ' Only the date part is passed to Date2SqlStr, so the stored payment date has no time
            ' of day.
            Dim _dateStr As String = Date2SqlStr(_date.Date)
            ' The decimal comma from Arfolyam() is turned into a period so SQL reads a number,
            ' e.g. "312,5" becomes 312.5.
            ExecuteNonQurey("UPDATE istInvoice SET " & _
                        "inv_PaymentDate=" & _dateStr & ", " & _
                        "inv_CurrRatePayment=" & Arfolyam().ToString.Replace(",", ".") & _
                " WHERE inv_UniId=" & Invoice_UniId.ToString, Nothing, False)

        End If

    End Sub

    Private Sub InvoiceBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoiceBTN.Click

        ' A zero amount is rejected before any query runs.
        If InvoiceSum.Value = 0 Then
            ErrorProvider.SetError(Me.InvoiceBTN, GetMessage(160))
            Return
        End If
        ' With the center option on, a transfer invoice needs the reservation to have a client
        ' (res_client_TechId not 0).
        If _center_InvoiceClientTransfer Then
            If PaymentMode.SelectedValue = CaltaVik.Enums.PaymentMode.Transfer Then
                If ExecuteScalar("SELECT res_client_TechId FROM istReservation WHERE res_sysactive=1 AND res_TechId=" & _FinanceToolInitClass.ID.ToString, Nothing, False) = 0 Then
                    ErrorProvider.SetError(Me.InvoiceBTN, GetMessage(440))
                    Return
                End If
            End If
        End If
        ErrorProvider.SetError(Me.InvoiceBTN, "")

        ' Storno sums the prices of this reservation's invoices of the same type whose
        ' inv_inv_UniId_Storno is 0. ISNULL makes it 0 when there are none.
        Dim Storno As Decimal = ExecuteScalar( _
                "SELECT ISNULL(SUM(inv_Price),0) FROM istInvoice" & _
                " WHERE inv_inv_UniId_Storno=0" & _
                " AND inv_invtype_UniId=" & inv_invtype_UniId.ToString & _
                " AND inv_res_TechId=" & _FinanceToolInitClass.ID.ToString, Nothing, False)

        ' Payment mode 3 skips every amount limit below.
        If PaymentMode.SelectedValue <> 3 Then
            ' For a positive amount, new plus existing may not exceed the limit. Example:
            ' InvoiceableSum 100000, Storno 60000, InvoiceSum 50000 gives 110000, which is
            ' rejected.
            If Math.Sign(InvoiceSum.Value) = 1 Then
                Dim price As Decimal
                Select Case inv_invtype_UniId
                    Case 3
                        ' Only for type 3 does the center flag choose between PriceSum and
                        ' InvoiceableSum as the limit.
                        If CenterTable.Rows(0)("center_PaqReqUseContractPrice") Then
                            price = _FinanceToolInitClass.PriceSum
                        Else
                            price = _FinanceToolInitClass.InvoiceableSum
                        End If
                        If InvoiceSum.Value + Storno > price Then
                            MsgBox(GetMessage(280), MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Hiba")
                            ' _Trouble becomes True only when Sum is disabled, which lets the
                            ' Closing guard let the form close.
                            _Trouble = Not Sum.Enabled
                            Return
                        End If
                    Case Else
                        If InvoiceSum.Value + Storno > _FinanceToolInitClass.InvoiceableSum Then
                            MsgBox(GetMessage(280), MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Hiba")
                            _Trouble = Not Sum.Enabled
                            Return
                        End If
                End Select
            Else
                ' Zero was rejected earlier, so this branch handles negative amounts: the total
                ' may not fall below InvoiceableSum. Example: Storno 100000, InvoiceSum -20000 and
                ' limit 100000 gives 80000, which is rejected.
                If PaymentMode.SelectedValue <> 3 Then
                    If InvoiceSum.Value + Storno < _FinanceToolInitClass.InvoiceableSum Then
                        MsgBox(GetMessage(280), MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Hiba")
                        _Trouble = Not Sum.Enabled
                        Return
                    End If
                End If
            End If
        End If
        ' Past the checks, the amount field and the button are tagged INPUT so that
        ' Globals.OpenCloseInput handles them with the other INPUT-tagged controls.
        _Trouble = False
        InvoiceSum.Tag = "INPUT"
        InvoiceBTN.Tag = "INPUT"
        Globals.OpenCloseInput(Me, False, "INPUT", "CONTROL")

        ' In these modes the receipt button is enabled after invoicing, unless a receipt already
        ' exists.
        Select Case PaymentMode.SelectedValue
            Case 1, 3, 4, 5, 9, 10
                If Not CashReceiptGenerated Then
                    CashReceiptBTN.Enabled = True
                End If
        End Select
        ' Every parameter ends with a comma except @FulFilmentDate, which closes the string.
        Dim cmd As String = "EXEC istGenerateInvoiceFromReservation "

        '**************************************************
        '*** Számla paraméterezés
        '**************************************************

        '*** islMainForm ***
        cmd &= "@inv_office_UniId=" & ExecuteScalar("SELECT office_UniId FROM istOffice WHERE office_sysactive=1 and office_TechId=" & CObj(Me.MdiParent).OfficeTechID_Client.ToString, Nothing, False).ToString & ","
        ' Office, user and center come from the MDI parent through late binding. Each TechId is
        ' turned into the UniId of its sysactive row.
        cmd &= "@inv_user_UniId=" & ExecuteScalar("SELECT user_UniId FROM istUser WHERE user_sysactive=1 and user_TechId=" & CObj(Me.MdiParent).User_View.TechId.ToString, Nothing, False).ToString & ","
        cmd &= "@inv_center_UniId=" & ExecuteScalar("SELECT center_UniId FROM istCenter WHERE center_sysactive=1 and center_TechId=" & CObj(Me.MdiParent).CenterTechId.ToString, Nothing, False).ToString & ","

        '*** Fizetési módtól függő
        cmd &= "@inv_paymode_UniId=" & PaymentMode.SelectedValue.ToString & ","

        ' This is the type that SzamlaTipusa chose.
        cmd &= "@inv_invtype_UniId=" & inv_invtype_UniId.ToString & ","

        '*** Összeg
        cmd &= "@inv_Price=" & InvoiceSum.Value.ToString.Replace(",", ".") & ","

        '*** Kapcsolási objektumok
        cmd &= "@res_UniId=" & ExecuteScalar("SELECT res_UniId FROM istReservation WHERE res_sysactive=1 AND res_TechId=" & _FinanceToolInitClass.ID.ToString, Nothing, False).ToString & ","

        '*** Cím ***
        Dim Client As New CaltaVik.AvailGrid
        Client.ForeignTable = "istClient"
        ' The reservation's sales client is loaded so that its Sales address can be read.
        Client.ForeignId = ExecuteScalar("SELECT res_client_TechId_Sales FROM istReservation WHERE res_sysactive=1 AND res_TechId=" & _FinanceToolInitClass.ID.ToString, Nothing, False).ToString
        Client.LoadData()

        ' Apostrophes are doubled so that addresses containing them stay inside the quoted
        ' literal.
        cmd &= "@clientsales_PostCode='" & Replace(Client.GetAddress(Avail.AddressType.Sales).PostCode, "'", "''") & "',"
        cmd &= "@clientsales_City='" & Replace(Client.GetAddress(Avail.AddressType.Sales).City, "'", "''") & "',"
        cmd &= "@clientsales_address='" & Replace(Client.GetAddress(Avail.AddressType.Sales).Address, "'", "''") & "',"
        cmd &= "@clientsales_country_UniId=" & Client.GetAddress(Avail.AddressType.Sales).Country.ToString & ","

        '*** Teljes. dátum
        cmd &= "@FulFilmentDate=NULL"

        '**************************************************
        Invoice_UniId = ExecuteScalar(cmd, Nothing, False)
        ' In the receipt-first case, the new invoice is linked to the receipt right away. Closing
        ' repeats the same link when both flags are set.
        If CashReceipt_UniId > 0 Then
            ExecuteNonQurey("UPDATE istCashReceipt SET cashrec_inv_UniId=" & Invoice_UniId.ToString & " WHERE cashrec_UniId=" & CashReceipt_UniId.ToString, Nothing, False)
        End If
        ' The invoice opens in Modify mode under the MDI parent. InvoiceGenerated is set last, so
        ' if anything earlier fails it stays False.
        Dim F As New daldelorInvoice(Invoice_UniId, CaltaVik.Enums.FormTypes.Modify)
        CObj(Me.MdiParent).FormBirth(F, Me)
        InvoiceGenerated = True

    End Sub

    Private Sub Sum_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Sum.Validating
        ' Percent stays editable only while Sum is not positive.
        Percent.Enabled = Not Sum.Value > 0
    End Sub

    Private Sub Sum_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sum.Leave

        ' Percent is reset, and SetViews runs before the recalculation, because the sign of Sum
        ' chooses the register direction in cash mode.
        Percent.Value = 0
        SetViews()
        SzamolHUF(Sum)
        SzamolArfolyam()
    End Sub

    Private Sub PriceBase_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PriceBase.Leave

        SzamolHUF(PriceBase)
        SzamolArfolyam()

    End Sub

    Private Sub PriceHUF1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PriceHUF1.Leave

        SzamolHUF(PriceHUF1)
        SzamolArfolyam()

    End Sub


    ''' <summary>
    ''' Checks a token number only for types whose tokentype_Own is true. A short number is padded
    ''' to nine digits, e.g. "1234" becomes "000001234". On success Sum takes the token price and is
    ''' locked, the token's invoice is shown, and Sum_Leave recomputes the amounts.
    ''' </summary>
    Private Sub c_cashrec_TokenNumber_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles c_cashrec_TokenNumber.Validating

        If c_cashrec_TokenNumber.Text.Length > 0 Then
            If CBool(ExecuteScalar("SELECT tokentype_Own FROM istTokenType WHERE tokentype_UniId=" & n_cashrec_tokentype_Id.SelectedValue.ToString, Nothing, False)) = True Then
                If c_cashrec_TokenNumber.Text.Length > 0 Then
                    If c_cashrec_TokenNumber.Text.Length < 9 Then
                        c_cashrec_TokenNumber.Text = c_cashrec_TokenNumber.Text.PadLeft(9, "0"c)
                    End If
                    ' A token passes only with status 3 and a validity date not before today. The
                    ' convert with style 102 drops the time, so a token valid through today still
                    ' passes.
                    If ExecuteScalar("SELECT ISNULL(COUNT(*),0) FROM istTokenDetail, istToken WHERE tokendet_token_UniId=token_UniId AND cast(convert(nvarchar,getdate(),102) as datetime)<=tokendet_Validity AND tokendet_tokenstat_UniId=3 AND tokendet_Number='" & Replace(c_cashrec_TokenNumber.Text, "'", "''") & "'", Nothing, False) = 0 Then
                        ' Cancelling keeps focus in the field and unlocks Sum so the amount can be
                        ' typed.
                        e.Cancel = True
                        TokenIsOK = False
                        Sum.Enabled = True
                        MsgBox(GetMessage(337), MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Hiba")
                        Return
                    Else
                        Sum.Value = ExecuteScalar("SELECT tokendet_Price FROM istTokenDetail, istToken WHERE tokendet_token_UniId=token_UniId AND tokendet_Number='" & Replace(c_cashrec_TokenNumber.Text, "'", "''") & "'", Nothing, False)
                        Dim dt As New DataTable
                        ExecuteReader("SELECT inv_MakeOutDate, inv_Number FROM istInvoice WHERE inv_UniId IN (SELECT token_inv_UniId FROM istToken, istTokenDetail WHERE tokendet_token_UniId=token_UniId AND tokendet_Number='" & Replace(c_cashrec_TokenNumber.Text, "'", "''") & "')", Nothing, dt, False, Nothing, -1)
                        ' A token with no invoice clears both display fields.
                        If dt.Rows.Count > 0 Then
                            TokenInvoice_Date.Value = dt.Rows(0)("inv_MakeOutDate")
                            TokenInvoice_Number.Text = dt.Rows(0)("inv_Number")
                        Else
                            TokenInvoice_Date.Value = DBNull.Value
                            TokenInvoice_Number.Text = ""
                        End If
                        Sum.Value = ExecuteScalar("SELECT tokendet_Price FROM istTokenDetail WHERE tokendet_Number='" & Replace(c_cashrec_TokenNumber.Text, "'", "''") & "'", Nothing, False)
                        Sum.Enabled = False
                        Sum_Leave(Me, Nothing)
                    End If
                End If
            End If
        Else
            ' Clearing the token number unlocks Sum and sets it to zero.
            Sum.Enabled = True
            Sum.Value = 0
        End If
        ' Every path that does not return early ends with TokenIsOK True, including token types
        ' that are not own.
        TokenIsOK = True
    End Sub

    ''' <summary>
    ''' The member code must match a detail row with the same token number. The check is skipped
    ''' when codes are off, the type is not own, or either field is empty.
    ''' </summary>
    Private Sub c_cashrec_TokenMemberNumber_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles c_cashrec_TokenMemberNumber.Validating

        If c_cashrec_TokenNumber.Text.Length > 0 Then
            ' tokenTypeFound is 1 only when codes are in use and the type exists in _TokenTypeTable. OrElse
            ' then keeps the (0) index below from running on an empty result.
            Dim tokenTypeFound As Integer = If(UseTokenCode AndAlso _TokenTypeTable.Select("tokentype_UniId=" & n_cashrec_tokentype_Id.SelectedValue.ToString).Length > 0, 1, 0)

            If Not CBool(tokenTypeFound) OrElse Not CBool(_TokenTypeTable.Select("tokentype_UniId=" & n_cashrec_tokentype_Id.SelectedValue.ToString)(0)("tokentype_Own")) OrElse c_cashrec_TokenMemberNumber.Text.Length = 0 OrElse c_cashrec_TokenNumber.Text.Length = 0 Then
                Return
            End If
            If ExecuteScalar("SELECT ISNULL(COUNT(*),0) FROM istTokenDetail, istToken WHERE tokendet_token_UniId=token_UniId AND tokendet_Number='" & Replace(c_cashrec_TokenNumber.Text, "'", "''") & "' AND tokendet_Code='" & Replace(c_cashrec_TokenMemberNumber.Text, "'", "''") & "'", Nothing, False) = 0 Then
                e.Cancel = True
                TokenIsOK = False
                MsgBox(GetMessage(357), MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Hiba")
                Return
            End If
            TokenIsOK = True

        End If

    End Sub

    ''' <summary>
    ''' Same recalculation as for the HUF rate field.
    ''' </summary>
    Private Sub CurrencyRateValuta_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CurrencyRateValuta.Leave

        SzamolHUF(CurrencyRateValuta)

    End Sub

    Private Sub CurrencyRateValuta_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CurrencyRateValuta.MouseEnter

        ' The tooltip shows the currency pair from the CurrencySum and CurrencyBase4 captions.
        ToolTip1.SetToolTip(CurrencyRateValuta, "Árfolyam " & CurrencySum.Text & "-" & CurrencyBase4.Text)

    End Sub

    Private Sub CurrencyRateHUF_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CurrencyRateHUF.MouseEnter

        ToolTip1.SetToolTip(CurrencyRateHUF, "Árfolyam " & CurrencySum.Text & "-HUF")

    End Sub

    ''' <summary>
    ''' Chooses the invoice type from the reservation end date and the center flags, then sets the
    ''' button caption. Example: today is the 10th and res_DateTo is the 25th of the same month,
    ''' with advance and fulfilment check on, giving type 1. An end date next month gives type 2.
    ''' </summary>
    Private Sub SzamlaTipusa()

        'inv_invtype_UniId: 1-Elszámoló; 2-Előleg; 3-Fizetésbekérő
        Dim _today As Date = ExecuteScalar("SELECT GETDATE()", Nothing, False)
        ' Both dates come from the server, so the comparison does not depend on the client clock.
        Dim _dateTo As Date = ExecuteScalar("SELECT res_DateTo FROM istReservation WHERE res_sysactive=1 AND res_TechId=" & _FinanceToolInitClass.ID.ToString, Nothing, False)
        ' Only the date part of today is compared, so a reservation ending today still counts as
        ' current. Reservations that have already ended always get type 1.
        If _dateTo >= _today.Date Then
            If CenterTable.Rows(0)("center_InvoicePaymentrequest") And PaymentMode.SelectedValue = 2 Then
                inv_invtype_UniId = 3
            ElseIf CenterTable.Rows(0)("center_InvoiceAdvance") Then
                If CenterTable.Rows(0)("center_InvoiceCheckFulFilment") And Year(_dateTo) = Year(_today) And Month(_dateTo) = Month(_today) Then
                    inv_invtype_UniId = 1
                Else
                    inv_invtype_UniId = 2
                End If
            Else
                inv_invtype_UniId = 1
            End If
        Else
            inv_invtype_UniId = 1
        End If

        Select Case inv_invtype_UniId
            Case 1
                InvoiceBTN.Text = "Számla"
            Case 2
                InvoiceBTN.Text = "Előlegszámla"
            Case 3
                InvoiceBTN.Text = "Fizetésbekérő"
        End Select
    End Sub

    ''' <summary>
    ''' Applies only when the form was opened from daldelorReservation. In the receipt-first
    ''' workflow the invoice button stays off and the receipt button is on.
    ''' </summary>
    Private Sub SetCashReceiptButtonState()
        If _CallFormName <> "daldelorReservation" Then
            Return
        End If
        If CashReceiptandInvoice Then
            InvoiceBTN.Enabled = False
            CashReceiptBTN.Enabled = True
        ElseIf InvoiceandCashReceipt Then
            ' In the invoice-first workflow the receipt button is available only for
            ' ReservationType 4. For that type the invoice button is disabled when the invoice
            ' type is 1 or 2.
            CashReceiptBTN.Enabled = _FinanceToolInitClass.ReservationType = 4
            InvoiceBTN.Enabled = Not (_FinanceToolInitClass.ReservationType = 4 AndAlso (inv_invtype_UniId = 1 Or inv_invtype_UniId = 2))
        Else
            CashReceiptBTN.Enabled = True
            InvoiceBTN.Enabled = Not (_FinanceToolInitClass.ReservationType = 4 AndAlso (inv_invtype_UniId = 1 Or inv_invtype_UniId = 2))
        End If
    End Sub

    Private Sub SetViews()

        If Not IsNothing(CashRegister.SelectedValue) And (PaymentMode.SelectedValue = 1 Or PaymentMode.SelectedValue = 3 Or PaymentMode.SelectedValue = 10) Then
            ' In modes 1, 3 and 10 with a register selected, the currency list is narrowed to that
            ' register's currency. The (0) index takes the first matching register row.
            _CurrencySumView.RowFilter = "curr_UniId=" & _CashRegisterTable.Select("cashreg_UniId=" & CashRegister.SelectedValue.ToString)(0)("cashreg_curr_UniId").ToString
        Else
            _CurrencySumView.RowFilter = ""
        End If

        ' For cash mode, the InOut flag follows the sign of Sum, and it is reversed when called
        ' from daldelorSupplier.
        If PaymentMode.SelectedValue = 1 Then
            If Sum.Value >= 0 Then
                If _CallFormName = "daldelorSupplier" Then
                    _CashRegisterView.RowFilter = "cashreg_cashregtype_UniId=" & PaymentMode.SelectedValue.ToString & " AND cashreg_InOut=0"
                Else
                    _CashRegisterView.RowFilter = "cashreg_cashregtype_UniId=" & PaymentMode.SelectedValue.ToString & " AND cashreg_InOut=1"
                End If
            Else
                If _CallFormName = "daldelorSupplier" Then
                    _CashRegisterView.RowFilter = "cashreg_cashregtype_UniId=" & PaymentMode.SelectedValue.ToString & " AND cashreg_InOut=1"
                Else
                    _CashRegisterView.RowFilter = "cashreg_cashregtype_UniId=" & PaymentMode.SelectedValue.ToString & " AND cashreg_InOut=0"
                End If
            End If
        Else
            ' Other modes filter only by register type equal to the payment mode value, in both
            ' directions.
            _CashRegisterView.RowFilter = "cashreg_cashregtype_UniId=" & PaymentMode.SelectedValue.ToString
        End If

    End Sub

    ''' <summary>
    ''' For the listed modes, the currency follows the selected register and the views are filtered
    ''' again. In any other mode the currency is left as it is.
    ''' </summary>
    Private Sub SetCashRegisterCurrency()

        Select Case PaymentMode.SelectedValue
            Case 1, 2, 3, 4, 5, 9, 10
                CurrencySum.SelectedValue = _CashRegisterTable.Select("cashreg_UniId=" & CashRegister.SelectedValue.ToString)(0)("cashreg_curr_UniId")
                SetViews()
        End Select
    End Sub

#End Region

End Class
