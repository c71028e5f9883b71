Imports C1.Common
Imports C1.Win.C1List

Imports System.Data.ODBC
Imports System.Data.SqlClient

Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Imports CaltaVik

Partial Public Class daldelorFinanceTool
    Inherits CaltaVik.DataForm


    ''' <summary>
    ''' Validates the payment entered on the form, works out the base-currency and HUF amounts from
    ''' the currencies involved, then inserts a cash receipt through istCashReceiptSP_Insert built
    ''' as one SQL string. Checks run in a fixed order (amounts, bank details, token data,
    ''' overpayment, refund limit, token payment), and any failure sets an error or focuses a
    ''' control and leaves before anything is written. Only token payments update the database
    ''' before the insert. After the insert, the receipt id goes to CashReceipt_UniId, follow-up
    ''' updates depend on _CallFormName, and bank and mode-10 payments invoke InvoiceAfterPayed
    ''' while other modes open the receipt form.
    ''' </summary>
    Private Sub CashReceiptBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CashReceiptBTN.Click
        Dim sql As String
        Dim tokenTypeFound As Integer
        Dim inOutText As String
        Dim amount As Double
        Dim invoiceTable, supplierTable, reservationTable As DataTable
        Dim cashrec_UniId As Integer
        Dim res_TechId As Integer
        Dim receiptForm As daldelorCashReceipt

        ' A zero Sum always blocks the receipt, and PriceBase and PriceHUF1 block it only while
        ' their controls are visible, so hidden fields cannot stop a payment.
        If Sum.Value = 0 Or (PriceBase.Visible And PriceBase.Value = 0) Or (PriceHUF1.Visible And PriceHUF1.Value = 0) Then
            ErrorProvider.SetError(CashReceiptBTN, Globals.GetMessage(160))
            Exit Sub
        Else
            ErrorProvider.SetError(CashReceiptBTN, "")
        End If

        ' Payment mode 2 needs both a bank receipt number and a bank receipt date, and each
        ' missing field gets its own error and focus.
        If PaymentMode.SelectedValue = 2 Then
            If cashrec_BankReceiptNumber.Text.Length = 0 Then
                ErrorProvider.SetError(cashrec_BankReceiptNumber, Globals.GetMessage(200))
                cashrec_BankReceiptNumber.Focus() : Exit Sub
            End If
            If IsDBNull(cashrec_BankReceiptDate.Value) Then
                ErrorProvider.SetError(cashrec_BankReceiptDate, Globals.GetMessage(471))
                cashrec_BankReceiptDate.Focus() : Exit Sub
            End If
        End If
        ErrorProvider.SetError(cashrec_BankReceiptNumber, "")
        ErrorProvider.SetError(cashrec_BankReceiptDate, "")

        ' tokenTypeFound is 1 only when token codes are in use and _TokenTypeTable holds a row for
        ' the selected token type, so the row lookup on the next condition runs only after this
        ' check has passed.
        If UseTokenCode AndAlso _TokenTypeTable.Select("tokentype_UniId=" & n_cashrec_tokentype_Id.SelectedValue.ToString).Length > 0 Then
            tokenTypeFound = 1
        Else
            tokenTypeFound = 0
        End If
        ' A token type with tokentype_Own set, a token number and an empty member number stops the
        ' save and asks for the member number.
        If Not Not (tokenTypeFound) AndAlso _TokenTypeTable.Select("tokentype_UniId=" & n_cashrec_tokentype_Id.SelectedValue.ToString)(0)("tokentype_Own") AndAlso c_cashrec_TokenMemberNumber.Text.Length = 0 AndAlso c_cashrec_TokenNumber.Text.Length > 0 Then
            MsgBox(Globals.GetMessage(356), MsgBoxStyle.Exclamation, "Hiba")
            c_cashrec_TokenMemberNumber.Focus()
            Exit Sub
        End If

        ' Curr(0) is the currency of Sum and Curr(1) is the selected cash register's currency, and
        ' the conversion branches below compare these with Curr(2) and Curr(3).
        Curr(0) = CurrencySum.SelectedValue
        Curr(1) = _CashRegisterTable.Select("cashreg_UniId=" & CashRegister.SelectedValue.ToString)(0)("cashreg_curr_UniId")

        ' For modes 1 and 3, PriceBase takes the signed Sum when Curr(2) matches either the Sum
        ' currency or the register currency, and otherwise it keeps its own value with the sign
        ' applied.
        If PaymentMode.SelectedValue = 1 Or PaymentMode.SelectedValue = 3 Then
            If Curr(2) = Curr(0) Then
                PriceBase.Value = SetSign(Sum.Value)
                amount = Sum.Value
            ElseIf Curr(2) = Curr(1) Then
                PriceBase.Value = SetSign(Sum.Value)
                amount = Sum.Value
            Else
                PriceBase.Value = SetSign(PriceBase.Value)
                amount = PriceBase.Value
            End If

            ' The HUF amount is the rate times the signed Sum, rounded to whole units, for example
            ' 390.5 × 10 gives 3905.
            PriceHUF1.Value = Math.Round(CurrencyRateHUF.Value * SetSign(Sum.Value), 0)

        Else
            ' For other modes, every pair (j1, j) with j1 < j and equal currencies is visited in
            ' order, so a later match overwrites an earlier one. A match against Curr(2) sets
            ' PriceBase and amount from Sum, and a match against Curr(3) sets PriceHUF1 from Sum
            ' or from PriceBase. Pairs ending at index 1 are skipped.
            amount = PriceBase.Value

            For j1 As Byte = 0 To 3
                For j As Byte = j1 To 3
                    If j1 <> j And Curr(j1) = Curr(j) Then
                        Select Case j
                            Case 1 : Continue For
                            Case 2
                                Select Case j1
                                    Case 0 : PriceBase.Value = SetSign(Sum.Value) : amount = Sum.Value
                                    Case 1 : PriceBase.Value = Sum.Value : amount = Sum.Value
                                End Select
                                Continue For
                            Case 3
                                Select Case j1
                                    Case 0 : PriceHUF1.Value = SetSign(Sum.Value)
                                    Case 1 : PriceHUF1.Value = Sum.Value
                                    Case 2 : PriceHUF1.Value = PriceBase.Value
                                End Select
                        End Select
                    End If
                Next
            Next
        End If

        ' The overpayment check follows the sign of PriceSum, for example PriceSum 100, Payed 80
        ' and amount 30 gives 110 > 100 and a Yes/No question with No as default. Any answer other
        ' than Yes (6) cancels.
        If Math.Sign(PriceSum.Value) = 1 Then
            If Payed.Value + amount > PriceSum.Value AndAlso MsgBox(Globals.GetMessage(176), 4 + 32 + 256, "Figyelmeztetés") <> 6 Then
                Sum.Focus() : Exit Sub
            End If
        Else
            If Payed.Value + amount < PriceSum.Value AndAlso MsgBox(Globals.GetMessage(176), 4 + 32 + 256, "Figyelmeztetés") <> 6 Then
                Sum.Focus() : Exit Sub
            End If
        End If

        ' A negative amount (payout) is refused outside supplier calls when the positive amount
        ' already paid is smaller than the payout, for example Payed 50 with amount −80. _Trouble
        ' then records whether Sum is locked.
        If amount < 0 AndAlso _FinanceToolInitClass.CallFormName.IndexOf("daldelorSupplier") = -1 AndAlso Math.Sign(Payed.Value) = 1 AndAlso Payed.Value < Math.Abs(amount) Then
            ErrorProvider.SetError(CashReceiptBTN, Globals.GetMessage(306))
            _Trouble = Not Sum.Enabled
            Exit Sub
        End If

        ' Token payments need TokenIsOK, and own-type tokens also need a token number. For an
        ' own-type token, istTokenDetail is set to status 5 with office, reservation number and
        ' server pay date, and this happens before the receipt row is inserted.
        If PaymentMode.SelectedValue = 3 Then
            If Not TokenIsOK Or (c_cashrec_TokenNumber.Text.Length = 0 AndAlso CBool(ExecuteScalar("SELECT tokentype_Own FROM istTokenType WHERE tokentype_UniId=" & n_cashrec_tokentype_Id.SelectedValue.ToString(), Nothing, False))) Then
                c_cashrec_TokenNumber.Focus() : Exit Sub
            Else
                If c_cashrec_TokenNumber.Text.Length > 0 AndAlso CBool(ExecuteScalar("SELECT tokentype_Own FROM istTokenType WHERE tokentype_UniId=" & n_cashrec_tokentype_Id.SelectedValue.ToString(), Nothing, False)) Then
                    Dim sq As String = "UPDATE istTokenDetail SET tokendet_tokenstat_UniId=5, tokendet_office_TechId=" & CObj(Me.MdiParent).OfficeTechID_Client.ToString

                    sq &= ", tokendet_ReservationNumber='" & ReservationNumber.Text.Replace("'", "''") & "', tokendet_PayDate=GETDATE() WHERE tokendet_Number='" & c_cashrec_TokenNumber.Text.Replace("'", "''") & "'"

                    ExecuteNonQurey(sq, Nothing, False)
                End If
            End If
        End If

        _Trouble = False
        ' Sets the button and Sum tags to "INPUT", the tag passed to OpenCloseInput along with
        ' "CONTROL".
        CashReceiptBTN.Tag = "INPUT" : Sum.Tag = "INPUT"

        OpenCloseInput(Me, False, "INPUT", "CONTROL")

        sql = ""

        ' Every value is written into the EXEC text as a literal. Text has single quotes doubled,
        ' and numbers have commas turned into periods so a comma decimal separator still gives a
        ' valid SQL number, for example 1234,5 becomes 1234.5.
        sql &= "EXEC istCashReceiptSP_Insert "
        sql &= "@cashrec_SysActive=1,"
        sql &= "@cashrec_cashreg_UniId=" & CashRegister.SelectedValue.ToString & ","
        sql &= "@cashrec_office_TechId=" & CObj(Me.MdiParent).OfficeTechID_Client.ToString & ","
        sql &= "@cashrec_user_TechId=" & CObj(Me.MdiParent).User_View.TechId.ToString & ","

        ' Only the key that matches the calling form gets _FinanceToolInitClass.ID, and the others
        ' are 0. A reservation call also passes Invoice_UniId. Any other caller name adds none of
        ' these parameters.
        Select Case _CallFormName
            Case "daldelorInvoice"
                sql &= "@cashrec_res_TechId=0,"
                sql &= "@cashrec_inv_UniId=" & _FinanceToolInitClass.ID.ToString & ","
                sql &= "@cashrec_supp_UniId=0,"
                sql &= "@cashrec_insinv_UniId=0,"
            Case "daldelorSupplier"
                sql &= "@cashrec_res_TechId=0,"
                sql &= "@cashrec_inv_UniId=0,"
                sql &= "@cashrec_supp_UniId=" & _FinanceToolInitClass.ID.ToString & ","
                sql &= "@cashrec_insinv_UniId=0,"
            Case "daldelorReservation"
                sql &= "@cashrec_res_TechId=" & _FinanceToolInitClass.ID.ToString & ","
                'cashrec_inv_UniId
                sql &= "@cashrec_inv_UniId=" & Invoice_UniId.ToString & ","
                sql &= "@cashrec_supp_UniId=0,"
                sql &= "@cashrec_insinv_UniId=0,"
            Case "daldelorInsuranceInvoice"
                sql &= "@cashrec_res_TechId=0,"
                sql &= "@cashrec_inv_UniId=0,"
                sql &= "@cashrec_supp_UniId=0,"
                sql &= "@cashrec_insinv_UniId=" & _FinanceToolInitClass.ID.ToString & ","
        End Select

        ' A token type with no selection is sent as 0.
        If n_cashrec_tokentype_Id.SelectedValue Is Nothing Then
            sql &= "@cashrec_tokentype_TechId=0,"
        Else
            sql &= "@cashrec_tokentype_TechId=" & n_cashrec_tokentype_Id.SelectedValue.ToString & ","
        End If

        sql &= "@cashrec_Number='',"
        sql &= "@cashrec_Date=NULL,"
        sql &= "@cashrec_Name='" & ClientName.Text.Replace("'", "''") & "',"

        sql &= "@cashrec_curr_UniId=" & CurrencySum.SelectedValue.ToString & ","
        ' PriceSum, PriceBase, PriceHUF and Price1 take their sign from SignOfSumValue and their
        ' magnitude from the field, while PricePayed uses SetSign on Sum.
        sql &= "@cashrec_PriceSum=" & (SignOfSumValue() * Math.Abs(Sum.Value)).ToString.Replace(",", ".") & ","
        sql &= "@cashrec_PricePayed=" & SetSign(Sum.Value).ToString.Replace(",", ".") & ","
        sql &= "@cashrec_PriceBase=" & (SignOfSumValue() * Math.Abs(PriceBase.Value)).ToString.Replace(",", ".") & ","
        sql &= "@cashrec_PriceSumHUF=" & (SignOfSumValue() * Math.Abs(PriceHUF1.Value)).ToString.Replace(",", ".") & ","

        ' The register's cashreg_InOut flag picks the direction word appended to the item text for
        ' invoice and supplier receipts.
        If _CashRegisterTable.Select("cashreg_UniId=" & CashRegister.SelectedValue.ToString)(0)("cashreg_InOut") Then
            inOutText = "befizetés"
        Else
            inOutText = "kifizetés"
        End If

        Select Case _CallFormName
            Case "daldelorInvoice"
                invoiceTable = New DataTable
                ' The invoice number is shown as number plus "/" plus the last two digits of the
                ' make-out year, followed by the currency and the invoice type in lower case.
                ' Rows(0) assumes the lookup returned a row.
                ExecuteReader("select inv_number+'/'+substring(cast(year(inv_makeoutdate) AS nvarchar),3,2) AS Number, invtype_Name AS Type, curr_Name as Curr from istinvoice, istinvoicetype, istCurrency where inv_curr_uniid=curr_UniId AND inv_invtype_uniid=invtype_uniid AND inv_uniid=" & _FinanceToolInitClass.ID.ToString, Connection, invoiceTable, False, Nothing, -1)
                sql &= "@cashrec_Item1='A(z) " & invoiceTable.Rows(0)("Number").ToString.Replace("'", "''") & " számú " & invoiceTable.Rows(0)("Curr").ToString.Replace("'", "''") & " " & invoiceTable.Rows(0)("Type").ToString.ToLower.Replace("'", "''") & " " & inOutText & "',"
            Case "daldelorSupplier"
                supplierTable = New DataTable
                ExecuteReader("select supp_number AS Number, supptype_Name AS Type, curr_Name as Curr from istsupplier, istsuppliertype, istCurrency where supp_curr_uniid=curr_UniId AND supp_supptype_uniid=supptype_uniid AND supp_uniid=" & _FinanceToolInitClass.ID.ToString, Connection, supplierTable, False, Nothing, -1)
                sql &= "@cashrec_Item1='A(z) " & supplierTable.Rows(0)("Number").ToString.Replace("'", "''") & " számú " & supplierTable.Rows(0)("Curr").ToString.Replace("'", "''") & " " & supplierTable.Rows(0)("Type").ToString.ToLower.Replace("'", "''") & " " & inOutText & "',"
            Case "daldelorReservation"
                reservationTable = New DataTable
                ExecuteReader("SELECT res_Number FROM istReservation WHERE res_sysactive=1 AND res_TechId=" & _FinanceToolInitClass.ID.ToString, Nothing, reservationTable, False, Nothing, -1)
                ' For a reservation, a base price that reaches PriceSum is described as the
                ' participation fee, and a smaller one as an advance payment.
                If PriceBase.Value >= PriceSum.Value Then
                    sql &= "@cashrec_Item1='A(z) " & reservationTable.Rows(0)("res_Number").ToString.Replace("'", "''") & " számú foglalás részvételi díj',"
                Else
                    sql &= "@cashrec_Item1='A(z) " & reservationTable.Rows(0)("res_Number").ToString.Replace("'", "''") & " számú foglalás előleg',"
                End If
            Case "daldelorInsuranceInvoice"
                sql &= "@cashrec_Item1='',"
        End Select
        sql &= "@cashrec_Item2='',"
        sql &= "@cashrec_Item3='',"
        sql &= "@cashrec_Price1=" & (SignOfSumValue() * Math.Abs(Sum.Value)).ToString.Replace(",", ".") & ","
        sql &= "@cashrec_Price2=0,"
        sql &= "@cashrec_Price3=0,"
        sql &= "@cashrec_PriceHUF1=" & (SignOfSumValue() * Math.Abs(PriceHUF1.Value)).ToString.Replace(",", ".") & ","
        sql &= "@cashrec_PriceHUF2=0,"
        sql &= "@cashrec_PriceHUF3=0,"
        sql &= "@cashrec_pretence_UniId=0,"
        sql &= "@cashrec_Printed=0,"
        sql &= "@cashrec_Storno=0,"
        sql &= "@cashrec_TransNumber='" & cashrec_TransNumber.Text.Replace("'", "''") & "',"
        sql &= "@cashrec_BankAccountNumber='" & cashrec_BankAccountNumber.Text.Replace("'", "''") & "',"
        sql &= "@cashrec_TokenNumber='" & c_cashrec_TokenNumber.Text.Replace("'", "''") & "',"
        sql &= "@cashrec_TokenMemberNumber='" & c_cashrec_TokenMemberNumber.Text.Replace("'", "''") & "',"
        sql &= "@cashrec_Delivered=0,"
        sql &= "@cashrec_DeliveredDate=NULL,"
        sql &= "@cashrec_PositionNumber='" & PositionNumber.Text.Replace("'", "''") & "',"
        sql &= "@cashrec_TokenCardNumber='" & c_cashrec_TokenCardNumber.Text.Replace("'", "''") & "',"
        sql &= "@cashrec_TokenLicenseNumber='" & c_cashrec_TokenLicenseNumber.Text.Replace("'", "''") & "',"
        sql &= "@cashrec_BankReceiptNumber='" & cashrec_BankReceiptNumber.Text.Replace("'", "''") & "',"
        ' An empty bank receipt date becomes NULL, and any other date is sent as year.month.day
        ' without zero padding.
        If cashrec_BankReceiptDate.Value.ToString.Length = 0 Then
            sql &= "@cashrec_BankReceiptDate=NULL,"
        Else
            sql &= "@cashrec_BankReceiptDate='" & cashrec_BankReceiptDate.Value.Year.ToString & "." & cashrec_BankReceiptDate.Value.Month.ToString & "." & cashrec_BankReceiptDate.Value.day.ToString & "',"
        End If

        sql &= "@cashrec_Comment='" & cashrec_Comment.Text.Replace("'", "''") & "'"

        ErrorProvider.SetError(CashReceiptBTN, "")

        ' The stored procedure's scalar result is taken as the new receipt id and reused by the
        ' updates and the receipt form below.
        cashrec_UniId = ExecuteScalar(sql, Nothing, False)
        CashReceiptGenerated = True

        ' For a reservation without an invoice, the invoice button stays disabled only when the
        ' reservation type is 4 and the invoice type is 1 or 2.
        If _CallFormName = "daldelorReservation" And Not InvoiceGenerated Then
            InvoiceBTN.Enabled = Not (_FinanceToolInitClass.ReservationType = 4 AndAlso (inv_invtype_UniId = 1 Or inv_invtype_UniId = 2))
        End If

        CashReceipt_UniId = cashrec_UniId
        ' An invoice payment copies the invoice's reservation id onto the new receipt when one
        ' exists, and it also stores the premium-invoice-received flag when checked.
        If _CallFormName = "daldelorInvoice" Then
            res_TechId = ExecuteScalar("SELECT inv_res_TechId FROM istInvoice WHERE inv_UniId=" & _FinanceToolInitClass.ID.ToString, Nothing, False)
            If res_TechId > 0 Then ExecuteNonQurey("UPDATE istCashReceipt SET cashrec_res_TechId=" & res_TechId.ToString & " WHERE cashrec_UniId=" & cashrec_UniId.ToString, Nothing, False)

            If inv_PremiumInvoiceReceived.Checked Then ExecuteNonQurey("UPDATE istInvoice SET inv_PremiumInvoiceReceived=1 WHERE inv_UniId=" & _FinanceToolInitClass.ID.ToString, Nothing, False)
        End If

        ' Bank (2) and mode-10 payments open no receipt form. For invoice and supplier callers
        ' they invoke InvoiceAfterPayed with the bank receipt date, or the server's current date
        ' when none is set, the Arfolyam rate and the generated flag.
        If PaymentMode.SelectedValue = 10 Or PaymentMode.SelectedValue = 2 Then
            MsgBox(Globals.GetMessage(201), MsgBoxStyle.Information, "Információ")

            If _CallFormName = "daldelorInvoice" Then
                InvoiceAfterPayed.Invoke(CType(IIf(IsDBNull(cashrec_BankReceiptDate.Value), Globals.ExecuteScalar("SELECT GETDATE()"), cashrec_BankReceiptDate.Value), Date), CType(Arfolyam(), Decimal), CashReceiptGenerated)
            End If

            If _CallFormName = "daldelorSupplier" Then
                InvoiceAfterPayed.Invoke(CType(IIf(IsDBNull(cashrec_BankReceiptDate.Value), Globals.ExecuteScalar("SELECT GETDATE()"), cashrec_BankReceiptDate.Value), Date), CType(Arfolyam(), Decimal), CashReceiptGenerated)
            End If
        Else
            ' Other modes open the new receipt in maintenance mode through the MDI parent's
            ' FormBirth, with this form as owner.
            receiptForm = New daldelorCashReceipt(cashrec_UniId, Enums.FormTypes.Maintaince)
            CObj(Me.MdiParent).FormBirth(receiptForm, Me)
        End If
    End Sub

End Class
