' Handles the events of a cash receipt form: printing the receipt, refreshing the screen when the
' current record changes, loading and currency selection, and clearing validation errors. Most
' handlers read the current receipt through ParentTableCM.Current and the cash register settings
' from the first row of _CashReg_Table. The Curr array is filled by the position-change and
' currency handlers and then used by SetDetailedFields. The Loaded flag is set at the end of form
' load, so the currency handler recalculates the rate only after that. Delete and save pass the
' current receipt id to the CashreceiptModified callback when one is set.
Imports CaltaVik
Imports CaltaVik.Enums
Imports CaltaVik.EventArgs

Partial Public Class daldelorCashReceipt
    Inherits CaltaVik.DataForm



    ''' <summary>
    ''' Builds the data and report parameters for the current receipt, then prints it in the way
    ''' chosen by the navigator button. Delete also calls this handler to print directly.
    ''' </summary>
    Private Sub daldelorCashReceipt__Print(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.PrintEventArg) Handles Me._Print
        Dim resc As CashReceiptDS.IssueNrRow
        ' The IssueNr table is cleared before it is refilled. Without this, each print would add
        ' three more rows to the ones left from earlier prints.
        CashReceiptDS.IssueNr.Rows.Clear()
        ' Adds three rows numbered 1, 2 and 3, each linked to the current receipt id.
        For i As Byte = 1 To 3
            resc = DirectCast(CashReceiptDS.IssueNr.NewRow(), CashReceiptDS.IssueNrRow)
            resc.Nr = i
            resc.cashrec_UniId = ParentTableCM.Current("cashrec_UniId")
            CashReceiptDS.IssueNr.AddIssueNrRow(resc)
        Next

        Dim FloatPart As Double
        ' The parameter names and paramertArr are paired by index, so both arrays must keep the
        ' same order and length.
        Dim paramnevArr(2) As String
        paramnevArr(0) = "Foglalasszam"
        paramnevArr(1) = "Betusitve"
        paramnevArr(2) = "Ertekesito"

        Dim paramertArr(2) As String
        paramertArr(0) = ""
        paramertArr(1) = ""
        paramertArr(2) = ""
        ' When res_Number is null, the reservation parameter stays an empty string.
        If Not IsDBNull(ParentTableCM.Current("res_Number")) Then paramertArr(0) = ParentTableCM.Current("res_Number")
        ' Writes the amount in words and adds the currency name. "HUF" is printed as "Forint" and
        ' any other currency label is printed as it stands.
        paramertArr(1) = ConvertWord(ParentTableCM.Current("cashrec_PriceSum")) + " " + IIf(CurrencyLabel.Text = "HUF", "Forint", CurrencyLabel.Text)
        ' When the register currency id is not 1, the fractional part is added in words with the
        ' curr_Cent unit. For example, a sum of 12.35 gives a fraction of about 0.35. Times 100
        ' gives about 35.0000000001, which rounds to 35. Rounding to 2 places removes the
        ' floating-point error.
        If _CashReg_Table.Rows(0).Item("curr_UniId") <> 1 Then
            FloatPart = ParentTableCM.Current("cashrec_PriceSum") - Math.Floor(ParentTableCM.Current("cashrec_PriceSum"))
            If FloatPart > 0 Then
                FloatPart = Math.Round(FloatPart * 100, 2)
                paramertArr(1) += " " + ConvertWord(FloatPart) + " " + _CashReg_Table.Rows(0).Item("curr_Cent")
            End If
        End If
        paramertArr(2) = GetResellerName()

        ' The view gets the report file, the dataset, a record filter limited to the current
        ' receipt id, the parameters, and an UPDATE statement that sets cashrec_Printed to 1 for
        ' this receipt.
        Dim RePrintSC As New daldelorPrintView("Bizonylat.rpt", CashReceiptDS, _
         "{istCashReceipt.cashrec_UniId}=" & ParentTableCM.Current("cashrec_UniId").ToString, _
         paramnevArr, paramertArr, "UPDATE istCashReceipt SET cashrec_Printed=1 WHERE cashrec_UniId=" _
         & ParentTableCM.Current("cashrec_UniId").ToString, Nothing, Nothing, Nothing, "", 0, 0, 0, 0)

        RePrintSC.RefreshAfterPrint = AddressOf SetPrinted


        ' nvPrint opens the view as a child window. The other two buttons print or export without
        ' showing the view and then close it. For any other button, the view is built but never
        ' shown or closed.
        Select Case e.NavigatorBTN
            Case NavigatorButtons.nvPrint
                Me.MdiParent.FormBirth(RePrintSC, Me)
            Case NavigatorButtons.nvPrintNoView
                RePrintSC.Print()
                RePrintSC.Close()
            Case NavigatorButtons.nvPrintToFile
                RePrintSC.Export()
                RePrintSC.Close()

        End Select
    End Sub

    ''' <summary>
    ''' Runs only when the manager holds at least one record, because every step reads Current.
    ''' </summary>
    Private Sub daldelorCashReceipt__PositonChanged() Handles Me._PositonChanged
        If ParentTableCM.Count > 0 Then
            If ParentTableCM.Current("cashrec_Printed") = True Then
                Me.MdiParent.Modify_Command.Enabled = False
            ElseIf CanWrite Then
                Me.MdiParent.Modify_Command.Enabled = True
            End If
            ' This second check sets the final state of the Modify command. A printed or reversed
            ' receipt can't be modified. When CanWrite is false and neither flag is set, the
            ' command keeps whatever state it had before.
            If ParentTableCM.Current("cashrec_Storno") = True OrElse ParentTableCM.Current("cashrec_Printed") = True Then
                Me.MdiParent.Modify_Command.Enabled = False
            ElseIf CanWrite Then
                Me.MdiParent.Modify_Command.Enabled = True
            End If
            If FormState = CaltaVik.Enums.FormStates.Browse Then

                ' Only for register types other than 1 and 3. Curr(0) is the register currency,
                ' Curr(1) is the receipt currency, and Curr(2) is the currency of the linked
                ' document.
                If ParentView.Count > 0 AndAlso (Not (_CashReg_Table.Rows(0).Item("cashreg_cashregtype_UniId") = 1) And Not (_CashReg_Table.Rows(0).Item("cashreg_cashregtype_UniId") = 3)) Then
                    Curr(0) = _CashReg_Table.Rows(0).Item("curr_UniId")
                    Curr(1) = ParentTableCM.Current("cashrec_curr_UniId")
                    ' Curr(2) is taken from the first linked id that is greater than zero, checked
                    ' in this order: reservation, invoice, supplier, insurance invoice. If none is
                    ' linked, the register currency is used.
                    If ParentTableCM.Current("cashrec_res_TechId") > 0 Then
                        Curr(2) = ExecuteScalar("SELECT res_curr_UniId FROM istReservation WHERE res_sysactive=1 AND res_TechId=" + ParentTableCM.Current("cashrec_res_TechId").ToString, Connection, False)
                    ElseIf ParentTableCM.Current("cashrec_inv_UniId") > 0 Then
                        Curr(2) = ExecuteScalar("SELECT inv_curr_UniId FROM istInvoice WHERE inv_UniId=" + ParentTableCM.Current("cashrec_inv_UniId").ToString, Connection, False)
                    ElseIf ParentTableCM.Current("cashrec_supp_UniId") > 0 Then
                        Curr(2) = ExecuteScalar("SELECT supp_curr_UniId FROM istSupplier WHERE supp_UniId=" + ParentTableCM.Current("cashrec_supp_UniId").ToString, Connection, False)
                    ElseIf ParentTableCM.Current("cashrec_insinv_UniId") > 0 Then
                        Curr(2) = ExecuteScalar("SELECT insinv_curr_UniId FROM istInsuranceInvoice WHERE insinv_UniId=" + ParentTableCM.Current("cashrec_insinv_UniId").ToString, Connection, False)
                    Else
                        Curr(2) = Curr(0)
                    End If
                    CurrencyBaseLabel.SelectedValue = Curr(2)
                    Curr(3) = 1
                    SetDetailedFields()
                End If
                ' Sets the reference number and its label from the linked document, in the order
                ' invoice, supplier, insurance invoice. For an invoice or supplier, Rows(0)
                ' assumes the lookup returns a row. With no link, the number is blank and a
                ' generic label is shown.
                If Not IsDBNull(ParentTableCM.Current("cashrec_inv_UniId")) AndAlso ParentTableCM.Current("cashrec_inv_UniId") > 0 Then
                    Dim schInv As New DataTable()
                    ExecuteReader("SELECT inv_Number, invtype_Name FROM istInvoice, istInvoiceType WHERE inv_invtype_UniId=invtype_UniId AND inv_UniId=" + ParentTableCM.Current("cashrec_inv_UniId").ToString, Nothing, schInv, False, Nothing, -1)
                    inv_Number.Text = schInv.Rows(0).Item("inv_Number")
                    szamlaLB.Text = schInv.Rows(0).Item("invtype_Name") + ":"
                Else
                    If Not IsDBNull(ParentTableCM.Current("cashrec_supp_UniId")) AndAlso ParentTableCM.Current("cashrec_supp_UniId") > 0 Then
                        Dim schSr As New DataTable()
                        ExecuteReader("SELECT supp_Number, supptype_Name FROM istSupplier, istSupplierType WHERE supptype_UniId=supp_supptype_UniId AND supp_UniId=" + ParentTableCM.Current("cashrec_supp_UniId").ToString, Nothing, schSr, False, Nothing, -1)
                        inv_Number.Text = schSr.Rows(0).Item("supp_Number")
                        szamlaLB.Text = schSr.Rows(0).Item("supptype_Name") + ":"
                    Else
                        If Not IsDBNull(ParentTableCM.Current("cashrec_insinv_UniId")) AndAlso ParentTableCM.Current("cashrec_insinv_UniId") > 0 Then
                            inv_Number.Text = ExecuteScalar("SELECT insinv_Number FROM istInsuranceInvoice WHERE insinv_UniId=" + ParentTableCM.Current("cashrec_insinv_UniId").ToString, Connection, False)
                            szamlaLB.Text = "Biztosítás számla:"
                        Else
                            inv_Number.Text = ""
                            szamlaLB.Text = "Bizonylat sorszáma:"
                        End If
                    End If
                End If
            End If
            ' Runs in every form state, not only Browse. Apostrophes in the token number are
            ' doubled so the value stays inside the SQL string literal.
            Dim schInvToken As New DataTable
            ExecuteReader("SELECT inv_MakeOutDate, inv_Number FROM istInvoice WHERE inv_UniId IN (SELECT token_inv_UniId FROM istToken, istTokenDetail WHERE tokendet_token_UniId=token_UniId AND tokendet_Number='" + Replace(ParentTableCM.Current("cashrec_TokenNumber").ToString, "'", "''") + "')", Nothing, schInvToken, False, Nothing, -1)
            ' Shows the date and number of the first matching invoice. With no match, both fields
            ' are cleared.
            If schInvToken.Rows.Count > 0 Then
                TokenInvoice_Date.Value = schInvToken.Rows(0).Item("inv_MakeOutDate")
                TokenInvoice_Number.Text = schInvToken.Rows(0).Item("inv_Number")
            Else
                TokenInvoice_Date.Value = DBNull.Value
                TokenInvoice_Number.Text = ""
            End If

        End If

    End Sub

    Private Sub daldelorCashReceipt__Deleted(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Deleted
        ' Printing after a reversal happens only when the center setting requires it and the user
        ' answers Yes. The receipt is then printed directly, without a preview.
        If CashReceiptDS.istCenter.Rows(0).Item("center_StornoMustPrint") AndAlso (MsgBox(GetMessage(484), MsgBoxStyle.Information Or MsgBoxStyle.YesNo, GetMessage(485)) = MsgBoxResult.Yes) Then
            Me.daldelorCashReceipt__Print(Me, New PrintEventArg(False, NavigatorButtons.nvPrintNoView))
        End If
        If Not IsNothing(CashreceiptModified) Then CashreceiptModified(ParentTableCM.Current("cashrec_UniId"))
    End Sub

    Private Sub daldelorCashReceipt__Saved(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Saved
        If Not IsNothing(CashreceiptModified) Then CashreceiptModified(ParentTableCM.Current("cashrec_UniId"))
    End Sub

    Private Sub daldelorCashReceipt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The rate is Rate divided by Amount, rounded to 2 places. For example, Rate 39 with
        ' Amount 100 gives 0.39. With no rate row for the register currency, the rate is 1.
        If CurrRateTable.Select("currrate_curr_UniId=" & _CashReg_Table.Rows(0).Item("curr_UniId").ToString).Length > 0 Then
            Dim schrate As DataRow
            schrate = CurrRateTable.Select("currrate_curr_UniId=" & _CashReg_Table.Rows(0).Item("curr_UniId").ToString)(0)
            CurrencyRate.Value = Math.Round(schrate.Item("currrate_Rate") / schrate.Item("currrate_Amount"), 2)
        Else
            CurrencyRate.Value = 1
        End If
        ' Set after the rate is filled, so the currency handler's rate logic doesn't run during
        ' loading.
        Loaded = True
        UseTokenCode = ExecuteScalar("SELECT center_TokenCode FROM istCenter WHERE center_sysactive=1", Nothing, False)
        ' When the center uses token codes, the member-number label is replaced with a check-code
        ' caption.
        If UseTokenCode = True Then l_cashrecdet_TokenMemberNumber.Text = "Ellenőrző kód:"
        ClearErrors()
    End Sub

    Private Sub n_cashrecdet_curr_id_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_cashrecdet_curr_id.SelectedValueChanged
        If ((n_cashrecdet_curr_id Is Nothing) = False) Then
            ' In Add or Edit on register types other than 1 and 3, the selected currency becomes
            ' Curr(1) and the detail fields are recomputed.
            If ((FormState = CaltaVik.Enums.FormStates.Add) Or (FormState = CaltaVik.Enums.FormStates.EditRecord)) Then
                If Not (_CashReg_Table.Rows(0).Item("cashreg_cashregtype_UniId") = 1) And Not (_CashReg_Table.Rows(0).Item("cashreg_cashregtype_UniId") = 3) Then
                    Curr(1) = n_cashrecdet_curr_id.SelectedValue
                    SetDetailedFields()
                End If
            End If
            If Loaded Then

                ' For a register in currency 1, the rate comes from the selected currency's rate
                ' row, and it is locked when that currency is also 1. For a register in another
                ' currency that has a rate row, the rate is left unchanged. In every other case,
                ' the rate is reset to 1.
                If _CashReg_Table.Rows(0).Item("curr_UniId") = 1 AndAlso CurrRateTable.Select("currrate_curr_UniId=" & n_cashrecdet_curr_id.SelectedValue.ToString).Length > 0 Then
                    Dim schrate As DataRow
                    schrate = CurrRateTable.Select("currrate_curr_UniId=" & n_cashrecdet_curr_id.SelectedValue.ToString)(0)
                    CurrencyRate.Value = Math.Round(schrate.Item("currrate_Rate") / schrate.Item("currrate_Amount"), 2)
                    CurrencyRate.Enabled = Not (n_cashrecdet_curr_id.SelectedValue = 1)
                ElseIf _CashReg_Table.Rows(0).Item("curr_UniId") > 1 AndAlso CurrRateTable.Select("currrate_curr_UniId=" & n_cashrecdet_curr_id.SelectedValue.ToString).Length > 0 Then
                Else
                    CurrencyRate.Value = 1
                End If
            End If
        End If

    End Sub

    Private Sub cashrec_Price1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cashrec_Price1.Leave
        ' Leaving any of the three price fields recalculates the total.
        CalculatePriceSum()
    End Sub

    Private Sub cashrec_Price2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cashrec_Price2.Leave
        CalculatePriceSum()
    End Sub

    Private Sub cashrec_Price3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cashrec_Price3.Leave
        CalculatePriceSum()
    End Sub

    Private Sub c_cashrec_Name_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_cashrec_Name.Validated
        ' The error is cleared only once the field has text. An empty field keeps any error
        ' already set on it.
        If c_cashrec_Name.Text.Length > 0 Then ErrorProvider.SetError(c_cashrec_Name, "")
    End Sub

    Private Sub c_cashrec_Item1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_cashrec_Item1.Validated
        If c_cashrec_Item1.Text.Length > 0 Then ErrorProvider.SetError(c_cashrec_Item1, "")

    End Sub

    Private Sub cashrec_Price1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cashrec_Price1.Validated
        ' A nonzero price clears the error. A price of zero keeps any error already set on it.
        If Not cashrec_Price1.Value = 0 Then ErrorProvider.SetError(cashrec_Price1, "")

    End Sub



End Class
