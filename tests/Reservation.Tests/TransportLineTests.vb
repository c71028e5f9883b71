Imports Xunit

Partial Public Class MasterDataTests

    ''' <summary>
    ''' Opens the transport line screen under the main program's own period setting (year type 1:
    ''' departures from today) and adds a line with its number, name, type and partner.
    ''' </summary>
    Private Sub NewTransportLine(ByVal Number As String)
        If IsNothing(Host) Then
            Host = New ReservationHost
            Host.ReservationYearType = 1
            Host.Show()
        End If
        If IsNothing(Screen) OrElse Screen.IsDisposed Then Birth(New Reservation.daldelorTransportLine)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
        Enter("c_transline_Number", Number)
        Enter("c_transline_Name", "Budapest - Siófok " & Number)
        Enter("n_transline_transtype_UniId", 2)
        Dim Client As New DataTable
        Client.Columns.Add("client_TechId", GetType(Integer))
        Client.Columns.Add("client_Name", GetType(String))
        Client.Rows.Add(1, "Balaton Busz Kft.")
        Screen.Pasted(Me, New CaltaVik.EventArgs.InsertEventArg(False, Client.DefaultView(0), Nothing, True))
    End Sub

    ''' <summary>Shows the tab page that holds the button, as the user does, and clicks it.</summary>
    Private Sub ClickOnTab(ByVal Name As String)
        ShowTab(Name)
        Click(Name)
    End Sub

    Private Sub ShowTab(ByVal Name As String)
        Dim c As Control = Field(Name)
        While Not IsNothing(c) AndAlso Not TypeOf c Is TabPage
            c = c.Parent
        End While
        If Not IsNothing(c) Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
        Application.DoEvents()
    End Sub

    ''' <summary>The user clicks row 2 of the grid on its tab page: the grid's list stands on it.</summary>
    Private Sub ClickSecondRow(ByVal Name As String)
        ShowTab(Name)
        Dim Grid As DataGrid = CType(Field(Name), DataGrid)
        ClickRow(Grid, 1)
        Assert.Equal(1, Grid.BindingContext(Grid.DataSource, Grid.DataMember).Position)
    End Sub

    Private Sub AddStation(ByVal Region As Integer, ByVal City As Integer)
        ClickOnTab("TransStation_AddNewBTN")
        Enter("n_transstation_country_UniId", 1)
        Enter("n_transstation_region_UniId", Region)
        Enter("n_transstation_city_UniId", City)
        ClickOnTab("TransStation_SaveBTN")
    End Sub

    Private Sub AddTimeTableAndDeparture()
        ClickOnTab("TransTimeTable_AddNewBTN")
        Enter("tbTtt_Name", "Nyári menetrend")
        ClickOnTab("TransTimeTable_SaveBTN")
        AddDeparture(7)
    End Sub

    Private Sub AddDeparture(ByVal Days As Integer)
        ClickOnTab("TransCont_AddNewBTN")
        Enter("transcont_DateTimeFrom", Today.AddDays(Days).AddHours(8))
        Enter("transcont_DateTimeTo", Today.AddDays(Days).AddHours(11))
        Enter("transcont_Amount", 49)
        Enter("n_transcont_bustype_UniId", 1)
        Combo("cbTtt_UniId").SelectedIndex = Combo("cbTtt_UniId").Items.Count - 1
        Enter("cbTtt_UniId", Nothing)
        ClickOnTab("TransCont_SaveBTN")
    End Sub

    Private Function Count(ByVal Table As String, ByVal Where As String) As Integer
        Return CInt(Scalar("SELECT COUNT(*) FROM " & Table & " WHERE " & Where))
    End Function

    <Fact>
    Public Sub TransportLineWithStationsDepartureAndTimetableIsSavedAndFoundAgain()
        Sql.Execute("INSERT INTO istClient (client_TechId, client_SysActive, client_Name, client_Active, client_Supplier) VALUES (1, 1, @p0, 1, 1)", "Balaton Busz Kft.")
        ' A station begun, the line's Mégse, then Új: the station panel is closed, and stations are added below.
        NewTransportLine("101")
        ClickOnTab("TransStation_AddNewBTN")
        Press(NavigatorEventTypes.Edit, NavigatorButtons.CancelSaveBTN)
        ' So is a departure begun.
        NewTransportLine("101")
        ClickOnTab("TransCont_AddNewBTN")
        Press(NavigatorEventTypes.Edit, NavigatorButtons.CancelSaveBTN)
        NewTransportLine("101")
        ' A click into each empty grid, then Tab and Tab again, end nothing, nor does Tab through the page from its tab
        ' (no departure yet); Hozzáadás then adds the lines.
        Dim Tabs As TabControl = CType(Field("TabControl1"), TabControl)
        For Each Grid As String In New String() {"TransStationGrid", "dgTimeTableDetail", "TransContGrid"}
            ShowTab(Grid)
            Dim Page As Drawing.Rectangle = Tabs.GetTabRect(Tabs.SelectedIndex)
            ClickAt(Field(Grid))
            PressTab(Screen.ActiveControl)
            PressTab(Screen.ActiveControl)
            ClickAt(Tabs, New Drawing.Point(Page.Left + 5, Page.Top + 5))
            For i As Integer = 1 To 8
                PressTab(Screen.ActiveControl)
            Next
        Next
        AddStation(1, 1)
        AddStation(2, 2)
        AddTimeTableAndDeparture()
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, Screen.FormState)

        Dim Line As Integer = CInt(Scalar("SELECT transline_UniId FROM istTransportLine WHERE transline_Number = '101'"))
        Dim OfLine As String = " = " & Line.ToString
        Assert.Equal(2, Count("istTransportStation", "transstation_SysActive = 1 AND transstation_transline_UniId" & OfLine))
        Assert.Equal(1, Count("istTransportStage", "transstage_SysActive = 1"))
        ' The departure runs by the line's timetable, whose station times name the line's stations.
        Assert.Equal(1, Count("istTransportCont INNER JOIN istTransportTimeTable ON transcont_ttt_UniId = ttt_UniId", "ttt_transline_UniId" & OfLine & " AND transcont_Amount = 49"))
        Assert.Equal(2, Count("istTransportTimeTableDetail INNER JOIN istTransportStation ON tttdet_transstation_UniId = transstation_UniId", "transstation_transline_UniId" & OfLine))

        Screen.NoConfirmOnClose = True
        Screen.Close()
        Birth(New Reservation.daldelorTransportLine)
        Assert.Equal("101", CStr(Screen.ParentTableCM.Current("transline_Number")))
        Dim Stations As DataGrid = CType(Field("TransStationGrid"), DataGrid)
        Assert.Equal(2, Stations.BindingContext(Stations.DataSource, Stations.DataMember).Count)
        ' The only line, clicked in the list and deleted (the list unbound as the focus leaves it); a new line is saved.
        ClickRow(CType(Field("TransLineGrid"), DataGrid), 0)
        Answer(DialogResult.Yes)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.DeleteBTN)
        Assert.Equal(0, Screen.ParentView.Count)
        ' With two timetables, the station times of both name the new stations.
        NewTransportLine("106")
        AddStation(1, 1)
        AddStation(2, 2)
        AddTimeTableAndDeparture()
        ClickOnTab("TransTimeTable_AddNewBTN")
        Enter("tbTtt_Name", "Téli menetrend")
        ClickOnTab("TransTimeTable_SaveBTN")
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal(1, Count("istTransportLine", "transline_SysActive = 1 AND transline_Number = '106'"))
        Dim Details As String = "transstation_transline_UniId = " & Scalar("SELECT transline_UniId FROM istTransportLine WHERE transline_Number = '106'").ToString
        Assert.Equal(4, Count("istTransportTimeTableDetail INNER JOIN istTransportStation ON tttdet_transstation_UniId = transstation_UniId", Details))
        ' A third station, then a timetable's Módosítás and Mégse: both timetables keep their times for it.
        Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
        AddStation(1, 1)
        ClickOnTab("TransTimeTable_ModifyBTN")
        ClickOnTab("TransTimeTable_CancelBTN")
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal(6, Count("istTransportTimeTableDetail INNER JOIN istTransportStation ON tttdet_transstation_UniId = transstation_UniId", Details))
    End Sub

    <Fact>
    Public Sub TwoDeparturesOfANewLineAreSavedWithItsKey()
        Sql.Execute("INSERT INTO istClient (client_TechId, client_SysActive, client_Name, client_Active, client_Supplier) VALUES (1, 1, @p0, 1, 1)", "Balaton Busz Kft.")
        NewTransportLine("104")
        AddStation(1, 1)
        AddStation(2, 2)
        AddTimeTableAndDeparture()
        AddDeparture(14)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, Screen.FormState)
        Dim Line As Integer = CInt(Scalar("SELECT transline_UniId FROM istTransportLine WHERE transline_Number = '104'"))
        Assert.Equal(2, Count("istTransportCont", "transcont_transline_UniId = " & Line.ToString))
        Screen.NoConfirmOnClose = True
        Screen.Close()
        ' Reopened as the first screen of a new main window (as after a restart), with no error report on the way.
        Dim Reports As New List(Of Exception)
        Dim Report As Threading.ThreadExceptionEventHandler = Sub(s, e) Reports.Add(e.Exception)
        AddHandler Application.ThreadException, Report
        Host.Dispose()
        Host = Nothing
        Birth(New Reservation.daldelorTransportLine)
        RemoveHandler Application.ThreadException, Report
        Assert.Empty(Reports)
        Dim Departures As DataGrid = CType(Field("TransContGrid"), DataGrid)
        Assert.Equal(2, Departures.BindingContext(Departures.DataSource, Departures.DataMember).Count)
        ' On the reopened line the user chooses row 2 of its stations, timetable and departures by a click.
        ClickSecondRow("TransStationGrid")
        ClickSecondRow("dgTimeTableDetail")
        ClickSecondRow("TransContGrid")
        ' Departure 2's seats changed, a third one added and multiplied once (a week on).
        Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
        ClickOnTab("TransCont_ModifyBTN")
        Enter("transcont_Amount", 45)
        ClickOnTab("TransCont_SaveBTN")
        AddDeparture(21)
        Dim Dialog As New Timer With {.Interval = 100}
        AddHandler Dialog.Tick, Sub()
                                    For Each f As Form In Application.OpenForms
                                        If TypeOf f Is Reservation.istMultiply Then Dialog.Stop() : CType(f.Controls.Find("NumberOfTurn", True)(0), NumericUpDown).Value = 1 : CType(f.Controls.Find("OkBTN", True)(0), Button).PerformClick() : Exit For
                                    Next
                                End Sub
        Dialog.Start()
        ClickOnTab("TransCont_MultipleBTN")
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Dim Timetable As String = CStr(Scalar("SELECT MAX(ttt_UniId) FROM istTransportTimeTable WHERE ttt_transline_UniId = " & Line.ToString))
        Assert.Equal(4, Count("istTransportCont", "transcont_transline_UniId = " & Line.ToString & " AND transcont_ttt_UniId = " & Timetable))
        Assert.Equal(45 + 3 * 49, CInt(Scalar("SELECT SUM(transcont_Amount) FROM istTransportCont WHERE transcont_transline_UniId = " & Line.ToString)))
        Assert.Equal(45, CInt(Scalar("SELECT transcont_Amount FROM istTransportCont WHERE transcont_DateTimeFrom = '" & Today.AddDays(14).AddHours(8).ToString("yyyy-MM-dd HH:mm:ss") & "'")))
        Assert.Equal(1, Count("istTransportCont", "transcont_DateTimeFrom = '" & Today.AddDays(28).AddHours(8).ToString("yyyy-MM-dd HH:mm:ss") & "'"))
        ' Departure 2 (45 seats) ticked by a click, Törlés, Yes, then Ok: it is gone; the others keep their head counts.
        Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
        ShowTab("TransContGrid")
        ClickRow(Departures, 1, 0)
        ClickRow(Departures, 1, 0)
        Answer(DialogResult.Yes)
        ClickAt(Field("TransCont_DeleteBTN"))
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, Screen.FormState)
        Assert.Equal(3 * 49, CInt(Scalar("SELECT SUM(transcont_Amount) FROM istTransportCont WHERE transcont_SysActive = 1 AND transcont_transline_UniId = " & Line.ToString)))
        Assert.Equal(3, Count("istTransportHeadCount INNER JOIN istTransportCont ON transheadcount_transcont_UniId = transcont_UniId", "transheadcount_SysActive = 1 AND transcont_SysActive = 1 AND transcont_transline_UniId = " & Line.ToString))
        ' A timetable added on the reopened line: the current departure's box still shows the departure's timetable.
        Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
        ClickOnTab("TransTimeTable_AddNewBTN")
        Enter("tbTtt_Name", "Téli menetrend")
        ClickOnTab("TransTimeTable_SaveBTN")
        Assert.Equal(CInt(Timetable), CInt(Combo("cbTtt_UniId").SelectedValue))
    End Sub

    <Fact>
    Public Sub TransportGroupGetsTwoLines()
        For Each Number As String In New String() {"201", "202"}
            Sql.Execute("INSERT INTO istTransportLine (transline_transtype_UniId, transline_Name, transline_Number) VALUES (2, @p0, @p1)", "Busz " & Number, Number)
        Next
        Birth(New Reservation.daldelorTransportGroup)
        Dim Group As DataForm = Screen
        Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
        Enter("c_transgroup_Name", "Balatoni buszok")
        ' Tab from the name into the empty lines grid and Tab again, and a click into it and Tab, end nothing.
        ClickAt(Field("c_transgroup_Name"))
        PressTab(Field("c_transgroup_Name"))
        PressTab(Screen.ActiveControl)
        ClickAt(Field("TransContGrid"))
        PressTab(Screen.ActiveControl)
        For Each Line As Integer In New Integer() {0, 1}
            ' The group opens the line list as a picker, the user clicks a line; its Paste hands it back.
            Click("TransCont_AddNewBTN")
            Screen = Host.WhichForm
            Assert.IsType(Of Reservation.daldelorTransportLine)(Screen)
            Dim Lines As DataGrid = CType(Field("TransLineGrid"), DataGrid)
            ' Line 2 is chosen by Down after a click on line 1; Új then Mégse twice after it.
            ClickRow(Lines, 0)
            TypeKeys("{DOWN}")
            Assert.Equal(1, Screen.ParentTableCM.Position)
            For Each Button As NavigatorButtons In New NavigatorButtons() {NavigatorButtons.AddNewBTN, NavigatorButtons.CancelSaveBTN, NavigatorButtons.AddNewBTN, NavigatorButtons.CancelSaveBTN}
                Press(NavigatorEventTypes.Edit, Button)
            Next
            Assert.Equal(2, Screen.ParentTableCM.Count)
            ClickRow(Lines, Line)
            Press(NavigatorEventTypes.Close, NavigatorButtons.InsertBTN)
            Screen = Group
        Next
        ' Line 2 is chosen by a click, before the save and after it; the one clicked is removed.
        ClickSecondRow("TransContGrid")
        Assert.Equal("202", CStr(CType(Field("TransContGrid"), DataGrid)(1, 0)))
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, Screen.FormState)
        Assert.Equal(2, Count("istTransportLineGroup INNER JOIN istTransportGroup ON translinegroup_transgroup_UniId = transgroup_UniId", "translinegroup_SysActive = 1 AND transgroup_Name = 'Balatoni buszok'"))
        Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
        ClickSecondRow("TransContGrid")
        Click("TransCont_DeleteBTN")
        ' Line 1, left, is chosen by a click.
        ClickRow(CType(Field("TransContGrid"), DataGrid), 0)
        Assert.Equal(0, CType(Field("TransContGrid"), DataGrid).CurrentRowIndex)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal("201", CStr(Scalar("SELECT transline_Number FROM istTransportLineGroup INNER JOIN istTransportLine ON translinegroup_transline_UniId = transline_UniId WHERE translinegroup_SysActive = 1")))
    End Sub

    ''' <summary>After a new line is saved the list marks it, and the line clicked in the list is the one modified.</summary>
    <Fact>
    Public Sub LineClickedAfterANewLineIsSavedIsModified()
        Sql.Execute("INSERT INTO istClient (client_TechId, client_SysActive, client_Name, client_Active, client_Supplier) VALUES (1, 1, @p0, 1, 1)", "Balaton Busz Kft.")
        For Each Number As String In New String() {"100", "105"}
            NewTransportLine(Number)
            AddStation(1, 1)
            AddStation(2, 2)
            AddTimeTableAndDeparture()
            Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Next
        Dim Lines As DataGrid = CType(Field("TransLineGrid"), DataGrid)
        Assert.Equal(Screen.ParentTableCM.Position, Lines.CurrentRowIndex)
        ClickRow(Lines, 0, 0)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
        Enter("c_transline_Name", "Busz 100")
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal("Busz 100", CStr(Scalar("SELECT transline_Name FROM istTransportLine WHERE transline_Number = '100'")))
    End Sub

    <Fact>
    Public Sub LineWithOneStationIsRefused()
        Sql.Execute("INSERT INTO istClient (client_TechId, client_SysActive, client_Name, client_Active, client_Supplier) VALUES (1, 1, @p0, 1, 1)", "Balaton Busz Kft.")
        NewTransportLine("102")
        AddStation(1, 1)
        AddTimeTableAndDeparture()
        Answer(DialogResult.OK)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.AddNew, Screen.FormState)
        Assert.Equal(0, Count("istTransportLine", "transline_Number = '102'"))
    End Sub

    <Fact>
    Public Sub DepartureSeatsLeftBelowZeroAreTakenAsNone()
        NewTransportLine("103")
        ' Clicks into the empty stations, timetable-detail and departures grids, then on a tab, give no error report.
        Dim Reports As New List(Of Exception)
        Dim Report As Threading.ThreadExceptionEventHandler = Sub(s, e) Reports.Add(e.Exception)
        AddHandler Application.ThreadException, Report
        For Each Name As String In New String() {"TransStationGrid", "dgTimeTableDetail", "TransContGrid"}
            ShowTab(Name)
            ClickAt(Field(Name))
        Next
        Dim Tabs As TabControl = CType(Field("TabControl1"), TabControl)
        ClickAt(Tabs, New Drawing.Point(Tabs.GetTabRect(0).Left + 5, Tabs.GetTabRect(0).Top + 5))
        RemoveHandler Application.ThreadException, Report
        Assert.Empty(Reports)
        ClickOnTab("TransCont_AddNewBTN")
        Dim Seats As C1.Win.C1Input.C1NumericEdit = CType(Field("transcont_Amount"), C1.Win.C1Input.C1NumericEdit)
        Seats.Value = -5
        ' Leaving the field keeps it within the interval of its resources.
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Seats, New Object() {EventArgs.Empty})
        Assert.Equal(0, CInt(Seats.Value))
    End Sub

    ''' <summary>
    ''' A line with stage contingents and four stations loses its second station: the stage from the third station to the
    ''' fourth, now the second, is saved with number 2.
    ''' </summary>
    <Fact>
    Public Sub StageNumberFollowsTheStationsWhenOneIsDeleted()
        Sql.Execute("INSERT INTO istClient (client_TechId, client_SysActive, client_Name, client_Active, client_Supplier) VALUES (1, 1, @p0, 1, 1)", "Balaton Busz Kft.")
        NewTransportLine("108")
        CType(Field("transline_UseStageCont"), CheckBox).Checked = True
        Enter("transline_UseStageCont", Nothing)
        For Each Station As Integer In New Integer() {1, 2, 1, 2}
            AddStation(Station, Station)
        Next
        AddTimeTableAndDeparture()
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Dim Line As String = CStr(Scalar("SELECT transline_UniId FROM istTransportLine WHERE transline_Number = '108'"))
        Dim Stages As String = "istTransportStage INNER JOIN istTransportStation ON transstage_transstation_UniId_Departure = transstation_UniId"
        Assert.Equal(1, Count(Stages, "transstage_SysActive = 1 AND transstage_Number = 3 AND transstation_transline_UniId = " & Line))
        ' Reopened, the line's second station is clicked and deleted.
        Screen.NoConfirmOnClose = True
        Screen.Close()
        Birth(New Reservation.daldelorTransportLine)
        ClickSecondRow("TransStationGrid")
        Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
        Answer(DialogResult.Yes)
        ClickOnTab("TransStation_DeleteBTN")
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, Screen.FormState)
        Assert.Equal(1, Count(Stages, "transstage_SysActive = 1 AND transstage_Number = 2 AND transstation_transline_UniId = " & Line))
    End Sub

End Class
