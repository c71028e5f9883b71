' Manages the detail lines and header fields of an insurance invoice form through two currency
' managers: DetailCM over the invoice lines and ParentTableCM over the header row. The add,
' modify, save and cancel buttons move InsuranceDetailState between Insert, Edit and Normal, and
' setDetailButtonsMode switches the editing controls. Each field's Validated handler clears and
' then sets its own ErrorProvider message. ValidateFormData and ValidateDetailData call these
' handlers directly so that a save can count the errors afterwards. A line's sum is price times
' amount, the header price is rebuilt from all line sums, and a completed payment is written back
' to the database and passed on through PolicyAfterPayed.
Imports CaltaVik
Imports CaltaVik.Enums

Partial Public Class daldelorInsuranceInvoice
   Inherits CaltaVik.DataForm

#Region "Details tárolás"

   ''' <summary>
   ''' Brings the three detail buttons in front of overlapping controls and enables them only
   ''' outside Normal state; modify and delete also need at least one line. An Empty form state
   ''' leaves the buttons untouched.
   ''' </summary>
   Private Sub initDetailButtons()

         If FormState = FormStates.Empty Then Return

         AddNewDetailBTN.BringToFront()
         ModifyDetailBTN.BringToFront()
         DeleteDetailBTN.BringToFront()

         AddNewDetailBTN.Visible = True
         ModifyDetailBTN.Visible = True
         DeleteDetailBTN.Visible = True

         AddNewDetailBTN.Enabled = FormState <> FormStates.Normal 'Nem engedjük hogy a nulla státuszban legyen az új hozzáadása
         If DetailCM.Count > 0 Then
            ModifyDetailBTN.Enabled = FormState <> FormStates.Normal
            DeleteDetailBTN.Enabled = FormState <> FormStates.Normal
         Else
            ModifyDetailBTN.Enabled = False
            DeleteDetailBTN.Enabled = False
         End If

   End Sub

   Private Sub ClearDetailErrors()
      ClearErrorsRecursive(DetailTabPage, ErrorProvider, False, False)
   End Sub

   Private Sub AddNewDetailBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddNewDetailBTN.Click
      ' A new line starts with a default name in Insert state; Refresh pushes that default into
      ' the bound controls before focus moves to the policy number.
      DetailCM.AddNew()

      DetailCM.Current("insinvdet_Name") = "Utasbiztosítás"
      DetailCM.Refresh()

      InsuranceDetailState = FormStates.Insert
      setDetailButtonsMode(True)

      insinvdet_InsNumber.Focus()
   End Sub

   ''' <summary>
   ''' Any error left on the detail tab keeps the line open. The sum is computed before
   ''' EndCurrentEdit so the committed row holds it, and the header total is rebuilt only after the
   ''' commit because CalculateInvoicePrice reads the rows of DetailView.
   ''' </summary>
   Private Sub SaveDetailBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveDetailBTN.Click
      ValidateDetailData()
      If GetObjectErrorCounter(DetailTabPage, ErrorProvider, False, True, True) > 0 Then Return
      CalculateDetailPrice()
      DetailCM.EndCurrentEdit()
      InsuranceDetailState = FormStates.Normal
      setDetailButtonsMode(False)
      CalculateInvoicePrice()
   End Sub

   Private Sub CancelDetailBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelDetailBTN.Click

      ' An inserted line is committed and then removed, which drops the row created by AddNew; an
      ' edited line only has its pending changes undone. In Normal state neither branch runs, but
      ' the buttons and errors are still reset.
      Select Case InsuranceDetailState
         Case FormStates.Insert
            DetailCM.EndCurrentEdit()
            DetailCM.RemoveAt(DetailCM.Position)
         Case FormStates.Edit
            DetailCM.CancelCurrentEdit()
      End Select

      InsuranceDetailState = FormStates.Normal
      setDetailButtonsMode(False)
      ClearDetailErrors()
   End Sub

   Private Sub ModifyDetailBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ModifyDetailBTN.Click
      InsuranceDetailState = FormStates.Edit
      setDetailButtonsMode(True)
   End Sub

   ' Mono: the read-only lines grid, moved to the first line as it comes to the empty list (Add New Detail, the
   ' cancellation invoice's line, the policies chosen), fails before it has the line and keeps to it (a click chose no
   ' line: Módosítás took the last one added). Runs before the list manager's handler: the grid is bound again with it.
   Private Sub DetailView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles DetailView.ListChanged
      ' Only the first added row (Count = 1) triggers the rebind, and only when the grid is
      ' already bound, so later additions and the first binding are left alone.
      If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso DetailView.Count = 1 AndAlso Not IsNothing(DetailGrid.DataSource) Then
         DetailGrid.DataSource = Nothing
         DetailGrid.SetDataBinding(DetailView, "")
      End If
   End Sub

   Private Sub DeleteDetailBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteDetailBTN.Click
      ' Only a Yes answer removes the current line and recalculates the total; the buttons are
      ' refreshed either way, so removing the last line disables modify and delete.
      If MsgBox(GetMessage(441), MsgBoxStyle.YesNo, GetMessage(442)) = MsgBoxResult.Yes Then
         DetailCM.RemoveAt(DetailCM.Position)
         CalculateInvoicePrice()
      End If
      initDetailButtons()
   End Sub

   Private Sub insinvdet_Price_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles insinvdet_Price.Validated
      ErrorProvider.SetError(insinvdet_Price, "")
      ' The sum is recalculated even when the price is flagged, e.g. price 0 with amount 3 shows a
      ' sum of 0 next to the error.
      If DetailCM.Current("insinvdet_Price") = 0 Then _
         ErrorProvider.SetError(insinvdet_Price, "A tétel egységára nem lehet 0.")
      CalculateDetailPrice()
   End Sub

   Private Sub insinvdet_Amount_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles insinvdet_Amount.Validated
      ErrorProvider.SetError(insinvdet_Amount, "")
      ' Zero and negative amounts are both rejected.
      If DetailCM.Current("insinvdet_Amount") <= 0 Then _
         ErrorProvider.SetError(insinvdet_Amount, "A mennyiség nem lehet kisebb vagy egyenlő 0-val.")
      CalculateDetailPrice()
   End Sub

#End Region

#Region "Fejadatok tárolása"

   Private Sub ClearErrors()
      ClearErrorsRecursive(Me, ErrorProvider, False, False)
   End Sub

   Private Sub c_insinv_Name_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_insinv_Name.Validated
      ErrorProvider.SetError(c_insinv_Name, "")
      ' Position -1 means there is no header row, so the check is skipped rather than reading
      ' Current.
      If ParentTableCM.Position > -1 Then
         If ParentTableCM.Current("insinv_Name") = "" Then _
            ErrorProvider.SetError(c_insinv_Name, "Kötelező mező.")
      End If
   End Sub

   Private Sub insinv_PostCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles insinv_PostCode.Validated
      Try
         ' Copies the city name of the first istCity row with the entered postcode; with no match,
         ' indexing (0) throws IndexOutOfRangeException, which is swallowed so the city keeps its
         ' typed value.
         ParentTableCM.Current("insinv_City") = InsuranceInvoiceDS1.istCity.Select("city_Postcode='" + ParentTableCM.Current("insinv_Postcode") + "'")(0)("city_Name")
         ParentTableCM.Refresh()
      Catch e1 As System.IndexOutOfRangeException
      End Try

      ErrorProvider.SetError(insinv_PostCode, "")
      ' The error appears only when both postcode and city are empty; a city alone satisfies the
      ' field.
      If (ParentTableCM.Current("insinv_PostCode") = "") And (ParentTableCM.Current("insinv_City") = "") Then _
         ErrorProvider.SetError(insinv_PostCode, "Kötelező mező.")
   End Sub

   Private Sub insinv_Address_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles insinv_Address.Validated
      ErrorProvider.SetError(insinv_Address, "")
      If ParentTableCM.Current("insinv_Address") = "" Then _
         ErrorProvider.SetError(insinv_Address, "Kötelező mező.")
   End Sub

   Private Sub insinv_country_UniId_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles insinv_country_UniId.Validated
      ErrorProvider.SetError(insinv_country_UniId, "")
      ' OrElse tests DBNull first, so the comparison with 0 never runs on a null value; 0 also
      ' counts as no selection.
      If IsDBNull(ParentTableCM.Current("insinv_country_UniId")) OrElse ParentTableCM.Current("insinv_country_UniId") = 0 Then _
         ErrorProvider.SetError(insinv_country_UniId, "Kötelező mező.")
   End Sub

   Private Sub insinv_FulfillmentDateFrom_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles insinv_FulfillmentDateFrom.Validated
      ' The range error is shown on the end-date control, so changing the start date reruns that
      ' check.
      insinv_FulfillmentDateTo_Validated(Me, Nothing)
   End Sub

   Private Sub insinv_FulfillmentDateTo_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles insinv_FulfillmentDateTo.Validated

      ErrorProvider.SetError(insinv_FulfillmentDateTo, "")

      ' If either date is missing, the required-field error is set and the order check is skipped;
      ' equal dates pass the order check.
      If IsDBNull(ParentTableCM.Current("insinv_FulfilmentDateFrom")) Or IsDBNull(ParentTableCM.Current("insinv_FulfilmentDateTo")) Then
         ErrorProvider.SetError(insinv_FulfillmentDateTo, "Kötelező mező.")
         Return
      End If

      If ParentTableCM.Current("insinv_FulfilmentDateFrom") > ParentTableCM.Current("insinv_FulfilmentDateTo") Then
         ErrorProvider.SetError(insinv_FulfillmentDateTo, "A kezdő dátum nem lehet nagyobb a végdátumnál.")
         Return
      End If

   End Sub

#End Region

   Private Sub insinvdet_InsNumber_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles insinvdet_InsNumber.Validated
      ErrorProvider.SetError(insinvdet_InsNumber, "")
      If DetailCM.Current("insinvdet_InsNumber") = "" Then _
         ErrorProvider.SetError(insinvdet_InsNumber, "Kötelező mező.")
   End Sub

   ''' <summary>
   ''' Stores price times amount in the current line and returns it, e.g. 4500 × 2 = 9000; Refresh
   ''' shows the new sum in the bound controls.
   ''' </summary>
   Function CalculateDetailPrice() As Double
      DetailCM.Current("insinvdet_SumPrice") = _
         DetailCM.Current("insinvdet_Price") * DetailCM.Current("insinvdet_Amount")
      DetailCM.Refresh()
      Return DetailCM.Current("insinvdet_SumPrice")
   End Function

   Private Function CalculateInvoicePrice() As Double
      Dim row As System.Data.DataRowView

      ' The header price is reset to 0 and each line sum in DetailView is added, so lines of 9000
      ' and 1500 give 10500, and no lines leave 0.
      ParentTableCM.Current("insinv_Price") = 0
      For Each row In DetailView
         Dim ParentRow As Object = ParentTableCM.Current
         ParentRow("insinv_Price") = ParentRow("insinv_Price") + row("insinvdet_SumPrice")
      Next

      ParentTableCM.Refresh()

   End Function

   Private Sub RefreshAfterPrint()
      ' AcceptChanges runs over the whole dataset, so the new print flag and count stop being
      ' reported as pending changes; the position-changed handler then refreshes the dependent
      ' display.
      ParentTableCM.Current("insinv_Printed") = 1
      ParentTableCM.Current("insinv_PrintCount") = ParentTableCM.Current("insinv_PrintCount") + 1
      InsuranceInvoiceDS1.AcceptChanges()

      ParentTableCM.Refresh()
      daldelorInsuranceInvoice__PositonChanged()
   End Sub

   Private Sub PayInBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PayInBTN.Click
      ' Opens the payment form for the current invoice id and registers AfterPayed as its
      ' callback, with this form as the parent in FormBirth.
      Dim frm As New FinanceTool2Insurance(New CaltaVik.InsuranceInvoiceClass(ParentTableCM.Current("insinv_UniId"), Connection))
      frm.AfterPayed = New FinanceTool2.AfterPayedDelegate(AddressOf AfterPayed)
      MdiParent.FormBirth(frm, Me)
   End Sub

   ''' <summary>
   ''' The payment date goes into the bound row and is also written straight to the table. The grid
   ''' is refreshed before the remainder is recalculated so that PayedSum includes the new payment.
   ''' Policies of this invoice not yet linked to a receipt (ins_cashrec_UniId = 0) get the new
   ''' receipt id, and the subscriber is called only when one is set.
   ''' </summary>
   Private Sub AfterPayed(ByVal cashrec_uniid As Integer, ByVal inv_uniid As Integer, ByVal CurrencyRate As Decimal, ByVal PaymentDate As System.DateTime)

      ParentTableCM.Current("insinv_PaymentDate") = PaymentDate

      ExecuteNonQurey("UPDATE istInsuranceInvoice SET insinv_PaymentDate=" + Date2SqlStr(PaymentDate) + " WHERE insinv_UniId=" + ParentTableCM.Current("insinv_UniId").ToString, Connection, False)

      FinanceInfoGridInsurance1.RefreshGrid()
      CalculatePayedAndRemainder()

      ExecuteNonQurey("UPDATE istInsurancePolicy SET ins_cashrec_UniId=" + cashrec_uniid.ToString + " WHERE ins_cashrec_UniId=0 AND ins_insinv_UniId=" + ParentTableCM.Current("insinv_UniId").ToString, Nothing, False)

      If Not IsNothing(PolicyAfterPayed) Then _
         PolicyAfterPayed.Invoke(cashrec_uniid, inv_uniid, CurrencyRate)

   End Sub

#Region "     Kifizetés - visszafizetés kezelése"

   Friend Sub CalculatePayedAndRemainder()

      ' With no current header row, the displayed totals stay as they are.
      If ParentTableCM.Position <= -1 Then Return

      'kifizetések átvezetése
      FinanceInfoGridInsurance1.ParentId = ParentTableCM.Current("insinv_UniId")
      PayedTB.Value = FinanceInfoGridInsurance1.PayedSum(True, True)

      ' Remainder is price minus paid, e.g. 10500 − 4000 = 6500; payment type 8 forces it to 0.
      ' Paying in is disabled on a storno invoice.
      If ParentTableCM.Current("insinv_payment_UniId") <> 8 Then
         RemainderTB.Value = ParentTableCM.Current("insinv_Price") - PayedTB.Value
      Else
         RemainderTB.Value = 0
      End If

      PayInBTN.Enabled = Not ParentTableCM.Current("insinv_Storno")
   End Sub


#End Region


   ''' <summary>
   ''' The deadline takes the server date without its time, while the make-out date keeps the time.
   ''' The payment type defaults to 1, the office and user come from the MDI parent, and the paid
   ''' and remainder displays start at 0.
   ''' </summary>
   Private Sub FillDefaultValues()
      ParentTableCM.Current("insinv_insco_TechId") = insco_TechId
      ParentTableCM.Current("insinv_DeadlineDate") = SqlGetdate.Date
      ParentTableCM.Current("insinv_MakeOutDate") = SqlGetdate()
      ParentTableCM.Current("insinv_office_TechId") = MdiParent.OfficeTechId_View()
      ParentTableCM.Current("insinv_user_TechId") = MdiParent.User_View.TechId
      ParentTableCM.Current("insinv_payment_UniId") = 1
      ParentTableCM.Refresh()
      PayedTB.Value = 0
      RemainderTB.Value = 0
   End Sub

   ''' <summary>
   ''' Calls each header validator directly so that errors are set even on controls that were never
   ''' focused; the start date is covered by the end-date check.
   ''' </summary>
   Private Sub ValidateFormData()
      c_insinv_Name_Validated(Me, Nothing)
      insinv_PostCode_Validated(Me, Nothing)
      insinv_Address_Validated(Me, Nothing)
      insinv_country_UniId_Validated(Me, Nothing)
      insinv_FulfillmentDateTo_Validated(Me, Nothing)
   End Sub

   ''' <summary>
   ''' The price and amount validators also recompute the line sum as a side effect.
   ''' </summary>
   Private Sub ValidateDetailData()
      insinvdet_InsNumber_Validated(Me, Nothing)
      insinvdet_Price_Validated(Me, Nothing)
      insinvdet_Amount_Validated(Me, Nothing)
   End Sub

   ''' <summary>
   ''' A nonzero storno flag returns the row's own make-out date; otherwise the storno number is put
   ''' into the query with its single quotes doubled, and the scalar result is returned.
   ''' </summary>
   Private Function GetInsuranceInvoiceMakeoutDate() As Date
      If ParentTableCM.Current("insinv_Storno") <> 0 Then
         Return ParentTableCM.Current("insinv_MakeoutDate")
      Else
         Dim query As String
         query = SQL_GET_INSURANCEINVOICE_MAKEOUTDATE
         query = query.Replace("@insinv_Number", CStr(ParentTableCM.Current("insinv_StornoNumber")).Replace("'", "''"))
         Return ExecuteScalar(query, Connection, False)
      End If
   End Function

   Public Delegate Sub InvoiceModifiedDelegate(ByVal insinv_UniId As Integer)

   ''' <summary>
   ''' Takes the same parameters as AfterPayed, without the payment date.
   ''' </summary>
   Public Delegate Sub PolicyAfterPayedDelegate(ByVal cashrec_uniid As Integer, ByVal inv_uniid As Integer, ByVal Currency As Decimal)

End Class
