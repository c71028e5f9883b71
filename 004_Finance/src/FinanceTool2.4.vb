' Sets up a payment dialog. MainInitializator reads the user, office and center ids from the MDI
' parent and loads the active center settings row. InitializeDataset then fills the dataset with
' payment modes, cash registers and currencies. Default values and appearance are applied next,
' and the change handlers are replayed so that dependent controls match. Amounts are linked in two
' triples: Sum, CurrencyRate_PriceHUF and PriceHUF; and Sum, priceBaseCurrencyRate and PriceBase.
' The Lock checkboxes choose which member of each triple is recomputed from the other two.
' UpdateCurrenciesAndPrices takes the selected register's currency, loads exchange ratios through
' LoadCurrency and resets the locks.
Imports System.Data.SqlClient

Imports CaltaVik.Enums
Imports CaltaVik.Classes
Imports CaltaVik.ListDefinitions
Imports CaltaVik.CustomAttributes

Imports CaltaVik
Imports CaltaVik.UI.dialogs

Partial Public Class FinanceTool2
    Inherits DataForm


#Region "Dataset adatai"

#End Region

#Region "Adatbázisba írás"

#End Region

#Region "Dataset feltöltése"

#End Region

#Region "Form inicializálás"

    ''' <summary>
    ''' Itt kerülnek a form elemei modifikálásra a <see>StartTime</see> függvény közben
    ''' </summary>
    Private Sub MainInitializator()

        ' Itt lehet módosítani az alap formelemeket
        Try

            ' The three ids are stored in fields because InitializeDataset passes them to
            ' FindSuitableCashregisters, so they must be set before it runs.
            user_techid = CType(Me.MdiParent.User_View.TechId, Integer)

            office_techid = CType(Me.MdiParent.OfficeTechId_Client, Integer)

            center_techid = CType(Me.MdiParent.CenterTechId, Integer)

            ' Formfeltöltés
            CenterRow = Globals.ExecuteReader("SELECT center_InvoiceOppress, center_trag_UniId, center_TokenCode, center_InvoicePaymentrequest, center_InvoiceAdvance, center_InvoiceCheckFulFilment " & _
                                              "FROM istCenter WHERE center_SysActive=1").Rows(0)

            ' When no cash register matches, this throws PaymentRejectedException; the catch below
            ' then skips every remaining setup step.
            InitializeDataset()

            ' Mezők beállítása
            SetDefaultValuesCommon()

            SetDefaultAppearanceCommon()

            ' Handlers are called directly with Nothing as event arguments, so dependent controls
            ' reflect the initial values without any user action.
            PaymentMode_SelectedValueChanged(Me, Nothing)

            PayCheckBox_CheckedChanged(Me, Nothing)
            InvoiceCheckBox_CheckedChanged(Me, Nothing)

            SetInvoiceType()

            ' When this changes the value, Percent_ValueChanged sets Sum to the whole remainder;
            ' for example, a remainder of 6000 in the form's currency gives 6000.
            Percent.Value = 100
            InvoicePercent.Value = 100
            UpdateAppearance()

            ' Ha van, a felhasználó alapértelmezett pénztárának beállítása
            For Each row As DataRowView In CashRegisterView
                ' Takes the first row of CashRegisterView, in its current order, whose currency
                ' equals the form's currency; the explicit handler call then applies that
                ' register.
                If row("cashreg_curr_UniId") = GetCurrencyUniId() Then
                    CashRegister.SelectedValue = row("cashreg_UniId")
                    CashRegister_SelectedValueChanged(Me, Nothing)
                    Exit For
                End If
            Next

        Catch ex2 As PaymentRejectedException
            ' The rejection message is kept instead of being rethrown, so the form still finishes
            ' constructing.
            _payment_rejected_reason = ex2.Message
        End Try
    End Sub

    ''' <summary>
    '''  Ez a fve kikeresi, hogy az adott paraméterek milyen pénztárat tartalmaznak
    '''  CashregTypeUniId = pénztár típusa (KP, Válogatott, Bizonylatmentes) -1 eseténmindegy
    '''  CurrencyUniId = pénztár valutája. 0 esetén mindegy
    '''  InOut = pénztár befele, kifele vagy mindkettõ -1 eseténmindegy
    ''' </summary>
    Public Shared Function FindSuitableCashregisters(ByVal CashregTypeUniId As Integer, ByVal CurrencyUniId As Integer, ByVal InOut As Short, ByRef dt As DataTable, _
                                                                        ByVal user_techid As Integer, ByVal office_techid As Integer, ByVal center_techid As Integer) As Boolean
        ' Each criterion is added only when it is not its "any" value (-1, or 0 for currency); for
        ' example, (-1, 5, -1) adds only " AND cashreg_curr_UniId=5".
        Dim query_filter As String = ""
        If CashregTypeUniId > -1 Then
            query_filter = query_filter & " AND cashreg_cashregtype_UniId=" & CashregTypeUniId.ToString
        End If
        If CurrencyUniId > 0 Then
            query_filter = query_filter & " AND cashreg_curr_UniId=" & CurrencyUniId.ToString
        End If
        If InOut > -1 Then
            query_filter = query_filter & " AND cashreg_InOut=" & InOut.ToString
        End If

        ' Előbb a felhasználó által látható pénztárak keresése
        Dim query As String = "SELECT * FROM istCashRegister WHERE cashreg_ReadOnly=0 AND cashreg_SysActive=1 AND cashreg_user_TechId=" & user_techid.ToString & " AND cashreg_office_TechId=" & office_techid.ToString & " AND cashreg_center_TechId=" & center_techid.ToString
        query = query & query_filter

        ' The three reads go into the same dt in a fixed order: registers bound to this user, then
        ' office registers (user 0), then center registers (user and office 0).
        Globals.ExecuteReader(query, Nothing, dt)

        ' Most az iroda pénztárak
        query = "SELECT * FROM istCashRegister WHERE cashreg_ReadOnly=0 AND cashreg_SysActive=1 AND cashreg_user_TechId=0 AND cashreg_office_TechId=" & office_techid.ToString & " AND cashreg_center_TechId=" & center_techid.ToString
        query = query & query_filter
        Globals.ExecuteReader(query, Nothing, dt)

        ' Most a központi pénztárak
        query = "SELECT * FROM istCashRegister WHERE cashreg_ReadOnly=0 AND cashreg_SysActive=1 AND cashreg_user_TechId=0 AND cashreg_office_TechId=0 AND cashreg_center_TechId=" & center_techid.ToString
        query = query & query_filter
        Globals.ExecuteReader(query, Nothing, dt)

        ' Reports whether dt holds any row after the three reads.
        Return dt.Rows.Count > 0
    End Function

    ''' <summary>
    ''' Loads the payment modes of the form's paymode group, the usable cash registers and the
    ''' currencies with their rates, in that order.
    ''' </summary>
    Private Sub InitializeDataset()
        Dim currency_lock_on_uniid As Integer = 0
        Dim paymodegroup As Integer = GetPaymodeGroup()

        Globals.ExecuteReader("SELECT istPaymentMode.* FROM istPaymentMode, istPaymentModeGroup WHERE paymode_SysActive=1 AND paymodegroup_paymode_UniId=paymode_UniId AND paymodegroup_paygroup_UniId=" & paymodegroup.ToString, Nothing, FinanceTool2DS1.istPaymentMode)

        ' Ha központi vagy érvényes pénztár csak adott valutába kezelhet...

        If GetCurrencyLock() Then
            ' With a currency lock, only registers in the form's currency are searched; otherwise
            ' 0 lets any currency match.
            currency_lock_on_uniid = GetCurrencyUniId()
        End If

        If Not FindSuitableCashregisters(-1, currency_lock_on_uniid, -1, FinanceTool2DS1.istCashRegister, user_techid, office_techid, center_techid) Then
            ' Caught in MainInitializator, which records the message as the rejection reason.
            Throw New PaymentRejectedException("Nincs érvényes pénztár definiálva.")
        End If
        UpdateCashRegisterFilter()

        ' The left join keeps currencies that have no active rate row.
        Globals.ExecuteReader("SELECT * FROM istCurrency LEFT OUTER JOIN istCurrencyRate ON curr_UniId=currrate_curr_UniId AND currrate_SysActive=1 WHERE curr_SysActive=1", Nothing, FinanceTool2DS1.istCurrency)

    End Sub

#End Region

#Region "Virtuális Metódusok"
    ''' <summary>
    ''' Ez a metódus hívódik meg, miután törlõdik az errorprovider
    ''' </summary>
    Private Sub ClearErrors()
        Globals.ClearErrorsRecursive(Me, ErrorProvider)
    End Sub

#End Region

#Region "Form feltöltés"

    Private Sub SetDefaultValuesCommon()
        ' The price base is the list's first currency, as a bound list starts on Windows (Mono leaves it unselected).
        If Currency_PriceBase.SelectedIndex < 0 AndAlso Currency_PriceBase.Items.Count > 0 Then Currency_PriceBase.SelectedIndex = 0
        PriceSum.Value = GetPriceSum()
        Payed.Value = GetPayed()
        ' For example, PriceSum 10000 and Payed 4000 give a remainder of 6000, which also becomes
        ' the starting Sum.
        Remainder.Value = PriceSum.Value - Payed.Value
        Sum.Value = Remainder.Value
        Invoiceable.Value = GetInvoiceableSum()
        ' Both calculations use whichever lock checkboxes are checked at this point, because the
        ' locks have not been reset yet.
        CalculatePriceHUF()
        CalculatePriceInvoice()
        Currency_PriceSum.SelectedValue = GetCurrencyUniId()

        ' Pénztárbizonylat tulajik
        cashrec_CreditcardNumber.Text = ""
        cashrec_BankReceiptNumber.Text = ""

        Currency_InvoiceSum.SelectedValue = GetCurrencyUniId()

        ' Runs after the common defaults, so any value it sets replaces them; the payment mode is
        ' chosen afterwards.
        SetDefaultValues()

        ' Alapértelmezett fizetési mód megadása
        PaymentMode.SelectedValue = GetDefaultPaymentMode()
    End Sub
    Private Sub SetDefaultAppearanceCommon()
        'Currency Dependent number formatting
        SetCustomFormatForCurrency(Currency_PriceSum.SelectedValue, PriceSum)
        SetCustomFormatForCurrency(Currency_Payed.SelectedValue, Payed)
        SetCustomFormatForCurrency(Currency_Remainder.SelectedValue, Remainder)
        SetCustomFormatForCurrency(Currency_PriceBase.SelectedValue, PriceBase)
        SetCustomFormatForCurrency(Currency_InvoiceSum.SelectedValue, InvoiceSum)
        SetCustomFormatForCurrency(Currency_Invoiceable.SelectedValue, Invoiceable)
        SetCustomFormatForCurrency(Currency_Invoiced.SelectedValue, Invoiced)

        ' Alap módon nem lehet alá/felülfizetéskor összeget meghatározni
        Sum.Enabled = GetSumEnabled()
        Percent.Enabled = GetSumEnabled()

        ' The label is changed only when the center's token code flag is set.
        If CenterRow("center_TokenCode") Then l_cashrecdet_TokenMemberNumber.Text = "Ellenőrző kód:"

        SetDefaultAppearance()
    End Sub

    Private Function GetSumEnabled() As Boolean
        ' Sum editing needs the overridable permission to be true and TokenTypeOwn to be false.
        Return GetSumEnabledVirtual() And Not TokenTypeOwn
    End Function

    Private Function LoadCurrency(ByVal unit_currency As Integer, ByVal pay_currency As Integer) As Double
        Dim denom_HUF As Decimal = 0
        Dim num_HUF As Decimal = 1

        ' For bank card payments with a bank receipt date, both currency values are read for that
        ' date; otherwise NULL is passed as the date.
        If PaymentMode.SelectedValue = Enums.PaymentMode.bankcard AndAlso Not cashrec_BankReceiptDate.ValueIsDbNull Then
            num_HUF = CDec(Globals.ExecuteScalar("SELECT [dbo].[GetCurrencyFulFillment]( " & unit_currency.ToString & ", " & Globals.Date2SqlStr(cashrec_BankReceiptDate.Value.date) & ", GETDATE() )"))
            denom_HUF = CDec((Globals.ExecuteScalar("SELECT [dbo].[GetCurrencyFulFillment]( " & pay_currency.ToString & ", " & Globals.Date2SqlStr(cashrec_BankReceiptDate.Value.date) & ", GETDATE() )")))
        Else
            num_HUF = CDec(Globals.ExecuteScalar("SELECT [dbo].[GetCurrencyFulFillment]( " & unit_currency.ToString & ", NULL, GETDATE() )"))
            denom_HUF = CDec(Globals.ExecuteScalar("SELECT [dbo].[GetCurrencyFulFillment]( " & pay_currency.ToString & ", NULL, GETDATE() )"))
        End If

        ' The result is the pay currency's value over the unit currency's value. For example,
        ' values of 400 and 1 give 400. A zero for either currency is reported as an invalid
        ' currency.
        If num_HUF = 0 Then Throw New InvalidCurrencyException
        ' The Decimal quotient is returned as a Double.
        Dim ret_val As Double = denom_HUF / num_HUF

        If ret_val = 0 Then
            Throw New InvalidCurrencyException
        End If

        Return ret_val
    End Function
    Private Sub LockSumForHUF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockSumForHUF.CheckedChanged
        ' Sum and Percent are editable only when neither sum lock is on; this handler and
        ' LockSumForInvoice_CheckedChanged use the same formula, so either toggle gives the same
        ' state.
        Sum.Enabled = Not (LockSumForHUF.Checked Or LockSumForInvoice.Checked) And GetSumEnabled()
        Percent.Enabled = Not (LockSumForHUF.Checked Or LockSumForInvoice.Checked) And GetSumEnabled()
    End Sub

    Private Sub LockHUF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockHUF.CheckedChanged
        PriceHUF.Enabled = Not LockHUF.Checked
    End Sub

    Private Sub LockHUFRate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockHUFRate.CheckedChanged
        CurrencyRate_PriceHUF.Enabled = Not LockHUFRate.Checked
    End Sub

    Private Sub LockSumForInvoice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockSumForInvoice.CheckedChanged
        Sum.Enabled = Not (LockSumForHUF.Checked Or LockSumForInvoice.Checked) And GetSumEnabled()
        Percent.Enabled = Not (LockSumForHUF.Checked Or LockSumForInvoice.Checked) And GetSumEnabled()
    End Sub

    Private Sub LockInvoice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockInvoice.CheckedChanged
        PriceBase.Enabled = Not LockInvoice.Checked
    End Sub

    Private Sub LockInvoiceRate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockInvoiceRate.CheckedChanged
        CurrencyRate_PriceBase.Enabled = Not LockInvoiceRate.Checked

    End Sub


    ''' <summary>
    ''' Sets all six locks and then calls every handler, because assigning an unchanged Checked
    ''' value raises no CheckedChanged and the enabled states would stay stale.
    ''' </summary>
    Private Sub ResetLockRadioButtons(Optional ByVal SumForHuf As Boolean = False, Optional ByVal Huf As Boolean = False, Optional ByVal HufRate As Boolean = False, _
                                Optional ByVal SumForInvoice As Boolean = False, Optional ByVal Invoice As Boolean = False, Optional ByVal InvoiceRate As Boolean = False)
        LockSumForInvoice.Checked = SumForInvoice
        LockSumForHUF.Checked = SumForHuf
        LockHUF.Checked = Huf
        LockInvoice.Checked = Invoice
        LockInvoiceRate.Checked = InvoiceRate
        LockHUFRate.Checked = HufRate

        LockSumForHUF_CheckedChanged(Me, Nothing)
        LockHUF_CheckedChanged(Me, Nothing)
        LockHUFRate_CheckedChanged(Me, Nothing)
        LockSumForInvoice_CheckedChanged(Me, Nothing)
        LockInvoice_CheckedChanged(Me, Nothing)
        LockInvoiceRate_CheckedChanged(Me, Nothing)

    End Sub

#End Region

#Region "Panel Feltöltés"

    Private Sub Currency_Sum_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Currency_Sum.SelectedValueChanged

    End Sub

    ''' <summary>
    ''' Converts Sum from the previous currency (sumCurrencyUniId) to the new one; for example, a
    ''' previous-currency value of 400 against 1 for the new one turns a Sum of 10 into 4000.
    ''' </summary>
    Private Sub Currency_Sum_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Currency_Sum.TextChanged
        ' Csak valutaváltáskor ellenőríz
        If Currency_Sum.SelectedValue <> sumCurrencyUniId Then
            Sum.Value = Sum.Value * LoadCurrency(Currency_Sum.SelectedValue, sumCurrencyUniId)
            ' Updated after the conversion, so that the next change converts from this currency.
            sumCurrencyUniId = Currency_Sum.SelectedValue
        End If
    End Sub

    Private Sub Percent_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Percent.ValueChanged
        ' The sign of Sum is remembered and kept while Sum is zero, so raising the percent again
        ' from 0 restores the earlier sign.
        If Math.Sign(Sum.Value) <> 0 Then PercentSignMultiplier = Math.Sign(Sum.Value)

        If Currency_Sum.SelectedValue = GetCurrencyUniId() Then
            ' For example, a remainder of -6000 at 50 percent with a sign of -1 gives -3000;
            ' outside the form's currency, the result is also divided by priceBaseCurrencyRate.
            Sum.Value = Math.Abs(Remainder.Value) * Percent.Value / 100 * PercentSignMultiplier
        Else
            Sum.Value = Math.Abs(Remainder.Value) * Percent.Value / 100 / priceBaseCurrencyRate * PercentSignMultiplier
        End If

    End Sub

    Private Sub Percent_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Percent.Validated
        ' Replays the calculation so that a confirmed but unchanged percent still recomputes Sum.
        Percent_ValueChanged(Me, Nothing)
    End Sub

    Private Sub Sum_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sum.ValueChanged
        ' When a sum lock is on, Sum is the derived value on that side, so that side is not
        ' recalculated from it.
        If Not LockSumForInvoice.Checked Then CalculatePriceInvoice()
        If Not LockSumForHUF.Checked Then CalculatePriceHUF()

        UpdateCashRegisterFilter()
    End Sub

    Private Sub PriceHUF_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PriceHUF.ValueChanged
        CalculatePriceHUF()
    End Sub

    Private Sub CurrencyRate_PriceHUF_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CurrencyRate_PriceHUF.ValueChanged
        CalculatePriceHUF()

        ' For rates between 0 and 1, the label shows the inverse rate to two decimals, truncated
        ' to six characters; for example, 0.0025 shows 400.
        If CurrencyRate_PriceHUF.Value < 1 And CurrencyRate_PriceHUF.Value > 0 Then
            HUFHelpLabel.Visible = True
            Dim helptext As String = Math.Round(1 / CurrencyRate_PriceHUF.Value, 2).ToString
            If helptext.Length > 6 Then helptext = helptext.Substring(0, 6)
            HUFHelpLabel.Text = helptext
        Else
            HUFHelpLabel.Visible = False
        End If
    End Sub

    Private Sub PriceBase_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PriceBase.ValueChanged
        CalculatePriceInvoice()
    End Sub

    Private Sub CurrencyRate_PriceBase_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CurrencyRate_PriceBase.ValueChanged

        ' The displayed base rate is kept at 1 or above; the inverse flag tells whether it shows
        ' the real rate or its reciprocal. For example, 400 shown with the flag set gives a rate
        ' of 0.0025.
        If Not priceBaseCurrencyRateInverse Then
            ' Direkt árfolyam
            priceBaseCurrencyRate = CurrencyRate_PriceBase.Value
        Else
            ' Inverz árfolyam
            If Not IsDBNull(CurrencyRate_PriceBase.Value) AndAlso CurrencyRate_PriceBase.Value > 0 Then
                ' Zero and DBNull are skipped, so the previous rate remains.
                priceBaseCurrencyRate = 1 / CurrencyRate_PriceBase.Value
            End If
        End If

        CalculatePriceInvoice()

    End Sub

    ''' <summary>
    ''' Ha változás következik be, ezzel a functionnel újraszámoljuk az árakat
    ''' </summary>
    Private Sub CalculatePriceHUF()
        ' Megkeressük, hogy éppen melyik árat számoljuk újra
        If LockHUFRate.Checked Then
            ' With the rate locked, the rate is derived as PriceHUF / Sum; a zero Sum leaves it
            ' unchanged.
            If Not IsDBNull(PriceHUF.Value) And Not IsDBNull(Sum.Value) AndAlso Sum.Value <> 0 Then CurrencyRate_PriceHUF.Value = PriceHUF.Value / Sum.Value
        End If

        If LockHUF.Checked Then
            ' With PriceHUF locked, PriceHUF is Sum times the rate; with the sum locked, Sum is
            ' PriceHUF divided by a non-zero rate.
            If Not IsDBNull(Sum.Value) And Not IsDBNull(CurrencyRate_PriceHUF.Value) Then PriceHUF.Value = Sum.Value * CurrencyRate_PriceHUF.Value
        End If

        If LockSumForHUF.Checked Then
            If Not IsDBNull(PriceHUF.Value) And Not IsDBNull(CurrencyRate_PriceHUF.Value) AndAlso CurrencyRate_PriceHUF.Value <> 0 Then Sum.Value = PriceHUF.Value / CurrencyRate_PriceHUF.Value
        End If
    End Sub

    ''' <summary>
    ''' Ha változás következik be, ezzel a functionnel újraszámoljuk az árakat
    ''' </summary>
    Private Sub CalculatePriceInvoice()
        ' Megkeressük, hogy éppen melyik árat számoljuk újra
        If LockInvoiceRate.Checked Then
            ' The rate is derived only for a positive Sum; for example, PriceBase 25 and Sum 10000
            ' give 0.0025, which sets the inverse flag and displays 400.
            If Not IsDBNull(PriceBase.Value) And Not IsDBNull(Sum.Value) AndAlso Sum.Value > 0 Then
                priceBaseCurrencyRate = PriceBase.Value / Sum.Value
                priceBaseCurrencyRateInverse = priceBaseCurrencyRate < 1
                CurrencyRate_PriceBase.Value = IIf(priceBaseCurrencyRate >= 1, priceBaseCurrencyRate, 1 / priceBaseCurrencyRate)
            End If
        End If

        If LockInvoice.Checked Then
            ' PriceBase follows Sum at the stored rate, not at the displayed value.
            If Not IsDBNull(Sum.Value) Then PriceBase.Value = Sum.Value * priceBaseCurrencyRate
        End If

        If LockSumForInvoice.Checked Then
            ' Sum is recomputed only when the rate is positive, which avoids a division by zero.
            If Not IsDBNull(PriceBase.Value) And priceBaseCurrencyRate > 0 Then Sum.Value = PriceBase.Value / priceBaseCurrencyRate
        End If

    End Sub

#End Region

    Private Function UpdateCurrenciesAndPrices() As Boolean
        Dim ret_val As Boolean = False
        Try
            ' When no register row matches the selection, indexing the empty Select result throws
            ' IndexOutOfRangeException, and the method returns False without showing an error.
            Dim curr_uniid As Integer = CInt(FinanceTool2DS1.istCashRegister.Select("cashreg_UniId=" & CashRegister.SelectedValue.ToString)(0).Item("cashreg_curr_UniId"))
            Currency_Sum.SelectedValue = curr_uniid
            SetCustomFormatForCurrency(curr_uniid, Sum)

            ' The HUF rate is the ratio between currency id 1 and the register's currency.
            CurrencyRate_PriceHUF.Value = LoadCurrency(1, curr_uniid)
            priceBaseCurrencyRate = LoadCurrency(Currency_PriceBase.SelectedValue, curr_uniid)

            ' The displayed base rate is normalised to 1 or above, and the flag records whether it
            ' shows the reciprocal.
            If (priceBaseCurrencyRate >= 1) Then
                priceBaseCurrencyRateInverse = False
                CurrencyRate_PriceBase.Value = priceBaseCurrencyRate
            Else
                priceBaseCurrencyRateInverse = True
                CurrencyRate_PriceBase.Value = 1 / priceBaseCurrencyRate
            End If

            ' Only LockHUF and LockInvoice are set, so the next two calculations derive PriceHUF
            ' and PriceBase from Sum.
            ResetLockRadioButtons(False, True, False, False, True, False)

            CalculatePriceHUF()
            CalculatePriceInvoice()
            UpdateAppearance()
            ret_val = True
        Catch ex1 As IndexOutOfRangeException

        Catch ex As InvalidCurrencyException
            ' A zero currency value is reported on the register selector, and the method returns
            ' False.
            ErrorProvider.SetError(CashRegister, "Figyelem: A választott pénztár valutabeállítása helytelen vagy nincs beállítva valuta.")
        End Try
        Return ret_val
    End Function

    Private Sub InvoicePercent_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoicePercent.ValueChanged
        ' The invoice amount is recalculated only while the invoice option is checked and its
        ' group is visible and enabled.
        If InvoiceCheckBox.Checked And InvoiceGroupBox.Visible And InvoiceGroupBox.Enabled Then
            ' For example, invoiceable 8000 with 3000 already invoiced gives 5000 at 100 percent.
            Dim diff As Decimal = Math.Abs(GetInvoiceableSum() - Invoiced.Value) * InvoicePercent.Value / 100
            InvoiceSum.Value = diff
        End If
    End Sub
    Private Sub InvoicePercent_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvoicePercent.Validated
        ' Replays the calculation so that a confirmed but unchanged percent still refreshes
        ' InvoiceSum.
        InvoicePercent_ValueChanged(Me, Nothing)
    End Sub

End Class
