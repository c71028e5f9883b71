' Shows and edits the receipts of one cash register, whose row (joined to its currency) is loaded
' into _CashReg_Table when the form initializes. That row's register type then decides the title,
' the visible group boxes, the pretence filter and the number formats. Search, lookup views and
' the parent data source come next, with the parent filtered by register, office and finance year.
' Form-state handling swaps the pretence row filter, remaps an edited receipt's pretence and locks
' printed but undelivered receipts. Deletion becomes a storno update: _Delete vets the row, then
' _Deleting runs a token procedure and sets cashrec_storno. The other handlers read
' _CashReg_Table.Rows(0), so initialization must have filled it first.
Imports C1.Win.C1Input

Partial Public Class daldelorCashReceipt
    Inherits CaltaVik.DataForm

#Region "Függvények, Eljárások"

    ''' <summary>
    ''' Joins the current receipt's reservation to its sales client and keeps the client only if it
    ''' is flagged as a reseller; the result is that client's name, or an empty string.
    ''' </summary>
    Private Function GetResellerName() As String
        Dim SQL As String = "SELECT client_Name FROM istClient, istReservation WHERE client_TechId=res_client_TechId_Sales AND res_TechId=@res_TechId AND client_Reseller=1"
        Dim ResellerName As Object
        ' The placeholder is replaced as text, so the reservation key is written into the SQL
        ' itself rather than passed as a command parameter.
        SQL = SQL.Replace("@res_TechId", CType(CType(ParentTableCM.Current, DataRowView)("cashrec_res_TechId"), String))
        ResellerName = CaltaVik.Globals.ExecuteScalar(SQL, Connection, False)
        ' Nothing means no reseller row matched and DBNull means a null name; both give the empty
        ' string.
        If ResellerName IsNot Nothing AndAlso Not IsDBNull(ResellerName) Then
            Return CType(ResellerName, String)
        End If
        Return ""
    End Function

#Region "Űrlap adatainak betöltése"

    Private Sub daldelorCashReceipt__InitializeDataForm() Handles Me._InitializeDataForm
        ' Every receipt in the list must be active and belong to this register; office and year
        ' clauses may be appended below.
        Dim BaseFilter As String = "cashrec_SysActive=1 AND cashrec_cashreg_UniId=" & _CashRegister_UniId.ToString
        ' Clearing first keeps Rows(0) pointing at this register's row on re-initialization; if
        ' the query returns no row, the Rows(0) reads below throw.
        _CashReg_Table.Rows.Clear()

        CaltaVik.Globals.ExecuteReader("SELECT cashreg_cashregtype_UniId, cashreg_curr_UniId, cashreg_InOut, cashreg_Name, cashreg_ReadOnly, curr_Name, " & _
         "curr_UniId, curr_Cent FROM istCashRegister, istCurrency WHERE cashreg_curr_UniId=curr_UniId AND cashreg_UniId=" & _CashRegister_UniId.ToString, Connection, _CashReg_Table, False, Nothing, -1)

        CurrencyLabel.Text = CType(_CashReg_Table.Rows(0).Item("curr_Name"), String)
        ' Printing is disabled only for register type 2, and writing for registers marked
        ' read-only.
        CanPrint = Not (_CashReg_Table.Rows(0).Item("cashreg_cashregtype_UniId") = 2)
        CanWrite = Not _CashReg_Table.Rows(0).Item("cashreg_ReadOnly")
        ' The storno button needs write rights plus a pass from GetAccess(65).
        SetNaviButtons(True, CanWrite, CanWrite, CanWrite And CaltaVik.Globals.GetAccess(65, Nothing), True, CanPrint, "Stornózás")

        ' When a specific receipt ID is opened, @office_TechId is set to 0 and no office clause is
        ' added, so the office being viewed does not restrict that record.
        If ID > 0 Then
            CashReceiptDA.SelectCommand.Parameters("@office_TechId").Value = 0
        Else
            CashReceiptDA.SelectCommand.Parameters("@office_TechId").Value = CType(MdiParent, Object).OfficeTechId_View

        End If
        ' The office clause is added only when a nonzero office is viewed and no ID is given; e.g.
        ' OfficeTechId_View=5 with ID=0 appends " AND cashrec_office_TechId=5".
        If Not ((CType(MdiParent, Object).OfficeTechId_View = 0) Or (ID > 0)) Then
            BaseFilter &= " AND cashrec_office_TechId=" & CType(MdiParent, Object).OfficeTechId_View.ToString()
        End If

        ' The year works the same way: a year of 0 or an opened ID clears @FinanceYear; otherwise
        ' year Y both fills the parameter and appends YEAR(cashrec_Date)=Y.
        If (CType(MdiParent, Object).FinanceYear = 0) Or (ID > 0) Then
            CashReceiptDA.SelectCommand.Parameters("@FinanceYear").Value = 0
        Else
            BaseFilter &= " AND YEAR(cashrec_Date)=" & CType(MdiParent, Object).FinanceYear.ToString
            CashReceiptDA.SelectCommand.Parameters("@FinanceYear").Value = CType(MdiParent, Object).FinanceYear
        End If

        ' Each register type sets the title, group boxes and label colour, plus _Pretence_Filter,
        ' which later limits the pretence lookup to one pretence type.
        Select Case _CashReg_Table.Rows(0).Item("cashreg_cashregtype_UniId")
            Case 1
                TokenGB.Visible = False
                CreditCardGB.Visible = False
                BankGB.Visible = False
                HUFLabel.Visible = False
                cashrec_PriceHUF1.Visible = False
                cashrec_CurrencyLabel.Visible = False
                DetailedPanel.Visible = False

                ' Type 1 splits on cashreg_InOut: true gives the incoming title, red label and
                ' pretence type 3; false gives the outgoing title, blue label and type 4.
                If CType(_CashReg_Table.Rows(0).Item("cashreg_InOut"), Boolean) Then
                    Text = "Bevételi pénztárbizonylatok - " + _CashReg_Table.Rows(0).Item("cashreg_Name")
                    CurrencyGB.Visible = True
                    CurrencyLabel.ForeColor = System.Drawing.Color.Red
                    _Pretence_Filter = "pretence_pretencetype_UniId=3"
                Else
                    Text = "Kiadási pénztárbizonylatok - " + _CashReg_Table.Rows(0).Item("cashreg_Name")
                    CurrencyGB.Visible = True
                    CurrencyLabel.ForeColor = System.Drawing.Color.Blue
                    _Pretence_Filter = "pretence_pretencetype_UniId=4"
                End If
                n_cashrecdet_curr_id.Visible = False
            Case 3
                Dim ResellerName As String = ""
                ' If reading the register name raises IndexOutOfRangeException, the title falls
                ' back to the plain text and the message is shown.
                Try
                    ResellerName = _CashReg_Table.Rows(0).Item("cashreg_Name")
                    If Trim(ResellerName) = "" Then
                        Me.Text = "Utalványos bizonylatok"
                    Else
                        Me.Text = "Utalványos bizonylatok - " & ResellerName
                    End If

                Catch ex As System.IndexOutOfRangeException
                    Me.Text = "Utalványos bizonylatok"
                    MsgBox(ex.Message)
                End Try

                CurrencyGB.Visible = False
                TokenGB.Visible = True
                CreditCardGB.Visible = False
                BankGB.Visible = False
                HUFLabel.Visible = False
                cashrec_PriceHUF1.Visible = False
                cashrec_CurrencyLabel.Visible = False
                _Pretence_Filter = "pretence_pretencetype_UniId=6"
                SetApparence()
                DetailedPanel.Visible = False
                n_cashrecdet_curr_id.Visible = False
                CurrencyLabel.ForeColor = System.Drawing.Color.Red
            ' Types 4, 5 and 9 share SetCreditCardCashRegisterAppearance and differ only in title
            ' and pretence type (7, 9 and 10).
            Case 4
                Text = "Hitelkártyás bizonylatok"
                CurrencyGB.Visible = True
                SetCreditCardCashRegisterAppearance()
                _Pretence_Filter = "pretence_pretencetype_UniId=7"
                SetApparence()
                CurrencyLabel.ForeColor = System.Drawing.Color.Red
            Case 5
                CurrencyGB.Visible = True
                Text = "Hitelkártya QUALARA bizonylatok"
                SetCreditCardCashRegisterAppearance()
                _Pretence_Filter = "pretence_pretencetype_UniId=9"
                SetApparence()
                CurrencyLabel.ForeColor = System.Drawing.Color.Red
            Case 9
                CurrencyGB.Visible = True
                Text = "Hitelkártya fapad bizonylatok"
                SetCreditCardCashRegisterAppearance()
                _Pretence_Filter = "pretence_pretencetype_UniId=10"
                SetApparence()
                CurrencyLabel.ForeColor = System.Drawing.Color.Red


            ' Only the bank type shows the bank group and the HUF price fields, and it changes the
            ' numeric input keys on both price inputs.
            Case 2
                Text = "Banki nyilvántartás - " & _CashReg_Table.Rows(0).Item("cashreg_Name")
                CurrencyGB.Visible = True
                TokenGB.Visible = False
                CreditCardGB.Visible = False
                BankGB.Visible = True
                HUFLabel.Visible = True
                cashrec_PriceHUF1.Visible = True
                cashrec_CurrencyLabel.Visible = True
                _Pretence_Filter = "pretence_pretencetype_UniId=5"
                SetApparence()
                CurrencyLabel.ForeColor = System.Drawing.Color.Red
                cashrec_Price1.NumericInputKeys = NumericInputKeyFlags.X
                n_cashrec_PricePayed.NumericInputKeys = NumericInputKeyFlags.X

        End Select
        ' Fills CurrRateTable with the currency, rate and amount of every active currency rate.
        CaltaVik.Globals.ExecuteReader("SELECT currrate_curr_UniId, currrate_Rate, currrate_Amount FROM istCurrencyRate WHERE currrate_sysactive=1", _
         Connection, CurrRateTable, False, Nothing, -1)

        ' Currency 1 on any register except a bank one gets whole-number price formats; every
        ' other case gets the format with two decimal places.
        If _CashReg_Table.Rows(0).Item("curr_UniId") = 1 And Not _CashReg_Table.Rows(0).Item("cashreg_cashregtype_UniId") = 2 Then
            cashrec_Price1.FormatType = CType(C1.Win.C1Input.FormatTypeEnum.CustomFormat, C1.Win.C1Input.FormatTypeEnum)
            cashrec_Price2.FormatType = CType(C1.Win.C1Input.FormatTypeEnum.CustomFormat, C1.Win.C1Input.FormatTypeEnum)
            cashrec_Price3.FormatType = CType(C1.Win.C1Input.FormatTypeEnum.CustomFormat, C1.Win.C1Input.FormatTypeEnum)
            cashrec_PriceHUF1.FormatType = CType(C1.Win.C1Input.FormatTypeEnum.CustomFormat, C1.Win.C1Input.FormatTypeEnum)
            n_cashrec_PriceSum.FormatType = CType(C1.Win.C1Input.FormatTypeEnum.CustomFormat, C1.Win.C1Input.FormatTypeEnum)
            cashrec_Price1.CustomFormat = "#######,##0"
            cashrec_Price2.CustomFormat = "#######,##0"
            cashrec_Price3.CustomFormat = "#######,##0"
            cashrec_PriceHUF1.CustomFormat = "#######,##0"
            n_cashrec_PriceSum.CustomFormat = "#######,##0"
        Else
            cashrec_Price1.FormatType = CType(C1.Win.C1Input.FormatTypeEnum.CustomFormat, C1.Win.C1Input.FormatTypeEnum)
            cashrec_Price2.FormatType = CType(C1.Win.C1Input.FormatTypeEnum.CustomFormat, C1.Win.C1Input.FormatTypeEnum)
            cashrec_Price3.FormatType = CType(C1.Win.C1Input.FormatTypeEnum.CustomFormat, C1.Win.C1Input.FormatTypeEnum)
            cashrec_PriceHUF1.FormatType = CType(C1.Win.C1Input.FormatTypeEnum.CustomFormat, C1.Win.C1Input.FormatTypeEnum)
            n_cashrec_PriceSum.FormatType = CType(C1.Win.C1Input.FormatTypeEnum.CustomFormat, C1.Win.C1Input.FormatTypeEnum)
            cashrec_Price1.CustomFormat = "#####,####0.#0"
            cashrec_Price2.CustomFormat = "#####,####0.#0"
            cashrec_Price3.CustomFormat = "#####,####0.#0"
            cashrec_PriceHUF1.CustomFormat = "#####,####0.#0"
            n_cashrec_PriceSum.CustomFormat = "#####,####0.#0"
        End If

        ' The register ID goes to the select command as a string.
        CashReceiptDA.SelectCommand.Parameters("@CashRegister_UniId").Value = _CashRegister_UniId.ToString
        ' Captions, field names and widths are parallel arrays matched by position; the ID column
        ' is given width 0.
        InitSearch(New String() {"ID", "Sorszám", "Név", "Összeg", "Dátum", "Tranzakció szám", "Kártyaszám"}, _
      New String() {"cashrec_UniId", "cashrec_Number", "cashrec_Name", "cashrec_PriceSum", "cashrec_Date", "cashrec_TransNumber", "cashrec_BankAccountNumber"}, _
      New Int16() {0, 100, 100, 100, 100, 100, 100})

        AddAssistantView("SELECT * FROM istOffice WHERE office_SysActive = 1 ORDER BY office_Name", Me.CashReceiptDS.istOffice, "", -1)
        AddAssistantView("SELECT * FROM istUser WHERE user_SysActive = 1 ORDER BY user_Name", Me.CashReceiptDS.istUser, "--- Üres ---", 9)

        ' With no filter every pretence is loaded, including inactive ones; the form-state handler
        ' later hides inactive ones while editing.
        If _Pretence_Filter.Length > 0 Then
            AddAssistantView("SELECT pretence_UniId, pretence_sysactive, pretence_Name FROM istPretence WHERE " & _Pretence_Filter & " ORDER BY pretence_Name", Me.CashReceiptDS.istPretence, "--- Üres ---", 2)
        Else
            AddAssistantView("SELECT pretence_UniId, pretence_sysactive, pretence_Name FROM istPretence ORDER BY pretence_Name", Me.CashReceiptDS.istPretence, "--- Üres ---", 2)
        End If
        AddAssistantView("SELECT curr_UniId, curr_Name FROM istCurrency WHERE curr_SysActive = 1", Me.CashReceiptDS.istCurrency, "", -1)
        AddAssistantView("SELECT tokentype_UniId, tokentype_Name, tokentype_Own FROM istTokenType WHERE tokentype_SysActive = 1 ORDER BY tokentype_Name", Me.CashReceiptDS.istTokenType, "", -1)
        AddAssistantView("SELECT * FROM istCenter WHERE center_SysActive = 1 ORDER BY center_Name", Me.CashReceiptDS.istCenter, "", -1)
        AddAssistantView("SELECT * FROM istCashRegister", Me.CashReceiptDS.istCashRegister, "", -1)
        ' The parent list uses BaseFilter as built above and is ordered by cashrec_Date; pages
        ' hold 10 rows.
        SetParentDataSource(Me.CashReceiptDA, "cashrec_Date", BaseFilter)
        SetPageing(10)
    End Sub
#End Region

#Region "Hiba kezelése visszavonásnál"

    Private Sub daldelorCashReceipt__Canceled() Handles Me._Canceled
        ' Re-running the position-changed handler refreshes the dependent controls for the
        ' restored row.
        daldelorCashReceipt__PositonChanged()
    End Sub
#End Region

#Region "Űrlap állapot váltásának feldolgozása"
    Private Sub daldelorCashReceipt__FormStateChanged(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles Me._FormStateChanged
        ' While adding or editing, only active pretences (or ID 0) are offered; in other states
        ' all are shown, so old receipts still display inactive ones.
        If e.FormState = CaltaVik.Enums.FormStates.AddNewState Or e.FormState = CaltaVik.Enums.FormStates.EditedState Then
            Me.PretenceView.RowFilter = "pretence_sysactive=1 OR pretence_UniId=0"
        Else
            Me.PretenceView.RowFilter = ""
        End If
        If e.FormState = CaltaVik.Enums.FormStates.AddNewState Or e.FormState = CaltaVik.Enums.FormStates.EditedState Or e.FormState = CaltaVik.Enums.FormStates.ListState Then
            Me.c_cashrec_Name.Focus()
        End If

        ' Editing points the receipt at the active pretence row that shares the TechId of its
        ' stored pretence; if none matches, Nothing converts to 0.
        If e.FormState = CaltaVik.Enums.FormStates.EditedState Then

            Dim pid As Integer
            pid = CaltaVik.Globals.ExecuteScalar("SELECT pretence_UniId FROM istPretence WHERE pretence_sysactive=1 AND pretence_TechId IN (SELECT pretence_TechId FROM istPretence WHERE pretence_UniId=" & ParentTableCM.Current.Item("cashrec_pretence_UniId").ToString & ")", Connection, False)
            ParentTableCM.Current.Item("cashrec_pretence_UniId") = pid
            ParentTableCM.Refresh()
            SetDetailedFields()
        End If
        ' Cancelling refreshes the bound controls from the reverted row and clears every field
        ' error, including the four set explicitly below.
        If e.FormState = CaltaVik.Enums.FormStates.CancelState Then
            ParentTableCM.Refresh()
            ClearErrors()
        End If

        If e.FormState = CaltaVik.Enums.FormStates.CancelState Then
            Me.ErrorProvider.SetError(c_cashrec_Name, "")
            Me.ErrorProvider.SetError(c_cashrec_Item1, "")
            Me.ErrorProvider.SetError(cashrec_Price1, "")
            Me.ErrorProvider.SetError(cashrec_BankReceiptNumber, "")


        End If
        ' The Count check avoids reading Current on an empty view. A printed receipt that is not
        ' yet delivered can only have its pretence and reservation number changed, so all other
        ' inputs are closed.
        If ParentView.Count > 0 AndAlso (e.FormState = CaltaVik.Enums.FormStates.EditedState AndAlso (CType(ParentTableCM.Current.Item("cashrec_Printed"), Boolean) AndAlso Not ParentTableCM.Current.Item("cashrec_Delivered"))) Then
            CaltaVik.Globals.OpenCloseInput(Me, False, "INPUT", "CONTROL")
            n_cashrec_pretence_Id.Enabled = True
            n_res_Number.Enabled = True
        End If

    End Sub



#End Region


#Region "Új rekord hozzáadásának feldolgozása"

    Private Sub daldelorCashReceipt__AddNew() Handles Me._AddNew

        ' New receipts take the current user, the client office and this register as defaults.
        ParentTableCM.Current.Item("cashrec_User_TechId") = CType(MdiParent, Object).User_View.TechId
        ParentTableCM.Current.Item("cashrec_Office_TechId") = CType(MdiParent, Object).OfficeTechID_Client
        ParentTableCM.Current.Item("cashrec_cashreg_UniId") = _CashRegister_UniId.ToString

        ' The token type lookup is sorted by name, so the default is the alphabetically first
        ' active type; with no types, the field is left alone.
        If CashReceiptDS.istTokenType.Rows.Count > 0 Then
            ParentTableCM.Current.Item("cashrec_tokentype_TechId") = CashReceiptDS.istTokenType.Rows(0).Item("tokentype_UniId")
        End If

        ' Both branches give the receipt the register's own currency.
        If _CashReg_Table.Rows(0).Item("cashreg_cashregtype_UniId") = 1 Or _CashReg_Table.Rows(0).Item("cashreg_cashregtype_UniId") = 2 Then
            ParentTableCM.Current.Item("cashrec_curr_UniId") = _CashReg_Table.Rows(0).Item("curr_UniId")
        Else
            ParentTableCM.Current.Item("cashrec_curr_UniId") = _CashReg_Table.Rows(0).Item("curr_UniId")
        End If


        ParentTableCM.Refresh()

        ' For types other than 1 and 3, Curr slots 0 to 2 get the register currency and slot 3
        ' gets 1 before the detailed fields are set.
        If Not _CashReg_Table.Rows(0).Item("cashreg_cashregtype_UniId") = 1 And Not _CashReg_Table.Rows(0).Item("cashreg_cashregtype_UniId") = 3 Then
            Curr(0) = CType(_CashReg_Table.Rows(0).Item("curr_UniId"), Integer)
            Curr(1) = Curr(0)
            n_cashrecdet_curr_id.SelectedValue = Curr(1)
            Curr(2) = Curr(0)
            Curr(3) = 1
            SetDetailedFields()
        End If
        ' Calling the currency-change handler directly, with a null event argument, syncs the
        ' dependent fields for every register type.
        n_cashrecdet_curr_id_SelectedValueChanged(Me, Nothing)

        inv_Number.Text = ""
        TokenInvoice_Number.Text = ""
        TokenInvoice_Date.Value = System.DBNull.Value
    End Sub
#End Region

#Region "Adatrekord törlésének feldolgozása"

    Private Sub daldelorCashReceipt__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Delete
        ' A delivered receipt can never be cancelled; message 277 is shown and the delete is
        ' stopped.
        If ParentTableCM.Current("cashrec_Delivered") = True Then
            MsgBox(CaltaVik.Globals.GetMessage(277), MsgBoxStyle.Exclamation, "Információ")
            e.Cancel = True

            Exit Sub
        End If
        If ParentTableCM.Current("cashrec_storno") = False Then
            ' A type 1 register allows storno only on the receipt's own day by server time: a
            ' receipt from the previous day gives a DateDiff of 1 and is refused with message 92.
            ' Types above 1 are always allowed.
            If (DateDiff(DateInterval.Day, ParentTableCM.Current("cashrec_Date"), CType(CaltaVik.Globals.ExecuteScalar("SELECT GETDATE()", Connection, False), Date)) < 1 And _CashReg_Table.Rows(0).Item("cashreg_cashregtype_UniId") = 1) Or _CashReg_Table.Rows(0).Item("cashreg_cashregtype_UniId") > 1 Then
                e.ConfirmMessage = CaltaVik.Globals.GetMessage(30)
                ' The delete becomes an Update, so the row is kept and written back with the
                ' storno flag set in _Deleting.
                e.Operation = CaltaVik.Enums.OperationTypes.Update
            Else
                MsgBox(CaltaVik.Globals.GetMessage(92), MsgBoxStyle.Exclamation, "Információ")
                e.Cancel = True
            End If
        Else
            ' A receipt already marked storno cannot be cancelled again.
            MsgBox(CaltaVik.Globals.GetMessage(31), MsgBoxStyle.Exclamation, "Információ")
            e.Cancel = True
        End If


    End Sub

    Private Sub daldelorCashReceipt__Deleting(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Deleting
        ' Runs the token delete procedure for this receipt ID, then flags the row and ends the
        ' edit so the update writes the flag.
        CaltaVik.Globals.ExecuteNonQurey("EXEC istCashReceiptTokenSP_Delete " & ParentTableCM.Current("cashrec_UniId").ToString, Nothing, False)
        ParentTableCM.Current("cashrec_storno") = 1
        ParentTableCM.EndCurrentEdit()
    End Sub

#End Region

#End Region

End Class
