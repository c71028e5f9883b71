' Edits one reservation service line through a dialog bound to ResDetCM, then copies the dialog's
' values into that row on save. On startup the form fills lookup tables for services, unit types,
' supplies and currencies. A supplier or an accommodation picked in a separate form comes back
' through the Paste handler, which stores its id in a field and reloads the room types for the
' chosen accommodation. Value-changed handlers keep the discount, brokerage, line total and VAT
' fields in step as prices change. Closing the dialog without saving deletes a record that was
' created for it.
Imports CaltaVik.EventArgs
Imports CaltaVik.Constants
Imports CaltaVik.Enums
Imports CaltaVik.Globals

Imports C1.Win.C1List

Partial Public Class daldelorReservationService
       Inherits CaltaVik.DataForm

#Region "ResDetCntr"

#Region "ResDetCntr - Form_Events"

       ''' <summary>
       ''' Checks each required field before anything is written, but only while that field is
       ''' enabled, so a disabled field never blocks saving. Every check runs before the exit, so
       ''' all missing fields are flagged in one pass with the same message. The matching Validated
       ''' handlers below clear each flag once the field has a non-empty or non-zero value.
       ''' </summary>
       Private Sub resdet_Save_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles resdet_Save.Click

           Dim obj_Error As Boolean = False

           If n_resdet_Name.Text = "" And n_resdet_Name.Enabled Then
               ErrorProvider.SetError(n_resdet_Name, GetMessage(369))
               obj_Error = True
           End If
           If n_resdet_realizeservice_TechId.SelectedValue = 0 And n_resdet_realizeservice_TechId.Enabled Then
               ErrorProvider.SetError(n_resdet_realizeservice_TechId, GetMessage(369))
               obj_Error = True
           End If
           If n_resdet_PriceGross.Value = 0 And n_resdet_PriceGross.Enabled Then
               ErrorProvider.SetError(n_resdet_PriceGross, GetMessage(369))
               obj_Error = True
           End If
           If n_resdet_Person.Value = 0 And n_resdet_Person.Enabled Then
               ErrorProvider.SetError(n_resdet_Person, GetMessage(369))
               obj_Error = True
           End If
           If n_resdet_Amount.Value = 0 And n_resdet_Amount.Enabled Then
               ErrorProvider.SetError(n_resdet_Amount, GetMessage(369))
               obj_Error = True
           End If
           If n_resdet_unittype_UniId.SelectedValue = 0 And n_resdet_unittype_UniId.Enabled Then
               ErrorProvider.SetError(n_resdet_unittype_UniId, GetMessage(369))
               obj_Error = True
           End If

           If obj_Error Then
               Exit Sub
           End If

           ' Copies the dialog into the current row of ResDetCM. The display texts (client,
           ' accommodation, room type, supply names) are stored next to their ids. The client and
           ' accommodation ids come from the fields set in the Paste handler, not from controls.
           With ResDetCM
               .Current("resdet_Name") = Me.n_resdet_Name.Text
               .Current("client_Name") = c_client_Name.Text
               .Current("resdet_realizeservice_TechId") = Me.n_resdet_realizeservice_TechId.SelectedValue
               .Current("accom_Name") = c_accom_Name.Text
               .Current("accom_Code") = c_accom_Code.Text
               .Current("resdet_PriceGross") = Me.n_resdet_PriceGross.Value
               .Current("resdet_Margin") = Me.n_resdet_Margin.Value
               .Current("resdet_PriceVAT") = Me.n_resdet_PriceVAT.Value
               If .Current("resdet_Discount") <> Me.n_resdet_Discount.Value Then
               End If
               .Current("resdet_Discount") = Me.n_resdet_Discount.Value
               .Current("resdet_Brokerage") = Me.n_resdet_Brokerage.Value
               .Current("resdet_unittype_UniId") = Me.n_resdet_unittype_UniId.SelectedValue
               .Current("resdet_Person") = Me.n_resdet_Person.Value
               .Current("resdet_Amount") = Me.n_resdet_Amount.Value
               .Current("resdet_PriceSum") = Me.n_resdet_PriceSum.Value
               .Current("resdet_accom_UniId") = resdet_accom_UniId
               .Current("resdet_client_TechId") = resdet_client_TechId
               .Current("resdet_supply_UniId") = Me.n_resdet_supply_UniId.SelectedValue
               .Current("resdet_DiscountPercent") = Me.n_resdet_DiscountPercent.Value
               .Current("resdet_DiscountPercentBit") = resdet_DiscountPercentBit.Checked
               .Current("resdet_BrokeragePercent") = Me.n_resdet_BrokeragePercent.Value
               .Current("resdet_BrokeragePercentBit") = resdet_BrokeragePercentBit.Checked
               .Current("resdet_SupplyPrice") = Me.n_resdet_SupplyPrice.Value
               .Current("resdet_Invoiceable") = resdet_Invoiceable.Checked
               .Current("resdet_Insured") = resdet_Insured.Checked
               ' The room type id is written only when something is selected, so an unselected
               ' combo leaves the row's stored id as it was. roomtype_Name is still overwritten
               ' from the combo text on the next line.
               If Not Me.n_resdet_accomroomtype_UniId.SelectedValue Is Nothing Then
                   .Current("resdet_accomroomtype_UniId") = Me.n_resdet_accomroomtype_UniId.SelectedValue
               End If
               .Current("roomtype_Name") = Me.n_resdet_accomroomtype_UniId.Text
               .Current("supply_Name") = Me.n_resdet_supply_UniId.Text
               .Current("resdet_supplycurr_UniId") = Me.n_resdet_supplycurr_UniId.SelectedValue
               .Current("resdet_ForeignName") = c_resdet_ForeignName.Text
           End With
           ' Commits the pending edit to the row. SaveBtn must be set before Close, because the
           ' Closing handler reads it to decide whether to delete a new record.
           ResDetCM.EndCurrentEdit()
           SaveBtn = True
           Me.Close()
       End Sub

       ''' <summary>
       ''' Closes without touching the row; for a new record, the Closing handler then removes it.
       ''' </summary>
       Private Sub resdet_Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles resdet_Cancel.Click
           Me.Close()
       End Sub

#End Region

#End Region

       ''' <summary>
       ''' Loads the lookup tables that the combos and CalculateVAT read. The service query keeps
       ''' only rows whose service, claim type and VAT are all active and flagged as service. It
       ''' builds FullName as the name alone when the comment is null or empty, else as name plus
       ''' comment in brackets, e.g. "Transfer" and "airport" give "Transfer (airport)".
       ''' realserv_Margin, pretence_Package and vat_Multiply are loaded for CalculateVAT.
       ''' </summary>
       Private Sub daldelorReservationService__InitializeDataForm() Handles Me._InitializeDataForm

           AddAssistantView("SELECT realserv_TechId, realserv_Name, realserv_Margin, pretence_Package, vat_Multiply, " & _
               "FullName=CASE WHEN istRealizeService.realserv_Comment IS NULL THEN istRealizeService.realserv_Name " & _
               "WHEN istRealizeService.realserv_Comment = '' THEN istRealizeService.realserv_Name ELSE istRealizeService.realserv_Name+' ('+istRealizeService.realserv_Comment+')' END " & _
               "FROM istRealizeService, istPretence, istVat " & _
               "WHERE realserv_vat_TechId = vat_TechId " & _
               "AND vat_SysActive = 1 " & _
               "AND realserv_pretence_TechId = pretence_TechId " & _
               "AND pretence_SysActive = 1 " & _
               "AND realserv_SysActive = 1 " & _
               "AND realserv_Active = 1 " & _
               "AND realserv_service = 1 " & _
               "ORDER BY realserv_Name", _
               ReservationServiceDS.istRealizeService, _
               0, "--- Üres ---", 0, 0, 0, "--- Üres ---")

           AddAssistantView("SELECT unittype_UniId, unittype_Name FROM istUnitType " & _
               "WHERE unittype_SysActive = 1 " & _
               "ORDER BY unittype_Name", _
               ReservationServiceDS.istUnitType, _
               0, "--- Üres ---", 0)

           AddAssistantView("SELECT supply_UniId, supply_NameHun FROM istSupply " & _
               "WHERE supply_SysActive = 1 " & _
               "ORDER BY supply_NameHun", _
               ReservationServiceDS.istSupply, _
               0, "--- Üres ---", 0)

           ' Unlike the other three lookups, this call passes no leading 0 and ends with -1.
           AddAssistantView("SELECT curr_UniId, curr_Name FROM istCurrency " & _
               "WHERE curr_SysActive = 1 " & _
               "ORDER BY curr_Name", _
               ReservationServiceDS.istCurrency, _
               "--- Üres ---", -1)

       End Sub

#Region "ResDetCntr - Controls_Events"

       Private Sub ClientBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientBTN.Click
           Supplier_Menu.ShowContextMenu(ClientBTN, New System.Drawing.Point(0, 18))
       End Sub

       Private Sub AccomodationBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccomodationBTN.Click
           Accomodation_Menu.ShowContextMenu(AccomodationBTN, New System.Drawing.Point(0, 18))
       End Sub

       ''' <summary>
       ''' Receives the row picked in a child form opened by the toolbar commands. Sender.Name tells
       ''' which form sent it. Any other sender is ignored.
       ''' </summary>
       Private Sub daldelorReservationService__Paste(ByVal Sender As Object, ByVal e As InsertEventArg) Handles Me._Paste

           Select Case Sender.Name

               Case "daldelorAccomodation"
                   resdet_accom_UniId = CInt(e.DataRowView("accom_UniId"))
                   c_accom_Name.Text = CStr(e.DataRowView("accom_Name"))
                   c_accom_Code.Text = CStr(e.DataRowView("accom_Code"))
                   Dim query As String

                   ' Clears the room types of any previously chosen accommodation, then reloads
                   ' only those that belong to the new one. BeginUpdate and EndUpdate wrap the
                   ' reload. Each name is built as type, beds plus extra beds, then attribute:
                   ' "Double", 2, 1 and "sea view" give "Double (2+1) sea view".
                   n_resdet_accomroomtype_UniId.BeginUpdate()
                   ReservationServiceDS.istRoomType.Rows.Clear()
                   query = "SELECT accomroomtype_UniId, roomtype_Name + ' (' + CAST(accomroomtype_Bed as nvarchar(15)) + '+' + CAST(accomroomtype_ExtraBed as nvarchar(15))+ ') ' + accomroomtype_Attribute AS roomtype_Name, roomtype_Code, accomroomtype_accom_UniId " & _
                       "FROM istAccomRoomType, istRoomType " & _
                       "WHERE roomtype_SysActive = 1 " & _
                       "AND roomtype_UniId = accomroomtype_roomtype_UniId " & _
                       "AND accomroomtype_accom_UniId = " & resdet_accom_UniId.ToString & " " & _
                       "ORDER BY roomtype_Name"
                   AddAssistantView(query, ReservationServiceDS.istRoomType, 0, "--- Üres ---", "", 0)

                   ' Resets the room type choice, since the old selection belonged to the previous
                   ' accommodation.
                   Me.n_resdet_accomroomtype_UniId.SelectedValue = 0
                   n_resdet_accomroomtype_UniId.EndUpdate()

               Case "daldelorClient"
                   resdet_client_TechId = CInt(e.DataRowView("client_TechId"))
                   c_client_Name.Text = CStr(e.DataRowView("client_Name"))

           End Select

       End Sub

       ''' <summary>
       ''' Computes the line total only when all four inputs hold values. The total is (gross minus
       ''' discount) times persons times amount; gross 100, discount 10, 2 persons and amount 3 give
       ''' 90 × 2 × 3 = 540. It then recomputes VAT, which depends on gross or margin, not on the
       ''' total.
       ''' </summary>
       Private Sub CalculateSumPrice()
           If Not IsDBNull(Me.n_resdet_PriceGross.Value) And Not IsDBNull(Me.n_resdet_Person.Value) And Not IsDBNull(Me.n_resdet_Amount.Value) And Not IsDBNull(Me.n_resdet_Discount.Value) Then
               n_resdet_PriceSum.Value = (Me.n_resdet_PriceGross.Value - n_resdet_Discount.Value) * Me.n_resdet_Person.Value * Me.n_resdet_Amount.Value
               CalculateVAT()
           End If
       End Sub

       ''' <summary>
       ''' Gross, discount, persons and amount each feed the line total, so a change to any of them
       ''' reruns CalculateSumPrice.
       ''' </summary>
       Private Sub n_resdet_PriceGross_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n_resdet_PriceGross.ValueChanged
           CalculateSumPrice()
       End Sub

       Private Sub n_resdet_Discount_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n_resdet_Discount.ValueChanged
           CalculateSumPrice()
       End Sub

       Private Sub n_resdet_Person_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n_resdet_Person.ValueChanged
           CalculateSumPrice()
       End Sub

       Private Sub n_resdet_Amount_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n_resdet_Amount.ValueChanged
           CalculateSumPrice()
       End Sub

#Region "ResDetCntr - ToolBar_Suppliers"

       Private Sub Insert_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles InsertSupplier_Command.Click
           ' The chosen supplier comes back through the Paste handler under the name daldelorClient.
           Dim ClientForm As Finance.daldelorClient = New Finance.daldelorClient(ClientType.Supplier, FormTypes.ClientSupplier)
           MdiParent.FormBirth(ClientForm, Me)
       End Sub

       ''' <summary>
       ''' Clears the supplier. On save, 0 and an empty name are written into the row.
       ''' </summary>
       Private Sub Delete_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles DeleteSupplier_Command.Click
           resdet_client_TechId = 0
           c_client_Name.Text = ""
       End Sub

#End Region

#Region "ResDetCntr - ToolBar_Accomodation"

       ''' <summary>
       ''' The accommodation picked in this form comes back through the Paste handler under the name
       ''' daldelorAccomodation.
       ''' </summary>
       Private Sub InsertAccomodation_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles InsertAccomodation_Command.Click
           Dim AccomodationForm As daldelorAccomodation = New daldelorAccomodation(0, FormTypes.AccomodationReservation)
           AccomodationForm.Text = "Szállások"
           MdiParent.FormBirth(AccomodationForm, Me)
       End Sub

       ''' <summary>
       ''' Clears the accommodation id and texts. The room type list already loaded is left as it
       ''' is.
       ''' </summary>
       Private Sub DeleteAccomodation_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles DeleteAccomodation_Command.Click
           resdet_accom_UniId = 0
           c_accom_Name.Text = ""
           c_accom_Code.Text = ""
       End Sub

#End Region

#Region "ResDetCntr - Calculate_VAT"

       Private Sub n_resdet_realizeservice_TechId_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n_resdet_realizeservice_TechId.SelectedValueChanged
           CalculateVAT()
       End Sub

       ''' <summary>
       ''' Finds the selected service's row and reads its package flag. For a non-package service,
       ''' VAT is the part of the gross price above gross divided by (vat_Multiply + 1); gross 127
       ''' with vat_Multiply 0.27 gives 127 − 100 = 27. For a package, the rate comes from the row
       ''' whose realserv_Margin is 1, and VAT is taken from the margin instead: margin 50 at 0.25
       ''' gives 50 − 40 = 10. Results are rounded to GetDigit places.
       ''' </summary>
       Private Sub CalculateVAT()
           If Not Me.n_resdet_realizeservice_TechId.SelectedValue Is Nothing Then
               Dim RealizeServiceRow As ReservationServiceDS.istRealizeServiceRow = ReservationServiceDS.istRealizeService.Select("realserv_TechId = " & Me.n_resdet_realizeservice_TechId.SelectedValue.ToString)(0)
               If RealizeServiceRow.pretence_Package Then
                   RealizeServiceRow = ReservationServiceDS.istRealizeService.Select("realserv_Margin = 1")(0)
                   n_resdet_PriceVAT.Value = Math.Round(n_resdet_Margin.Value - ((n_resdet_Margin.Value) / (RealizeServiceRow.vat_Multiply + 1)), GetDigit)
               Else
                   n_resdet_PriceVAT.Value = Math.Round(n_resdet_PriceGross.Value - ((n_resdet_PriceGross.Value) / (RealizeServiceRow.vat_Multiply + 1)), GetDigit)
               End If
           End If
       End Sub

#End Region

       Private Sub n_resdet_Name_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_resdet_Name.Validated
           If n_resdet_Name.Text <> "" Then ErrorProvider.SetError(n_resdet_Name, "")
       End Sub

       Private Sub n_resdet_realizeservice_TechId_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_resdet_realizeservice_TechId.Validated
           If n_resdet_realizeservice_TechId.SelectedValue <> 0 Then ErrorProvider.SetError(n_resdet_realizeservice_TechId, "")
       End Sub

       Private Sub n_resdet_PriceGross_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_resdet_PriceGross.Validated
           If n_resdet_PriceGross.Value <> 0 Then ErrorProvider.SetError(n_resdet_PriceGross, "")
       End Sub

       Private Sub n_resdet_unittype_UniId_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_resdet_unittype_UniId.Validated
           If n_resdet_unittype_UniId.SelectedValue <> 0 Then ErrorProvider.SetError(n_resdet_unittype_UniId, "")
       End Sub

       Private Sub n_resdet_Person_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_resdet_Person.Validated
           If n_resdet_Person.Value <> 0 Then ErrorProvider.SetError(n_resdet_Person, "")
       End Sub

       Private Sub n_resdet_Amount_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_resdet_Amount.Validated
           If n_resdet_Amount.Value <> 0 Then ErrorProvider.SetError(n_resdet_Amount, "")
       End Sub

       ''' <summary>
       ''' Switches the discount between a fixed amount and a percentage, enabling only the matching
       ''' input. Both are zeroed so that a value typed in the old mode does not carry over into the
       ''' new one.
       ''' </summary>
       Private Sub resdet_DiscountPercentBit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resdet_DiscountPercentBit.CheckedChanged

           If resdet_DiscountPercentBit.Checked = True Then
               n_resdet_Discount.Enabled = (False)
               n_resdet_DiscountPercent.Enabled = True
           Else
               n_resdet_Discount.Enabled = (True)
               n_resdet_DiscountPercent.Enabled = False
           End If
           n_resdet_DiscountPercent.Value = 0
           n_resdet_Discount.Value = 0

       End Sub

       ''' <summary>
       ''' Same switch for brokerage: only the chosen input stays editable, and both restart at
       ''' zero.
       ''' </summary>
       Private Sub resdet_BrokeragePercentBit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resdet_BrokeragePercentBit.CheckedChanged

           If resdet_BrokeragePercentBit.Checked = True Then
               n_resdet_Brokerage.Enabled = (False)
               n_resdet_BrokeragePercent.Enabled = True
           Else
               n_resdet_Brokerage.Enabled = (True)
               n_resdet_BrokeragePercent.Enabled = False
           End If
           n_resdet_BrokeragePercent.Value = 0
           n_resdet_Brokerage.Value = 0

       End Sub

       ''' <summary>
       ''' Derives the discount amount from the gross price: gross 200 at 10 percent gives 200 / 100
       ''' × 10 = 20. Brokerage in percent mode is based on gross minus discount, so it is
       ''' recomputed here as well.
       ''' </summary>
       Private Sub n_resdet_DiscountPercent_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n_resdet_DiscountPercent.ValueChanged

           n_resdet_Discount.Value = Math.Round((n_resdet_PriceGross.Value / 100 * n_resdet_DiscountPercent.Value), GetDigit)
           If resdet_BrokeragePercentBit.Checked = True Then n_resdet_BrokeragePercent_ValueChanged(Nothing, Nothing)

       End Sub

       ''' <summary>
       ''' Brokerage is a percentage of the price after discount: gross 200, discount 20 and 5
       ''' percent give 180 / 100 × 5 = 9, rounded to GetDigit places.
       ''' </summary>
       Private Sub n_resdet_BrokeragePercent_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n_resdet_BrokeragePercent.ValueChanged

           n_resdet_Brokerage.Value = Math.Round((((n_resdet_PriceGross.Value - n_resdet_Discount.Value) / 100) * n_resdet_BrokeragePercent.Value), GetDigit)

       End Sub

       ''' <summary>
       ''' Turns an emptied percentage box into 0, otherwise re-reads the typed text as a number
       ''' into Value.
       ''' </summary>
       Private Sub n_resdet_BrokeragePercent_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_resdet_BrokeragePercent.Validated

           If n_resdet_BrokeragePercent.Text = "" Then
               n_resdet_BrokeragePercent.Value = (0)
           Else
               n_resdet_BrokeragePercent.Value = CDbl(n_resdet_BrokeragePercent.Text)
           End If

       End Sub

       Private Sub n_resdet_DiscountPercent_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_resdet_DiscountPercent.Validated

           If n_resdet_DiscountPercent.Text = "" Then
               n_resdet_DiscountPercent.Value = (0)
           Else
               n_resdet_DiscountPercent.Value = CDbl(n_resdet_DiscountPercent.Text)
           End If

       End Sub

       ''' <summary>
       ''' Package services take their VAT from the margin, so a margin change reruns CalculateVAT.
       ''' </summary>
       Private Sub n_resdet_Margin_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n_resdet_Margin.ValueChanged
           CalculateVAT()
       End Sub

       ''' <summary>
       ''' A hand-typed discount changes the base for percent brokerage, so brokerage is recomputed
       ''' once the discount is confirmed.
       ''' </summary>
       Private Sub n_resdet_Discount_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_resdet_Discount.Validated

           If resdet_BrokeragePercentBit.Checked = True Then
               n_resdet_BrokeragePercent_ValueChanged(Nothing, Nothing)
           End If

       End Sub

       ''' <summary>
       ''' Leaving the discount mode checkbox also refreshes percent brokerage, because the toggle
       ''' has just zeroed the discount it is based on.
       ''' </summary>
       Private Sub resdet_DiscountPercentBit_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles resdet_DiscountPercentBit.Validated

           If resdet_BrokeragePercentBit.Checked = True Then
               n_resdet_BrokeragePercent_ValueChanged(Nothing, Nothing)
           End If

       End Sub

       ''' <summary>
       ''' A record created for this dialog (ResDet_State NewRec) is deleted unless Save set SaveBtn
       ''' first. This covers Cancel and any other way the window is closed.
       ''' </summary>
       Private Sub daldelorReservationService_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

           If ResDet_State = FormStates.NewRec And SaveBtn = False Then
               CType(ResDetCM.Current, DataRowView).Delete()
           End If

       End Sub

#End Region

   End Class
