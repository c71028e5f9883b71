''' <summary>
''' Drives a payment form that records a cash receipt against a single invoice, filling in the base
''' form's override hooks from the wrapped invoice object. The form must be built through the
''' constructor that takes the invoice: the value, currency, default-mode and receipt-building hooks
''' all dereference MyInvoice, which the designer constructor leaves as Nothing. Defaults come from
''' the invoice itself, plus a card number and approval code read from the flight-ticket payment
''' tables. When the receipt is saved, BuildCashreceiptCreatorSQL turns the current control values
''' into a single stored-procedure call.
''' </summary>
Public Class FinanceTool2Invoice

    ''' <summary>
    ''' The invoice that names, numbers, amounts and ids are read from; only the second constructor
    ''' assigns it.
    ''' </summary>
    Private MyInvoice As CaltaVik.InvoiceClass

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Sub New(ByVal inv As CaltaVik.InvoiceClass)
        ' Chaining to Me.New runs InitializeComponent first, so every designer control exists
        ' before the invoice is stored.
        Me.New()
        MyInvoice = inv
    End Sub

    Protected Overrides Function GetPaymodeGroup() As Integer
        ' The invoice form reports paymode group 1, while the supplier form returns 2.
        Return 1
    End Function

    Protected Overrides Function GetDefaultPaymentMode() As Integer
        Return MyInvoice.PaymentModeUniId
    End Function

    Protected Overrides Sub SetDefaultAppearance()
        ' The invoicing group box, check box and the Invoiced and Invoiceable amounts with their
        ' currency pickers are taken out of the Controls collection rather than hidden.
        Controls.Remove(InvoiceGroupBox)
        Controls.Remove(InvoiceCheckBox)
        Controls.Remove(InvoicedLabel)
        Controls.Remove(Invoiced)
        Controls.Remove(Currency_Invoiced)
        Controls.Remove(Label_Invoiceable)
        Controls.Remove(Invoiceable)
        Controls.Remove(Currency_Invoiceable)
    End Sub

    Protected Overrides Sub SetDefaultValues()
        ' The query joins payment, ticket and invoice to find a card number and approval code for
        ' this invoice; TOP 1 has no ORDER BY, so if several payments match, which row comes back
        ' is not fixed.
        Dim sql As String = "SELECT TOP 1 ftpay_CreditCardNumber, ftpay_CreditCardApproval"
        sql &= " FROM istFlightTicketPayment, istFlightTicket, istInvoice"
        sql &= " WHERE ft_inv_UniId=inv_UniId AND ftpay_ft_UniId=ft_UniId AND inv_UniId=" & MyInvoice.InvUniId.ToString

        'Make this three lines mandatory
        ClientLabel.Text = "Vevő neve:"
        ClientName.Text = MyInvoice.Name
        PositionNumber.Text = MyInvoice.PositionNumber

        'End of the mandatory part
        If MyInvoice.HasReservation() Then
            ' Reservation is read only when HasReservation says one exists; otherwise
            ' ReservationNumber keeps its designer text.
            ReservationNumber.Text = MyInvoice.Reservation.ResNumber
        End If
        InvoiceNumber.Text = MyInvoice.Number

        PayCheckBox.Checked = True

        ' If the query returns no row, both card fields keep whatever text they already had.
        Dim dt As DataTable = CaltaVik.Globals.ExecuteReader(sql, Me.Connection, Nothing, False, Nothing, -1)
        If dt.Rows.Count > 0 Then
            ' Both columns must hold non-NULL values here, since converting DBNull to String with
            ' CType fails.
            Me.cashrec_CreditcardNumber.Text = CType(dt.Rows(0)("ftpay_CreditCardNumber"), String)
            Me.cashrec_TransNumber.Text = CType(dt.Rows(0)("ftpay_CreditCardApproval"), String)
        End If


    End Sub

    ''' <summary>
    ''' Builds one EXEC of istCashReceiptSP_Insert as comma-separated named parameters, with no
    ''' comma after the last one; text values are quoted with single quotes doubled, and fields that
    ''' do not apply to the chosen payment mode are sent as '', 0 or NULL; the inv_UniId argument is
    ''' not read, the id comes from MyInvoice.
    ''' </summary>
    Protected Overrides Function BuildCashreceiptCreatorSQL(Optional ByVal inv_UniId As Integer = 0) As String

        Dim CashReceiptCreatorSQL As String = ""

        CashReceiptCreatorSQL &= "EXEC istCashReceiptSP_Insert "
        CashReceiptCreatorSQL &= "@cashrec_SysActive=1,"
        CashReceiptCreatorSQL &= "@cashrec_cashreg_UniId=" & CashRegister.SelectedValue.ToString & ","
        CashReceiptCreatorSQL &= "@cashrec_office_TechId=" & Me.MdiParent.OfficeTechID_Client.ToString & ","
        CashReceiptCreatorSQL &= "@cashrec_user_TechId=" & Me.MdiParent.User_View.TechId.ToString & ","
        ' The receipt is tied to the invoice and its reservation, so the supplier and insinv ids
        ' are sent as 0.
        CashReceiptCreatorSQL &= "@cashrec_res_TechId=" & MyInvoice.InvResTechId.ToString & ","
        CashReceiptCreatorSQL &= "@cashrec_inv_UniId=" & MyInvoice.InvUniId.ToString & ","
        CashReceiptCreatorSQL &= "@cashrec_supp_UniId=0,"
        CashReceiptCreatorSQL &= "@cashrec_insinv_UniId=0,"

        If PaymentMode.SelectedValue = CaltaVik.Enums.PaymentMode.BankTransfer Or PaymentMode.SelectedValue = CaltaVik.Enums.PaymentMode.Cheque Then
            CashReceiptCreatorSQL &= "@cashrec_BankReceiptNumber='" & cashrec_BankReceiptNumber.Text.Replace("'", "''") & "',"
            If cashrec_BankReceiptDate.Value.ToString.Length = 0 Then
                CashReceiptCreatorSQL &= "@cashrec_BankReceiptDate=NULL,"
            Else
                ' The date is written as year.month.day with no zero padding, so month 3 and day 5
                ' end in '.3.5'.
                CashReceiptCreatorSQL &= "@cashrec_BankReceiptDate='" & cashrec_BankReceiptDate.Value.Year.ToString & "." & cashrec_BankReceiptDate.Value.Month.ToString & "." & cashrec_BankReceiptDate.Value.day.ToString & "',"
            End If
        Else
            CashReceiptCreatorSQL &= "@cashrec_BankReceiptNumber='',"
            CashReceiptCreatorSQL &= "@cashrec_BankReceiptDate=NULL,"
        End If

        If PaymentMode.SelectedValue = CaltaVik.Enums.PaymentMode.Voucher Then
            CashReceiptCreatorSQL &= "@cashrec_tokentype_TechId=" & n_cashrec_tokentype_Id.SelectedValue.ToString & ","
            CashReceiptCreatorSQL &= "@cashrec_TokenNumber='" & c_cashrec_TokenNumber.Text.Replace("'", "''") & "',"
            CashReceiptCreatorSQL &= "@cashrec_TokenMemberNumber='" & c_cashrec_TokenMemberNumber.Text.Replace("'", "''") & "',"
            CashReceiptCreatorSQL &= "@cashrec_TokenCardNumber='" & c_cashrec_TokenCardNumber.Text.Replace("'", "''") & "',"
            CashReceiptCreatorSQL &= "@cashrec_TokenLicenseNumber='" & c_cashrec_TokenLicenseNumber.Text.Replace("'", "''") & "',"
        Else
            CashReceiptCreatorSQL &= "@cashrec_tokentype_TechId=0,"
            CashReceiptCreatorSQL &= "@cashrec_TokenNumber='',"
            CashReceiptCreatorSQL &= "@cashrec_TokenMemberNumber='',"
            CashReceiptCreatorSQL &= "@cashrec_TokenCardNumber='',"
            CashReceiptCreatorSQL &= "@cashrec_TokenLicenseNumber='',"
        End If

        ' For card, card-receipt and wallet payments the card number is sent in the
        ' BankAccountNumber parameter, next to the transaction number.
        If PaymentMode.SelectedValue = CaltaVik.Enums.PaymentMode.CardReceipt Or PaymentMode.SelectedValue = CaltaVik.Enums.PaymentMode.CreditCard Or PaymentMode.SelectedValue = CaltaVik.Enums.PaymentMode.Walletpay Then
            CashReceiptCreatorSQL &= "@cashrec_TransNumber='" & cashrec_TransNumber.Text.Replace("'", "''") & "',"
            CashReceiptCreatorSQL &= "@cashrec_BankAccountNumber='" & cashrec_CreditcardNumber.Text.Replace("'", "''") & "',"
        Else
            CashReceiptCreatorSQL &= "@cashrec_TransNumber='',"
            CashReceiptCreatorSQL &= "@cashrec_BankAccountNumber='',"
        End If

        CashReceiptCreatorSQL &= "@cashrec_Number='',"
        CashReceiptCreatorSQL &= "@cashrec_Date=NULL,"

        CashReceiptCreatorSQL &= "@cashrec_Name='" & ClientName.Text.Replace("'", "''") & "',"
        CashReceiptCreatorSQL &= "@cashrec_curr_UniId=" & Currency_Sum.SelectedValue.ToString & ","
        ' The sign comes from SignOfSumValue and the size from Math.Abs, so a Sum of -1234,5 with
        ' a sign of 1 gives 1234,5; replacing the comma yields 1234.5, the decimal point the SQL
        ' text needs.
        CashReceiptCreatorSQL &= "@cashrec_PriceSum=" & (SignOfSumValue() * Math.Abs(Sum.Value)).ToString.Replace(",", ".") & ","
        ' PricePayed is the one amount passed through SetSign on the raw Sum value instead of the
        ' sign-times-magnitude pattern.
        CashReceiptCreatorSQL &= "@cashrec_PricePayed=" & SetSign(Sum.Value).ToString.Replace(",", ".") & ","
        CashReceiptCreatorSQL &= "@cashrec_PriceBase=" & (SignOfSumValue() * Math.Abs(PriceBase.Value)).ToString.Replace(",", ".") & ","
        CashReceiptCreatorSQL &= "@cashrec_PriceSumHUF=" & (SignOfSumValue() * Math.Abs(PriceHUF.Value)).ToString.Replace(",", ".") & ","

        ' The cashreg_InOut flag of the selected register picks the befizetés or the kifizetés
        ' wording; indexing (0) needs that register to exist in the dataset table.
        If CType(FinanceTool2DS1.istCashRegister.Select("cashreg_UniId=" & CashRegister.SelectedValue.ToString)(0)("cashreg_InOut"), Boolean) Then
            CashReceiptCreatorSQL &= "@cashrec_Item1='A(z) " & Replace(MyInvoice.Number, "'", "''") & " számú " & Replace(Currency_PriceSum.SelectedText, "'", "''") & " " & Replace(MyInvoice.InvTypeName, "'", "''") & " " & "befizetés" & "',"
        Else
            CashReceiptCreatorSQL &= "@cashrec_Item1='A(z) " & Replace(MyInvoice.Number, "'", "''") & " számú " & Replace(Currency_PriceSum.SelectedText, "'", "''") & " " & Replace(MyInvoice.InvTypeName, "'", "''") & " " & "kifizetés" & "',"
        End If
        CashReceiptCreatorSQL &= "@cashrec_Item2='',"
        CashReceiptCreatorSQL &= "@cashrec_Item3='',"
        CashReceiptCreatorSQL &= "@cashrec_Price1=" & (SignOfSumValue() * Math.Abs(Sum.Value)).ToString.Replace(",", ".") & ","
        CashReceiptCreatorSQL &= "@cashrec_Price2=0,"
        CashReceiptCreatorSQL &= "@cashrec_Price3=0,"
        CashReceiptCreatorSQL &= "@cashrec_PriceHUF1=" & (SignOfSumValue() * Math.Abs(PriceHUF.Value)).ToString.Replace(",", ".") & ","
        CashReceiptCreatorSQL &= "@cashrec_PriceHUF2=0,"
        CashReceiptCreatorSQL &= "@cashrec_PriceHUF3=0,"

        CashReceiptCreatorSQL &= "@cashrec_pretence_UniId=0,"
        CashReceiptCreatorSQL &= "@cashrec_Printed=0,"
        CashReceiptCreatorSQL &= "@cashrec_Storno=0,"
        CashReceiptCreatorSQL &= "@cashrec_Delivered=0,"
        CashReceiptCreatorSQL &= "@cashrec_DeliveredDate=NULL,"
        CashReceiptCreatorSQL &= "@cashrec_PositionNumber='" & PositionNumber.Text.Replace("'", "''") & "',"
        CashReceiptCreatorSQL &= "@cashrec_Comment='" & cashrec_Comment.Text.Replace("'", "''") & "'"

        Return CashReceiptCreatorSQL
    End Function

    Protected Overrides Function GetCurrencyUniId() As Integer
        Return MyInvoice.CurrencyUniId
    End Function

    Protected Overrides Function GetPriceSum() As Decimal
        Return MyInvoice.Price
    End Function

    Protected Overrides Function GetPayed() As Decimal
        ' Paid so far comes from the invoice's own PayedSum with fixed arguments.
        Return MyInvoice.PayedSum(True, True, 0, 0, 0)
    End Function

End Class
