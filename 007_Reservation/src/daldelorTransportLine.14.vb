' Maintains transport lines and the stations, departures, head counts and timetables that belong
' to them. Initialization registers the search columns, the lookup lists and the parent and child
' data adapters, and takes one CurrencyManager per child view from the form's BindingContext. The
' form-state handler then opens or closes the child sections. Save checks the line's required
' fields and its child counts before the base form writes anything. Delete refuses a line that the
' two lookups find in use, and the partner buttons, context commands and the Paste handler set or
' clear the line's client.
Imports CaltaVik.Globals
Imports CaltaVik.EventArgs
Imports CaltaVik.Enums
Imports Finance
Imports C1.Win.C1Command

Partial Public Class daldelorTransportLine
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' Its Count decides whether the timetable Modify and Delete buttons are enabled when the form
    ''' enters editing.
    ''' </summary>
    Private WithEvents transTimeTableCM As CurrencyManager

    ''' <summary>
    ''' Shown and the delete cancelled when IsTransportLineOnReservation finds the current line;
    ''' checked before the group condition.
    ''' </summary>
    Private Const MSG_TRANSPORTLINE_ON_RESERVATION As String = "A járat foglaláshoz tartozik, ezért nem törölhető!"
    ''' <summary>
    ''' Shown only when the line is not on a reservation but IsTransportLineInGroup finds it.
    ''' </summary>
    Private Const MSG_TRANSPORTLINE_IN_TRANSCONT As String = "A járat járatcsoportban van ezért nem törölhető!"

    ''' <summary>
    ''' Its Count gates the station Modify and Delete buttons, and Save requires at least two
    ''' stations.
    ''' </summary>
    Private WithEvents TransStationCM As CurrencyManager

#Region "Form creation"

    ' Initialization
    Private Sub daldelorTransportLine__InitializeDataForm() Handles Me._InitializeDataForm

        ' Mono: a tab page takes the form's binding context unannounced when a grid on it asks for its own,
        ' and the fields on it then never bind to their records (a line opened with its departures showed
        ' blank departure fields, and saved what AddNew gave); each field is handed the form's context.
        ' Mono: a DataGrid with no window yet (on a page not shown) refuses the row its list moves to, and the
        ' list stops before telling it of its rows (the first line opened in the main window showed an error
        ' report and empty departures); each grid gets its window before the rows come.
        For Each Page As TabPage In TabControl1.TabPages
            ' Page.Controls holds only the direct children of each page, so controls nested in a
            ' group box or panel on the page are not reached by this loop.
            For Each c As Control In Page.Controls
                ' Reading Handle is what creates a grid's window; every other control gets the
                ' form's BindingContext, the same one the currency managers below come from.
                If TypeOf c Is DataGrid Then c.Handle.ToString() Else c.BindingContext = BindingContext
            Next
        Next

        ' --- Navigation button setup
        SetNaviButtons(True, GetAccess(72, Nothing), _
                      GetAccess(72, Nothing), GetAccess(72, Nothing), _
                      True, False, True)

        ' --- Declare search fields (with column headers) and data fields (for data access)
        InitSearch(New String() {"ID", "Járatszám", "Járatnév", "Járatkód", _
            "Oda", "Vissza"}, New String() {"transline_UniId", "transline_Number", "transline_Name", _
            "transline_Code", "transline_There", "transline_Back"}, _
            New Short() {0, 100, 100, 100, 100, 100})


        ' Each lookup gets one extra row whose values match the query's columns in count. Here two
        ' columns take {0, text}, the region query's three columns take three values, and so on up
        ' to five for airports.
        AddAssistantView("SELECT country_UniId, country_NameHUN" _
                        & " FROM istCountry" _
                        & " WHERE country_SysActive = 1" _
                        & " ORDER BY country_NameHUN" _
                        , TransportLineDS.istCountry, New Object() {0, "--- Üres ---"})

        ' Joined to istCountry, a region is listed only while both it and its country are active.
        AddAssistantView("SELECT region_UniId, region_Name, country_UniId" _
                        & " FROM istRegion, istCountry" _
                        & " WHERE region_country_UniId = country_UniId" _
                        & " AND country_SysActive = 1" _
                        & " AND region_SysActive = 1" _
                        & " ORDER BY region_Name" _
                        , TransportLineDS.istRegion, New Object() {0, "--- Üres ---", 0})

        ' A city is listed only if it, its region and its country are all active.
        AddAssistantView("SELECT city_UniId, city_Name, region_UniId, country_UniId" _
                        & " FROM istCity, istRegion, istCountry" _
                        & " WHERE country_UniId = region_country_UniId" _
                        & " AND region_UniId = city_region_UniId" _
                        & " AND country_SysActive = 1" _
                        & " AND region_SysActive = 1" _
                        & " AND city_SysActive = 1" _
                        & " ORDER BY city_Name" _
                        , TransportLineDS.istCity, New Object() {0, "--- Üres ---", 0, 0})

        ' Airports are filtered through the full city, region and country chain, and are sorted by
        ' city name, not airport name.
        AddAssistantView("SELECT airport_UniId, airport_Name, city_UniId, region_UniId, country_UniId" _
                        & " FROM istAirport, istCity, istRegion, istCountry" _
                        & " WHERE airport_city_UniId = city_UniId" _
                        & " AND airport_SysActive = 1" _
                        & " AND country_UniId = region_country_UniId" _
                        & " AND region_UniId = city_region_UniId" _
                        & " AND country_SysActive = 1" _
                        & " AND region_SysActive = 1" _
                        & " AND city_SysActive = 1" _
                        & " ORDER BY city_Name" _
                        , TransportLineDS.istAirport, New Object() {0, "--- Üres ---", 0, 0, 0})

        ' Only active transport types whose transtype_Severally is 0 are offered.
        AddAssistantView("SELECT transtype_UniId, transtype_Name" _
                        & " FROM istTransportType" _
                        & " WHERE transtype_SysActive = 1 AND transtype_Severally = 0" _
                        & " ORDER BY transtype_Name" _
                        , TransportLineDS.istTransportType, New Object() {0, "--- Üres ---"})

        ' The bus-type query comes from SqlBusType, and its extra row carries five values, the
        ' last being False.
        AddAssistantView(SqlBusType _
                        , TransportLineDS.istBusType, New Object() {0, "--- Üres ---", 0, 0, False})


        ' -- Transport group
        AddAssistantView("SELECT transgroup_UniId, transgroup_Name" _
                        & " FROM istTransportGroup" _
                        & " WHERE transgroup_SysActive = 1" _
                        & " ORDER BY transgroup_Name" _
                        , TransportLineDS.istTransportGroup, "", -1)

        ' --- Declare master data source
        TransLineGrid.DataSource = Nothing
        ' TransLineDA fills the parent rows. TransLineGrid is detached first so that
        ' ShowListWhileBrowsing can attach it to the list.
        SetParentDataSource(TransLineDA, "transline_Number", "")
        ShowListWhileBrowsing(TransLineGrid, TabControl1)

        ' --- Declare child data source: child table, data adaptor, foreign key field in child table
        AddChildDataSource(TransportLineDS.istTransportCont, TransContDA, "transline_UniId", "transcont_transline_UniId", True)
        ' The station and departure sources are registered with True and the other five with
        ' False. All seven link to the parent through transline_UniId.
        AddChildDataSource(TransportLineDS.istTransportStation, TransStationDA, "transline_UniId", "transStation_transline_UniId", True)
        ' Stage and stage-group rows link through transstation_transline_UniId, and head counts
        ' through transcont_transline_UniId, not through columns named after their own tables.
        AddChildDataSource(TransportLineDS.istTransportStage, TransStageDA, "transline_UniId", "transstation_transline_UniId", False)
        AddChildDataSource(TransportLineDS.istTransportStageGroup, TransStageGroupDA, "transline_UniId", "transstation_transline_UniId", False)
        AddChildDataSource(TransportLineDS.istTransportHeadCount, TransHeadCountDA, "transline_UniId", "transcont_transline_UniId", False)
        AddChildDataSource(TransportLineDS.istTransportTimeTable, TransTimeTableDA, "transline_UniId", "ttt_transline_UniId", False)
        AddChildDataSource(TransportLineDS.istTransportTimeTableDetail, TransTimeTableDetailDA, "transline_UniId", "tttdet_transline_UniId", False)

        ' Set currency managers
        TransStationCM = BindingContext(TransStationView)
        ' These managers share the form's BindingContext with the fields, so each one tracks the
        ' same current row the bound controls show.
        TransContCM = BindingContext(TransContView)
        transHeadCountCM = BindingContext(TransHeadCountView)
        busTypeCM = BindingContext(TransStation_BusTypeView)
        transTimeTableCM = BindingContext(TransTimeTableView)
        transTimeTableDetailCM = BindingContext(TransTimeTableDetailView)

        ' The departure adapter's three date parameters are set from the main window's reservation
        ' period setting before any child data is loaded.
        Select Case MdiParent.ReservationYearType
            ' Filter type 0, with both dates set to the same fixed value.
            Case 2
                TransContDA.SelectCommand.Parameters("@DateFilterType").Value = 0
                TransContDA.SelectCommand.Parameters("@DateFrom").Value = "01/01/1900"
                TransContDA.SelectCommand.Parameters("@DateTo").Value = "01/01/1900"

            ' Filter type 1, with today's date as the start.
            Case 1
                TransContDA.SelectCommand.Parameters("@DateFilterType").Value = 1
                TransContDA.SelectCommand.Parameters("@DateFrom").Value = DateAndTime.Now.Date
                TransContDA.SelectCommand.Parameters("@DateTo").Value = "01/01/1900"

            ' Filter type 1 again, but the start comes from the main window's ReservationFrom.
            Case 4 ' Ezutan
                TransContDA.SelectCommand.Parameters("@DateFilterType").Value = 1
                TransContDA.SelectCommand.Parameters("@DateFrom").Value = CDate(MdiParent.ReservationFrom)
                TransContDA.SelectCommand.Parameters("@DateTo").Value = "01/01/1900"

            ' Filter type 2, with both bounds taken from the main window's ReservationFrom and
            ' ReservationTo.
            Case 3 ' Idoszak
                TransContDA.SelectCommand.Parameters("@DateFilterType").Value = 2
                TransContDA.SelectCommand.Parameters("@DateFrom").Value = CDate(MdiParent.ReservationFrom)
                TransContDA.SelectCommand.Parameters("@DateTo").Value = CDate(MdiParent.ReservationTo)

            ' Filter type 2, with a whole year built as month-first text. For a ReservationYear of
            ' Y the range runs from "01/01/Y" to "12/31/Y".
            Case 5
                TransContDA.SelectCommand.Parameters("@DateFilterType").Value = 2
                TransContDA.SelectCommand.Parameters("@DateFrom").Value = "01/01/" & MdiParent.ReservationYear
                TransContDA.SelectCommand.Parameters("@DateTo").Value = "12/31/" & MdiParent.ReservationYear
        End Select

        ClearErrors()

        ' Also called from the Canceled handler, so the timetable starts out and returns to the
        ' same state.
        AddDefaultTransTimeTableRow()

    End Sub

    ' FormStateChanged
    Private Sub daldelorTransportLine__FormStateChanged(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles Me._FormStateChanged

        ' Only these three groups of states are handled, and any other state leaves the buttons as
        ' they are.
        Select Case e.FormState
            Case FormStates.Normal, FormStates.NoData

                ' --- Close inputs and disable the child buttons; a station or departure left open by the line's Mégse is closed with it.
                If TransStation_State = FormStates.Inserting Or TransStation_State = FormStates.Modifing Then CloseInputTransStation()
                ' The departure inputs are closed before the page's inputs are shut wholesale, so
                ' an open departure edit is ended through its own routine.
                If TransCont_State = FormStates.Inserting Or TransCont_State = FormStates.Modifying Then CloseInputCont()
                CaltaVik.Globals.OpenCloseInput(TransStation_TabPage, False, "INPUT", "CONTROL")
                TransStation_AddNewBTN.Enabled = False
                TransStation_ModifyBTN.Enabled = False
                TransStation_DeleteBTN.Enabled = False

                TransTimeTable_AddNewBTN.Enabled = False
                TransTimeTable_ModifyBTN.Enabled = False
                TransTimeTable_DeleteBTN.Enabled = False

                TransCont_AddNewBTN.Enabled = False
                TransCont_ModifyBTN.Enabled = False
                TransCont_MultipleBTN.Enabled = False
                TransCont_DeleteBTN.Enabled = False
                ' The departures grid's "deleted" column can be ticked only while the line is
                ' being edited or added.
                TransContGrid.TableStyles(0).GridColumnStyles("deleted").ReadOnly = True

            Case FormStates.Editing, FormStates.AddNew
                ' The departure's fields open through its own Hozzáadás or Módosítás.
                CaltaVik.Globals.OpenCloseInput(Me.TransCont_TabPage, False, "INPUT", "CONTROL")
                ' Adding is always allowed in edit, but Modify and Delete are enabled only when
                ' the child list already has a row. For example, a new line with no stations gets
                ' only the station Add button.
                TransStation_AddNewBTN.Enabled = True
                If TransStationCM.Count > 0 Then
                    TransStation_ModifyBTN.Enabled = True
                    TransStation_DeleteBTN.Enabled = True
                End If

                TransTimeTable_AddNewBTN.Enabled = True
                If transTimeTableCM.Count > 0 Then
                    TransTimeTable_ModifyBTN.Enabled = True
                    TransTimeTable_DeleteBTN.Enabled = True
                End If

                TransCont_AddNewBTN.Enabled = True
                If TransContCM.Count > 0 Then
                    TransCont_ModifyBTN.Enabled = True
                    TransCont_MultipleBTN.Enabled = True
                    TransCont_DeleteBTN.Enabled = True
                End If


                ' --- Set TabPage to the first and focus to the first desired field
                TabControl1.SelectedTab = TransLine_TabPage
                c_transline_Number.Focus()
                ' Called again from the tab handler, so the passenger-related controls follow both
                ' state and page changes.
                SetControlsStateOnPassengers()
                TransContGrid.TableStyles(0).GridColumnStyles("deleted").ReadOnly = False

                Exit Select

            ' 0 selects the extra row with key 0 that the transport-type lookup was given, which
            ' Save then rejects with message 189 until a real type is picked.
            Case FormStates.AddNewChild
                n_transline_transtype_UniId.SelectedValue = 0
                c_transline_Number.Focus()
        End Select


    End Sub


    ''' <summary>
    ''' Save sets this error when the number is empty. Leaving the field filled clears it, but
    ''' emptying the field again does not set it.
    ''' </summary>
    Private Sub c_transline_Number_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_transline_Number.Validated
        If c_transline_Number.Text <> "" Then
            ErrorProvider.SetError(c_transline_Number, "")
        End If
    End Sub

    Private Sub c_transline_Name_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_transline_Name.Validated
        If c_transline_Name.Text <> "" Then
            ErrorProvider.SetError(c_transline_Name, "")
        End If
    End Sub

    Private Sub n_transline_trans_UniId_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_transline_transtype_UniId.Validated
        ' 0 is the key of the lookup's extra row, the same value Save treats as missing.
        If n_transline_transtype_UniId.SelectedValue <> 0 Then
            ErrorProvider.SetError(n_transline_transtype_UniId, "")
        End If
    End Sub

    Private Sub daldelorTransportLine__Canceled() Handles Me._Canceled
        ' Clears the same four error marks that Save can set, so a cancelled edit leaves no
        ' markers behind.
        ErrorProvider.SetError(c_transline_Name, "")
        ErrorProvider.SetError(n_transline_transtype_UniId, "")
        ErrorProvider.SetError(c_transline_Number, "")
        ErrorProvider.SetError(c_client_Name, "")

        ' The timetable and its detail grid are reloaded before the default timetable row is added
        ' again.
        RefreshTransTimeTableView()
        Me.RefreshDgTimeTableDetail()
        AddDefaultTransTimeTableRow()
    End Sub

#End Region

    ''' <summary>
    ''' Each check sets its own error and cancels without returning, so every missing field is
    ''' marked in one attempt.
    ''' </summary>
    Private Sub daldelorTransportLine__Save(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Save
        ' The departure last shown stays in edit; ended, it takes the line's key with the others.
        TransContCM.EndCurrentEdit()

        ' The current departure is ended before these checks run, so an edit in progress is
        ' counted by TransContCM.
        If ParentTableCM.Current("transline_Number") = "" Then
            ErrorProvider.SetError(c_transline_Number, CaltaVik.Globals.GetMessage(88))
            e.Cancel = True
        End If
        If ParentTableCM.Current("transline_Name") = "" Then
            ErrorProvider.SetError(c_transline_Name, CaltaVik.Globals.GetMessage(188))
            e.Cancel = True
        End If
        If ParentTableCM.Current("transline_client_TechId") = 0 Then
            ErrorProvider.SetError(c_client_Name, CaltaVik.Globals.GetMessage(241))
            e.Cancel = True
        End If

        If ParentTableCM.Current("transline_transtype_UniId") = 0 Then
            ErrorProvider.SetError(n_transline_transtype_UniId, CaltaVik.Globals.GetMessage(189))
            e.Cancel = True
        End If

        ' Only one message box appears: the station count is checked only when at least one
        ' departure exists. For example, one departure and one station gives message 327, while no
        ' departures gives 328 whatever the station count.
        If TransContCM.Count = 0 Then
            MsgBox(CaltaVik.Globals.GetMessage(328), MsgBoxStyle.Exclamation, Me.Text)
            e.Cancel = True
        ElseIf TransStationCM.Count < 2 Then
            MsgBox(CaltaVik.Globals.GetMessage(327), MsgBoxStyle.Exclamation, Me.Text)
            e.Cancel = True
        End If

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Outside editing or adding, changing tabs leaves GroupBox3 as it is.
        If FormState = CaltaVik.Enums.FormStates.Editing Or FormState = CaltaVik.Enums.FormStates.AddNew Then
            If TabControl1.SelectedTab Is TransLine_TabPage Then
                ' The inputs in GroupBox3 are open only while the line's own page is shown.
                CaltaVik.Globals.OpenCloseInput(GroupBox3, True, "INPUT", "CONTROL")
            Else
                CaltaVik.Globals.OpenCloseInput(GroupBox3, False, "INPUT", "CONTROL")
            End If
            SetControlsStateOnPassengers()
        End If
    End Sub

    Private Sub daldelorTransportLine__Delete(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Delete

        ' The reservation check runs first, and the group check runs only if the line is not on a
        ' reservation.
        If IsTransportLineOnReservation(CInt(CType(ParentTableCM.Current, System.Data.DataRowView)("transline_UniId"))) Then
            e.Cancel = True
            MsgBox(MSG_TRANSPORTLINE_ON_RESERVATION, MsgBoxStyle.Information, "Közlekedési járat")
        ElseIf IsTransportLineInGroup(CInt(CType(ParentTableCM.Current, System.Data.DataRowView)("transline_UniId"))) Then
            e.Cancel = True
            MsgBox(MSG_TRANSPORTLINE_IN_TRANSCONT, MsgBoxStyle.Information, "Közlekedési járat")
        End If

        ' The confirmation text is assigned whether or not a check above cancelled the delete.
        e.ConfirmMessage = GetMessage(195)
    End Sub

    Private Sub PartnerBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartnerBTN.Click
        Dim ismt As daldelorClient
        ' With no client set (TechId 0) the button opens a new client form with this form as its
        ' caller. Otherwise it drops the partner menu 18 pixels below the button's top-left
        ' corner.
        If ParentTableCM.Current.Item("transline_client_TechId") = 0 Then
            ismt = New daldelorClient(ClientType.Self, FormTypes.MaintForm)
            MdiParent.FormBirth(ismt, Me)
        Else
            PartnerMenu.ShowContextMenu(PartnerBTN, New System.Drawing.Point(0, 18))
        End If
    End Sub

    Private Sub isftransportLine__Paste(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles Me._Paste
        ' Copies the picked client's name and key into the current line and clears the client
        ' error that Save set.
        ParentTableCM.Current.Item("client_Name") = e.DataRowView.Item("client_Name")
        ParentTableCM.Current.Item("transline_client_TechId") = e.DataRowView.Item("client_TechId")
        ErrorProvider.SetError(c_client_Name, "")
        ' Refresh pushes the changed row values to the bound controls.
        ParentTableCM.Refresh()
    End Sub

    Private Sub Insert_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Insert_Command.Click
        ' Opens the same client form as PartnerBTN does when the line has no client.
        Dim ismt As New daldelorClient(ClientType.Self, FormTypes.MaintForm)
        MdiParent.FormBirth(ismt, Me)

    End Sub
    Private Sub Delete_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Delete_Command.Click
        ' Blanking the client sets TechId back to 0, so the next Save rejects the line with
        ' message 241 and PartnerBTN opens the client form again.
        ParentTableCM.Current("client_Name") = ""
        ParentTableCM.Current("transline_client_TechId") = 0
        ParentTableCM.Refresh()
    End Sub

End Class
