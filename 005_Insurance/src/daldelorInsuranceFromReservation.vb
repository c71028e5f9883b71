''' <summary>
''' Builds insurance policies from one reservation: it lists the reservation's active passengers who
''' have no policy yet, offers active insurers, and offers products whose day range fits the trip
''' and that are valid on today's server date. NextButton_Click checks the choices, then either
''' saves one policy for all ticked passengers or one policy per passenger. Each policy is filled by
''' opening a daldelorInsurancePolicy form, adding persons through AddPassangerToCM, writing header
''' fields through FillMainCMwithData, and saving through that form's navigator. The separate-policy
''' path collects each saved policy into a daldelorInsurancePolicyList form. CloseOnRefresh is
''' shared between the click handler and the _Refresh handler.
''' </summary>
Public Class daldelorInsuranceFromReservation
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Stores the reservation that the init handler, NextButton_Click and FillMainCMwithData read,
    ''' so this constructor must be used before the form initialises its data.
    ''' </summary>
    Public Sub New(ByVal form_type As CaltaVik.Enums.FormTypes, ByVal res As CaltaVik.ReservationClass, ByVal resDS As DataSet)
        MyBase.New(0, form_type)
        InitializeComponent()
        MyReservation = res
        ReservationDS = resDS
    End Sub

    Private frm As daldelorInsurancePolicy
    Private frmList As daldelorInsurancePolicyList
    Private MyReservation As CaltaVik.ReservationClass
    Private ReservationDS As DataSet
    ''' <summary>
    ''' Called once per click with the ins_UniId of the last saved policy; when left Nothing, no
    ''' callback is made.
    ''' </summary>
    Public AfterPolicySaved As daldelorInsurancePolicy.AfterPolicyModifiedDelegate = Nothing

    Private Sub daldelorInsuranceFromReservation__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(True, False, False, False, False, False, True)

        ' The adapter parameter limits loading to this reservation; the parent filter below
        ' narrows it further.
        ReservationPassengerDA.SelectCommand.Parameters("@respass_res_TechId").Value = MyReservation.ResTechId
        ' Mono: the grid, editing the tick of a row it hasn't got, fails when its rows come and then keeps its
        ' first row (only the first tick could be set by mouse); it is bound once they are in.
        PassangerGrid.DataSource = Nothing
        ' Shows only passengers with no policy yet (ins_UniId IS NULL) who are still active, so
        ' passengers already insured cannot be ticked again.
        SetParentDataSource(ReservationPassengerDA, "", "ins_UniId IS NULL AND respass_res_TechId=" & MyReservation.ResTechId.ToString & " AND respass_SysActive=1")
        PassangerGrid.DataSource = ParentView

        '#### COMPANY
        Dim CompanySelectStr As String
        CompanySelectStr = "SELECT insco_TechId, insco_Name"
        CompanySelectStr &= " FROM istInsuranceCompany"
        CompanySelectStr &= " WHERE insco_SysActive=1"
        CompanySelectStr &= " ORDER BY insco_Name"
        ' Active insurers, sorted by name; they fill CompanyBox, whose selection drives the
        ' product filter.
        AddAssistantView(CompanySelectStr, InsuranceFromReservationDS2.istInsuranceCompany, "", -1)

        '##### PRODUCT
        Dim ReservationLength As TimeSpan = MyReservation.ResDateTo.Subtract(MyReservation.ResDateFrom)

        ' The trip length counts both end days: 1 to 7 June gives Subtract = 6 days, +1 = 7, so a
        ' product needs MinimumDays <= 7 <= MaximumDays. It must also be active, valid on today's
        ' server date, and not one of the two excluded ids.
        Dim ProductSelectStr As String
        ProductSelectStr = "SELECT insprod_UniId, insprod_insco_TechId, insprod_Name, insprod_Code, insprod_MinimumStrength, insprod_MaximumStrength, insprod_MinimumDays, insprod_MaximumDays"
        ProductSelectStr &= " FROM istInsuranceProduct"
        ProductSelectStr &= " WHERE " & (ReservationLength.Days + 1).ToString & ">=insprod_MinimumDays AND " & (ReservationLength.Days + 1).ToString & "<=insprod_MaximumDays AND insprod_SysActive=1 AND " & _
                "insprod_UniId<>63 AND insprod_UniId<>64" & _
                " AND insprod_DateFrom<=" & CaltaVik.Globals.Date2SqlStr(CaltaVik.Globals.SqlGetdate.Date) & " AND insprod_DateTo>=" & CaltaVik.Globals.Date2SqlStr(CaltaVik.Globals.SqlGetdate.Date)
        ProductSelectStr &= " ORDER BY insprod_Name"
        AddAssistantView(ProductSelectStr, InsuranceFromReservationDS2.istInsuranceProduct, "", -1)
    End Sub

    Private Sub BackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackButton.Click
        Close()
    End Sub

    Private Sub CompanyBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CompanyBox.SelectedValueChanged
        If Not IsNothing(CompanyBox.SelectedValue) Then
            ' With no company selected the previous filter stays; otherwise only that insurer's
            ' products remain in ProductBox.
            ProductView.RowFilter = "insprod_insco_TechId=" & CompanyBox.SelectedValue.ToString
        End If
    End Sub

    Private Sub daldelorInsuranceFromReservation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Applies the product filter for whatever company is selected when the form opens.
        CompanyBox_SelectedValueChanged(Me, Nothing)
        ErrorProvider.SetError(NextButton, "")
    End Sub

    Private Sub NextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextButton.Click
        ' Clears all three error marks first, so only the first failing check below shows an
        ' error.
        ErrorProvider.SetError(NextButton, "")
        ErrorProvider.SetError(ProductBox, "")
        ErrorProvider.SetError(CompanyBox, "")
        'Ha van kiválasztva BIZTOSÍTÓ?
        If IsNothing(CompanyBox.SelectedValue) Then
            ErrorProvider.SetError(CompanyBox, "Válasszon biztosítót!")
            Exit Sub
        End If
        'Ha van kiválasztva TERMÉK?
        If IsNothing(ProductBox.SelectedValue) Then
            ErrorProvider.SetError(ProductBox, "Válasszon terméket!")
            Exit Sub
        End If

        ' The passenger last ticked stays in edit (its tick not yet in the row the count reads) until it is ended.
        ParentTableCM.EndCurrentEdit()
        ' The count reads rows whose selected is 1; the loops below also treat a DBNull selected
        ' as chosen.
        Dim SelectedPassengerCount As Integer = InsuranceFromReservationDS2.istReservationPassenger.Select("selected=1").Length
        'Ha van kiválasztva UTAS?
        Dim ReservationLength As TimeSpan
        ' The row is looked up from the loaded lists, using the key that the combo box returned.
        Dim SelectedInsuranceCompany As DataRow = InsuranceFromReservationDS2.istInsuranceCompany.Select("insco_TechId=" & CompanyBox.SelectedValue.ToString)(0)
        Dim SelectedInsuranceProduct As DataRow = InsuranceFromReservationDS2.istInsuranceProduct.Select("insprod_UniId=" & ProductBox.SelectedValue.ToString)(0)
        If SelectedPassengerCount = 0 Then
            ErrorProvider.SetError(NextButton, "Válasszon ki legalább egy utast!")
            Exit Sub
        Else
            'Kell-e a születési dátum
            For Each PassengerRow As DataRow In InsuranceFromReservationDS2.istReservationPassenger
                ' A ticked passenger without a birth date stops the whole run, because
                ' AddPassangerToCM copies that date.
                If IsDBNull(PassengerRow("selected")) OrElse PassengerRow("selected") Then
                    If IsDBNull(PassengerRow.Item("respass_DateOfBirth")) Then
                        ErrorProvider.SetError(NextButton, "A kiválasztott utasok között van olyan, akinél nincs érvényes születési dátum megadva.")
                        Exit Sub
                    End If
                End If
            Next
            ErrorProvider.SetError(ProductBox, "")
            ReservationLength = MyReservation.ResDateTo.Subtract(MyReservation.ResDateFrom)
            ' Repeats the day-range rule from the product query, e.g. a 7-day trip fails a product
            ' of 8 to 30 days.
            If ReservationLength.Days + 1 < SelectedInsuranceProduct("insprod_MinimumDays") Or ReservationLength.Days + 1 > SelectedInsuranceProduct("insprod_MaximumDays") Then
                ErrorProvider.SetError(ProductBox, "A foglalás időtartama nem illeszkedik a választott módozathoz. (" & _
                    SelectedInsuranceProduct("insprod_MinimumDays").ToString & "-" & _
                        SelectedInsuranceProduct("insprod_MaximumDays").ToString & " nap)")
                Exit Sub
            End If

            ' A reservation starting more than 365 days after today's server date is refused.
            If CaltaVik.Globals.SqlGetdate.Date.AddDays(365) < MyReservation.ResDateFrom Then
                ErrorProvider.SetError(NextButton, "Kötvényt legkorábban a biztosítási érvényesség megkezdése előtt 100 nappal lehet csak megkötni.")
                Exit Sub
            End If

            '===============
            ' EGY A MÁSIK UTÁN - EGY KÖTVÉNYRE
            '===============
            If OnePolicy.Checked Then
                '--- Kell-e ellenőrzés: Ki lett-e választva MAXIMÁLIS létszámnál több utas a listában.
                If SelectedPassengerCount < SelectedInsuranceProduct("insprod_MinimumStrength") Or SelectedPassengerCount > SelectedInsuranceProduct("insprod_MaximumStrength") Then
                    ' The ticked count must lie within the product's group size; with a 2 to 6
                    ' range, 1 or 7 passengers are refused.
                    ErrorProvider.SetError(NextButton, "A választott utasokat nem lehet egy kötvényre rakni, mert a létszámuk nem megfelelő. (" & _
                        SelectedInsuranceProduct("insprod_MinimumStrength").ToString & " - " & _
                            SelectedInsuranceProduct("insprod_MaximumStrength").ToString & ")")
                    Exit Sub
                End If
                ' This is set after the group-size check, so it is not changed when that check
                ' exits.
                CloseOnRefresh = True
                '--- Új Insurance Policy dialog létrehozása
                frm = New daldelorInsurancePolicy("auto:" & SelectedInsuranceCompany("insco_TechId").ToString, CaltaVik.Enums.FormTypes.dlgEdit)
                MdiParent.formbirth(frm, Me)
                frm.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(CaltaVik.Enums.NavigatorEventTypes.ToNewRecord, CaltaVik.Enums.NavigatorButtons.NewRecord))
                ' The policy form's product filter is cleared before FillMainCMwithData writes the
                ' product id into its header.
                frm.ProductView.RowFilter = ""

                For Each PassengerRow As DataRow In InsuranceFromReservationDS2.istReservationPassenger
                    If IsDBNull(PassengerRow("selected")) OrElse PassengerRow("selected") Then
                        ' Every ticked passenger goes into the same policy's person list.
                        AddPassangerToCM(frm.DetailCM, PassengerRow)
                    End If
                Next
                FillMainCMwithData(frm.ParentTableCM, SelectedInsuranceProduct)

                '--- Validate
                frm.ins_insprod_UniId_Validated(Me, Nothing)
                ' The form's own pre-save checks are off only for this save and are turned back on
                ' straight after.
                frm.preSaveChecksEnabled = False
                frm.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(CaltaVik.Enums.NavigatorEventTypes.ToNewRecord, CaltaVik.Enums.NavigatorButtons.Save))
                frm.preSaveChecksEnabled = True
                ' The saved header's ins_UniId is passed on to the caller.
                If Not IsNothing(AfterPolicySaved) Then AfterPolicySaved.Invoke(frm.ParentTableCM.Current("ins_UniId"))
            End If

            '===============
            ' UTASONKÉNT KÜLÖN KÖTVÉNY
            '===============
            If SeparatePolicy.Checked Then
                ' While the separate policies are saved, _Refresh is not cancelled.
                CloseOnRefresh = False
                ' Each policy holds one person, so the product's group size must allow 1; a
                ' minimum of 2 refuses the whole run.
                If 1 < SelectedInsuranceProduct("insprod_MinimumStrength") Or 1 > SelectedInsuranceProduct("insprod_MaximumStrength") Then
                    ErrorProvider.SetError(NextButton, "A választott kötvényt nem lehet 1 utasra kötni. (" & _
                        SelectedInsuranceProduct("insprod_MinimumStrength").ToString & " - " & _
                            SelectedInsuranceProduct("insprod_MaximumStrength").ToString & ")")
                    Exit Sub
                End If
                '--- Új lista dialog létrehozása
                frmList = New daldelorInsurancePolicyList
                '--- Új Insurance Policy dialogok létrehozása
                Dim cm As CurrencyManager
                Dim Row As InsurancePolicyListDS.istInsurancePoliciesRow
                ' Each policy closing reloads this screen's passengers, so the loop walks a copy of them
                ' as they were chosen.
                For Each PassengerRow As DataRow In InsuranceFromReservationDS2.istReservationPassenger.Copy.Rows
                    If IsDBNull(PassengerRow("selected")) OrElse PassengerRow("selected") Then
                        ' Same creation, filling, validation and save steps as the single policy,
                        ' but with one passenger per policy form.
                        frm = New daldelorInsurancePolicy("auto:" & SelectedInsuranceCompany("insco_TechId").ToString, CaltaVik.Enums.FormTypes.dlgEdit)
                        MdiParent.formbirth(frm, Me)
                        frm.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(CaltaVik.Enums.NavigatorEventTypes.ToNewRecord, CaltaVik.Enums.NavigatorButtons.NewRecord))
                        frm.ProductView.RowFilter = ""
                        AddPassangerToCM(frm.DetailCM, PassengerRow)
                        FillMainCMwithData(frm.ParentTableCM, SelectedInsuranceProduct)
                        frm.ins_insprod_UniId_Validated(Me, Nothing)
                        frm.preSaveChecksEnabled = False
                        frm.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(CaltaVik.Enums.NavigatorEventTypes.ToNewRecord, CaltaVik.Enums.NavigatorButtons.Save))
                        cm = frm.ParentTableCM
                        ' Builds a summary row from the just-saved header, e.g. post code 1234,
                        ' city Town and address Main St 1 give "1234 Town, Main St 1".
                        Row = frmList.InsurancePolicyListDS1.istInsurancePolicies.NewRow
                        Row.ins_UniId = cm.Current("ins_UniId")
                        Row.ins_Number = cm.Current("ins_Number")
                        Row.ins_ClientName = cm.Current("ins_ClientName")
                        Row.ins_ClientAddress = cm.Current("ins_ClientPostCode") + " " + cm.Current("ins_ClientCity") + ", " + cm.Current("ins_ClientAddress")
                        Row.ins_Price = cm.Current("ins_Price")
                        frmList.InsurancePolicyListDS1.istInsurancePolicies.Rows.Add(Row)
                        cm = Nothing
                        ' The header values are read before the policy form is closed.
                        frm.Close()
                    End If
                Next
                '--- Listás űrlap feltöltése
                CloseOnRefresh = True
                ' The list form opens only after every separate policy has been saved.
                MdiParent.formbirth(frmList, Me)
                ' frm holds the last passenger's policy form, so the callback receives that
                ' policy's id only.
                If Not IsNothing(AfterPolicySaved) Then AfterPolicySaved.Invoke(frm.ParentTableCM.Current("ins_UniId"))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Set to True before the single-policy save and after the separate saves, and to False during
    ''' the separate saves.
    ''' </summary>
    Private CloseOnRefresh As Boolean = False
    Private Sub daldelorInsuranceFromReservation__Refresh(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles MyBase._Refresh
        ' Passes the flag to the base form as the refresh event's Cancel value.
        e.Cancel = CloseOnRefresh
    End Sub

    Private Sub SelectAllButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllButton.Click
        Dim Row As DataRowView
        ' Ticks only rows visible through ParentView, which are the uninsured, active passengers
        ' of this reservation.
        For Each Row In ParentView
            Row("selected") = 1
        Next
    End Sub

    ''' <summary>
    ''' Appends a person to the policy through the form field frm, not through cm, so cm must be
    ''' that same form's DetailCM. The passenger's main address comes from the passenger record
    ''' loaded by AvailGrid.
    ''' </summary>
    Private Sub AddPassangerToCM(ByVal cm As CurrencyManager, ByVal dr As DataRow)
        Dim ag As New CaltaVik.AvailGrid
        With ag
            .ForeignTable = "istPassenger"
            ' Loads the istPassenger record of the reservation passenger, whose address the rows
            ' below read.
            .ForeignId = dr("respass_pass_TechId")
            .LoadData()
        End With

        ' cm is the policy's list of persons (frm.DetailCM)
        frm.AddNewPerson()
        With cm
            .Current("respass_UniId") = dr("respass_UniId")
            .Current("insdet_pass_TechId") = dr("respass_pass_TechId")
            .Current("insdet_Name") = dr("respass_Name")

            ' GetAddress is called once per field, each time for the main address type.
            .Current("insdet_PostCode") = ag.GetAddress(CaltaVik.Avail.AddressType.Main).PostCode
            .Current("insdet_City") = ag.GetAddress(CaltaVik.Avail.AddressType.Main).City
            .Current("insdet_Address") = ag.GetAddress(CaltaVik.Avail.AddressType.Main).Address
            .Current("insdet_country_UniId") = ag.GetAddress(CaltaVik.Avail.AddressType.Main).Country
            ' The birth date was checked for DBNull in NextButton_Click; only its date part is
            ' kept.
            .Current("insdet_DateOfBirth") = dr("respass_DateOfBirth").date

            ' Fields that the reservation does not supply are set to empty strings, and the
            ' passport date to DBNull.
            .Current("insdet_MaidenName") = ""
            .Current("insdet_Nationality") = ""
            .Current("insdet_MotherName") = ""
            .Current("insdet_PassportNumber") = ""
            .Current("insdet_PassportDate") = DBNull.Value
            .Current("insdet_PassportOrg") = ""
        End With
        ' Commits the new person row before the next passenger is added or the header is filled.
        cm.EndCurrentEdit()
    End Sub

    ''' <summary>
    ''' Writes the policy header: the chosen product, the travel dates and the client's details, all
    ''' taken from the reservation.
    ''' </summary>
    Private Sub FillMainCMwithData(ByVal cm As CurrencyManager, ByVal selected_product As DataRow)
        With cm
            .Current("ins_insprod_UniId") = selected_product("insprod_UniId")
            .Current("ins_DateFrom") = MyReservation.ResDateFrom
            .Current("ins_DateTo") = MyReservation.ResDateTo

            .Current("ins_ClientName") = MyReservation.ClientName
            .Current("ins_ClientPostCode") = MyReservation.ClientPostCode
            .Current("ins_ClientCity") = MyReservation.ClientCity
            .Current("ins_ClientAddress") = MyReservation.ClientAddress
            .Current("ins_ClientCountry_UniId") = MyReservation.ClientCountryUniId


            'VM/EFA-hoz  IDŐPONTOK:
            If selected_product("insprod_Code") = "365" Or selected_product("insprod_Code") = "366" Then
                ' Only for products coded "365" or "366", the cancellation period runs from the
                ' booking date to the start of travel.
                .Current("ins_CancelDateFrom") = MyReservation.BookingDate
                .Current("ins_CancelDateTo") = MyReservation.ResDateFrom
            End If

            .Current("ins_PositionNumber") = MyReservation.PositionNumber
            ' Refresh pushes the written header values to the policy form's bound controls before
            ' validation and save.
            .Refresh()
        End With
    End Sub

End Class
