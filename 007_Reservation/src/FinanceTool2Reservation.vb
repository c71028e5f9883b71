' Ties a shared finance form to one reservation. The reservation constructor stores the
' reservation, and every override reads it. The overrides fill the header fields, work out the
' amount due, choose the invoice type and build the EXEC strings for the invoice and cash-receipt
' stored procedures. SetInvoiceType filters the invoice-type list and then runs the type-change
' handler, which recomputes the invoiced and invoiceable amounts. The invoice builder later reads
' the resulting InvoiceSum and the selected type.
Imports System.Data.SqlClient
Imports CaltaVik.Avail
Imports CaltaVik.Enums
Imports CaltaVik.Globals

Public Class FinanceTool2Reservation

    ''' <summary>
    ''' Designer constructor: MyReservation stays Nothing here, and the overrides below all
    ''' dereference it.
    ''' </summary>
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Keeps the reservation that the overrides read for names, numbers, prices and paid or
    ''' invoiced totals.
    ''' </summary>
    Sub New(ByVal res As CaltaVik.ReservationClass)
        MyBase.new()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.MyReservation = res
        ' Add any initialization after the InitializeComponent() call
    End Sub
    'Declarations
    Dim MyReservation As CaltaVik.ReservationClass

    ''' <summary>
    ''' The same paymode group is returned whatever the reservation or the chosen payment mode.
    ''' </summary>
    Protected Overrides Function GetPaymodeGroup() As Int32
        Return 3
    End Function

    Protected Overrides Sub SetDefaultAppearance()
        ' The invoice-number label and box are taken off the form entirely rather than hidden.
        Me.Controls.Remove(InvoiceLabel)
        Me.Controls.Remove(InvoiceNumber)
        Label_PriceSum.Text = "Fizetendő:"
    End Sub

    ''' <summary>
    ''' Both checkboxes start unchecked each time defaults are applied, so paying and invoicing must
    ''' be opted into.
    ''' </summary>
    Protected Overrides Sub SetDefaultValues()
        ClientName.Text = MyReservation.ClientName
        PositionNumber.Text = MyReservation.PositionNumber
        ReservationNumber.Text = MyReservation.ResNumber
        PayCheckBox.Checked = False
        InvoiceCheckBox.Checked = False
    End Sub


    ''' <summary>
    ''' Builds a parameter list for istGenerateInvoiceFromReservation. The office, user, centre and
    ''' reservation are held as TechIds, so each is looked up among active rows to obtain the UniId
    ''' the procedure takes.
    ''' </summary>
    Protected Overrides Function BuildInvoiceCreatorSQL() As String
        Dim SqlStr As String = ""
        SqlStr = "EXEC istGenerateInvoiceFromReservation "
        SqlStr = SqlStr & "@inv_office_UniId=" & ExecuteScalar("SELECT office_UniId FROM istOffice WHERE office_sysactive=1 and office_TechId=" & Me.MdiParent.OfficeTechID_Client.ToString).ToString & ","

        SqlStr = SqlStr & "@inv_user_UniId=" & ExecuteScalar("SELECT user_UniId FROM istUser WHERE user_sysactive=1 and user_TechId=" & Me.MdiParent.User_View.TechId.ToString).ToString & ","
        SqlStr = SqlStr & "@inv_center_UniId=" & ExecuteScalar("SELECT center_UniId FROM istCenter WHERE center_sysactive=1 and center_TechId=" & Me.MdiParent.CenterTechId.ToString).ToString & ","

        SqlStr = SqlStr & "@inv_paymode_UniId=" & PaymentMode.SelectedValue.ToString & ","
        SqlStr = SqlStr & "@inv_invtype_UniId=" & inv_invtype_UniId.SelectedValue.ToString & ","
        ' Decimals are formatted in the current culture, so a value shown as 1234,50 becomes the
        ' SQL literal 1234.50.
        SqlStr = SqlStr & "@inv_Price=" & InvoiceSum.Value.ToString.Replace(",", ".") & ","

        SqlStr = SqlStr & "@res_UniId=" & ExecuteScalar("SELECT res_UniId FROM istReservation WHERE res_sysactive=1 AND res_TechId=" & MyReservation.ResTechId.ToString).ToString & ","

        ' Loads the address grid of the reservation's sales client, read from the database row, to
        ' fill the invoice's postal address fields.
        Dim gr = New CaltaVik.AvailGrid
        gr.ForeignTable = "istClient"
        gr.ForeignId = CInt(ExecuteScalar("SELECT res_client_TechId_Sales FROM istReservation WHERE res_sysactive=1 AND res_TechId=" & MyReservation.ResTechId.ToString).ToString)
        gr.LoadData()

        ' Uses the postal address contact when it is non-empty. Otherwise it falls back to the
        ' client name, looked up by MyReservation.ClientSalesTechId rather than by the id loaded
        ' into the grid.
        If gr.GetAddress(CaltaVik.Avail.AddressType.Post).Contact.Length > 0 Then
            ' Single quotes are doubled so a name such as O'Neil stays inside the literal as
            ' 'O''Neil'.
            SqlStr = SqlStr & "@clientsales_Name='" & gr.GetAddress(CaltaVik.Avail.AddressType.Post).Contact.Replace("'", "''") & "',"
        Else
            SqlStr = SqlStr & "@clientsales_Name='" & Replace(CStr(ExecuteScalar("SELECT client_Name FROM istClient WHERE client_SysActive=1 AND client_TechId=" & MyReservation.ClientSalesTechId.ToString)), "'", "''") & "',"
        End If
        SqlStr = SqlStr & "@clientsales_PostCode='" & Replace(gr.GetAddress(CaltaVik.Avail.AddressType.Post).PostCode, "'", "''") & "',"
        SqlStr = SqlStr & "@clientsales_City='" & Replace(gr.GetAddress(CaltaVik.Avail.AddressType.Post).City, "'", "''") & "',"
        SqlStr = SqlStr & "@clientsales_address='" & Replace(gr.GetAddress(CaltaVik.Avail.AddressType.Post).Address, "'", "''") & "',"
        ' The country id is inserted unquoted, as a number.
        SqlStr = SqlStr & "@clientsales_country_UniId=" & gr.GetAddress(CaltaVik.Avail.AddressType.Post).Country.ToString & ","
        ' The fulfilment date is always passed as NULL.
        SqlStr = SqlStr & "@FulFilmentDate=NULL"
        Return SqlStr
    End Function

    ''' <summary>
    ''' Builds the insert for one cash receipt of the reservation. inv_UniId defaults to 0 when no
    ''' invoice is linked, just as the supplier and insurance ids are always 0.
    ''' </summary>
    Protected Overrides Function BuildCashreceiptCreatorSQL(Optional ByVal inv_UniId As Int32 = 0) As String

        'Savecashreceipt
        Dim SqlStr As String

        SqlStr = ""
        SqlStr = SqlStr & "EXEC istCashReceiptSP_Insert "
        SqlStr = SqlStr & "@cashrec_SysActive=1,"
        SqlStr = SqlStr & "@cashrec_cashreg_UniId=" & CashRegister.SelectedValue.ToString & ","
        SqlStr = SqlStr & "@cashrec_office_TechId=" & Me.MdiParent.OfficeTechID_Client.ToString & ","

        SqlStr = SqlStr & "@cashrec_user_TechId=" & Me.MdiParent.User_View.TechId.ToString & ","

        SqlStr = SqlStr & "@cashrec_res_TechId=" & MyReservation.ResTechId.ToString & ","

        SqlStr = SqlStr & "@cashrec_inv_UniId=" & inv_UniId.ToString & ","
        SqlStr = SqlStr & "@cashrec_supp_UniId=0,"
        SqlStr = SqlStr & "@cashrec_insinv_UniId=0,"

        ' Bank receipt number and date are sent only for Bankcard or Employee payments. Every
        ' other mode gets an empty number and a NULL date.
        If PaymentMode.SelectedValue = CaltaVik.Enums.PaymentMode.Bankcard Or PaymentMode.SelectedValue = CaltaVik.Enums.PaymentMode.Employee Then
            SqlStr = SqlStr & "@cashrec_BankReceiptNumber='" & cashrec_BankReceiptNumber.Text.Replace("'", "''") & "',"
            If cashrec_BankReceiptDate.Value.ToString.Length = 0 Then
                SqlStr = SqlStr & "@cashrec_BankReceiptDate=NULL,"
            Else
                ' The date is written as year.month.day without zero padding.
                SqlStr = SqlStr & "@cashrec_BankReceiptDate='" & cashrec_BankReceiptDate.Value.Year.ToString & "." & cashrec_BankReceiptDate.Value.Month.ToString & "." & cashrec_BankReceiptDate.Value.day.ToString & "',"
            End If
        Else
            SqlStr = SqlStr & "@cashrec_BankReceiptNumber='',"
            SqlStr = SqlStr & "@cashrec_BankReceiptDate=NULL,"
        End If
        ' Token details are sent only for Token payments. Other modes get type 0 and empty texts.
        If PaymentMode.SelectedValue = CaltaVik.Enums.PaymentMode.Token Then
            SqlStr = SqlStr & "@cashrec_tokentype_TechId=" & n_cashrec_tokentype_Id.SelectedValue.ToString & ","
            SqlStr = SqlStr & "@cashrec_TokenNumber='" & c_cashrec_TokenNumber.Text.Replace("'", "''") & "',"
            SqlStr = SqlStr & "@cashrec_TokenMemberNumber='" & c_cashrec_TokenMemberNumber.Text.Replace("'", "''") & "',"
            SqlStr = SqlStr & "@cashrec_TokenCardNumber='" & c_cashrec_TokenCardNumber.Text.Replace("'", "''") & "',"
            SqlStr = SqlStr & "@cashrec_TokenLicenseNumber='" & c_cashrec_TokenLicenseNumber.Text.Replace("'", "''") & "',"
        Else
            SqlStr = SqlStr & "@cashrec_tokentype_TechId=0,"
            SqlStr = SqlStr & "@cashrec_TokenNumber='',"
            SqlStr = SqlStr & "@cashrec_TokenMemberNumber='',"
            SqlStr = SqlStr & "@cashrec_TokenCardNumber='',"
            SqlStr = SqlStr & "@cashrec_TokenLicenseNumber='',"
        End If

        ' For CreditCard, Bankwire and Check, the account-number parameter is taken from the
        ' credit-card number box.
        If PaymentMode.SelectedValue = CaltaVik.Enums.PaymentMode.CreditCard Or PaymentMode.SelectedValue = CaltaVik.Enums.PaymentMode.Bankwire Or PaymentMode.SelectedValue = CaltaVik.Enums.PaymentMode.Check Then
            SqlStr = SqlStr & "@cashrec_TransNumber='" & cashrec_TransNumber.Text.Replace("'", "''") & "',"
            SqlStr = SqlStr & "@cashrec_BankAccountNumber='" & cashrec_CreditcardNumber.Text.Replace("'", "''") & "',"
        Else
            SqlStr = SqlStr & "@cashrec_TransNumber='',"
            SqlStr = SqlStr & "@cashrec_BankAccountNumber='',"
        End If

        ' The receipt number and date are left empty and NULL.
        SqlStr = SqlStr & "@cashrec_Number='',"
        SqlStr = SqlStr & "@cashrec_Date=NULL,"
        SqlStr = SqlStr & "@cashrec_Name='" & ClientName.Text.Replace("'", "''") & "',"
        SqlStr = SqlStr & "@cashrec_curr_UniId=" & Currency_Sum.SelectedValue.ToString & ","

        ' Amounts take their size from the field and their sign from SignOfSumValue. With Sum at
        ' -2000 and a sign of 1, PriceSum is 2000. PricePayed instead uses SetSign on the raw
        ' value.
        SqlStr = SqlStr & "@cashrec_PriceSum=" & (SignOfSumValue() * Math.Abs(Sum.Value)).ToString.Replace(",", ".") & ","
        SqlStr = SqlStr & "@cashrec_PricePayed=" & SetSign(Sum.Value).ToString.Replace(",", ".") & ","
        SqlStr = SqlStr & "@cashrec_PriceBase=" & (SignOfSumValue() * Math.Abs(PriceBase.Value)).ToString.Replace(",", ".") & ","
        SqlStr = SqlStr & "@cashrec_PriceSumHUF=" & (SignOfSumValue() * Math.Abs(PriceHUF.Value)).ToString.Replace(",", ".") & ","

        ' When the base price covers the full price due, the line is worded as the participation
        ' fee; otherwise it is worded as an advance.
        If PriceBase.Value >= PriceSum.Value Then
            SqlStr = SqlStr & "@cashrec_Item1='A(z) " & Replace(CStr(MyReservation.ResNumber), "'", "''") & " számú foglalás részvételi díj',"
        Else
            SqlStr = SqlStr & "@cashrec_Item1='A(z) " & Replace(CStr(MyReservation.ResNumber), "'", "''") & " számú foglalás előleg',"
        End If

        SqlStr = SqlStr & "@cashrec_Item2='',"
        SqlStr = SqlStr & "@cashrec_Item3='',"
        ' The receipt has a single item, so item 1 repeats the totals and items 2 and 3 are zero.
        SqlStr = SqlStr & "@cashrec_Price1=" & (SignOfSumValue() * Math.Abs(Sum.Value)).ToString.Replace(",", ".") & ","
        SqlStr = SqlStr & "@cashrec_Price2=0,"
        SqlStr = SqlStr & "@cashrec_Price3=0,"
        SqlStr = SqlStr & "@cashrec_PriceHUF1=" & (SignOfSumValue() * Math.Abs(PriceHUF.Value)).ToString.Replace(",", ".") & ","
        SqlStr = SqlStr & "@cashrec_PriceHUF2=0,"
        SqlStr = SqlStr & "@cashrec_PriceHUF3=0,"
        SqlStr = SqlStr & "@cashrec_pretence_UniId=0,"
        SqlStr = SqlStr & "@cashrec_Printed=0,"
        SqlStr = SqlStr & "@cashrec_Storno=0,"
        SqlStr = SqlStr & "@cashrec_Delivered=0,"
        SqlStr = SqlStr & "@cashrec_DeliveredDate=NULL,"
        SqlStr = SqlStr & "@cashrec_PositionNumber='" & MyReservation.PositionNumber.Replace("'", "''") & "',"
        SqlStr = SqlStr & "@cashrec_Comment='" & cashrec_Comment.Text.Replace("'", "''") & "'"

        Return SqlStr
    End Function

    ''' <summary>
    ''' Overwrites the caller's SqlStr through ByRef and runs on the caller's command, so it uses
    ''' that command's connection and any transaction set on it. No value is returned.
    ''' </summary>
    Protected Overrides Function UpdatePaymentDateOnInvoice(ByRef SqlStr As String, ByRef sqlc As SqlCommand, ByVal inv_uniid As Int32, ByVal Paydate As Date)
        SqlStr = "UPDATE istInvoice SET inv_PaymentDate=" & Date2SqlStr(Paydate) & " WHERE inv_UniId=" & inv_uniid.ToString
        sqlc.CommandText = SqlStr
        sqlc.ExecuteNonQuery()
    End Function

    ''' <summary>
    ''' The choice is based on the server's date, not the local clock. If the reservation ended
    ''' before today, type 1 is used. Otherwise type 3 is used when payment requests are enabled and
    ''' paymode is 2. Failing that, with advance invoicing enabled, type 2 is used. The exception is
    ''' when fulfilment checking is on and the stay ends this month, which gives type 1.
    ''' </summary>
    Protected Overrides Function SetInvoiceType() As Int32
        Dim invtype As Int32
        Dim dt As Date = New Date
        dt = CDate(ExecuteScalar("SELECT GETDATE()"))

        If MyReservation.ResDateTo >= dt.Date Then
            If CenterRow("center_InvoicePaymentrequest") And (PaymentMode.SelectedValue = 2) Then
                invtype = 3
            ElseIf CenterRow("center_InvoiceAdvance") Then
                ' With today and ResDateTo in the same year and month, the result is type 1. If
                ' ResDateTo falls in the next month, the result is type 2.
                If CenterRow("center_InvoiceCheckFulFilment") And (Year(MyReservation.ResDateTo) = Year(dt)) And (Month(MyReservation.ResDateTo) = Month(dt)) Then
                    invtype = 1
                Else
                    invtype = 2 'Előleg
                End If
            Else
                invtype = 1
            End If
        Else
            invtype = 1 'Rendes számla
        End If

        ' The chosen type is always listed. Type 4 is added, and the list enabled, unless the
        ' centre allows oppression, paymode is 1 or 2, and the reservation is oppressable. In that
        ' case the list is locked to the chosen type.
        InvoiceTypeView.RowFilter = "invtype_UniId=" & invtype.ToString
        If Not CenterRow("center_InvoiceOppress") OrElse Not (PaymentMode.SelectedValue = 1 Or PaymentMode.SelectedValue = 2) OrElse Not MyReservation.IsOppressable Then
            InvoiceTypeView.RowFilter = InvoiceTypeView.RowFilter & " OR invtype_UniId=4"
            inv_invtype_UniId.Enabled = True
        Else
            inv_invtype_UniId.Enabled = False
        End If
        ' The filtered list's first kind is shown, as a bound list keeps it on Windows (Mono leaves it unselected).
        If inv_invtype_UniId.SelectedIndex < 0 AndAlso inv_invtype_UniId.Items.Count > 0 Then inv_invtype_UniId.SelectedIndex = 0
        ' Called directly so the totals refresh even when the filter leaves the selected index
        ' unchanged.
        inv_invtype_UniId_SelectedIndexChanged(Me, Nothing)
    End Function

    Protected Overrides Function GetCurrencyUniId() As Integer
        Return MyReservation.CurrencyUniId
    End Function

    ''' <summary>
    ''' Agency reservations also deduct brokerage. Price 100000, discount 5000 and brokerage 10000
    ''' give 85000, or 95000 for other types.
    ''' </summary>
    Protected Overrides Function GetPriceSum() As Decimal
        Select Case MyReservation.ReservationType
            Case CaltaVik.ReservationClass.ReservationTypes.Agency
                Return MyReservation.ResPrice - MyReservation.ResDiscount - MyReservation.ResBrokerage
            Case Else
                Return MyReservation.ResPrice - MyReservation.ResDiscount
        End Select
    End Function

    Protected Overrides Function GetPayed() As Decimal
        Return MyReservation.PayedSum(True, True, 0, 0, 0)
    End Function

    Protected Overrides Function GetInvoiceableSum() As Decimal
        ' The invoiceable amount depends on the currently selected invoice type.
        Return MyReservation.InvoiceableSum(inv_invtype_UniId.SelectedValue)
    End Function

    Protected Overrides Sub inv_invtype_UniId_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles inv_invtype_UniId.SelectedIndexChanged
        ' The list of invoice types is filled before the tool has read its centre: nothing to count yet.
        If IsNothing(CenterRow) Then Exit Sub
        Invoiceable.Value = GetInvoiceableSum()
        Invoiced.Value = MyReservation.InvoicedSum(inv_invtype_UniId.SelectedValue)
        If inv_invtype_UniId.SelectedValue = 3 Then
            ' For type 3, amounts from PayedSum with arguments 2 and 3 also count as already
            ' invoiced.
            Invoiced.Value = Invoiced.Value + MyReservation.PayedSum(True, True, 0, 2, 3)
        End If
        ' InvoiceSum is only overwritten when the remainder is not negative. With 50000
        ' invoiceable and 60000 invoiced, it keeps its previous value.
        If (GetInvoiceableSum() - Invoiced.Value) >= 0 Then InvoiceSum.Value = GetInvoiceableSum() - Invoiced.Value
        ' Invoicing is locked when the client's tour-operator id differs from the centre's, the
        ' client is a reseller agent, and the type is not 3. The else branch re-enables only the
        ' checkbox, not the group box.
        If MyReservation.ClientTourOpertatorTragUniId <> CenterRow("center_trag_UniId") And MyReservation.ResellerAgent And (inv_invtype_UniId.SelectedValue <> 3) Then
            InvoiceCheckBox.Checked = False
            InvoiceCheckBox.Enabled = False
            InvoiceGroupBox.Enabled = False
        Else
            InvoiceCheckBox.Enabled = True
        End If

    End Sub
End Class
