' Keeps a payment form's controls in line with the chosen currency and payment mode.
' UpdateAppearance shows or enables the price and rate inputs, UpdateCashRegisterFilter narrows
' the cash register list, and SetSign fixes the sign of amounts. ValidatePayment and
' ValidateInvoicing call the field validation handlers directly, choosing them by payment mode,
' and then always check the sum. Refresh requests are cancelled, and a new bank receipt date makes
' the form recompute currencies and prices.
Partial Public Class FinanceTool2
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' A panel is hidden when the selected currency matches it: id 1 for HufPanel,
    ''' GetCurrencyUniId() for InvoicePanel. Each price or rate box is enabled only while its panel
    ''' applies and its lock box is unchecked.
    ''' </summary>
    Private Sub UpdateAppearance()
        HufPanel.Visible = (Currency_Sum.SelectedValue <> 1)
        PriceHUF.Enabled = Not (Currency_Sum.SelectedValue = 1) And Not Me.LockHUF.Checked
        CurrencyRate_PriceHUF.Enabled = Not (Currency_Sum.SelectedValue = 1) And Not Me.LockHUFRate.Checked

        InvoicePanel.Visible = (Currency_Sum.SelectedValue <> GetCurrencyUniId())
        PriceBase.Enabled = (Currency_Sum.SelectedValue <> GetCurrencyUniId()) And Not Me.LockInvoice.Checked
        CurrencyRate_PriceBase.Enabled = (Currency_Sum.SelectedValue <> GetCurrencyUniId()) And Not Me.LockInvoiceRate.Checked
    End Sub

    Private Sub UpdateCashRegisterFilter()
        If Not IsNothing(Me.PaymentMode.SelectedValue) Then
            Dim filter As String
            ' Payment mode 12 uses cash registers of type 2. Any other mode uses the register type
            ' whose id equals the mode value.
            Select Case CType(Me.PaymentMode.SelectedValue, CaltaVik.Enums.PaymentMode)
                Case CType(12, CaltaVik.Enums.PaymentMode)
                    filter = "cashreg_cashregtype_UniId=" & (2).ToString
                Case Else
                    filter = "cashreg_cashregtype_UniId=" & Me.PaymentMode.SelectedValue.ToString
            End Select
            ' The InOut part is 0 only for mode 1 with a negative signed sum; for example, a
            ' multiplier of 1 and a Sum of -200 give cashreg_InOut=0. Every other case gives 1.
            ' Both operands of And are always evaluated.
            If (Me.PaymentMode.SelectedValue = 1 And Me.SetSignMultiplier * Me.Sum.Value < 0) Then filter &= " AND cashreg_InOut=0" Else filter &= " AND cashreg_InOut=1"

            Me.CashRegisterView.RowFilter = filter
        End If

        ' The warning appears only when paying is ticked and the filtered view is empty. Otherwise
        ' an empty message clears any earlier warning.
        If Me.PayCheckBox.Checked And Me.CashRegisterView.Count = 0 Then
            ErrorProvider.SetError(Me.CashRegister, "Figyelem! Nincs a fizetési módnak megfelelő pénztár definiálva.")
        Else
            ErrorProvider.SetError(Me.CashRegister, "")
        End If
    End Sub

    ''' <summary>
    ''' Cash and voucher modes always yield a non-negative amount. Other modes apply
    ''' SetSignMultiplier, so with a multiplier of -1 an input of -500 becomes 500.
    ''' </summary>
    Protected Function SetSign(ByVal Value As Decimal) As Decimal
        Select Case Me.PaymentMode.SelectedValue
            Case CaltaVik.Enums.PaymentMode.Készpénz, CaltaVik.Enums.PaymentMode.Lakossági_utalvány
                Return Math.Abs(Value)
            Case Else
                Return Me.SetSignMultiplier * Value
        End Select
    End Function

    ''' <summary>
    ''' Returns -1, 0 or 1 for the signed Sum, so a zero Sum gives 0.
    ''' </summary>
    Protected Function SignOfSumValue() As Short
        Return Math.Sign(Me.SetSign(Me.Sum.Value))
    End Function

    Private Class PaymentRejectedException
        Inherits Exception
        Sub New(ByVal reason As String)
            MyBase.New(reason)
        End Sub

    End Class

    ''' <summary>
    ''' Each handler is called with Me as sender and no event arguments. Modes not listed here
    ''' validate only the sum.
    ''' </summary>
    Private Function ValidatePayment() As Int32
        Select Case Me.PaymentMode.SelectedValue
            Case CaltaVik.Enums.PaymentMode.Átutalás
                Me.cashrec_BankReceiptNumber_Validated(Me, Nothing)
                Me.cashrec_BankReceiptDate_Validated(Me, Nothing)
            Case CaltaVik.Enums.PaymentMode.Lakossági_utalvány
                Me.c_cashrec_TokenNumber_Validated(Me, Nothing)
                Me.c_cashrec_TokenMemberNumber_Validated(Me, Nothing)
            Case CaltaVik.Enums.PaymentMode.MasterCard, CaltaVik.Enums.PaymentMode.EuroCard, CaltaVik.Enums.PaymentMode.OTP_Cafeteria_kártya
                Me.cashrec_CreditcardNumber_Validated(Me, Nothing)
                Me.cashrec_TransNumber_Validated(Me, Nothing)
        End Select

        Me.Sum_Validated(Me, Nothing)
    End Function

    Private Function ValidateInvoicing() As Boolean
        Me.InvoiceSum_Validated(Me, Nothing)
    End Function

    Private Class InvalidCurrencyException
        Inherits Exception

    End Class

    ''' <summary>
    ''' Setting Cancel stops the base form from carrying out the refresh.
    ''' </summary>
    Private Sub FinanceTool2__Refresh(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles Me._Refresh
        e.Cancel = True
    End Sub
    Private Sub cashrec_BankReceiptDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cashrec_BankReceiptDate.ValueChanged
        Me.UpdateCurrenciesAndPrices()
    End Sub


    ''' <summary>
    ''' Callback signature that receives the cash receipt id, invoice id, currency rate and payment
    ''' date.
    ''' </summary>
    Public Delegate Sub AfterPayedDelegate(ByVal cashrec_uniid As Int32, ByVal inv_uniid As Int32, ByVal CurrencyRate As Decimal, ByVal PaymentDate As DateTime)
End Class
