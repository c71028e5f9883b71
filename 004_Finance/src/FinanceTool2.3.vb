' Records a payment, issues an invoice, or both, for one customer amount, and hands the result
' back to the calling screen. The overridable hooks at the top supply the SQL, amounts and
' defaults. The base versions return neutral values such as 0, 1, True or nothing. The field
' handlers show the group box for the chosen payment mode and put marks on fields through
' ErrorProvider. CashReceiptBTN_Click saves only when the form has no marks left. It runs the
' invoice SQL, then the cash receipt SQL linked to the new invoice, then any token update, all in
' one transaction, before raising AfterPayed and opening copy forms.
Imports System.Data.SqlClient
Imports CaltaVik
Imports CaltaVik.Common

Partial Public Class FinanceTool2
    Inherits DataForm
#Region "methods to override"
    ''' <summary>
    ''' Hook for the payment-mode group. The base form supplies 0.
    ''' </summary>
    Protected Overridable Function GetPaymodeGroup() As Int32
        Return 0
    End Function
    ''' <summary>
    ''' Sign multiplier hook. The base returns 1, which leaves amounts unchanged.
    ''' </summary>
    Protected Overridable Function SetSignMultiplier() As Int16
        Return 1
    End Function
    Protected Overridable Sub SetDefaultAppearance()
    End Sub

    Protected Overridable Sub SetDefaultValues()
    End Sub
    ''' <summary>
    ''' CashReceiptBTN_Click runs the returned text with ExecuteScalar and casts the first column to
    ''' Integer as the new receipt id, so an override must select that id. inv_UniId is 0 when no
    ''' invoice is made in the same save.
    ''' </summary>
    Protected Overridable Function BuildCashreceiptCreatorSQL(Optional ByVal inv_UniId As Integer = 0) As String
    End Function
    ''' <summary>
    ''' Same contract as the receipt builder: the SQL must return the new invoice id as a scalar.
    ''' The click handler then reads inv_Number by that id.
    ''' </summary>
    Protected Overridable Function BuildInvoiceCreatorSQL() As String
    End Function
    ''' <summary>
    ''' Called inside the save transaction, only when both an invoice and a receipt are made. cmd is
    ''' bound to that transaction, and SqlStr is ByRef so an override can leave its last statement
    ''' there for the error log in the catch blocks.
    ''' </summary>
    Protected Overridable Function UpdatePaymentDateOnInvoice(ByRef SqlStr As String, ByRef sqlc As SqlCommand, ByVal inv_uniid As Integer, ByVal Paydate As Date)
    End Function
    Protected Overridable Function GetSumEnabledVirtual() As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Re-applied from PaymentMode_SelectedValueChanged after the cash register data is refreshed,
    ''' so an override can pick the invoice type per payment mode.
    ''' </summary>
    Protected Overridable Function SetInvoiceType() As Int32
    End Function
    Protected Overridable Function GetCurrencyLock() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Default currency id. SetCustomFormatForCurrency treats id 1 as the whole-number format.
    ''' </summary>
    Protected Overridable Function GetCurrencyUniId() As Integer
        Return 1
    End Function
    ''' <summary>
    ''' Fizetendp összeg lekérdezése
    ''' </summary>
    Protected Overridable Function GetPriceSum() As Decimal
        Return 0
    End Function
    Protected Overridable Function GetPayed() As Decimal
        Return 0
    End Function
    ''' <summary>
    ''' Számlázható összeg lekérdezése
    ''' </summary>
    Protected Overridable Function GetInvoiceableSum() As Decimal
        ' InvoiceSum_Validated divides by this value minus Invoiced, so an override must return
        ' the full invoiceable total. The base 0 leaves the percent worked out against minus the
        ' invoiced amount.
        Return 0
    End Function
    Protected Overridable Function GetDefaultPaymentMode() As Integer
        Return CaltaVik.Enums.PaymentMode.KeszpenzAtvetel
    End Function
    ''' <summary>
    ''' Currency id 1 gets a whole-number format with group separators. Every other currency also
    ''' shows decimal places.
    ''' </summary>
    Protected Overridable Function SetCustomFormatForCurrency(ByVal curr_UniId As Integer, ByVal control As C1.Win.C1Input.C1TextBox)
        If curr_UniId = 1 Then
            control.CustomFormat = "#####,####0"
        Else
            control.CustomFormat = "#####,####0.#0"
        End If
    End Function
    ''' <summary>
    ''' Empty in the base, but the Handles clause sits here, so an override receives invoice type
    ''' changes without wiring its own handler.
    ''' </summary>
    Protected Overridable Sub inv_invtype_UniId_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles inv_invtype_UniId.SelectedIndexChanged
    End Sub
#End Region

#Region " Windows Form Designer generated code "

#End Region

#Region "Initialization"

    ''' <summary>
    ''' Loads the invoice types and the active token types, ordered by name, into the dataset. The
    ''' token type table is later searched by id for tokentype_Own when paying with a token.
    ''' </summary>
    Private Sub FinanceTool2__InitializeDataForm() Handles Me._InitializeDataForm
        SetNaviButtons(False, False, False, False, False, False, True)
        AddAssistantView("SELECT * FROM istInvoiceType", FinanceTool2DS1.istInvoiceType, "", -1)
        AddAssistantView("SELECT tokentype_UniId, tokentype_Name, tokentype_Own FROM istTokenType WHERE tokentype_SysActive = 1 ORDER BY tokentype_Name", FinanceTool2DS1.istTokenType, "", -1)
    End Sub
    Private Sub FinanceTool2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When Globals.RunTime is false, nothing is initialised and no errors are cleared.
        If Not Globals.RunTime Then Exit Sub
        MainInitializator()
        ClearErrors()
    End Sub
#End Region

    ''' <summary>
    ''' Exactly one of the bank, token and card group boxes is shown for the listed modes, and none
    ''' for any other. Errors left in the newly shown group are cleared so that stale marks don't
    ''' block the error count taken at save time.
    ''' </summary>
    Private Sub PaymentMode_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaymentMode.SelectedValueChanged
        Select Case PaymentMode.SelectedValue
            Case CaltaVik.Enums.PaymentMode.Atutalas, CaltaVik.Enums.PaymentMode.AtutalasAtvetel
                TokenGB.Visible = False
                CreditCardGB.Visible = False
                BankGB.Visible = True
                CaltaVik.Globals.ClearErrorsRecursive(BankGB, ErrorProvider, False, False)
                cashrec_BankReceiptNumber.Focus()
            Case CaltaVik.Enums.PaymentMode.Utalvany
                BankGB.Visible = False
                CreditCardGB.Visible = False
                TokenGB.Visible = True
                CaltaVik.Globals.ClearErrorsRecursive(TokenGB, ErrorProvider, False, False)
                n_cashrec_tokentype_Id.Focus()
            Case CaltaVik.Enums.PaymentMode.CofidisEredeti, CaltaVik.Enums.PaymentMode.CofidisMasolat, CaltaVik.Enums.PaymentMode.SzepKartya
                BankGB.Visible = False
                TokenGB.Visible = False
                CreditCardGB.Visible = True
                CaltaVik.Globals.ClearErrorsRecursive(CreditCardGB, ErrorProvider, False, False)
                cashrec_CreditcardNumber.Focus()
            Case Else
                BankGB.Visible = False
                TokenGB.Visible = False
                CreditCardGB.Visible = False
        End Select
        UpdateCashRegisterFilter()
        ' The register is re-processed and the invoice type re-applied only when a mode is
        ' actually selected.
        If Not IsNothing(PaymentMode.SelectedValue) Then
            CashRegister_SelectedValueChanged(Me, Nothing)
            SetInvoiceType()
        End If
    End Sub

    Private Sub FinanceTool2_Invalidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles Me.Invalidated
        ' Checked on every invalidation, so the form closes on its first repaint after a rejection
        ' reason is set. The field must not be Nothing or Length throws.
        If _payment_rejected_reason.Length > 0 Then
            MsgBox(_payment_rejected_reason, MsgBoxStyle.Exclamation, "Pénzügy")
            Me.Close()
        End If
    End Sub
    Private Sub PayCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PayCheckBox.CheckedChanged
        ' Unchecking disables the whole payment group and clears its marks. The register list is
        ' refiltered, as on a payment mode change.
        PayGroupBox.Enabled = PayCheckBox.Checked
        CaltaVik.Globals.ClearErrorsRecursive(PayGroupBox, ErrorProvider, False, False)
        UpdateCashRegisterFilter()
    End Sub

    Private Sub InvoiceCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoiceCheckBox.CheckedChanged
        InvoiceGroupBox.Enabled = InvoiceCheckBox.Checked
        CaltaVik.Globals.ClearErrorsRecursive(InvoiceGroupBox, ErrorProvider, False, False)
    End Sub
    Private Sub CashRegister_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CashRegister.SelectedValueChanged
        If IsNothing(CashRegister.SelectedValue) Then Exit Sub
        ' The register's error mark is removed only when UpdateCurrenciesAndPrices reports
        ' success; otherwise any earlier mark stays.
        If UpdateCurrenciesAndPrices() Then ErrorProvider.SetError(CashRegister, "")
    End Sub

    Private Sub CashReceiptBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CashReceiptBTN.Click
        Dim cashrec_uniid As Integer
        Dim inv_UniId As Integer = 0
        Dim cashrec_PayDate As Date
        Dim cmd As SqlCommand
        Dim sqlstr As String
        Dim cashrec_Number As String
        Dim transact As System.Data.SqlClient.SqlTransaction

        ' A receipt id of 0 means no receipt was created. AfterPayed and the copy-form step rely
        ' on this.
        cashrec_uniid = 0
        Try
            Dim InvNumber As String
            Dim TokenNumbernotblank As Boolean
            Dim CreditKey As Decimal
            Dim fin As daldelorInvoice
            Dim fic As daldelorCashReceipt
            Dim sqlExc As System.Data.SqlClient.SqlException
            Dim exc As Exception

            ' With neither box checked, the form just closes. Exit Try still runs Finally, which
            ' closes the connection.
            If PayCheckBox.Checked = False And InvoiceCheckBox.Checked = False Then Me.Close() : Exit Try 'nincs semmi befizetni vagy számlázni való

            'validálás
            If PayCheckBox.Checked Then ValidatePayment()
            ' The Validate methods only set ErrorProvider marks. The next line counts marks across
            ' the whole form and stops before any database work if one exists.
            If InvoiceCheckBox.Checked Then ValidateInvoicing()

            If Globals.GetObjectErrorCounter(Me, ErrorProvider, True, True, True) > 0 Then Exit Try 'nem engedjük tovább, ha a beviteli mezop hibaüzenettel vannak ellátva.

            'kérdezés túlfizetések ellen
            If PayCheckBox.Checked Then
                ' Any answer but Yes aborts before the connection is opened, so nothing is
                ' written.
                If PriceBase.Value > Me.Remainder.Value Then
                    If MsgBox("Figyelem! Lehetséges túlfizetés. Folytatja?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, "Figyelmeztetés") <> MsgBoxResult.Yes Then Exit Try
                End If
            End If
            'kérdezés túlszámlázás ellen
            If InvoiceCheckBox.Checked Then
                ' Example: PriceSum 100000 and Invoiced 60000 leave 40000, so an InvoiceSum of
                ' 50000 triggers the prompt.
                If InvoiceSum.Value > PriceSum.Value - Invoiced.Value Then
                    If MsgBox("Figyelem! Lehetséges túlszámlázás. Folytatja?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, "Figyelmeztetés") <> MsgBoxResult.Yes Then Exit Try
                End If
            End If
            If Connection.State <> ConnectionState.Open Then Connection.Open()
            ' Invoice, receipt, token update and log writes all share this one command and
            ' transaction, so they commit or roll back together.
            transact = Connection.BeginTransaction("FinanceTool2")
            cmd = New SqlCommand("", Connection, transact)

            'számlázás
            If InvoiceCheckBox.Checked Then
                sqlstr = Me.BuildInvoiceCreatorSQL()
                cmd.CommandText = sqlstr
                ' The invoice is created first, so its id can be passed to the receipt builder and
                ' linked.
                inv_UniId = CType(cmd.ExecuteScalar, Integer)
                sqlstr = "SELECT inv_Number FROM istInvoice WHERE inv_UniId=" & inv_UniId.ToString
                cmd.CommandText = sqlstr
                InvNumber = CStr(cmd.ExecuteScalar)

                Globals.WriteToLog(108, "FinanceTool2", "Számla:" & InvNumber, "Fizmód:" & Me.PaymentMode.Text, "", "", cmd)
            End If

            'pénztárbizonylat készítés
            If PayCheckBox.Checked Then

                ' The register row is read from the dataset only to put its name into the log
                ' entry.
                Dim cr As DataRow = FinanceTool2DS1.istCashRegister.Select("cashreg_UniId=" & CashRegister.SelectedValue.ToString)(0)
                ' The bank receipt date is used only when the payment mode value is 2 and a date
                ' was entered. Otherwise the server's current date is used, with the time part
                ' dropped in both cases.
                If PaymentMode.SelectedValue = 2 And Not Me.cashrec_BankReceiptDate.ValueIsDbNull Then
                    cashrec_PayDate = CType(cashrec_BankReceiptDate.Value, Date).Date
                Else
                    cashrec_PayDate = Globals.SqlGetdate().Date
                End If

                ' inv_UniId is still 0 here when invoicing was unchecked.
                sqlstr = BuildCashreceiptCreatorSQL(inv_UniId)
                cmd.CommandText = sqlstr
                cashrec_uniid = CType(cmd.ExecuteScalar, Integer)

                sqlstr = "SELECT cashrec_Number FROM istCashReceipt WHERE cashrec_UniId=" & cashrec_uniid.ToString
                cmd.CommandText = sqlstr
                cashrec_Number = CType(cmd.ExecuteScalar, String)

                Globals.WriteToLog(107, "FinanceTool2", "Bizonylat:" & cashrec_Number, "Fizmód:" & Me.PaymentMode.Text, "Pénztár:" + cr("cashreg_Name"), "", cmd)

                If inv_UniId > 0 Then
                    UpdatePaymentDateOnInvoice(sqlstr, cmd, inv_UniId, cashrec_PayDate)
                End If

                ' Token details are updated only for payment mode value 3 with a token type marked
                ' as own and a non-empty token number. Other tokens are recorded on the receipt
                ' alone.
                If PaymentMode.SelectedValue = 3 Then
                    TokenNumbernotblank = CType(FinanceTool2DS1.istTokenType.Select("tokentype_UniId=" & n_cashrec_tokentype_Id.SelectedValue.ToString)(0).Item("tokentype_Own"), Boolean)
                    'ha saját utalványt választották
                    'én odafigyelek rá
                    If TokenNumbernotblank And Me.c_cashrec_TokenNumber.Text.Length > 0 Then

                        'SQL összerakás haladóknak...
                        sqlstr = "UPDATE istTokenDetail SET tokendet_tokenstat_UniId=5"
                        sqlstr = sqlstr & ", tokendet_office_TechId=" & office_techid.ToString
                        sqlstr = sqlstr & ", tokendet_ReservationNumber=@ReservationNumber"
                        sqlstr = sqlstr & ", tokendet_PayDate=GETDATE() WHERE tokendet_Number=@TokenNumber"
                        cmd.CommandText = sqlstr
                        cmd.Parameters.AddWithValue("@ReservationNumber", ReservationNumber.Text)
                        cmd.Parameters.AddWithValue("@TokenNumber", c_cashrec_TokenNumber.Text)
                        cmd.ExecuteNonQuery()
                        ' The parameters are cleared right away so they don't stay on the shared
                        ' command for the log write that follows.
                        cmd.Parameters.Clear()
                        Globals.WriteToLog(109, "FinanceTool2", c_cashrec_TokenNumber.Text, "", "", "", cmd)

                    End If
                End If


            End If
            ' Commit happens before AfterPayed and the copy forms, so a failure in those can't
            ' undo the saved records.
            transact.Commit()

            'a befizetési felület releváns értékkel tér vissza
            If PayCheckBox.Checked = True And Not IsNothing(AfterPayed) Then
                ' The caller receives the receipt id, the invoice id (0 if none), the
                ' currency-converted base amount and the pay date.
                CreditKey = CType(CurrencyRate_PriceBase.Value, Decimal)
                Me.AfterPayed.Invoke(cashrec_uniid, inv_UniId, CreditKey, cashrec_PayDate)
            End If

            ''másolat "készítése"
            If inv_UniId > 0 Then
                fin = New daldelorInvoice(inv_UniId, Enums.FormTypes.Masolat)
                CType(MdiParent, Object).FormBirth(fin, Me)
                ' When both copies open, the invoice copy is minimised so the receipt copy stays
                ' in front.
                If cashrec_uniid > 0 Then fin.WindowState = FormWindowState.Minimized
            End If
            If cashrec_uniid > 0 Then
                fic = New daldelorCashReceipt(cashrec_uniid, Enums.FormTypes.Masolat)
                CType(MdiParent, Object).FormBirth(fic, Me)
            End If

            Me.Close()
        Catch sqlExc As System.Data.SqlClient.SqlException
            ' After Commit or Rollback, a SqlTransaction's Connection becomes Nothing. This test
            ' therefore skips rollback for errors raised after the commit.
            If Not IsNothing(transact) AndAlso Not IsNothing(transact.Connection) Then transact.Rollback()
            ' The database raises these errors with a known message prefix, and each one gets its
            ' own user message. Any other SQL error is logged together with the last statement
            ' text.
            If sqlExc.Message.StartsWith("PriceBaseZeroError") Then
                MsgBox("Nem menthető el a befizetés 0 bázisösszeggel.", MsgBoxStyle.Exclamation, Me.Text)
            ElseIf sqlExc.Message.StartsWith("InvoiceableSumZeroError") Then
                MsgBox("A számlázandó összeg nulla. A számlázás nem lehetséges.", MsgBoxStyle.Exclamation, Me.Text)
            ElseIf sqlExc.Message.StartsWith("NegativeDiscountError") Then
                MsgBox("A számlázandó kedvezmény nullába fordult át. A további számlakiállítás előtt le kell stornóznia egy korábban kiállított számlát.", MsgBoxStyle.Exclamation, Me.Text)
            Else
                Globals.Log(sqlExc, "SQL hiba", "FinanceTool2", sqlstr)
            End If
        Catch exc As Exception
            If Not IsNothing(transact) AndAlso Not IsNothing(transact.Connection) Then transact.Rollback()
            Globals.Log(exc, "Hiba történt a számla/bizonylat generálása során.", "FinanceTool2", sqlstr)
        Finally
            ' Runs on every path, including the early Exit Try cases, and closes the connection
            ' whatever state it was left in.
            If Connection.State <> ConnectionState.Closed Then Connection.Close()
        End Try
    End Sub

    Private Sub cashrec_BankReceiptNumber_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cashrec_BankReceiptNumber.Validated
        ErrorProvider.SetError(cashrec_BankReceiptNumber, "")
        ' Each of these Validated handlers first clears its own mark, then re-marks the field as
        ' required only while paying.
        If PayCheckBox.Checked And cashrec_BankReceiptNumber.Text.Length = 0 Then
            ErrorProvider.SetError(cashrec_BankReceiptNumber, "Kötelező mező.")
        End If
    End Sub

    Private Sub cashrec_BankReceiptDate_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cashrec_BankReceiptDate.Validated
        ErrorProvider.SetError(cashrec_BankReceiptDate, "")
        If PayCheckBox.Checked And Me.cashrec_BankReceiptDate.ValueIsDbNull Then
            ErrorProvider.SetError(cashrec_BankReceiptDate, "Kötelező mező.")
        End If
    End Sub

    Private Sub InvoiceSum_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvoiceSum.Validated
        ErrorProvider.SetError(InvoiceSum, "")

        ' Example: an invoiceable total of 200000, 50000 already invoiced and an InvoiceSum of
        ' 75000 give InvoicePercent 50.
        If InvoiceCheckBox.Checked And InvoiceSum.Value <= 0 Then
            ErrorProvider.SetError(InvoiceSum, "Csak pozitív összegű számla állítható ki.")
        End If
        Try
            InvoicePercent.Value = CType(Math.Abs(InvoiceSum.Value / (GetInvoiceableSum() - Invoiced.Value)) * 100, Decimal)
        Catch ex As ArgumentException
        Catch ex As DivideByZeroException
        End Try

    End Sub
    Private Sub Sum_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sum.Validated
        ErrorProvider.SetError(Sum, "")
        If PayCheckBox.Checked Then
            ' The transfer-permission check runs before the zero check, so without the right only
            ' the permission message shows. And does not short-circuit, so GetAccess is always
            ' called.
            If Not CaltaVik.Globals.GetAccess(CaltaVik.Enums.Objects.OP_FINANCETOOL2_PAY_WITHTRANSFER, Nothing) And PaymentMode.SelectedValue = CaltaVik.Enums.PaymentMode.Atutalas Then
                ErrorProvider.SetError(Sum, "Nincs megfelelő jogosultsága átutalással fizetni.")
            ElseIf Sum.Value = 0 Then
                ErrorProvider.SetError(Sum, "0-ás összegű befizetés nem megengedett.")
            End If
        End If
        Try
            ' Remainder is turned back into the payment currency before the ratio is taken.
            ' Example: Remainder 30000, rate 300 and Sum 50 give 50 / 100 × 100 = 50 percent.
            If Remainder.Value > 0 Then
                Percent.Value = CType(Math.Abs(Sum.Value / (Remainder.Value / priceBaseCurrencyRate)) * 100, Decimal)
            End If
        Catch ex As ArgumentException
        Catch ex As DivideByZeroException
        End Try
    End Sub

    Private Sub c_cashrec_TokenMemberNumber_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_cashrec_TokenMemberNumber.Validated
        ErrorProvider.SetError(c_cashrec_TokenMemberNumber, "")
        ' Runs only while paying and when the centre row's center_TokenCode is true. It then
        ' applies only to own tokens with a number entered.
        If PayCheckBox.Checked And CenterRow("center_TokenCode") Then
            Dim ownToken As Boolean = CType(FinanceTool2DS1.istTokenType.Select("tokentype_UniId=" & n_cashrec_tokentype_Id.SelectedValue.ToString)(0).Item("tokentype_Own"), Boolean)
            'ha saját utalványt választották
            'és a kiállító központnak van kódja, akkor én odafigyelek rá
            If ownToken And Me.c_cashrec_TokenNumber.Text.Length > 0 Then

                If c_cashrec_TokenMemberNumber.Text.Length > 0 Then

                    ' The check passes when at least one token detail row matches both the number
                    ' and the code. Single quotes are doubled before being put into the literal.
                    If CaltaVik.Globals.ExecuteScalar("SELECT ISNULL(COUNT(*),0) FROM istTokenDetail, istToken WHERE tokendet_token_UniId=token_UniId AND tokendet_Number='" & Me.c_cashrec_TokenNumber.Text.Replace("'", "''") & "' AND tokendet_Code='" & c_cashrec_TokenMemberNumber.Text.Replace("'", "''") & "'", Nothing, False) = 0 Then
                        ErrorProvider.SetError(c_cashrec_TokenMemberNumber, "Nem megfelelő az ellenőrző kód a megadott utalványhoz.")
                    End If

                Else
                    ErrorProvider.SetError(c_cashrec_TokenMemberNumber, "Kötelező mező.")
                End If

            End If
        End If
    End Sub

    Private Sub c_cashrec_TokenNumber_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_cashrec_TokenNumber.Validated
        ErrorProvider.SetError(c_cashrec_TokenNumber, "")
        ' Sum and Percent are re-enabled and TokenTypeOwn is reset first, so a previous own-token
        ' lookup can't leave them locked.
        Sum.Enabled = GetSumEnabled()
        Percent.Enabled = GetSumEnabled()
        TokenTypeOwn = False
        If PayCheckBox.Checked Then
            If Not IsNothing(n_cashrec_tokentype_Id.SelectedValue) Then TokenTypeOwn = CType(FinanceTool2DS1.istTokenType.Select("tokentype_UniId=" & n_cashrec_tokentype_Id.SelectedValue.ToString)(0).Item("tokentype_Own"), Boolean)
            If TokenTypeOwn Then
                'ha saját utalványt választottak
                'akkor nem nézzük, hogy volt e üres karakterrel elválaszva, hanem a konvenció
                'szerint a kötőjelet nem számjegybe rakja, hanem egyszerűen kihagyja.
                If c_cashrec_TokenNumber.Text.Length > 0 Then
                    ' Own token numbers are zero-padded to nine characters, so 12345 becomes
                    ' 000012345 before every lookup below.
                    c_cashrec_TokenNumber.Text = c_cashrec_TokenNumber.Text.PadLeft(9, "0"c)
                    'súlyosabb ellenőrzés: az utalványbeváltás állapot nézése is!
                    If CaltaVik.Globals.ExecuteScalar("EXEC [dbo].[istTokenDetailSP_Validate] @tokendet_Number='" & Me.c_cashrec_TokenNumber.Text.Replace("'", "''") & "'", Nothing, False) = 0 Then
                        ErrorProvider.SetError(c_cashrec_TokenNumber, "Nincs ilyen számú utalvány, már beváltották, lejárt vagy le van tiltva.")
                    Else
                        Dim dt As New DataTable
                        CaltaVik.Globals.ExecuteReader("SELECT inv_MakeOutDate, inv_Number FROM istInvoice WHERE inv_UniId IN (SELECT token_inv_UniId FROM istToken, istTokenDetail WHERE tokendet_token_UniId=token_UniId AND tokendet_Number='" & Me.c_cashrec_TokenNumber.Text.Replace("'", "''") & "')", Nothing, dt, False, Nothing, -1)
                        ' The invoice that issued the token is shown if one is found; otherwise
                        ' the date and number are cleared.
                        If dt.Rows.Count > 0 Then
                            TokenInvoice_Date.Value = dt.Rows(0).Item("inv_MakeOutDate")
                            TokenInvoice_Number.Text = CStr(dt.Rows(0).Item("inv_Number"))
                        Else
                            TokenInvoice_Date.Value = DBNull.Value
                            TokenInvoice_Number.Text = ""
                        End If
                        Sum.Value = CaltaVik.Globals.ExecuteScalar("SELECT tokendet_Price FROM istTokenDetail WHERE tokendet_Number='" & Me.c_cashrec_TokenNumber.Text.Replace("'", "''") & "'", Nothing, False)
                        ' The token's price becomes the paid amount. Sum_Validated is re-run to
                        ' refresh the percent and marks, then Sum and Percent are locked and the
                        ' amount is copied to InvoiceSum.
                        Sum_Validated(Me, Nothing)
                        Sum.Enabled = False
                        Percent.Enabled = False
                        Me.InvoiceSum.Value = Sum.Value
                    End If
                Else
                    ' Only own token types require a number. For other types the field may stay
                    ' empty.
                    ErrorProvider.SetError(c_cashrec_TokenNumber, "Kötelező mező.")
                End If
            End If
        End If
    End Sub

    Private Sub cashrec_CreditcardNumber_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cashrec_CreditcardNumber.Validated
        ErrorProvider.SetError(cashrec_CreditcardNumber, "")
        If PayCheckBox.Checked And Me.cashrec_CreditcardNumber.Text.Length = 0 Then
            ErrorProvider.SetError(cashrec_CreditcardNumber, "Kötelező mező.")
        End If
    End Sub

    Private Sub cashrec_TransNumber_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cashrec_TransNumber.Validated
        ErrorProvider.SetError(cashrec_TransNumber, "")
        If PayCheckBox.Checked And cashrec_TransNumber.Text.Length = 0 Then
            ErrorProvider.SetError(cashrec_TransNumber, "Kötelező mező.")
        End If
    End Sub
End Class
