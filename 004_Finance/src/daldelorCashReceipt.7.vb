' Handles the field events of a cash receipt data form: it checks token and reservation numbers
' against the database, converts amounts between currencies, and writes the printed and delivered
' flags straight to istCashReceipt. Handlers read and write the current record through
' ParentTableCM. Most of the work runs only when FormState is New or Modify, so the same controls
' stay passive in Select or Search state. SetDetailedFields fills CurrVisible from the Curr
' values, and CurrencyRate_Leave reads those flags to decide which amounts it may recompute, so
' the layout has to be set before a rate is entered. Token checks report their result both through
' TokenIsOK and by cancelling the Validating event.
Imports System.Data.SqlClient
Imports C1.Win.C1Input
Imports CaltaVik

Partial Public Class daldelorCashReceipt
    Inherits DataForm

    Public Delegate Sub CashreceiptModifiedDelegate(ByVal cashrec_UniId As Integer)

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' An empty bank receipt number keeps any error mark set elsewhere; only a filled one clears
    ''' it.
    ''' </summary>
    Private Sub cashrec_BankReceiptNumber_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cashrec_BankReceiptNumber.Validated
        If Me.cashrec_BankReceiptNumber.Text.Length > 0 Then
            Me.ErrorProvider.SetError(Me.cashrec_BankReceiptNumber, "")
        End If
    End Sub

    Private Sub CurrencyRate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CurrencyRate.Leave
        ' Register currency id 1 means the register amount cashrec_Price1 is derived from the paid
        ' amount. Any other id runs the rate the other way and fills each of the paid, base and
        ' HUF amounts whose Curr value is 1, for example Price1 100 at rate 3.57 gives 357.
        Select Case Me._CashReg_Table.Rows(0).Item("curr_UniId")
            Case 1    'Forint

                ' With a selected base currency id of 1 nothing is recalculated. Math.Round
                ' without digits rounds to a whole number, so paid 20 at rate 390.4 gives 7808.
                If CurrencyBaseLabel.SelectedValue > 1 Then   'Ha HUF-tól eltér a fizetési pénznem két egész között is vizsgálni kell mindegyiknél!
                    Me.cashrec_Price1.Value = Math.Round(Me.n_cashrec_PricePayed.Value * Me.CurrencyRate.Value)
                End If
            Case Else
                ' CurrVisible(i) is False when SetDetailedFields hid that slot as a duplicate
                ' currency, so a hidden field is never overwritten here.
                If Me.Curr(1) = 1 And CurrVisible(1) Then
                    Me.n_cashrec_PricePayed.Value = Math.Round(Me.cashrec_Price1.Value * Me.CurrencyRate.Value)
                End If

                If Me.Curr(2) = 1 And CurrVisible(2) Then
                    Me.n_cashrec_PriceBase.Value = Math.Round(Me.cashrec_Price1.Value * Me.CurrencyRate.Value)
                End If

                If Me.Curr(3) = 1 And CurrVisible(3) Then
                    Me.cashrec_PriceHUF1.Value = Math.Round(Me.cashrec_Price1.Value * Me.CurrencyRate.Value)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' The flag is set in the bound row and in the database by cashrec_UniId. AcceptChanges keeps
    ''' the dataset from treating it as a pending edit, but it accepts every pending change in
    ''' istCashReceipt, not only this flag.
    ''' </summary>
    Private Sub PrintBT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintBT.Click
        ParentTableCM.Current.Item("cashrec_Printed") = 1
        Me.ParentTableCM.Refresh()
        Me.CashReceiptDS.istCashReceipt.AcceptChanges()
        Globals.ExecuteNonQurey("Update istCashReceipt SET cashrec_Printed=1 WHERE cashrec_UniId=" & _
                                Me.ParentTableCM.Current.Item("cashrec_UniId").ToString, Nothing, False)
    End Sub

    ''' <summary>
    ''' Works as a toggle. While the delivered controls are enabled, a click stores their state and
    ''' locks them; while they are locked, a click only unlocks them.
    ''' </summary>
    Private Sub DeliveredBT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeliveredBT.Click
        If Me.cashrec_Delivered.Enabled = True Then
            If Me.cashrec_Delivered.Checked = True Then
                ' The date is written as month/day/year text, so day 5 of month 3 becomes '3/5/'
                ' followed by the year, and the server has to read it month first.
                Globals.ExecuteNonQurey( _
                    "UPDATE istCashReceipt SET cashrec_Delivered=1, cashrec_DeliveredDate='" & _
                    Me.cashrec_DeliveredDate.Value.Month.ToString & _
                    "/" & Me.cashrec_DeliveredDate.Value.Day.ToString & _
                    "/" & Me.cashrec_DeliveredDate.Value.Year.ToString & _
                    "' WHERE cashrec_UniId=" & _
                    Me.ParentTableCM.Current.Item("cashrec_UniId").ToString, Nothing, False)
            Else
                Globals.ExecuteNonQurey( _
                    "UPDATE istCashReceipt SET cashrec_Delivered=0, cashrec_DeliveredDate=NULL WHERE cashrec_UniId=" & _
                    Me.ParentTableCM.Current.Item("cashrec_UniId").ToString, Nothing, False)
                ' Clears the shown date as well, so the form matches the NULL just stored.
                Me.cashrec_DeliveredDate.Value = DBNull.Value
            End If
            ' Locking both controls marks the delivered state as saved; the next click unlocks
            ' them again.
            Me.cashrec_Delivered.Enabled = False
            Me.cashrec_DeliveredDate.Enabled = False
        Else
            Me.cashrec_Delivered.Enabled = True
            Me.cashrec_DeliveredDate.Enabled = True
        End If

    End Sub


    ''' <summary>
    ''' Runs only for a non-empty token number in New or Modify state. When the selected token type
    ''' has tokentype_Own set, the number must match a token detail with status id 3 whose validity
    ''' has not passed. A miss cancels validation, clears TokenIsOK and keeps focus on the field.
    ''' </summary>
    Private Sub c_cashrec_TokenNumber_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles c_cashrec_TokenNumber.Validating
        If Me.c_cashrec_TokenNumber.Text.Length > 0 And (Me.FormState = Enums.FormStates.New_State Or Me.FormState = Enums.FormStates.Modify_State) Then
            ' A type with tokentype_Own false skips every further check, and TokenIsOK ends True.
            If CType(Globals.ExecuteScalar("SELECT tokentype_Own FROM istTokenType WHERE tokentype_UniId=" + n_cashrec_tokentype_Id.SelectedValue.ToString, Nothing, False) _
                , Boolean) Then
                If Me.c_cashrec_TokenNumber.Text.Length > 0 Then
                    If Me.c_cashrec_TokenNumber.Text.Length < 9 Then
                        ' Short numbers are left-padded with zeros to nine characters, so "1234"
                        ' becomes "000001234" before the lookup and stays that way in the field.
                        Me.c_cashrec_TokenNumber.Text = Me.c_cashrec_TokenNumber.Text.PadLeft(9, "0")
                    End If
                    ' Converting getdate through style 102 and back to datetime drops the time, so
                    ' a token whose validity is today still passes all day.
                    If Globals.ExecuteScalar("SELECT ISNULL(COUNT(*),0) FROM istTokenDetail, istToken WHERE tokendet_token_UniId=token_UniId " + _
                        "AND cast(convert(nvarchar,getdate(),102) as datetime)<=tokendet_Validity " + _
                        "AND tokendet_tokenstat_UniId=3 AND tokendet_Number='" + Me.c_cashrec_TokenNumber.Text.Replace("'", "''") + "'", Nothing, False) = 0 Then
                        e.Cancel = True
                        Me.TokenIsOK = False
                        MsgBox(Globals.GetMessage(336), MsgBoxStyle.OKOnly Or MsgBoxStyle.Exclamation, "Hiba")
                        Exit Sub
                    Else
                        'Elszámoló bizonylat adatainak beíratása
                        Dim table As New DataTable
                        ' Fills the invoice date and number of the invoice the token belongs to,
                        ' using the first row if several match. They are cleared when no invoice
                        ' is found.
                        Globals.ExecuteReader("SELECT inv_MakeOutDate, inv_Number FROM istInvoice WHERE inv_UniId IN " + _
                            "(SELECT token_inv_UniId FROM istToken, istTokenDetail WHERE tokendet_token_UniId=token_UniId " + _
                            "AND tokendet_Number='" + Me.c_cashrec_TokenNumber.Text.Replace("'", "''") + "')", Nothing, table, False, Nothing, -1)
                        If table.Rows.Count > 0 Then
                            Me.TokenInvoice_Date.Value = table.Rows(0)("inv_MakeOutDate")
                            Me.TokenInvoice_Number.Text = CType(table.Rows(0).Item("inv_Number"), String)
                        Else
                            Me.TokenInvoice_Date.Value = DBNull.Value
                            Me.TokenInvoice_Number.Text = ""
                        End If
                    End If
                End If
            End If
        End If
        ' Every path that does not reject the token ends here, including the skipped checks, so
        ' TokenIsOK is False only after a rejection.
        Me.TokenIsOK = True
    End Sub

    Private Sub c_cashrec_TokenMemberNumber_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles c_cashrec_TokenMemberNumber.Validating
        ' The guard tests the token number; the member number is required by the inner condition
        ' below.
        If Me.c_cashrec_TokenNumber.Text.Length > 0 And (Me.FormState = Enums.FormStates.New_State Or Me.FormState = Enums.FormStates.Modify_State) Then
            ' Used as a Boolean in the AndAlso below: 1 counts as True. The second Select runs
            ' only after the first found a row, so indexing (0) always has a row.
            Dim _tokentype_enable As Integer
            If Me.UseTokenCode AndAlso Me.CashReceiptDS.istTokenType.Select("tokentype_UniId=" & _
                            Me.n_cashrec_tokentype_Id.SelectedValue.ToString).Length > 0 Then
                _tokentype_enable = 1
            Else
                _tokentype_enable = 0
            End If
            ' The pair is checked only when token codes are in use, the type is its own type and
            ' both fields are filled. A token number and member code that are not found together
            ' cancel validation and clear TokenIsOK.
            If _tokentype_enable AndAlso Me.CashReceiptDS.istTokenType.Select("tokentype_UniId=" & _
                        Me.n_cashrec_tokentype_Id.SelectedValue.ToString)(0)("tokentype_Own") AndAlso Me.c_cashrec_TokenMemberNumber.Text.Length > 0 AndAlso Me.c_cashrec_TokenNumber.Text.Length > 0 Then
                'Tokennummer und Mitgliedernummer checken

                If Globals.ExecuteScalar("SELECT ISNULL(COUNT(*),0) FROM istTokenDetail, istToken WHERE tokendet_token_UniId=token_UniId " + _
                        "AND tokendet_Number='" + Me.c_cashrec_TokenNumber.Text.Replace("'", "''") + "' AND tokendet_Code='" + _
                        Me.c_cashrec_TokenMemberNumber.Text.Replace("'", "''") + "'", Nothing, False) = 0 Then
                    e.Cancel = True
                    Me.TokenIsOK = False
                    MsgBox(Globals.GetMessage(355), MsgBoxStyle.OKOnly Or MsgBoxStyle.Exclamation, "Hiba")
                    Exit Sub
                Else
                    Me.TokenIsOK = True
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' The reservation's fields show what is written into the record. Only they are read again: the other
    ''' fields keep what is typed in them and not yet written (e.g. the voucher's member number).
    ''' </summary>
    Private Sub ShowReservation()
        ' ReadValue pulls the record values that were just set in code back into these two
        ' controls.
        n_res_Number.DataBindings("Text").ReadValue()
        c_cashrec_PositionNumber.DataBindings("Text").ReadValue()
    End Sub

    ''' <summary>
    ''' A found reservation copies its tech id and position number into the current record. A
    ''' missing one only sets an error and leaves the record as it was. An empty field resets the
    ''' link to 0 and empty strings.
    ''' </summary>
    Private Sub n_res_Number_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_res_Number.Validated
        Dim res_Number As String
        Dim res_table As DataTable
        If Me.FormState = Enums.FormStates.New_State Or Me.FormState = Enums.FormStates.Modify_State Then
            If Me.n_res_Number.Text.Length > 0 Then
                res_Number = Me.n_res_Number.Text
                ' SearchForReservation takes res_Number ByRef and pads it, so the padded number is
                ' what gets stored in the record.
                If Me.SearchForReservation(res_Number, res_table) Then
                    Me.ParentTableCM.Current("cashrec_res_TechId") = res_table.Rows(0)("res_TechId")
                    Me.ParentTableCM.Current("cashrec_PositionNumber") = res_table.Rows(0)("res_PositionNumber")
                    Me.ParentTableCM.Current("res_Number") = res_Number
                    ShowReservation()

                    Me.ErrorProvider.SetError(Me.n_res_Number, "")
                Else
                    Me.ErrorProvider.SetError(Me.n_res_Number, Globals.GetMessage(474))
                End If
            Else
                Me.ParentTableCM.Current("cashrec_res_TechId") = 0
                Me.ParentTableCM.Current("cashrec_PositionNumber") = ""
                Me.ParentTableCM.Current("res_Number") = ""
                ShowReservation()

                Me.ErrorProvider.SetError(Me.n_res_Number, "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sums the three item prices rounded to two decimals, so 1.111 + 2.222 + 3.333 gives 6.67. If
    ''' any price is DBNull, the previous sum stays.
    ''' </summary>
    Private Sub CalculatePriceSum()
        If (Me.FormState = Enums.FormStates.New_State Or Me.FormState = Enums.FormStates.Modify_State) Then
            If Not IsDBNull(Me.cashrec_Price1.Value) And Not IsDBNull(Me.cashrec_Price2.Value) And Not IsDBNull(Me.cashrec_Price3.Value) Then
                Me.n_cashrec_PriceSum.Value = Math.Round(CType(Me.cashrec_Price1.Value, Double) + CType(Me.cashrec_Price2.Value, Double) + CType(Me.cashrec_Price3.Value, Double), 2)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Left-pads to eight characters with zeros, so "4521" becomes "00004521" and longer input is
    ''' unchanged. res_table receives the query result either way, and the return value is True when
    ''' at least one reservation matches.
    ''' </summary>
    Private Function SearchForReservation(ByRef res_Number As String, ByRef res_table As DataTable) As Boolean

        While res_Number.Length < 8
            res_Number = "0" + res_Number
        End While

        res_table = Globals.ExecuteReader("SELECT res_TechId, res_PositionNumber FROM istReservation WHERE res_Number='" + res_Number.Replace("'", "''") + "'", Nothing, Nothing, False, Nothing, -1)
        Return (res_table.Rows.Count > 0)
    End Function

    ''' <summary>
    ''' Clears the marks on the three fields whose Validated handlers or reservation lookup can set
    ''' or leave an error.
    ''' </summary>
    Private Sub ClearErrors()
        Me.ErrorProvider.SetError(Me.n_res_Number, "")
        Me.ErrorProvider.SetError(Me.c_cashrec_BankAccountNumber, "")
        Me.ErrorProvider.SetError(Me.c_cashrec_TransNumber, "")
    End Sub

    ''' <summary>
    ''' The detailed layout shows one item row plus the detail panel and its currency selector, and
    ''' hides the second and third rows and the sum.
    ''' </summary>
    Private Sub SetApparence()
        Me.c_cashrec_Item2.Visible = False
        Me.c_cashrec_Item3.Visible = False
        Me.cashrec_Price2.Visible = False
        Me.cashrec_Price3.Visible = False
        Me.DetailedPanel.Visible = True
        Me.n_cashrecdet_curr_id.Visible = True
        Me.n_cashrec_PriceSum.Visible = False
    End Sub
    ''' <summary>
    ''' Leaves only the credit card group visible, hiding the token and bank groups.
    ''' </summary>
    Private Sub SetCreditCardCashRegisterAppearance()
        Me.TokenGB.Visible = False

        Me.CreditCardGB.Visible = True
        Me.BankGB.Visible = False
    End Sub
    ''' <summary>
    ''' Shows every amount field, then hides any slot whose currency repeats a lower slot, so the
    ''' lowest slot for each currency stays visible. For example, Curr values 1,2,1,2 hide slot 2
    ''' (same as 0) and slot 3 (same as 1). Slot 0 is never hidden.
    ''' </summary>
    Private Sub SetDetailedFields()
        Me.n_cashrec_PricePayed.Visible = True
        Me.BaseLabel.Visible = True
        Me.n_cashrec_PriceBase.Visible = True
        Me.CurrencyBaseLabel.Visible = True
        Me.HUFLabel.Visible = True
        Me.cashrec_PriceHUF1.Visible = True
        Me.cashrec_CurrencyLabel.Visible = True
        Me.CurrencyRate.Visible = True

        Dim i As Byte
        Dim j As Byte

        'CurrVisible tömb feltöltése TURE-val
        CurrVisible(0) = True
        CurrVisible(1) = True
        CurrVisible(2) = True
        CurrVisible(3) = True

        For i = 0 To 3
            For j = i To 3
                ' Not binds looser than =, so this reads Not (i = j), which skips the diagonal
                ' because j starts at i.
                If Not i = j And Me.Curr(i) = Me.Curr(j) Then
                    Select Case j
                        Case 1 'Fizetési pénznem
                            Me.n_cashrec_PricePayed.Visible = False
                            CurrVisible(1) = False
                        Case 2 'Könyvelő pénznem
                            Me.BaseLabel.Visible = False
                            Me.n_cashrec_PriceBase.Visible = False
                            CurrVisible(2) = False
                            Me.CurrencyBaseLabel.Visible = False
                        Case 3    '1. Bevételi pénznem
                            Me.HUFLabel.Visible = False
                            Me.cashrec_PriceHUF1.Visible = False
                            CurrVisible(3) = False
                    End Select
                End If
            Next

        Next
        ' In Select state the rate cannot be used, so the rate field and its label are hidden.
        If Me.FormState = Enums.FormStates.[Select] Then
            Me.cashrec_CurrencyLabel.Visible = False
            Me.CurrencyRate.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Unlike PrintBT_Click, this sets the flag only in the bound row; nothing is written to the
    ''' database here.
    ''' </summary>
    Private Sub SetPrinted()
        Me.ParentTableCM.Current.Item("cashrec_Printed") = 1
        Me.ParentTableCM.Refresh()
    End Sub

    ''' <summary>
    ''' Tests the record value, not the control text, and is skipped in Search state.
    ''' </summary>
    Private Sub cashrec_BankAccountNumber_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_cashrec_BankAccountNumber.Validated
        If Me.FormState = Enums.FormStates.Search_State Then Exit Sub
        If Me.ParentTableCM.Current("cashrec_BankAccountNumber").length > 0 Then
            Me.ErrorProvider.SetError(Me.c_cashrec_BankAccountNumber, "")
        End If

    End Sub

    Private Sub cashrec_TransNumber_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_cashrec_TransNumber.Validated
        If Me.FormState = Enums.FormStates.Search_State Then Exit Sub
        If Me.ParentTableCM.Current("cashrec_TransNumber").length > 0 Then
            Me.ErrorProvider.SetError(Me.c_cashrec_TransNumber, "")
        End If
    End Sub
    ''' <summary>
    ''' A delivered receipt sends the form back to Select state with a message, so it cannot be
    ''' edited.
    ''' </summary>
    Private Sub daldelorCashReceipt__Modify() Handles Me._Modify
        If CType(Me.ParentTableCM.Current, DataRowView)("cashrec_Delivered") Then
            Me.FormState = Enums.FormStates.[Select]
            MsgBox("Lekönyvelt bizonylatot nem lehet módosítani.", MsgBoxStyle.OKOnly Or MsgBoxStyle.Exclamation, Me.Text)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Keeps the sign of the paid amount in step with Price1. Sign(Sign(x)*2+1) is -1 for negative
    ''' x and 1 for zero or positive x, so Price1 -50 turns a paid 120 into -120, and Price1 0 keeps
    ''' it at 120.
    ''' </summary>
    Private Sub cashrec_Price1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cashrec_Price1.ValueChanged
        If Me.FormState <> Enums.FormStates.[Select] Then
            Me.n_cashrec_PricePayed.Value = Math.Abs(Me.n_cashrec_PricePayed.Value) * Math.Sign(Math.Sign(Me.cashrec_Price1.Value) * 2 + 1)

        End If
    End Sub

End Class
