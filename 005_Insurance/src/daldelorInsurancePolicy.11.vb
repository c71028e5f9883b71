' Handles the insurance policy form's refund and detail-row events. The refund button first checks
' product and day rules, then calls a stored procedure that duplicates the policy with -1. It then
' reloads the policy table and moves the form to the new record. The Validated handlers clear
' field error marks and fill in derived values such as city from postcode or a price from its
' base. The detail buttons switch the insured-person tab between browse and edit mode, locking the
' main form while a person row is edited.
Imports CaltaVik
Imports CaltaVik.Common
Imports CaltaVik.Enums
Imports Finance.Plugin
Imports Finance
Imports Finance.Utils
Imports Base
Imports Finance.ServiceDefinition
Imports C1.Win.C1Input
Imports C1.Win.C1Command
Imports System.Data.SqlClient

Partial Public Class daldelorInsurancePolicy

    Inherits CaltaVik.DataForm
#Region "Members"

#End Region

#Region " Windows Form Designer generated code "

#End Region


#Region "Event Handlers"

    Private Sub RefundButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefundButton.Click
        Dim nap As Integer
        Dim nap1 As Date = Globals.SqlGetdate()

        ' The day number counts today as day 1 of the cover: a start date of today gives 1,
        ' yesterday gives 2, and a start 10 days ahead gives -9.
        nap = CInt(nap1.Date.Subtract(ParentTableCM.Current("ins_DateFrom")).totaldays + 1)
        Dim insprod_row As DataRow
        ' The product row is looked up by the policy's product id, and the first match is taken;
        ' with no match, indexing (0) throws.
        insprod_row = InsurancePolicyDS1.istInsuranceProduct.Select("insprod_UniId=" & ParentTableCM.Current("ins_insprod_UniId").ToString)(0)

        ' For this company, only a policy whose cover has already begun (day number above zero)
        ' reaches the two product-code checks, each of which warns and stops the refund.
        If (insco_TechId = CaltaVik.Enums.Insurance.Company.EUB) And (nap > 0) Then
            If ((nap < 31) And (insprod_row("insprod_Code") = "784" Or insprod_row("insprod_Code") = "785")) Then
                MsgBox(insprod_row("insprod_Name") & " módozat csak a 31. naptól téríthető vissza részlegesen.", MsgBoxStyle.Exclamation, "Biztosítás")
                Exit Sub
            End If
            If ((nap > 50) And (insprod_row("insprod_Code") = "715" Or insprod_row("insprod_Code") = "718")) Then
                MsgBox(insprod_row("insprod_Name") & " módozat csak az 50. napig téríthető vissza részlegesen.", MsgBoxStyle.Exclamation, "Biztosítás")
                Exit Sub
            End If

        End If
        ' For these two product codes with the other company, a cancelled linked reservation lets
        ' the refund go on. Otherwise the refund is blocked from day -35 onward: a start 36 days
        ' ahead gives -35 and is refused, while 37 days ahead gives -36 and passes.
        If (insco_TechId = CaltaVik.Enums.Insurance.Company.Atlasz) AndAlso (insprod_row("insprod_Code") = "365" Or insprod_row("insprod_Code") = "366") Then
            Dim res As ReservationClass = ReservationClass.CreateFromInsurance(ParentTableCM.Current("ins_UniId"), Connection)
            If Not IsNothing(res) AndAlso res.Status = ReservationStatusTypes.Cancelled Then
            ElseIf (nap >= -35) Then
                MsgBox("Az utazás kezdete előtt 35 napon belül a kötvény már nem téríthető vissza.", MsgBoxStyle.Exclamation, "Visszatérítés")
                Exit Sub
            End If
        End If

        ' Only a Yes answer refunds. The stored procedure gets the policy id and -1 and returns
        ' the new record's id, which CInt turns into an Integer.
        If MsgBox(GetMessage(426), MsgBoxStyle.YesNo + MsgBoxStyle.Question, GetMessage(427)) = MsgBoxResult.Yes Then
            Dim s As String = "EXEC istInsurancePolicySP_Duplicate " & ParentTableCM.Current("ins_UniId").ToString & ", -1"
            Dim newId As Integer = CInt(ExecuteScalar(s, Nothing, False))
            ' Binding is suspended while the table is emptied and refilled, so bound controls do
            ' not follow the cleared rows. ID is then set to the returned id.
            ParentTableCM.SuspendBinding()
            InsurancePolicyDS1.isvInsurancePolicy.Rows.Clear()
            InsurancePolicyDA.Fill(InsurancePolicyDS1.isvInsurancePolicy)
            ParentTableCM.ResumeBinding()
            ID = newId
            ' The callback gets the id of whatever row is current after the refill, not the
            ' returned id directly.
            If Not IsNothing(AfterPolicyModified) Then
                AfterPolicyModified.Invoke(ParentTableCM.Current("ins_UniId"))
            End If
        End If

    End Sub

    Private Sub ins_CarPlate_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ins_CarPlate.Validated

        ' Clears the error mark on the plate box once the bound value has any length.
        If ParentTableCM.Current("ins_CarPlate").length > 0 Then
            ErrorProvider.SetError(Me.ins_CarPlate, "")
        End If
    End Sub

    Private Sub ins_TrafficPutDate_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ins_TrafficPutDate.Validated

        ' A non-null traffic date is enough to clear its error mark.
        If Not IsDBNull(ParentTableCM.Current("ins_TrafficPutDate")) Then
            ErrorProvider.SetError(Me.ins_TrafficPutDate, "")
        End If
    End Sub

    Private Sub ins_ClientPostCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ins_ClientPostCode.Validated
        Dim kerdezup As String
        Dim CityNames As String
        ' A blank postcode does nothing. A null city also does nothing, because the lookup sits
        ' inside the not-null branch, and a city that is already filled is never overwritten.
        If Trim(ParentTableCM.Current("ins_ClientPostCode")) = "" Then Exit Sub
        If (Not IsDBNull(ParentTableCM.Current("ins_ClientCity"))) Then
            If (Trim(ParentTableCM.Current("ins_ClientCity")) <> "") Then Exit Sub
            kerdezup = (Trim(ParentTableCM.Current("ins_ClientPostCode")))
            ' The trimmed postcode is written back before the lookup, so " 1234 " is stored as
            ' "1234" and searched as "1234".
            If kerdezup <> ParentTableCM.Current("ins_ClientPostCode") Then ParentTableCM.Current("ins_ClientPostCode") = kerdezup
            ' Doubling apostrophes keeps the postcode a single SQL string literal. Only active
            ' city rows are searched, and the scalar result is the first column of the first row
            ' found.
            CityNames = CStr(ExecuteScalar("select city_Name from istCity where city_SysActive=1 AND city_Postcode='" & kerdezup.Replace("'", "''") & "'", Nothing, False))
            ParentTableCM.Current("ins_ClientCity") = CityNames
            ParentTableCM.Refresh()
        End If
    End Sub

    Private Sub insdet_PostCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles insdet_PostCode.Validated
        Dim kerdezup As String
        Dim CityNames As String

        ' Same postcode-to-city fill as for the client, but it reads and writes the detail text
        ' boxes directly rather than the bound row.
        If Trim(insdet_PostCode.Text) = "" Then
            Exit Sub
        End If

        If (Not IsDBNull(insdet_City.Text)) Then
            If Trim(insdet_City.Text) <> "" Then
                Exit Sub
            End If
            kerdezup = (Trim(insdet_PostCode.Text))
            If kerdezup <> insdet_PostCode.Text Then insdet_PostCode.Text = kerdezup
            CityNames = CStr(ExecuteScalar("select city_Name from istCity where city_SysActive=1 AND city_Postcode='" & kerdezup.Replace("'", "''") & "'", Nothing, False))
            insdet_City.Text = CityNames
        End If

    End Sub

    Private Sub ins_FlightTicketNumber_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ins_FlightTicketNumber.Validated
        If ParentTableCM.Current("ins_FlightTicketNumber").Length > 0 Then
            ErrorProvider.SetError(Me.ins_FlightTicketNumber, "")
        End If
    End Sub

    Private Sub ins_Price_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ins_Price.Validated
        If ParentTableCM.Current("ins_Price") > 0 Then
            ErrorProvider.SetError(Me.ins_Price, "")
        End If
    End Sub

    Private Sub ins_PriceBase_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ins_PriceBase.Validated
        ' A position of -1 means no current policy row, so nothing is read.
        If (ParentTableCM.Position <= -1) Then
            Exit Sub
        End If

        If ParentTableCM.Current("ins_PriceBase") > 0 Then
            ErrorProvider.SetError(Me.ins_PriceBase, "")
        End If

        If (ParentTableCM.Current("ins_PriceBase") > 0) And (ParentTableCM.Current("ins_insprod_UniId") > 0) Then
            Dim insprod_row As DataRow
            insprod_row = InsurancePolicyDS1.istInsuranceProduct.Select("insprod_UniId=" & ParentTableCM.Current("ins_insprod_UniId").ToString)(0)
            ' For product code "036" the price is 5% of the base. A base of 20000 gives 20000 * 5
            ' / 100 = 1000, and the form is refreshed to show it.
            If (insprod_row("insprod_Code") = "036") Then
                ParentTableCM.Current("ins_Price") = ParentTableCM.Current("ins_PriceBase") * 5 / 100
                ParentTableCM.Refresh()
            End If
        End If

    End Sub

    Private Sub c_ins_Number_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_ins_Number.Validated
        If ParentTableCM.Position = -1 Then Exit Sub
        If ParentTableCM.Current("ins_Number").length > 0 Then
            ErrorProvider.SetError(Me.c_ins_Number, "")
        End If
    End Sub

    ''' <summary>
    ''' The person fields are editable only when the row has no linked passenger (insdet_pass_TechId
    ''' is 0). The date of birth is the one exception: it stays editable either way.
    ''' </summary>
    Private Sub SetDetailFields()

        Me.insdet_Name.Enabled = DetailCM.Current("insdet_pass_TechId") = 0

        Me.insdet_PostCode.Enabled = DetailCM.Current("insdet_pass_TechId") = 0

        Me.insdet_City.Enabled = DetailCM.Current("insdet_pass_TechId") = 0

        Me.insdet_Address.Enabled = DetailCM.Current("insdet_pass_TechId") = 0

        Me.insdet_DateOfBirth.Enabled = True

        Me.insdet_MotherName.Enabled = DetailCM.Current("insdet_pass_TechId") = 0

    End Sub


    Private Sub initDetailButtons()
        ' Nothing changes on a locked form. When lengthen_uniid is non-zero, all three buttons are
        ' shown but disabled.
        If (FormState <> FormStates.Locked) Then
            Me.AddNewDetailBTN.BringToFront()
            Me.ModifyDetailBTN.BringToFront()
            Me.DeleteDetailBTN.BringToFront()
            Me.AddNewDetailBTN.Visible = True
            Me.ModifyDetailBTN.Visible = True
            Me.DeleteDetailBTN.Visible = True
            If lengthen_uniid = 0 Then
                ' Insured persons are added to a new policy too: its save asks for at least one.
                Me.AddNewDetailBTN.Enabled = True
                ' Modify and delete need an existing person row.
                If DetailCM.Count > 0 Then
                    Me.ModifyDetailBTN.Enabled = True
                    Me.DeleteDetailBTN.Enabled = True
                Else
                    Me.ModifyDetailBTN.Enabled = False
                    Me.DeleteDetailBTN.Enabled = False
                End If
            Else
                Me.AddNewDetailBTN.Enabled = False
                Me.ModifyDetailBTN.Enabled = False
                Me.DeleteDetailBTN.Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Edit mode swaps add/modify/delete for save/cancel. Outside edit mode, add is enabled only
    ''' when at least one person row exists.
    ''' </summary>
    Private Sub setDetailButtonsMode(ByVal editmode As Boolean)
        Me.AddNewDetailBTN.Visible = Not editmode
        Me.AddNewDetailBTN.Enabled = Not editmode And (DetailCM.Count > 0)

        Me.ModifyDetailBTN.Visible = Not editmode
        Me.ModifyDetailBTN.Enabled = Not editmode And (DetailCM.Count > 0)

        Me.DeleteDetailBTN.Visible = Not editmode
        Me.DeleteDetailBTN.Enabled = Not editmode And (DetailCM.Count > 0)

        Me.SaveDetailBTN.Visible = editmode
        Me.SaveDetailBTN.Enabled = editmode

        Me.CancelDetailBTN.Visible = editmode
        Me.CancelDetailBTN.Enabled = editmode

        ' The state must be saved before Locked is set, because leaving edit mode restores
        ' whatever _oldFormState holds and then re-applies the client fields.
        If (editmode) Then
            Me.insdet_Name.Focus()
            _oldFormState = FormState
            FormState = FormStates.Locked
        Else
            FormState = _oldFormState
            SetClientFields()
        End If
        DetailTabPage.Tag = "CONTAINER"
        ' The detail tab is tagged as a container before its inputs are opened for edit mode or
        ' closed after it.
        OpenCloseInput(DetailTabPage, editmode, "INPUT", "CONTROL")
    End Sub

    Private Sub ImportPassangerBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportPassangerBTN.Click
        Dim daldelorPassenger As Finance.daldelorPassenger

        ' A person already linked to a passenger gets the passenger context menu, drawn 18 pixels
        ' below the button. Otherwise a new passenger form opens with this form as its parent.
        If DetailCM.Current("insdet_pass_TechId") > 0 Then
            PassangerMenu.ShowContextMenu(ImportPassangerBTN, New Point(0, 18))
        Else

            daldelorPassenger = New Finance.daldelorPassenger(0, FormTypes.Normal)
            Me.MdiParent.FormBirth(daldelorPassenger, Me)
        End If
    End Sub

    ''' <summary>A new person's row, for the screen's Hozzáadás and a policy made from a reservation.</summary>
    Friend Sub AddNewPerson()
        AddNewLine(DetailGrid, DetailView)
    End Sub

    Private Sub AddNewDetailBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewDetailBTN.Click
        Dim insprod_row As DataRow
        ' A product must be chosen first; without one, the error is set on the product box and the
        ' first tab is shown.
        If (ParentTableCM.Current("ins_insprod_UniId") = 0) Then
            ErrorProvider.SetError(ins_insprod_UniId, GetMessage(399))
            Me.TabControl1.SelectedTab = TabPage1
            Exit Sub
        End If
        insprod_row = InsurancePolicyDS1.istInsuranceProduct.Select("insprod_UniId=" & ParentTableCM.Current("ins_insprod_UniId").ToString)(0)
        ' The product's maximum sets the head count. With a maximum of 4 and 4 rows already
        ' present, the warning shows 4 in place of {1} and no row is added.
        If (DetailCM.Count >= insprod_row("insprod_MaximumStrength")) Then
            MsgBox(GetMessage(400).Replace("{1}", insprod_row("insprod_MaximumStrength").ToString), MsgBoxStyle.Exclamation, GetMessage(386))
            Exit Sub
        End If

        AddNewPerson()
        InsuranceDetailState = Enums.FormStates.NEWItem
        setDetailButtonsMode(True)

        ' Inserting a passenger from the menu is allowed only while a new row is being entered.
        InsertPassanger_MenuItem.Enabled = True

        Me.insdet_Name.Focus()
    End Sub

    Private Sub ModifyDetailBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyDetailBTN.Click

        InsuranceDetailState = Enums.FormStates.EDITItem
        setDetailButtonsMode(True)

        InsertPassanger_MenuItem.Enabled = False

        ' SetDetailFields runs after the switch to edit mode, so its per-field Enabled choices
        ' come after the inputs were opened there.
        SetDetailFields()

        Me.insdet_Name.Focus()

    End Sub


#End Region

End Class
