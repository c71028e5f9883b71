' Sets up a payment-settlement form and handles its selection changes and its refresh. At load it
' reads center settings, currencies, cash registers, token types, rates and payment modes into
' tables, binds them to the combo boxes through views, and fills the totals from
' _FinanceToolInitClass. The calling form's name decides which labels and controls show and what
' the refresh handler does after a payment. The change handlers rerun the Set* helpers only once
' _Mehet is set near the end of Load, so the data binding done during load does not trigger them
' early.
Imports CaltaVik
Partial Public Class daldelorFinanceTool
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' The branch uses _CallFormName, set in Load. For invoice and supplier callers, payment mode 2
    ''' passes the bank receipt date, and any other mode passes the database server's current time.
    ''' Setting e.Cancel stops the refresh for invoice, supplier and insurance callers, but not for
    ''' reservations.
    ''' </summary>
    Private Sub daldelorFinanceTool__Refresh(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles Me._Refresh
        Select Case _CallFormName
            Case "daldelorInvoice"
                If PaymentMode.SelectedValue = 2 Then
                    InvoiceAfterPayed(cashrec_BankReceiptDate.Value, Arfolyam, CashReceiptGenerated)
                Else
                    InvoiceAfterPayed(Globals.ExecuteScalar("SELECT GETDATE()"), Arfolyam, CashReceiptGenerated)
                End If
                e.Cancel = True
            Case "daldelorSupplier"
                If PaymentMode.SelectedValue = 2 Then
                    InvoiceAfterPayed(cashrec_BankReceiptDate.Value, Arfolyam, CashReceiptGenerated)
                Else
                    InvoiceAfterPayed(Globals.ExecuteScalar("SELECT GETDATE()"), Arfolyam, CashReceiptGenerated)
                End If
                e.Cancel = True
            'Biztosítási számla
            Case "daldelorInsuranceInvoice"
                e.Cancel = True
            'Foglalás
            Case "daldelorReservation"
                ' Reservations pass no date. Afterwards, if any cash receipt row already exists
                ' for Invoice_UniId, the receipt button is disabled so that another receipt cannot
                ' be started from here.
                InvoiceAfterPayed(Nothing, Arfolyam, CashReceiptGenerated)
                If Globals.ExecuteScalar("SELECT COUNT(*) FROM istCashReceipt WHERE cashrec_inv_UniId=" & Invoice_UniId.ToString) > 0 Then
                    CashReceiptBTN.Enabled = False
                End If
        End Select
    End Sub

    Private Sub daldelorFinanceTool_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only Rows(0) is read below, so at least one active center row is required; with none,
        ' the Rows(0) accesses throw.
        Globals.ExecuteReader("SELECT center_InvoiceClientTransfer, center_ReceiptRequired, center_InvoiceRequired, center_CashReceiptandInvoice, center_InvoiceandCashReceipt, center_ManualCashRegister, center_InvoicePaymentrequest, center_InvoiceAdvance, center_InvoiceCheckFulFilment, center_PaqReqUseContractPrice FROM istCenter WHERE center_SysActive=1", , CenterTable, False)

        Globals.ExecuteReader("SELECT curr_UniId, curr_Name FROM istCurrency WHERE curr_sysactive=1", Connection, _CurrencyTable)

        ' Registers of type 1 bound to the logged-in user, whose TechId comes late-bound from the
        ' MDI parent.
        Globals.ExecuteReader("SELECT cashreg_UniId, cashreg_Name, cashreg_cashregtype_UniId, cashreg_InOut, cashreg_curr_UniId FROM istCashRegister WHERE cashreg_cashregtype_UniId=1 AND cashreg_user_TechId=" & _
                              CObj(Me.MdiParent).User_View.TechId.ToString, Connection, _CashRegisterTable)
        Globals.ExecuteReader("SELECT tokentype_UniId, tokentype_Name, tokentype_Own FROM istTokenType WHERE tokentype_SysActive = 1 ORDER BY tokentype_Name", Connection, _TokenTypeTable)
        Globals.ExecuteReader("SELECT currrate_curr_UniId, currrate_Rate, currrate_Amount FROM istCurrencyRate WHERE currrate_sysactive=1", Connection, _CurrRateTable)

        ' These flags are copied from the first active center row and drive the later payment-mode
        ' and invoice logic.
        ReceiptRequired = CenterTable.Rows(0)("center_ReceiptRequired")
        InvoiceRequired = CenterTable.Rows(0)("center_InvoiceRequired")
        CashReceiptandInvoice = CenterTable.Rows(0)("center_CashReceiptandInvoice")
        InvoiceandCashReceipt = CenterTable.Rows(0)("center_InvoiceandCashReceipt")
        ManualCashRegister = CenterTable.Rows(0)("center_ManualCashRegister")
        _center_InvoiceClientTransfer = CenterTable.Rows(0)("center_InvoiceClientTransfer")

        '2006.09.18: Ha a felhasználó nincs pénztárashoz kötve

        If _CashRegisterTable.Rows.Count = 0 Then
            'Irodai pénztár
            Globals.ExecuteReader("SELECT cashreg_UniId, cashreg_Name, cashreg_cashregtype_UniId, cashreg_InOut, cashreg_InOut, cashreg_curr_UniId FROM istCashRegister WHERE cashreg_cashregtype_UniId=1 AND cashreg_office_TechId=" & _
                                  CObj(Me.MdiParent).OfficeTechId_View.ToString, Connection, _cashregisterTable)
            'Nem irodai pénztár.
            Globals.ExecuteReader("SELECT cashreg_UniId, cashreg_Name, cashreg_cashregtype_UniId, cashreg_InOut, cashreg_InOut, cashreg_curr_UniId FROM istCashRegister WHERE cashreg_cashregtype_UniId<>1 AND cashreg_center_TechId=" & _
                                  CObj(Me.MdiParent).CenterTechId.ToString, Connection, _cashregisterTable)
        Else
            'Ha a felhasználó kötve van egy pénztárhoz, kiolvassa a központ nem irodai pénztárait is
            Dim TmpTable As New DataTable
            ' Reached only when the user owns at least one register. Otherwise the two queries
            ' above fill the list from the office's type 1 registers and the center's other
            ' registers. Here the center's non-type-1 registers are appended to the user's own. If
            ' there are none, a warning is shown but loading continues.
            Globals.ExecuteReader("SELECT cashreg_UniId, cashreg_Name, cashreg_cashregtype_UniId, cashreg_InOut, cashreg_curr_UniId FROM istCashRegister WHERE cashreg_cashregtype_UniId<>1 AND cashreg_center_TechId=" & _
                                     CObj(Me.MdiParent).CenterTechId.ToString, Connection, TmpTable)
            If TmpTable.Rows.Count > 0 Then
                Dim TmpInt As Short
                For TmpInt = 0 To (TmpTable.Rows.Count - 1)
                    _CashRegisterTable.ImportRow(TmpTable.Rows(TmpInt))
                Next
            Else
                MsgBox("Nincsenek pénztárak beállítva!", MsgBoxStyle.Exclamation, "Hiba")
            End If
        End If

        Dim PayModeFilter As String
        ' The filter is built from the register list, so it must come after the register table is
        ' complete, including the fallback above.
        PayModeFilter = Globals.GetPaymodeFilter(_CashRegisterTable)

        '2005.06.07 Foglaláskor Ügyfélre előjegyzéskor egy előre beállított mintapénztárba könyvelem gépiesen az összeget!!!
        If _FinanceToolInitClass.CallFormName.IndexOf("daldelorReservation") > -1 AndAlso ManualCashRegister Then
            '2007.11.15 - Foglaláslánctl hívott pénzügyi rendezésnél csak az előre beállított fizetési módok látszodjanak
            '2010.03.15: erről azóta kiderült, hogy nem így lesz, lekérdezés módosítva.
            Globals.ExecuteReader("SELECT paymode_UniId, paymode_NameHun FROM istPaymentMode WHERE (" & PayModeFilter & ") AND paymode_SysActive = 1 AND paymode_UniId IN " & _
                                  "(SELECT paymodegroup_paymode_UniId FROM istPaymentModeGroup WHERE paymodegroup_paygroup_UniId=3)", Connection, _PaymentModeTable)

            '2009.05.09 - Ügyfélre bizonylat feltöltésnél a 10-es típusú pénztárak is bekerülnek a pénztár listába.
            'Külön kell dokumentálni a felhasználó által rögzített és az automatikusan feltöltött ügyfélpénzt!
            'Ezért létrehoztunk egy új pénztártípust, ahova az geépi feltöltés, a mintapénztárba pedig a kézi feltöltés tárolódna!
            Dim ClientCashRegTable As New DataTable
            Globals.ExecuteReader("SELECT cashreg_UniId, cashreg_Name, cashreg_cashregtype_UniId, cashreg_InOut, cashreg_curr_UniId FROM istCashRegister WHERE cashreg_cashregtype_UniId=10", , ClientCashRegTable)
            For RowIndex As Short = 0 To (ClientCashRegTable.Rows.Count - 1)
                _cashregisterTable.ImportRow(ClientCashRegTable.Rows(RowIndex))
            Next
            _cashregisterTable.Select("cashreg_cashregtype_UniId=10")(0)("cashreg_curr_UniId") = _FinanceToolInitClass.CurrencyUniId
            ' Accepting changes keeps the in-memory currency edit from counting as a pending row
            ' change.
            _cashregisterTable.AcceptChanges()
        Else
            ' In every other case payment mode 10 is left out of the list.
            Globals.ExecuteReader("SELECT paymode_UniId, paymode_NameHun FROM istPaymentMode WHERE (" & PayModeFilter & ") AND paymode_UniId<>10 AND paymode_SysActive = 1 AND paymode_UniId IN " & _
                                  "(SELECT paymodegroup_paymode_UniId FROM istPaymentModeGroup WHERE paymodegroup_paygroup_UniId=3)", Connection, _PaymentModeTable)
        End If

        ' All three currency views share one table. The five base and invoice currency combos
        ' share _CurrencyBaseView, so under WinForms binding they share a single position:
        ' selecting in one moves the others.
        _CurrencyBaseView.Table = _CurrencyTable
        _CurrencySumView.Table = _CurrencyTable
        _CurrencyCashRegisterView.Table = _CurrencyTable
        _CashRegisterView.Table = _CashRegisterTable
        _PaymentModeView.Table = _PaymentModeTable
        _TokenTypeView.Table = _TokenTypeTable
        _CashRegisterView.Sort = "cashreg_curr_UniId"

        PaymentMode.DataSource = _PaymentModeView
        PaymentMode.DisplayMember = "paymode_NameHun"
        PaymentMode.ValueMember = "paymode_UniId"

        CurrencyBase1.DataSource = _CurrencyBaseView
        CurrencyBase1.DisplayMember = "curr_Name"
        CurrencyBase1.ValueMember = "curr_UniId"

        CurrencyBase2.DataSource = _CurrencyBaseView
        CurrencyBase2.DisplayMember = "curr_Name"
        CurrencyBase2.ValueMember = "curr_UniId"

        CurrencyBase3.DataSource = _CurrencyBaseView
        CurrencyBase3.DisplayMember = "curr_Name"
        CurrencyBase3.ValueMember = "curr_UniId"

        CurrencyBase4.DataSource = _CurrencyBaseView
        CurrencyBase4.DisplayMember = "curr_Name"
        CurrencyBase4.ValueMember = "curr_UniId"

        InvoiceCurrency.DataSource = _CurrencyBaseView
        InvoiceCurrency.DisplayMember = "curr_Name"
        InvoiceCurrency.ValueMember = "curr_UniId"

        CurrencySum.DataSource = _CurrencySumView
        CurrencySum.DisplayMember = "curr_Name"
        CurrencySum.ValueMember = "curr_UniId"

        CashRegister.DataSource = _CashRegisterView
        CashRegister.DisplayMember = "cashreg_Name"
        CashRegister.ValueMember = "cashreg_UniId"

        n_cashrec_tokentype_Id.DataSource = _TokenTypeView
        n_cashrec_tokentype_Id.DisplayMember = "tokentype_Name"
        n_cashrec_tokentype_Id.ValueMember = "tokentype_UniId"

        ClientName.Text = _FinanceToolInitClass.Name
        PositionNumber.Text = _FinanceToolInitClass.PositionNumber
        ReservationNumber.Text = _FinanceToolInitClass.ReservationNumber

        PriceSum.Value = _FinanceToolInitClass.PriceSum
        Payed.Value = _FinanceToolInitClass.Payed
        ' The remainder is rounded to two decimals, e.g. 1000 - 333.333 gives 666.67.
        Remainder.Value = Math.Round(PriceSum.Value - Payed.Value, 2)
        Sum.Value = 0

        InvoiceSum.Value = 0
        CurrencyBase4.SelectedValue = _FinanceToolInitClass.CurrencyUniId
        ' The caller's payment mode is selected only if it was loaded. Otherwise the combo keeps
        ' its first row.
        If CType(PaymentMode.DataSource, Data.DataView).Table.Select("paymode_UniId=" & _FinanceToolInitClass.PaymentModeUniId.ToString).Length > 0 Then
            PaymentMode.SelectedValue = _FinanceToolInitClass.PaymentModeUniId
        End If

        PriceBase.Value = 0
        PriceHUF1.Value = 0

        ' Slot 2 holds the caller's currency, and slot 3 is fixed at 1 as the existing comment
        ' requires.
        Curr(2) = _FinanceToolInitClass.CurrencyUniId
        Curr(3) = 1 'ide adózás miatt a huf-ot kell beírni

        inv_PremiumInvoiceReceived.Visible = False

        ' IndexOf does a substring match and the first matching branch wins. A name matching none
        ' leaves _CallFormName unchanged, so no refresh branch applies.
        If _FinanceToolInitClass.CallFormName.IndexOf("daldelorInvoice") > -1 Then
            FormLabel.Text = "Vevői számlán:"
            _CallFormName = "daldelorInvoice"
            InvoiceBTN.Visible = False
            inv_PremiumInvoiceReceived.Visible = True
        ElseIf _FinanceToolInitClass.CallFormName.IndexOf("daldelorSupplier") > -1 Then
            FormLabel.Text = "Szállítói számlán:"
            _CallFormName = "daldelorSupplier"
            InvoiceBTN.Visible = False
        ElseIf _FinanceToolInitClass.CallFormName.IndexOf("daldelorReservation") > -1 Then
            FormLabel.Text = "Foglaláson:"
            _CallFormName = "daldelorReservation"
            SetCashReceiptButtonState()
        ElseIf _FinanceToolInitClass.CallFormName.IndexOf("daldelorInsuranceInvoice") > -1 Then
            FormLabel.Text = "Biztosítás számlán:"
            _CallFormName = "daldelorInsuranceInvoice"
            InvoiceBTN.Visible = False
        End If

        ' The invoice amount, its currency and its label are shown only when called from a
        ' reservation.
        InvoiceSum.Visible = (_FinanceToolInitClass.CallFormName.IndexOf("daldelorReservation") > -1)
        InvoiceCurrency.Visible = (_FinanceToolInitClass.CallFormName.IndexOf("daldelorReservation") > -1)

        Label9.Visible = (_FinanceToolInitClass.CallFormName.IndexOf("daldelorReservation") > -1)

        ' _Mehet is still False, so the helpers are called by hand: once for the default register,
        ' then again below after the register in the caller's currency is selected.
        SetViews()
        SetDetailedFields()
        SetCashRegisterCurrency()
        SetApparence()
        SetCurrency()

        ' The search is on cashreg_curr_UniId, the view's sort key. The first register in the
        ' caller's currency wins.
        If _CashRegisterView.FindRows(_FinanceToolInitClass.CurrencyUniId).Length > 0 Then
            CashRegister.SelectedValue = _CashRegisterView.FindRows(_FinanceToolInitClass.CurrencyUniId)(0)("cashreg_UniId")

            SetViews()
            SetDetailedFields()
            SetCashRegisterCurrency()
            SetApparence()
            SetCurrency()
        End If

        'Poziciós számlák kezelése   vagy    Átutalási számla kezelése
        SzamlaTipusa()

        ' For invoice type 2 with the center flag on, payment mode 8 is added to the in-memory
        ' table only, and shows in the combo through the view.
        If inv_invtype_UniId = 2 And InvoiceandCashReceipt Then
            Dim rowPaymode As DataRow = _PaymentModeTable.NewRow
            rowPaymode("paymode_UniId") = 8
            rowPaymode("paymode_NameHun") = "Pénzügyi rendezést nem igényel"
            _PaymentModeTable.Rows.Add(rowPaymode)
        End If

        ' From here on the selection-changed handlers react to user input.
        _Mehet = True

        ' A true center setting relabels the token member number field.
        UseTokenCode = Globals.ExecuteScalar("SELECT center_TokenCode FROM istCenter WHERE center_sysactive=1")
        If UseTokenCode Then l_cashrecdet_TokenMemberNumber.Text = "Ellenőrző kód:"

        ' Applies the settings for the selected payment mode once, now that the handler guard is
        ' open.
        PaymentMode_SelectedValueChanged(Me, Nothing)
    End Sub

    Private Sub PaymentMode_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaymentMode.SelectedValueChanged
        ' The guard skips the refresh while Load is still binding data sources, which raises this
        ' event.
        If _Mehet Then
            SetViews()
            SetCashRegisterCurrency()
            SzamlaTipusa()
            SetApparence()
            SetDetailedFields()
        End If
    End Sub

    ''' <summary>
    ''' Changing the register resets the amount and the price fields to zero, so a value entered for
    ''' the previous register's currency is not carried over.
    ''' </summary>
    Private Sub CashRegister_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CashRegister.SelectedValueChanged
        If _Mehet Then
            SetCashRegisterCurrency()
            SetDetailedFields()
            SetCurrency()
            Sum.Value = 0
            PriceBase.Value = 0
            PriceHUF1.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Only typing into Percent, while it has focus, recomputes Sum. A programmatic change to
    ''' Percent leaves Sum alone.
    ''' </summary>
    Private Sub Percent_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Percent.TextChanged
        If Percent.Focused Then
            ' Rounds to whole units with Math.Round's default banker's rounding: a remainder of
            ' 12,345 at 10% gives 1234.5, which becomes 1234.
            Sum.Value = Math.Round(Remainder.Value * (Percent.Value / 100), 0)
        End If
    End Sub

    Private Sub daldelorFinanceTool_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Each activation puts the cursor in the amount field.
        Sum.Focus()
    End Sub

    ''' <summary>
    ''' Selecting the sum currency refreshes the detail fields and the currency values, but unlike a
    ''' register change it keeps the entered amounts.
    ''' </summary>
    Private Sub CurrencySum_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CurrencySum.SelectedValueChanged
        If _Mehet Then
            SetDetailedFields()
            SetCurrency()
        End If
    End Sub
End Class
