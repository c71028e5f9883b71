' Drives the accommodation maintenance form. On initialisation it registers search columns, lookup
' lists and three child tables joined on accom_UniId, and loads the accommodation table only long
' enough to build the tree before emptying it. Form-state events then switch buttons and input
' areas between browse, edit and search. The continent, country, region and city combo boxes form
' a cascade: in Insert or Modify state each choice narrows the lists below it through RowFilter
' and resets them to the 0 placeholder, while BeforeModify and position changes rebuild the chain
' from the stored city. Save requires the mandatory fields and at least one room type, and deletes
' are refused while other records still refer to the row.
Imports CaltaVik
Imports CaltaVik.Globals
Imports CaltaVik.CommonDeclarations
Imports Reservation.ReservationDeclarations
Imports System.ComponentModel

Partial Public Class daldelorAccomodation
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' Runs once when the data form initialises, so every lookup, child source and binding manager
    ''' it sets up exists before any state or position event reads it.
    ''' </summary>
    Private Sub daldelorAccomodation__InitializeDataForm() Handles Me._InitializeDataForm
        SetNaviButtons(True, True, True, True, True, False, True)

        ' Titles, Fields and Sizes are parallel arrays, matched by index; the ID column is given
        ' width 0 while the name and code get 200 and 100.
        Dim Titles() As String = {"ID", "Szállás név", "Szállás kód"}
        Dim Fields() As String = {"accom_UniId", "accom_Name", "accom_Code"}
        Dim Sizes() As Short = {0, 200, 100}
        InitSearch(Titles, Fields, Sizes)

        ' Each lookup query keeps only rows whose SysActive flag is 1 and sorts by the display
        ' name; the placeholder text is passed alongside the target table.
        AddAssistantView("SELECT acctype_UniId, acctype_Name" & vbCrLf & _
                         "FROM istAccomType" & vbCrLf & _
                         "WHERE acctype_SysActive = 1" & vbCrLf & _
                         "ORDER BY acctype_Name", _
                         AccomodationDS.istAccomType, _
                         "--- Üres ---", _
                         1)

        AddAssistantView("SELECT acccat_UniId, acccat_Name" & vbCrLf & _
                         "FROM istAccomCategory" & vbCrLf & _
                         "WHERE acccat_SysActive = 1" & vbCrLf & _
                         "ORDER BY acccat_Name", _
                         AccomodationDS.istAccomCategory, _
                         "--- Üres ---", _
                         1)

        ' Room types carry a third column, so the placeholder is passed as a full row whose values
        ' line up with the SELECT columns: id 0, the placeholder name, an empty third value and 0.
        AddAssistantView("SELECT roomtype_UniId, roomtype_Name, roomtype_Bed" & vbCrLf & _
                         "FROM istRoomType" & vbCrLf & _
                         "WHERE roomtype_SysActive = 1" & vbCrLf & _
                         "ORDER BY roomtype_Name", _
                         AccomodationDS.istRoomType, _
                         New Object() {0, "--- Üres ---", "", 0})

        AddAssistantView("SELECT accomattype_UniId, accomattype_Name" & vbCrLf & _
                         "FROM istAccomAttributeType" & vbCrLf & _
                         "WHERE accomattype_SysActive = 1" & vbCrLf & _
                         "ORDER BY accomattype_Name", _
                         AccomodationDS.istAccomAttributeType, _
                         "--- Üres ---", _
                         -1)

        AddAssistantView("SELECT cont_UniId, cont_Name" & vbCrLf & _
                         "FROM istContinent" & vbCrLf & _
                         "WHERE cont_SysActive = 1" & vbCrLf & _
                         "ORDER BY cont_Name", _
                         AccomodationDS.istContinent, _
                         "--- Üres ---", _
                         1)

        ' Country, region and city rows also carry the ids of their parents. The cascade filters
        ' and the city lookups in PositonChanged and BeforeModify rely on those extra columns.
        AddAssistantView("SELECT country_UniId, country_NameHUN, cont_UniId" & vbCrLf & _
                         "FROM istCountry, istContinent" & vbCrLf & _
                         "WHERE country_cont_UniId = cont_UniId" & vbCrLf & _
                         "AND cont_SysActive = 1" & vbCrLf & _
                         "AND country_SysActive = 1" & vbCrLf & _
                         "ORDER BY country_NameHUN", _
                         AccomodationDS.istCountry, _
                         "--- Üres ---", _
                         1)

        AddAssistantView("SELECT region_UniId, region_Name, country_UniId, cont_UniId" & vbCrLf & _
                         "FROM istRegion, istCountry, istContinent" & vbCrLf & _
                         "WHERE cont_UniId = country_cont_UniId" & vbCrLf & _
                         "AND region_country_UniId = country_UniId" & vbCrLf & _
                         "AND cont_SysActive = 1" & vbCrLf & _
                         "AND country_SysActive = 1" & vbCrLf & _
                         "AND region_SysActive = 1" & vbCrLf & _
                         "ORDER BY region_Name", _
                         AccomodationDS.istRegion, _
                         "--- Üres ---", _
                         1)

        ' The city list carries region, country and continent ids, so one city row is enough to
        ' rebuild the whole location chain. Its placeholder row uses 0 for every id, which the
        ' "city_UniId = 0" filters keep visible.
        AddAssistantView("SELECT city_UniId, city_Name, region_UniId, country_UniId, cont_UniId" & vbCrLf & _
                         "FROM istCity, istRegion, istCountry, istContinent" & vbCrLf & _
                         "WHERE cont_UniId = country_cont_UniId" & vbCrLf & _
                         "AND country_UniId = region_country_UniId" & vbCrLf & _
                         "AND region_UniId = city_region_UniId" & vbCrLf & _
                         "AND cont_SysActive = 1" & vbCrLf & _
                         "AND country_SysActive = 1" & vbCrLf & _
                         "AND region_SysActive = 1" & vbCrLf & _
                         "AND city_SysActive = 1" & vbCrLf & _
                         "ORDER BY city_Name", _
                         AccomodationDS.istCity, _
                         New Object() {0, "--- Üres ---", 0, 0, 0})

        ' Each child table is tied to the parent by copying accom_UniId into its own foreign-key
        ' column: room types, attributes and pictures all hang off the current accommodation.
        AddChildDataSource(AccomodationDS.istAccomRoomType, _
                           AccomRoomTypeDA, _
                           "accom_UniId", _
                           "accomroomtype_accom_UniId", _
                           True)

        AddChildDataSource(AccomodationDS.istAccomAttribute, _
                           AccomAttributeDA, _
                           "accom_UniId", _
                           "accomattr_accom_UniId", _
                           True)

        AddChildDataSource(AccomodationDS.istAccomodationPicture, _
                           AccomPictureDA, _
                           "accom_UniId", _
                           "accompic_accom_UniId", _
                           True)

        SetParentDataSource(AccomodationDA, "accom_Name", "")

        ' These binding managers are kept in fields so the room-type buttons, Save and the
        ' tab-page input can read the count and current row of the child views.
        RoomTypeCM = BindingContext.Item(RoomTypeView)
        accomPicCM = BindingContext.Item(AccomPictureView)

        ' The accommodation table is filled only so FillAccomTV can build the tree from the full
        ' list. It is then cleared, so the form starts without a loaded record.
        AccomodationDA.Fill(AccomodationDS.istAccomodation)
        FillAccomTV()

        AccomodationDS.istAccomodation.Clear()

    End Sub

    ''' <summary>
    ''' A client id of 0 means no partner is linked yet, so the client form opens at once; otherwise
    ''' a context menu with the insert and delete commands appears 18 pixels below the button's top
    ''' edge.
    ''' </summary>
    Private Sub PartnerBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PartnerBTN.Click
        If ParentTableCM.Current("accom_client_TechId") = 0 Then

            Dim frmClient As New Finance.daldelorClient(ClientType.Partner, FormTypes.Other)

            MdiParent.FormBirth(frmClient, Me)

        Else
            PartnerMenu.ShowContextMenu(PartnerBTN, New Point(0, 18))
        End If
    End Sub

    ''' <summary>
    ''' Opens the same partner client form as the button does when no partner is linked, here from
    ''' the context menu.
    ''' </summary>
    Private Sub Insert_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Insert_Command.Click
        Dim frmClient As New Finance.daldelorClient(ClientType.Partner, FormTypes.Other)

        MdiParent.FormBirth(frmClient, Me)
    End Sub

    ''' <summary>
    ''' Unlinks the partner by blanking the name and setting the id to 0. That 0 is the value Save
    ''' rejects and PartnerBTN treats as not linked. Refresh pushes the change into the bound
    ''' controls.
    ''' </summary>
    Private Sub Delete_Command_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Delete_Command.Click
        ParentTableCM.Current.Item("client_Name") = ""
        ParentTableCM.Current.Item("accom_client_TechId") = 0
        ParentTableCM.Refresh()
    End Sub

    Private Sub daldelorAccomodation__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles Me._FormStateChanged
        ' Only Default, Insert/Modify and Search are handled; any other state leaves the controls
        ' as they are.
        Select Case e.FormState
            Case FormStates.Default
                ' The contingent button is on only when some room type row has DateHandler set to
                ' 1 and the parent binding holds at least one record.
                ContBTN.Enabled = (AccomodationDS.istAccomRoomType.Select("accomroomtype_DateHandler = 1").Length > 0 And ParentTableCM.Count > 0)

                FillAccomAttributeList()
                AccomAttributeList.SelectionMode = SelectionMode.None

                ' In browse mode the room-type input controls on the tab page are closed and all
                ' three room-type buttons are disabled, so child rows can change only while
                ' editing.
                OpenCloseInput(AccomRoomType_TabPage, False, "INPUT", "CONTROL")

                AddNewRoomTypeBTN.Enabled = False
                ModifyRoomTypeBTN.Enabled = False
                DeleteRoomTypeBTN.Enabled = False

                ' The filters are cleared so the combos list every location and can show any
                ' record's stored values while browsing. BeginUpdate/EndUpdate keep the three
                ' lists from repainting during the change.
                n_accom_country_UniId.BeginUpdate()
                n_accom_region_UniId.BeginUpdate()
                n_accom_city_UniId.BeginUpdate()

                CountryView.RowFilter = ""
                RegionView.RowFilter = ""
                CityView.RowFilter = ""

                ParentTableCM.Refresh()

                n_accom_country_UniId.EndUpdate()
                n_accom_region_UniId.EndUpdate()
                n_accom_city_UniId.EndUpdate()

            Case FormStates.Insert, FormStates.Modify
                FillAccomAttributeList()
                ' The attribute list becomes selectable only in edit states; in Default it is set
                ' to SelectionMode.None.
                AccomAttributeList.SelectionMode = SelectionMode.One

                c_accom_Name.Focus()

                AddNewRoomTypeBTN.Enabled = True
                ' Modify and Delete make sense only when the accommodation already has room type
                ' rows; AddNew is always allowed while editing.
                If RoomTypeCM.Count > 0 Then
                    ModifyRoomTypeBTN.Enabled = True
                    DeleteRoomTypeBTN.Enabled = True
                Else
                    ModifyRoomTypeBTN.Enabled = False
                    DeleteRoomTypeBTN.Enabled = False
                End If
                ContBTN.Enabled = False

            Case FormStates.Search
                c_accom_Name.Focus()
                ContBTN.Enabled = False
        End Select

    End Sub

    ''' <summary>
    ''' Copies the client name and TechId from the row delivered with the paste event into the
    ''' current accommodation, and clears any earlier partner error.
    ''' </summary>
    Private Sub daldelorAccomodation__Paste(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles Me._Paste
        ErrorProvider.SetError(c_client_Name, "")
        ParentTableCM.Current.Item("client_Name") = e.DataRowView.Item("client_Name")
        ParentTableCM.Current.Item("accom_client_TechId") = e.DataRowView.Item("client_TechId")
        ParentTableCM.Refresh()
    End Sub

    Private Sub c_accom_Name_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_accom_Name.Validated
        If c_accom_Name.Text <> "" Then ErrorProvider.SetError(c_accom_Name, "")


    End Sub

    ''' <summary>
    ''' On cancel, every error marker that Save can set is removed. The room-type combo error is
    ''' instead cleared by CancelRoomTypeBTN.
    ''' </summary>
    Private Sub daldelorAccomodation__Canceled() Handles Me._Canceled
        ErrorProvider.SetError(c_accom_Name, "")
        ErrorProvider.SetError(c_accom_Code, "")
        ErrorProvider.SetError(c_client_Name, "")
        ErrorProvider.SetError(n_accom_accomtype_UniId, "")
        ErrorProvider.SetError(n_accom_accomcat_UniId, "")
        ErrorProvider.SetError(n_accom_city_UniId, "")
    End Sub

    ''' <summary>
    ''' Sets e.Cancel to stop the save. Each required-field check runs even after an earlier one
    ''' fails, so the user sees all missing fields at once.
    ''' </summary>
    Private Sub daldelorAccomodation__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Save
        ' A null city selection ends validation at once, before the other fields are looked at.
        If IsNothing(n_accom_city_UniId.SelectedValue) Then
            ErrorProvider.SetError(n_accom_city_UniId, "Kérem válassszon ki egy érvényes várost!")
            e.Cancel = True
            Exit Sub
        End If

        If ParentTableCM.Current("accom_Name") = "" Then
            ErrorProvider.SetError(c_accom_Name, GetMessage(87))
            e.Cancel = True
        End If

        If ParentTableCM.Current("accom_Code") = "" Then
            ErrorProvider.SetError(c_accom_Code, GetMessage(247))
            e.Cancel = True
        End If

        If ParentTableCM.Current("accom_client_TechId") = 0 Then
            ErrorProvider.SetError(c_client_Name, GetMessage(248))
            e.Cancel = True
        End If

        If ParentTableCM.Current("accom_accomtype_UniId") = 0 Then
            ErrorProvider.SetError(n_accom_accomtype_UniId, GetMessage(249))
            e.Cancel = True
        End If

        If ParentTableCM.Current("accom_accomcat_UniId") = 0 Then
            ErrorProvider.SetError(n_accom_accomcat_UniId, GetMessage(250))
            e.Cancel = True
        End If

        ' The city id is checked on the bound record as well, because the combo can hold the
        ' placeholder 0, which passes the null test above.
        If ParentTableCM.Current("accom_city_UniId") = 0 Then
            ErrorProvider.SetError(n_accom_city_UniId, GetMessage(251))
            e.Cancel = True
        End If

        ' The room-type message box appears only after all field checks pass, so it never stacks
        ' on top of field errors.
        If e.Cancel Then Exit Sub

        If RoomTypeCM.Count = 0 Then
            MsgBox(GetMessage(488), MsgBoxStyle.Exclamation, "Szállás")
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' After a save the location chain, contingent button and attributes are refreshed as on a
    ''' position change. The tree is then rebuilt so the saved record appears in it and stays
    ''' selected.
    ''' </summary>
    Private Sub daldelorAccomodation__Saved(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Saved
        daldelorAccomodation__PositonChanged()
        FillAccomTV()

        SelectTreeNode(AccomTV.Nodes)
    End Sub

    ''' <summary>
    ''' The cascade acts only in Insert or Modify. A null SelectedValue, which can occur while a
    ''' list is being rebound, is ignored.
    ''' </summary>
    Private Sub n_accom_cont_UniId_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_accom_cont_UniId.SelectedValueChanged
        If IsNothing(n_accom_cont_UniId.SelectedValue) Then Exit Sub

        If FormState = FormStates.Insert Or _
           FormState = FormStates.Modify Then

            n_accom_country_UniId.BeginUpdate()
            n_accom_region_UniId.BeginUpdate()
            n_accom_city_UniId.BeginUpdate()

            ' Continent 0, the placeholder, removes all filters. Otherwise, for example continent
            ' 3, CountryView keeps "country_UniId = 0 OR cont_UniId = 3", so the placeholder row
            ' stays selectable beside that continent's countries.
            If n_accom_cont_UniId.SelectedValue = 0 Then
                CountryView.RowFilter = ""
                RegionView.RowFilter = ""
                CityView.RowFilter = ""
            Else
                CountryView.RowFilter = "country_UniId = 0 OR cont_UniId = " & n_accom_cont_UniId.SelectedValue.ToString
                RegionView.RowFilter = "region_UniId = 0 OR cont_UniId = " & n_accom_cont_UniId.SelectedValue.ToString
                CityView.RowFilter = "city_UniId = 0 OR cont_UniId = " & n_accom_cont_UniId.SelectedValue.ToString
            End If

            ' Lower levels are reset to the placeholder because a previously chosen country,
            ' region or city may no longer belong to the new continent.
            n_accom_country_UniId.SelectedValue = 0
            n_accom_region_UniId.SelectedValue = 0
            n_accom_city_UniId.SelectedValue = 0

            n_accom_country_UniId.EndUpdate()
            n_accom_region_UniId.EndUpdate()
            n_accom_city_UniId.EndUpdate()
        End If
    End Sub

    Private Sub n_accom_country_UniId_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_accom_country_UniId.SelectedValueChanged
        If IsNothing(n_accom_country_UniId.SelectedValue) Then Exit Sub

        If FormState = FormStates.Insert Or _
           FormState = FormStates.Modify Then

            n_accom_region_UniId.BeginUpdate()
            n_accom_city_UniId.BeginUpdate()

            ' Choosing the country placeholder falls back to the continent handler, which
            ' re-applies the continent-level filters and resets country, region and city to 0.
            If n_accom_country_UniId.SelectedValue = 0 Then
                n_accom_cont_UniId_SelectedValueChanged(Nothing, System.EventArgs.Empty)
            Else
                ' A real country narrows regions and cities by country_UniId and resets both to
                ' the placeholder; the continent list is left as it is.
                RegionView.RowFilter = "region_UniId = 0 OR country_UniId = " & n_accom_country_UniId.SelectedValue.ToString
                CityView.RowFilter = "city_UniId = 0 OR country_UniId = " & n_accom_country_UniId.SelectedValue.ToString
                n_accom_region_UniId.SelectedValue = 0
                n_accom_city_UniId.SelectedValue = 0
            End If

            n_accom_region_UniId.EndUpdate()
            n_accom_city_UniId.EndUpdate()
        End If
    End Sub

    Private Sub n_accom_region_UniId_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_accom_region_UniId.SelectedValueChanged
        If IsNothing(n_accom_region_UniId.SelectedValue) Then Exit Sub

        If FormState = FormStates.Insert Or _
           FormState = FormStates.Modify Then

            n_accom_city_UniId.BeginUpdate()

            ' Choosing the region placeholder falls back to the country handler; with a real
            ' country set, that re-filters regions and cities by country and resets both to 0.
            If n_accom_region_UniId.SelectedValue = 0 Then
                n_accom_country_UniId_SelectedValueChanged(Nothing, System.EventArgs.Empty)
            Else
                CityView.RowFilter = "city_UniId = 0 OR region_UniId = " & n_accom_region_UniId.SelectedValue.ToString
                n_accom_city_UniId.SelectedValue = 0
            End If

            n_accom_city_UniId.EndUpdate()
        End If
    End Sub

    ''' <summary>
    ''' A new record starts with the three upper combos on the placeholder, so the cascade begins
    ''' unfiltered at the continent level.
    ''' </summary>
    Private Sub daldelorAccomodation__AddNew() Handles Me._AddNew
        n_accom_cont_UniId.SelectedValue = 0
        n_accom_country_UniId.SelectedValue = 0
        n_accom_region_UniId.SelectedValue = 0
    End Sub

    ''' <summary>
    ''' Deletion is refused while any active program service row points at this accommodation.
    ''' Otherwise a confirm message is set, and the delete is still cancelled if the accommodation
    ''' is on a reservation.
    ''' </summary>
    Private Sub daldelorAccomodation__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Delete
        If ExecuteScalar("SELECT COUNT(*)" & vbCrLf & _
                         "FROM istProgramService" & vbCrLf & _
                         "WHERE progserv_SysActive = 1" & vbCrLf & _
                         "AND progserv_accom_UniId = " & CInt(ParentTableCM.Current("accom_UniId")).ToString, Nothing, False) = 0 Then
            e.ConfirmMessage = GetMessage(8)

            If IsAccomodationOnReservation(CType(ParentTableCM.Current, DataRowView).Item("accom_UniId")) Then
                e.Cancel = True
                MsgBox(MSG_ACCOMODATION_IS_ON_RESERVATION, MsgBoxStyle.Exclamation, "Szállások")
            End If
        Else
            e.Cancel = True
            MsgBox(GetMessage(436), MsgBoxStyle.Exclamation, "Szállás kontingens")
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the displayed continent, country and region from the selected city's row, because
    ''' only the city id is stored on the accommodation.
    ''' </summary>
    Private Sub daldelorAccomodation__PositonChanged() Handles Me._PositonChanged
        Dim drCity As AccomodationDS.istCityRow

        If Not IsNothing(n_accom_city_UniId.SelectedValue) Then

            drCity = AccomodationDS.istCity.Select("city_UniId = " & n_accom_city_UniId.SelectedValue.ToString)(0)
            n_accom_cont_UniId.SelectedValue = drCity.cont_UniId
            n_accom_country_UniId.SelectedValue = drCity.country_UniId
            n_accom_region_UniId.SelectedValue = drCity.region_UniId

        End If

        ' Unlike the Default-state check, this test does not also require a parent record.
        ContBTN.Enabled = (AccomodationDS.istAccomRoomType.Select("accomroomtype_DateHandler = 1").Length > 0)

        FillAccomAttributeList()

        ' PosChanged is true only while SelectTreeNode runs, and is reset right after.
        PosChanged = True
        SelectTreeNode(AccomTV.Nodes)
        PosChanged = False

        AccomTV.Select()
    End Sub

    ''' <summary>
    ''' Before editing, the filters are narrowed to the stored city's chain, for example city 12 in
    ''' region 5 of country 2 on continent 1: countries of continent 1, regions of country 2, cities
    ''' of region 5, each with the 0 row kept.
    ''' </summary>
    Private Sub daldelorAccomodation__BeforeModify(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me._BeforeModify
        n_accom_country_UniId.BeginUpdate()
        n_accom_region_UniId.BeginUpdate()
        n_accom_city_UniId.BeginUpdate()

        Dim drCity As AccomodationDS.istCityRow
        ' If the stored city is not in the active list, for example because it was deactivated, no
        ' row matches and the filters and selections are left unchanged.
        Dim drCities() As System.Data.DataRow = AccomodationDS.istCity.Select("city_UniId = " & ParentTableCM.Current("accom_city_UniId").ToString)

        If drCities.Length > 0 Then
            drCity = drCities(0)

            CountryView.RowFilter = "country_UniId = 0 OR cont_UniId = " & drCity.cont_UniId.ToString
            RegionView.RowFilter = "region_UniId = 0 OR country_UniId = " & drCity.country_UniId.ToString
            CityView.RowFilter = "city_UniId = 0 OR region_UniId = " & drCity.region_UniId.ToString

            ' Values are assigned from city up to continent, after the filters are in place, so
            ' each combo already lists the value it receives.
            n_accom_city_UniId.SelectedValue = drCity.city_UniId
            n_accom_region_UniId.SelectedValue = drCity.region_UniId
            n_accom_country_UniId.SelectedValue = drCity.country_UniId
            n_accom_cont_UniId.SelectedValue = drCity.cont_UniId
        End If

        n_accom_country_UniId.EndUpdate()
        n_accom_region_UniId.EndUpdate()
        n_accom_city_UniId.EndUpdate()

    End Sub

    Private Sub c_accom_Code_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_accom_Code.Leave
        If c_accom_Code.Text <> "" Then
            ErrorProvider.SetError(c_accom_Code, "")
        End If
    End Sub

    Private Sub n_accom_accomcat_UniId_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_accom_accomcat_UniId.Leave
        ' Each combo Leave handler clears its error only once a non-placeholder value is chosen.
        If Not n_accom_accomcat_UniId.SelectedValue = 0 Then
            ErrorProvider.SetError(n_accom_accomcat_UniId, "")
        End If
    End Sub

    Private Sub n_accom_city_UniId_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_accom_city_UniId.Leave
        If Not n_accom_city_UniId.SelectedValue = 0 Then
            ErrorProvider.SetError(n_accom_city_UniId, "")
        End If
    End Sub

    Private Sub n_accom_accomtype_UniId_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_accom_accomtype_UniId.Leave
        If Not n_accom_accomtype_UniId.SelectedValue = 0 Then
            ErrorProvider.SetError(n_accom_accomtype_UniId, "")
        End If
    End Sub

    ''' <summary>
    ''' Adds a new room type row through the binding manager and opens the tab page's input
    ''' controls, with focus on the room type combo.
    ''' </summary>
    Private Sub AddNewRoomTypeBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewRoomTypeBTN.Click
        OpenInputRoomtype()

        RoomTypeCM.AddNew()
        OpenCloseInput(AccomRoomType_TabPage, True, "INPUT", "CONTROL")
        n_accroomtype_roomtype_UniId.Focus()
    End Sub

    ''' <summary>
    ''' Same as adding but without AddNew, so the current room type row is edited in place.
    ''' </summary>
    Private Sub ModifyRoomTypeBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyRoomTypeBTN.Click
        OpenInputRoomtype()

        OpenCloseInput(AccomRoomType_TabPage, True, "INPUT", "CONTROL")
        n_accroomtype_roomtype_UniId.Focus()
    End Sub

    Private Sub DeleteRoomTypeBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteRoomTypeBTN.Click
        ' For a record being inserted, the database cannot yet hold contingents, reservations or
        ' program services for its room types, so those checks run only outside Insert.
        If FormState <> FormStates.Insert Then
            ' Active contingent rows that refer to this room type block its removal before the
            ' user is even asked to confirm.
            If ExecuteScalar("SELECT COUNT(*)" & vbCrLf & _
                             "FROM istAccomRoomType, istAccomodationCont" & vbCrLf & _
                             "WHERE accomcont_SysActive = 1" & vbCrLf & _
                             "AND accomroomtype_UniId = accomcont_accomroomtype_UniId" & vbCrLf & _
                             "AND accomroomtype_UniId = " & CInt(RoomTypeCM.Current("accomroomtype_UniId")).ToString, Nothing, False) <> 0 Then

                MsgBox(GetMessage(246), MsgBoxStyle.Information, "Szállás")

                Exit Sub

            End If
        End If

        ' The confirmation defaults to No (DefaultButton2), so pressing Enter keeps the row.
        If MsgBox(GetMessage(171), MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, Me.Text) = MsgBoxResult.No Then Exit Sub

        If FormState <> FormStates.Insert AndAlso _
            IsAccomRoomtypeOnReservation(CType(RoomTypeCM.Current, DataRowView).Item("accomroomtype_UniId")) Then
            MsgBox(MSG_ACCOMROOMTYPE_IS_ON_RESERVATION, MsgBoxStyle.Information, "Szállás")
        Else

            If FormState <> FormStates.Insert AndAlso _
                IsAccomRoomtypeOnProgramService(CType(RoomTypeCM.Current, DataRowView).Item("accomroomtype_UniId")) Then
                MsgBox(MSG_ACCOMROOMTYPE_IS_ON_PROGRAMSERVICE, MsgBoxStyle.Information, "Szállás")
            Else

                ' Deleting the current row view removes it from the child table; the change
                ' reaches the database only with the parent's save.
                RoomTypeCM.Current.Delete()

                ' Once no room type rows remain there is nothing to modify or delete. Save will
                ' also refuse the record until one is added again.
                If RoomTypeCM.Count = 0 Then
                    ModifyRoomTypeBTN.Enabled = False
                    DeleteRoomTypeBTN.Enabled = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Discards the pending room-type edit, or the row added by AddNew, and closes the input
    ''' controls again.
    ''' </summary>
    Private Sub CancelRoomTypeBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelRoomTypeBTN.Click
        ErrorProvider.SetError(n_accroomtype_roomtype_UniId, "")

        CloseInputRoomType()

        RoomTypeCM.CancelCurrentEdit()
        OpenCloseInput(AccomRoomType_TabPage, False, "INPUT", "CONTROL")
    End Sub

End Class
