Imports Xunit

Partial Public Class MasterDataTests

    ''' <summary>Adds a room type through the screen's room-type buttons, as a user does.</summary>
    Private Sub AddRoomType(ByVal RoomType As Integer, ByVal DateHandler As Boolean)
        ' The room-type buttons and fields sit on their tab page, which is selected first;
        ' DoEvents lets the page change run before the click.
        CType(Field("TabControl1"), TabControl).SelectedTab = CType(Field("AccomRoomType_TabPage"), TabPage)
        Application.DoEvents()
        Click("AddNewRoomTypeBTN")
        Enter("n_accroomtype_roomtype_UniId", RoomType)
        ' The date-handling checkbox is set directly and then passed to Enter with Nothing, the
        ' same pattern used below for accomcont_IsCont.
        CType(Field("accomroomtype_DateHandler"), CheckBox).Checked = DateHandler
        Enter("accomroomtype_DateHandler", Nothing)
        Click("SaveRoomTypeBTN")
    End Sub

    ''' <summary>
    ''' Depth-first search by the node's runtime type name, spelled AccomodationTreeNode; it returns
    ''' the first such node in tree order, or Nothing if there is none.
    ''' </summary>
    Private Function FindAccommodationNode(ByVal Nodes As TreeNodeCollection) As TreeNode
        For Each n As TreeNode In Nodes
            If n.GetType.Name = "AccomodationTreeNode" Then Return n
            Dim Found As TreeNode = FindAccommodationNode(n.Nodes)
            If Not IsNothing(Found) Then Return Found
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub AccommodationWithTwoRoomTypesAndAContingentIsBulkModified()
        ' Client 100, active and a supplier, is pasted below as the accommodation's partner.
        Sql.Execute("INSERT INTO istClient (client_TechId, client_SysActive, client_Name, client_Supplier, client_Active) VALUES (100, 1, @p0, 1, 1)", "Hotel Kft.")
        Birth(New Reservation.daldelorAccomodation)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
        Enter("c_accom_Name", "Hotel Aranyhíd")
        Enter("c_accom_Code", "ARH")
        ' The ids 1 and 2 entered here and below must exist in the lookups named by each field.
        Enter("n_accom_accomtype_UniId", 1)
        Enter("n_accom_accomcat_UniId", 2)
        Enter("n_accom_cont_UniId", 1)
        Enter("n_accom_country_UniId", 1)
        Enter("n_accom_region_UniId", 1)
        Enter("n_accom_city_UniId", 1)
        ' The pasted row needs only the client's TechId and name; Pasted receives it as a
        ' DataRowView from the table's default view.
        Dim Partner As DataTable = New DataTable
        Partner.Columns.Add("client_TechId", GetType(Integer))
        Partner.Columns.Add("client_Name", GetType(String))
        Partner.Rows.Add(100, "Hotel Kft.")
        Screen.Pasted(Screen, New CaltaVik.EventArgs.InsertEventArg(False, Partner.DefaultView(0), Nothing, False))
        ' Two date-handled room types, 1 and 2, are added; after the save below both must be
        ' active.
        AddRoomType(1, True)
        AddRoomType(2, True)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        ' FormState back in Browse shows that the save was not stopped.
        Assert.Equal(FormStates.Browse, Screen.FormState)
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM istAccomRoomType WHERE accomroomtype_SysActive = 1")))

        ' The contingent of the first room type: one day, then bulk-modified to an amount of 7.
        Click("ContBTN")
        ' ContBTN opens another screen; Screen is pointed at it through Host.WhichForm, so the
        ' helpers act on the contingent screen.
        Screen = Host.WhichForm
        Assert.IsType(Of Reservation.daldelorAccomodationCont)(Screen)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
        Enter("accomcont_Date", New Date(2027, 7, 1))
        CType(Field("accomcont_IsCont"), CheckBox).Checked = True
        Enter("accomcont_IsCont", Nothing)
        Enter("accomcont_Amount", 5)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, Screen.FormState)
        ' Only one contingent row exists, so the scalar reads that day's amount.
        Assert.Equal(5, CInt(Scalar("SELECT accomcont_Amount FROM istAccomodationCont")))
        ' The bulk dialog is modal: a timer fills it in (modify: contingent amount 7) and answers its question,
        ' once shown, with Yes (the watcher, which would answer it with OK, waits meanwhile; those of earlier
        ' tests are gone with them). A dialog still open after 30 s is cancelled: the test fails, not hangs.
        Dim Filled As Boolean = False
        ' The stopwatch measures the 30-second limit that the timer below checks.
        Dim Clock As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        ' It ticks every 50 ms; each tick handles at most one message box or fill, as the Exit For
        ' lines show.
        Dim t As New Timer
        t.Interval = 50
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   ' A message box is recognised by its type name and an error
                                   ' report by its type; before the limit it is answered Yes,
                                   ' afterwards No.
                                   If (f.GetType.Name = "MessageBoxForm" OrElse TypeOf f Is CaltaVik.ErrorForm) AndAlso f.Visible Then
                                       f.DialogResult = IIf(Clock.Elapsed.TotalSeconds < 30, DialogResult.Yes, DialogResult.No)
                                       Exit For
                                   ElseIf TypeOf f Is Reservation.daldelorModDel AndAlso f.Visible AndAlso Clock.Elapsed.TotalSeconds >= 30 Then
                                       f.DialogResult = DialogResult.Cancel
                                   ElseIf TypeOf f Is Reservation.daldelorModDel AndAlso f.Visible AndAlso Not Filled Then
                                       Filled = True
                                       ' SelectedIndex 2 is the third entry of the Action list.
                                       CType(f.Controls.Find("Action", True)(0), ComboBox).SelectedIndex = 2
                                       CType(f.Controls.Find("Edit_Cont", True)(0), CheckBox).Checked = True
                                       CType(f.Controls.Find("Cont", True)(0), CheckBox).Checked = True
                                       ' The amount control is reached late-bound through Object,
                                       ' so only its Value property is needed.
                                       CType(f.Controls.Find("Amount", True)(0), Object).Value = 7
                                       Dim Ok As Button = CType(f.Controls.Find("OkBTN", True)(0), Button)
                                       ' The OK click is posted with BeginInvoke rather than
                                       ' called, so this tick handler returns first and the
                                       ' question the click raises is answered by a later tick.
                                       f.BeginInvoke(New MethodInvoker(AddressOf Ok.PerformClick))
                                       Exit For
                                   End If
                               Next
                           End Sub
        ' Click blocks until the modal dialog closes, so the watcher stays stopped and this timer
        ' runs for exactly that span; both are switched back afterwards.
        Watcher.Stop()
        t.Start()
        Click("ModDelBTN")
        t.Stop()
        Watcher.Start()
        Assert.Equal(7, CInt(Scalar("SELECT accomcont_Amount FROM istAccomodationCont")))
        ' The screen's current row must show 7 too, not only the database.
        Assert.Equal(7, CInt(Screen.ParentTableCM.Current("accomcont_Amount")))

        ' Reopened, the accommodation is picked in its tree, with both room types and the modified contingent.
        For Each f As Form In Host.MdiChildren
            ' Every MDI child is cast to DataForm, so the host must hold only DataForms here;
            ' NoConfirmOnClose is set before each Close.
            CType(f, DataForm).NoConfirmOnClose = True
            f.Close()
        Next
        Birth(New Reservation.daldelorAccomodation)
        Dim Tree As TreeView = CType(Field("AccomTV"), TreeView)
        ' If no accommodation node is found the selection becomes Nothing, and the name check
        ' below fails.
        Tree.SelectedNode = FindAccommodationNode(Tree.Nodes)
        Application.DoEvents()
        Assert.Equal("Hotel Aranyhíd", CStr(Screen.ParentTableCM.Current("accom_Name")))
        ' Both room types saved earlier are listed in the room-type grid.
        Assert.Equal(2, CType(CType(Field("AccomRoomTypeGrid"), DataGrid).DataSource, DataView).Count)
        ' The lists show them (their columns map the table's).
        Assert.Equal("Kétágyas szoba", CStr(CType(Field("AccomRoomTypeGrid"), DataGrid)(1, 0)))
        Click("ContBTN")
        Screen = Host.WhichForm
        ' The contingent screen, opened again, holds the single day with the modified amount 7,
        ' shown in row 0, column 1 of its grid.
        Assert.Equal(1, Screen.ParentTableCM.Count)
        Assert.Equal(7, CInt(Screen.ParentTableCM.Current("accomcont_Amount")))
        Assert.Equal(7, CInt(CType(Field("AccomContGrid"), DataGrid)(0, 1)))
    End Sub

    <Fact>
    Public Sub AccommodationWhoseCityWasDeactivatedIsMovedToAnotherCity()
        ' The setup is the same as in the test above, except region 2 and city 2, the city
        ' deactivated below, and a single room type without date handling.
        Sql.Execute("INSERT INTO istClient (client_TechId, client_SysActive, client_Name, client_Supplier, client_Active) VALUES (100, 1, @p0, 1, 1)", "Hotel Kft.")
        Birth(New Reservation.daldelorAccomodation)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
        Enter("c_accom_Name", "Hotel Aranypart")
        Enter("c_accom_Code", "ARP")
        Enter("n_accom_accomtype_UniId", 1)
        Enter("n_accom_accomcat_UniId", 2)
        For Each Place As Object() In New Object()() {New Object() {"n_accom_cont_UniId", 1}, New Object() {"n_accom_country_UniId", 1}, New Object() {"n_accom_region_UniId", 2}, New Object() {"n_accom_city_UniId", 2}}
            Enter(CStr(Place(0)), Place(1))
        Next
        Dim Partner As DataTable = New DataTable
        Partner.Columns.Add("client_TechId", GetType(Integer))
        Partner.Columns.Add("client_Name", GetType(String))
        Partner.Rows.Add(100, "Hotel Kft.")
        Screen.Pasted(Screen, New CaltaVik.EventArgs.InsertEventArg(False, Partner.DefaultView(0), Nothing, False))
        AddRoomType(1, False)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, Screen.FormState)

        ' Siófok is taken off the city list; the accommodation there is modified and moved to Budapest.
        Sql.Execute("UPDATE istCity SET city_SysActive = 0 WHERE city_UniId = 2")
        ' The screen is closed and opened again, so it reloads after the city change.
        Screen.NoConfirmOnClose = True
        Screen.Close()
        Birth(New Reservation.daldelorAccomodation)
        ' Its tree lists no city that is off, so it is found by the search.
        Screen.ID = CInt(Scalar("SELECT accom_UniId FROM istAccomodation WHERE accom_Code = 'ARP'"))
        ' Modify must still put the screen in Modify state, although the city stored for the
        ' accommodation is no longer active.
        Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
        Assert.Equal(FormStates.Modify, Screen.FormState)
        ' Region 1 and city 1 replace region 2 and city 2; the first two fields stay 1.
        For Each Place As Object() In New Object()() {New Object() {"n_accom_cont_UniId", 1}, New Object() {"n_accom_country_UniId", 1}, New Object() {"n_accom_region_UniId", 1}, New Object() {"n_accom_city_UniId", 1}}
            Enter(CStr(Place(0)), Place(1))
        Next
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, Screen.FormState)
        ' The stored city is now 1.
        Assert.Equal(1, CInt(Scalar("SELECT accom_city_UniId FROM istAccomodation WHERE accom_Code = 'ARP'")))
    End Sub

    <Fact>
    Public Sub LowCostBookingWithTwoPassengersAndTwoSegmentsIsSavedListedAndInvoiced()
        Birth(New Reservation.daldelorFapadTicket(FormTypes.Insert))
        ' The empty list clicked into first.
        Dim Reports As New List(Of Exception)
        Dim Report As Threading.ThreadExceptionEventHandler = Sub(s, e) Reports.Add(e.Exception)
        AddHandler Application.ThreadException, Report
        ClickAt(Field("DataGrid1"))
        Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
        Enter("c_fp_LCC", "W6")
        Enter("fp_BookDate", New Date(2027, 6, 1))
        Enter("fp_BookerName", "Kiss Anna")
        Enter("fp_airline_UniId", 1)
        ' The empty grids, reached by Tab from their page's tab (clicked) and clicked into, each then Tab: no error report, nothing ends.
        Dim Tabs As TabControl = CType(Field("TabControl1"), TabControl)
        For Each Grid As String In New String() {"PassengerGrid", "FareGrid", "SegmentsGrid"}
            ' The grid's direct parent must be its TabPage; GetTabRect gives that page's tab
            ' header, clicked at its integer middle, e.g. a header at X 0 with width 80 is clicked
            ' at X 40.
            Dim r As Drawing.Rectangle = Tabs.GetTabRect(Tabs.TabPages.IndexOf(CType(Field(Grid).Parent, TabPage)))
            ClickAt(Tabs, New Drawing.Point(r.X + r.Width \ 2, r.Y + r.Height \ 2))
            ' Tab is pressed from the tab header, then from whatever took the focus, before the
            ' grid itself is clicked and tabbed out of.
            PressTab(Tabs)
            PressTab(Screen.ActiveControl)
            ClickAt(Field(Grid))
            PressTab(Screen.ActiveControl)
        Next
        ' Three passengers are added and saved one at a time from the passenger page.
        For Each Name As String In New String() {"Kiss Anna", "Kiss Béla", "Kiss Cecil"}
            Tab("PassengerTabPage")
            Click("AddNewPassengerBTN")
            Enter("fppass_Name", Name)
            Click("SavePassengerBTN")
        Next
        ' Passenger 3, the last, deleted; passenger 1, chosen by a click then (no error report), is the one modified.
        Dim Passengers As DataGrid = CType(Field("PassengerGrid"), DataGrid)
        ' Row 2, the third passenger (Kiss Cecil), is clicked; the Yes answer is set up before the
        ' delete click that asks for confirmation.
        ClickRow(Passengers, 2)
        Answer(DialogResult.Yes)
        Click("DeletePassengerBTN")
        ' Row 0, Kiss Anna, is renamed Kiss Anita, so the two names counted below are the
        ' passengers that remain.
        ClickRow(Passengers, 0)
        Click("ModifyPassengerBTN")
        Enter("fppass_Name", "Kiss Anita")
        Click("SavePassengerBTN")
        RemoveHandler Application.ThreadException, Report
        Assert.Empty(Reports)
        ' There are two segments, out and back: airports 1 to 2 on 1 July, then 2 to 1 on 2 July,
        ' the day taken from the departure id.
        For Each Way As Integer() In New Integer()() {New Integer() {1, 2}, New Integer() {2, 1}}
            Tab("SegmentTabPage")
            Click("AddNewBTN")
            Enter("fpseg_departureairport_UniId", Way(0))
            Enter("fpseg_arrivalairport_UniId", Way(1))
            Enter("fpseg_airline_UniId", 1)
            Enter("fpseg_Date", New Date(2027, 7, Way(0)))
            Enter("fpseg_Class", "Y")
            ' Tab from Osztály into Géptípus, a plane type typed, and Tab goes on.
            ClickAt(Field("fpseg_Class"))
            ' Tab from the class field lands on the plane field, where the keys are typed; Tab
            ' from there must move the focus on.
            PressTab(Field("fpseg_Class"))
            TypeKeys("A320")
            PressTab(Field("fpseg_Plane"))
            Assert.False(Field("fpseg_Plane").Focused)
            Click("SaveBTN")
        Next
        Tab("FareTabPage")
        Click("AddNewFareBTN")
        Enter("fpfare_BaseFare", 20000)
        Click("SaveFareBTN")
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, Screen.FormState)
        ' N marks the accented name as a Unicode literal.
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM istFapadTicketPassenger WHERE fppass_Name IN ('Kiss Anita', N'Kiss Béla')")))
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM istFapadTicketSegment WHERE fpseg_Plane = 'A320'")))
        ' The booking is stored with the host's client office.
        Assert.Equal(Host.OfficeTechID_Client, CInt(Scalar("SELECT fp_office_TechId FROM istFapadTicket")))

        ' Found in the list when the screen opens again, with its route; the airline's supplier invoice is made from it.
        Screen.NoConfirmOnClose = True
        Screen.Close()
        ' A later booking above it, it chosen by a click, Módosítás + Ok: the list marks it; a click on row 1 chooses the later one.
        Sql.Execute("INSERT INTO istFapadTicket (fp_LCC, fp_BookDate, fp_Way, fp_ElectronicTicket, fp_NotInvoice, fp_InvoiceBill) VALUES (@p0, @p1, 0, 0, 0, 0)", "FR", New Date(2027, 6, 2))
        Birth(New Reservation.daldelorFapadTicket(FormTypes.Insert))
        Assert.Equal(2, Screen.ParentView.Count)
        Dim List As DataGrid = CType(Field("DataGrid1"), DataGrid)
        ' Row 1 holds the W6 booking, so the later FR booking is listed above it; the expected
        ' route follows both segments, airport 1 to 2 and back.
        ClickRow(List, 1, 0)
        Assert.Equal("BUD->VIE->BUD", CStr(Screen.ParentTableCM.Current("fp_Route")))
        Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        ' After Modify and Save the list still marks row 1, the booking just saved.
        Assert.Equal(1, List.CurrentRowIndex)
        ' Row 0 is the FR booking.
        ClickRow(List, 0, 0)
        Assert.Equal("FR", CStr(Screen.ParentTableCM.Current("fp_LCC")))
        ' Keresés, the list's grid having the focus (the screen unbinds it for the search), a click into
        ' the locator, the locator typed, Ok: found, with no error report.
        ClickRow(List, 0)
        ' Search, then the locator field is clicked and typed into, then Seek must find the W6
        ' booking and return to Browse.
        Press(NavigatorEventTypes.Search, NavigatorButtons.SearchBTN)
        ClickAt(Field("c_fp_LCC"))
        TypeKeys("W6")
        Press(NavigatorEventTypes.Search, NavigatorButtons.SeekBTN)
        Assert.Equal(FormStates.Browse, Screen.FormState)
        Assert.Equal("W6", CStr(Screen.ParentTableCM.Current("fp_LCC")))
        ' Client 100 is set up as a supplier tied to airline 1, the booking's airline, before the
        ' supplier screen is opened.
        Sql.Execute("INSERT INTO istClient (client_TechId, client_SysActive, client_Name, client_Supplier, client_Active, client_airline_UniId, client_country_UniId) VALUES (100, 1, @p0, 1, 1, 1, 1)", "Wizz Air Hungary Kft.")
        ' The booking screen is kept, since Screen is about to be replaced by the supplier screen.
        Dim Booking As DataForm = Screen
        Click("SupplierButton")
        Screen = Host.WhichForm
        Assert.IsType(Of Finance.daldelorSupplier)(Screen)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        ' The supplier row must reference the booking's fp_UniId, read from the kept screen.
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM istSupplier WHERE supp_fp_UniId = " & CInt(Booking.ParentTableCM.Current("fp_UniId")))))
    End Sub

    ''' <summary>
    ''' Selects the page through its parent, which must be a TabControl; DoEvents lets the page
    ''' change run.
    ''' </summary>
    Private Sub Tab(ByVal Page As String)
        Dim p As TabPage = CType(Field(Page), TabPage)
        CType(p.Parent, TabControl).SelectedTab = p
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub ContingentRefusesASecondDayOnTheSameDate()
        ' One date-handled room type for accommodation 1; the contingent rows below take it to
        ' have UniId 1.
        Sql.Execute("INSERT INTO istAccomRoomType (accomroomtype_Accom_UniId, accomroomtype_RoomType_UniId, accomroomtype_Attribute, accomroomtype_Bed, accomroomtype_ExtraBed, accomroomtype_DateHandler) VALUES (1, 1, '', 1, 0, 1)")
        For Each Day As Integer In New Integer() {1, 2}
            ' Two days are inserted, 1 and 2 July, each with amount 5.
            Sql.Execute("INSERT INTO istAccomodationCont (accomcont_AccomRoomType_UniId, accomcont_Amount, accomcont_Booked, accomcont_Date, accomcont_IsCont, accomcont_IsRequest, accomcont_Active, accomcont_Guarantee, accomcont_Request, accomcont_Requested, accomcont_Deleted, accomcont_GaveBack, accomcont_B2B, accomcont_B2C) VALUES (1, 5, 0, @p0, 1, 0, 1, 0, 0, 0, 0, 0, 0, 0)", New Date(2027, 7, Day))
        Next
        ' Columns.Add with a name only gives String columns, so the row holds its values as text.
        Dim Accommodation As New DataTable
        For Each Name As String In New String() {"accom_UniId", "accom_Name", "accom_Code", "accom_DayGuarantee"}
            Accommodation.Columns.Add(Name)
        Next
        Accommodation.Rows.Add(1, "Hotel Aranyhíd", "ARH", 0)
        Birth(New Reservation.daldelorAccomodationCont(Accommodation.DefaultView(0), 1))
        Assert.Equal(2, Screen.ParentView.Count)
        ' Day 2 chosen by a click is the one edited.
        ClickRow(CType(Field("AccomContGrid"), DataGrid), 1)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
        Enter("accomcont_Amount", 4)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal(4, CInt(Scalar("SELECT accomcont_Amount FROM istAccomodationCont WHERE accomcont_Date = '2027-07-02'")))
        Assert.Equal(5, CInt(Scalar("SELECT accomcont_Amount FROM istAccomodationCont WHERE accomcont_Date = '2027-07-01'")))
        ' A day added just after a click on day 2, typed by keys (its date, which the list is sorted by, moving it): refused
        ' on day 1's date, then saved on 3 July as a day of its own.
        Dim Days As DataGrid = CType(Field("AccomContGrid"), DataGrid)
        ClickRow(Days, 1)
        ' Adds a day as a user does: each field is clicked, and where a value is given
        ' {END}+{HOME} selects the existing text so the typed value replaces it; accomcont_IsCont
        ' has an empty value and is only clicked.
        Dim NewDay As Action(Of String, String) = Sub(Day As String, Amount As String)
                                                      Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
                                                      For Each Typed As String() In New String()() {New String() {"accomcont_Date", Day}, New String() {"accomcont_IsCont", ""}, New String() {"accomcont_Amount", Amount}}
                                                          ClickAt(Field(Typed(0)))
                                                          If Typed(1) <> "" Then TypeKeys("{END}+{HOME}" & Typed(1))
                                                      Next
                                                      Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
                                                  End Sub
        ' 1 July already has a day, so the save is refused: the screen stays out of Browse,
        ' message 197 is on the date field and no row is added.
        NewDay("2027.07.01", "3")
        Assert.NotEqual(FormStates.Browse, Screen.FormState)
        Assert.Equal(CaltaVik.Globals.GetMessage(197), Screen.ErrorProvider.GetError(Field("accomcont_Date")))
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM istAccomodationCont")))
        ' Only the date is retyped; the amount 3 typed before is kept and saved on 3 July.
        ClickAt(Field("accomcont_Date"))
        TypeKeys("{END}+{HOME}2027.07.03")
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal(3, CInt(Scalar("SELECT accomcont_Amount FROM istAccomodationCont WHERE accomcont_Date = '2027-07-03' AND accomcont_IsCont = 1")))
        ' The list marks the day saved, the one shown.
        Assert.Equal(Screen.ParentTableCM.Position, Days.CurrentRowIndex)
        Assert.Equal(4, CInt(Scalar("SELECT accomcont_Amount FROM istAccomodationCont WHERE accomcont_Date = '2027-07-02'")))
        ' The last day, clicked and deleted; day 1 is chosen by a click then.
        ClickRow(Days, 2)
        Answer(DialogResult.Yes)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.DeleteBTN)
        Assert.Equal(2, Screen.ParentView.Count)
        ClickRow(Days, 0)
        Assert.Equal(New Date(2027, 7, 1), CDate(Screen.ParentTableCM.Current("accomcont_Date")))
        ' Day 2, then the only day left, clicked and deleted (the grid unbound as the focus leaves it); a new day is saved.
        For Each Row As Integer In New Integer() {1, 0}
            ClickRow(Days, Row)
            Answer(DialogResult.Yes)
            Press(NavigatorEventTypes.Edit, NavigatorButtons.DeleteBTN)
        Next
        Assert.Equal(0, Screen.ParentView.Count)
        ' With the list empty, a new day on 5 July with amount 2 must still be saved as an active
        ' row.
        NewDay("2027.07.05", "2")
        Assert.Equal(2, CInt(Scalar("SELECT accomcont_Amount FROM istAccomodationCont WHERE accomcont_Date = '2027-07-05' AND accomcont_SysActive = 1")))
    End Sub

    <Fact>
    Public Sub LowCostBookingWithoutPassengersIsRefusedOnItsTabs()
        Birth(New Reservation.daldelorFapadTicket(FormTypes.Insert))
        Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
        Enter("c_fp_LCC", "W6")
        Enter("fp_BookDate", New Date(2027, 6, 1))
        Tab("FareTabPage")
        Click("AddNewFareBTN")
        Enter("fpfare_BaseFare", 20000)
        Click("SaveFareBTN")
        ' Only a fare was entered, no passenger, so the save must leave the screen in Insert, put
        ' the passenger message on TabControl1 and write no booking.
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Insert, Screen.FormState)
        Assert.Equal("Utas(ok) felvitele kötelező.", Screen.ErrorProvider.GetError(Field("TabControl1")))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM istFapadTicket")))
    End Sub

End Class
