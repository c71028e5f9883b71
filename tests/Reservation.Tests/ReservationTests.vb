Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports Xunit

Namespace Global.BRADENO.Tests

' The reservation screen as the main menu opens it (behind the module licence, by its menu handler), with
' the program's main window as its parent: a reservation with its lines and passengers saved, found in the
' reservation list, opened from there and saved again; an empty reservation refused. Compiled into
' BRADENO.Tests, which holds the main program.
<Collection("program")>
Public Class ReservationTests
    Implements IDisposable

    ''' <summary>
    ''' The program fixture shared by the "program" collection. xUnit hands it to each test's
    ''' constructor, and every test in the collection works on the same main window and database.
    ''' </summary>
    Private ReadOnly P As TheProgram

    ''' <summary>
    ''' xUnit builds a new instance for each test, so RunTime is set before every test, not once.
    ''' </summary>
    Public Sub New(ByVal p As TheProgram)
        Me.P = p
        ' As Main sets it once the configuration is read (the payment tool loads only then).
        CaltaVik.Globals.RunTime = True
    End Sub

    ''' <summary>
    ''' xUnit calls Dispose after each test, so child windows a test leaves open are closed before
    ''' the next test starts.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        P.CloseChildren()
    End Sub

    ''' <summary>
    ''' The children are closed first so that Child finds only the screen this menu command opens.
    ''' The AddNew assertion guards every caller, all of which start filling fields at once. Command
    ''' defaults to the interior menu entry, and the central-service test passes another.
    ''' </summary>
    Private Function NewReservation(Optional ByVal Command As String = "Interior_Command") As Reservation.daldelorReservation
        P.CloseChildren()
        P.Click(Command)
        Dim f As Reservation.daldelorReservation = P.Child(Of Reservation.daldelorReservation)()
        Assert.NotNull(f)
        Assert.Equal(FormStates.AddNew, f.FormState)
        Return f
    End Function

    ''' <summary>
    ''' Find with searchAll True searches nested panels and tab pages. Index 0 throws
    ''' IndexOutOfRangeException when no control has that name, so a renamed control fails the test
    ''' at once.
    ''' </summary>
    Private Shared Function Field(ByVal f As Control, ByVal Name As String) As Control
        Return f.Controls.Find(Name, True)(0)
    End Function

    ''' <summary>
    ''' The data set is reached through the parent view's table, so the turn, line and passenger
    ''' tables changed below are the ones this screen binds and saves.
    ''' </summary>
    Private Shared Function DS(ByVal f As DataForm) As Reservation.ReservationDS
        Return CType(f.ParentView.Table.DataSet, Reservation.ReservationDS)
    End Function

    <Fact>
    Public Sub ReservationIsSavedWithItsLinesFoundInTheListOpenedAndSavedAgain()
        ' The client gets an explicit key, 901, so the sales combo can be set to it without
        ' reading the key back.
        P.Scalar("INSERT INTO istClient (client_TechId, client_SysActive, client_Name) VALUES (901, 1, @p0)", "Napfény Utazási Iroda")
        Dim client As Integer = 901
        Dim f As Reservation.daldelorReservation = NewReservation()
        CType(Field(f, "res_client_TechId_Sales"), ComboBox).SelectedValue = client
        CType(Field(f, "res_DateFrom"), C1.Win.C1Input.C1DateEdit).Value = New Date(2027, 7, 1)
        CType(Field(f, "res_DateTo"), C1.Win.C1Input.C1DateEdit).Value = New Date(2027, 7, 8)
        Field(f, "res_Adult").Text = "2"
        Field(f, "res_ClientName").Text = "Kiss Péter"
        ' The turn's key is read when the lines and passenger turns are built, so the turn row is
        ' added before any of them.
        Dim Turn As DataRow = DS(f).istReservationTurn.NewRow()
        Turn("resturn_Name") = "1. turnus" : Turn("resturn_DateFrom") = New Date(2027, 7, 1) : Turn("resturn_DateTo") = New Date(2027, 7, 8)
        DS(f).istReservationTurn.Rows.Add(Turn)
        ' Each entry holds a line name, its amount and its gross unit price. Every line is for 2
        ' persons.
        For Each Line As Object() In New Object()() {New Object() {"Hotel Napfény, kétágyas szoba", 7, 20000D}, New Object() {"Autóbusz oda-vissza", 1, 15000D}}
            Dim Det As Reservation.ReservationDS.istReservationDetailRow = DS(f).istReservationDetail.NewistReservationDetailRow()
            Det.resdet_Name = Line(0) : Det.resdet_Person = 2 : Det.resdet_Amount = Line(1) : Det.resdet_PriceGross = Line(2)
            Det.resdet_resturn_UniId = Turn("resturn_UniId")
            DS(f).istReservationDetail.Rows.Add(Det)
            ' The contingent row links to its line through the line's key and holds 2 heads, so
            ' each line gets exactly one contingent row.
            Dim Cont As Reservation.ReservationDS.istReservationDetailContRow = DS(f).istReservationDetailCont.NewistReservationDetailContRow()
            Cont.resdetcont_resdet_UniId = Det.resdet_UniId : Cont.resdetcont_HeadCount = 2
            DS(f).istReservationDetailCont.Rows.Add(Cont)
        Next
        For Each Name As String In New String() {"Kiss Péter", "Kiss Anna"}
            ' Each passenger row gets a passenger-turn row that ties it to the single turn. After
            ' the save both are counted against that turn.
            Dim Pass As DataRow = DS(f).istReservationPassenger.NewRow()
            Pass("respass_Name") = Name
            DS(f).istReservationPassenger.Rows.Add(Pass)
            Dim PassTurn As DataRow = DS(f).istReservationPassengerTurn.NewRow()
            PassTurn("respassturn_respass_UniId") = Pass("respass_UniId") : PassTurn("respassturn_resturn_UniId") = Turn("resturn_UniId")
            DS(f).istReservationPassengerTurn.Rows.Add(PassTurn)
        Next
        ' SetPrices runs before the save so that res_Price reflects the lines added straight to
        ' the data set rather than through the screen.
        f.SetPrices()
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, f.FormState)

        ' The reservation just saved is taken to be the newest one. The next assertion confirms
        ' that the screen's current row holds this key.
        Dim Id As Integer = CInt(P.Scalar("SELECT MAX(res_UniId) FROM istReservation"))
        Assert.Equal(Id, CInt(f.ParentTableCM.Current("res_UniId")))
        ' For a reservation created here, the technical key must equal its UniId.
        Assert.Equal(Id, CInt(P.Scalar("SELECT res_TechId FROM istReservation WHERE res_UniId = @p0", Id)))
        Assert.NotEqual("", CStr(P.Scalar("SELECT res_Number FROM istReservation WHERE res_UniId = @p0", Id)))
        ' The office and user of the saved reservation must match what the host window's fields
        ' hold.
        Assert.Equal(daldelorMain.OfficeTechID_Client, CInt(P.Scalar("SELECT res_office_TechId FROM istReservation WHERE res_UniId = @p0", Id)))
        Assert.Equal(daldelorMain.User_View.TechId, CInt(P.Scalar("SELECT res_user_TechId FROM istReservation WHERE res_UniId = @p0", Id)))
        ' Each line adds persons × amount × gross: 2 × 7 × 20,000 = 280,000 and 2 × 1 × 15,000 =
        ' 30,000, which gives 310,000.
        Assert.Equal(2 * 7 * 20000D + 2 * 15000D, CDec(P.Scalar("SELECT res_Price FROM istReservation WHERE res_UniId = @p0", Id)))
        ' Exactly one turn row is expected. The counts below all hang on its key, so lines or
        ' passengers saved without the turn's new database key would not be counted.
        Dim TurnId As Integer = CInt(P.Scalar("SELECT resturn_UniId FROM istReservationTurn WHERE resturn_res_TechId = @p0", Id))
        Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istReservationDetail WHERE resdet_res_TechId = @p0 AND resdet_resturn_UniId = @p1", Id, TurnId)))
        Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istReservationDetailCont, istReservationDetail WHERE resdetcont_resdet_UniId = resdet_UniId AND resdet_res_TechId = @p0", Id)))
        Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istReservationPassengerTurn, istReservationPassenger WHERE respassturn_respass_UniId = respass_UniId AND respass_res_TechId = @p0 AND respassturn_resturn_UniId = @p1", Id, TurnId)))

        ' The reservation list of the office shows it; a double-click on its row opens it (the list loads
        ' the module from beside the program).
        P.CloseChildren()
        ' The list screen loads the module from the program's folder, so the module built with the
        ' tests is copied there first, replacing any older copy.
        File.Copy(GetType(Reservation.daldelorReservation).Assembly.Location, Path.Combine(P.Folder, "Reservation.dll"), True)
        P.Click("ReservationRegister_Command")
        Dim List As daldelorListForm = P.Child(Of daldelorListForm)()
        Dim Grid As DataGrid = List.DataGrid
        ' Checkbox1 is ticked and the name is typed into Control1 before FillDataGrid, a
        ' non-public method, is called through reflection to load the rows.
        CType(List.Controls.Find("Checkbox1", True)(0), CheckBox).Checked = True
        List.Controls.Find("Control1", True)(0).Text = "Kiss Péter"
        GetType(daldelorListForm).GetMethod("FillDataGrid", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(List, Nothing)
        Dim Row As Integer = -1
        ' The grid's CurrencyManager gives the number of rows shown. Column 0 holds the
        ' reservation key, and Row stays −1 if the saved reservation is not among them.
        Dim Rows As CurrencyManager = CType(Grid.BindingContext(Grid.DataSource, Grid.DataMember), CurrencyManager)
        For i As Integer = 0 To Rows.Count - 1
            If CInt(Grid.Item(i, 0)) = Id Then Row = i
        Next
        Assert.True(Row >= 0)
        Grid.CurrentRowIndex = Row
        ' The pointer is placed 60 pixels in from the grid's corner, inside its rows, before the
        ' non-public double-click handler is called through reflection. Any use of the cursor
        ' position in that handler then lands on a row rather than on the header.
        Cursor.Position = List.PointToScreen(New Point(Grid.Left + 60, Grid.Top + 60))
        GetType(daldelorListForm).GetMethod("DataGrid_DoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(List, New Object() {Grid, System.EventArgs.Empty})
        Application.DoEvents()
        ' The reservation screen the double-click opened replaces the first one. It must show the
        ' client name, both passengers and both lines as saved.
        f = P.Child(Of Reservation.daldelorReservation)()
        Assert.Equal("Kiss Péter", Field(f, "res_ClientName").Text)
        Assert.Equal(2, DS(f).istReservationPassenger.Rows.Count)
        Assert.Equal(2, DS(f).istReservationDetail.Rows.Count)
        ' Each grid holds all its rows (two lines, two passengers, one turn) and shows them from the first.
        For Each Shown As Object() In New Object()() {New Object() {"ResDetGrid", 2}, New Object() {"PassengerGrid", 2}, New Object() {"TurnGrid", 1}}
            Dim Lines As DataGrid = CType(Field(f, CStr(Shown(0))), DataGrid)
            ' RowsCount and FirstVisibleRow are non-public DataGrid properties read through
            ' reflection. The grids must hold 2 lines, 2 passengers and 1 turn, each scrolled to
            ' its first row.
            Assert.Equal(Shown(1), GetType(DataGrid).GetProperty("RowsCount", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Lines))
            Assert.Equal(0, GetType(DataGrid).GetProperty("FirstVisibleRow", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Lines))
        Next

        ' Modify, change the comment, delete the second passenger, then save. The count below
        ' takes only active passengers, so a passenger kept but made inactive also counts as
        ' deleted.
        TheProgram.Press(f, NavigatorButtons.ModifyBTN)
        Field(f, "res_Comment").Text = "Tengerre néző szoba"
        DS(f).istReservationPassenger.Rows(1).Delete()
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, f.FormState)
        Assert.Equal("Tengerre néző szoba", CStr(P.Scalar("SELECT res_Comment FROM istReservation WHERE res_UniId = @p0", Id)))
        Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istReservationPassenger WHERE respass_SysActive = 1 AND respass_res_TechId = @p0", Id)))
    End Sub

    <Fact>
    Public Sub ReservationWithoutClientIsRefusedWithTheScreensMessage()
        ' The count before the test lets the check below show that the refused save added no
        ' reservation.
        Dim Before As Integer = CInt(P.Scalar("SELECT COUNT(*) FROM istReservation"))
        Dim f As Reservation.daldelorReservation = NewReservation()
        TheProgram.Confirm()
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        ' Message 3401's Hungarian text, read from istMessage, must be the error shown on the
        ' sales client combo, the field left empty.
        Assert.Equal(CStr(P.Scalar("SELECT mess_NameHUN FROM istMessage WHERE mess_UniId = 3401")), f.ErrorProvider.GetError(Field(f, "res_client_TechId_Sales")))
        Assert.Equal(FormStates.AddNew, f.FormState)
        Assert.Equal(Before, CInt(P.Scalar("SELECT COUNT(*) FROM istReservation")))
    End Sub

    <Fact>
    Public Sub ReservationSearchWithoutAProgrammeIsRefused()
        ' SELECT @@IDENTITY returns the new agency's key, which is passed to the client as its
        ' agency.
        Dim Trag As Object = P.Scalar("INSERT INTO istTravelAgency (trag_Name, trag_trag_UniId, trag_Active) VALUES (@p0, 0, 1); SELECT @@IDENTITY", "Tisza Tours")
        P.Scalar("INSERT INTO istClient (client_TechId, client_SysActive, client_Name, client_Organizer, client_Reseller, client_trag_UniId) VALUES (921, 1, @p0, 1, 1, @p1)", "Tisza Tours", Trag)
        P.CloseChildren()
        P.Click("TravelOut_Command")
        Dim f As Reservation.daldelorReservationSearch = P.Child(Of Reservation.daldelorReservationSearch)()
        ' The same client, 921, is both organizer and reseller, and no programme is chosen, so the
        ' programme field is the only gap.
        CType(Field(f, "Search_Organizer_TechId"), ComboBox).SelectedValue = 921
        CType(Field(f, "Search_Reseller_TechId"), ComboBox).SelectedValue = 921
        ClickOn(f, "NextBTN")
        Assert.Equal("Kötelező kiválasztani", f.ErrorProvider.GetError(Field(f, "Search_Program_UniId")))
    End Sub

    <Fact>
    Public Sub ReservationSearchBooksTheAccommodationAndBothLegsOfItsTransport()
        ' As in the previous test, the agency's key comes back through @@IDENTITY and ties the
        ' client to it. Here the client is also a reseller agent.
        Dim Trag As Object = P.Scalar("INSERT INTO istTravelAgency (trag_Name, trag_trag_UniId, trag_Active, trag_UID) VALUES (@p0, 0, 1, 'DT'); SELECT @@IDENTITY", "Duna Tours")
        P.Scalar("INSERT INTO istClient (client_TechId, client_SysActive, client_Name, client_Organizer, client_Reseller, client_ResellerAgent, client_trag_UniId) VALUES (931, 1, @p0, 1, 1, 1, @p1)", "Duna Tours", Trag)
        Dim Catalog As Object = P.Scalar("INSERT INTO istCatalog (catalog_Name, catalog_Code) VALUES ('Nyár 2027', 'NY27'); SELECT @@IDENTITY")
        Dim Prog As Object = P.Scalar("INSERT INTO istProgram (prog_Name, prog_Code, prog_progtype_UniId, prog_catalog_UniId, prog_Organizer_UniId, prog_Active) VALUES ('Krétai nyaralás', 'KR', 1, @p0, 931, 1); SELECT @@IDENTITY", Catalog)
        Dim Accom As Object = P.Scalar("INSERT INTO istAccomodation (accom_Name, accom_Code, accom_airport_UniId) VALUES ('Hotel Knossos', 'KN', 500); SELECT @@IDENTITY")
        Dim Group As Object = P.Scalar("INSERT INTO istTransportGroup (transgroup_Name) VALUES ('Kréta járat'); SELECT @@IDENTITY")
        Dim Line As Object = P.Scalar("INSERT INTO istTransportLine (transline_Name) VALUES ('BUD-HER'); SELECT @@IDENTITY")
        P.Scalar("INSERT INTO istTransportLineGroup (translinegroup_transline_UniId, translinegroup_transgroup_UniId, translinegroup_Number) VALUES (@p0, @p1, 0)", Line, Group)
        Dim Home As Object = P.Scalar("INSERT INTO istTransportStation (transstation_transline_UniId, transstation_airport_UniId) VALUES (@p0, 12147); SELECT @@IDENTITY", Line)
        Dim Away As Object = P.Scalar("INSERT INTO istTransportStation (transstation_transline_UniId, transstation_airport_UniId) VALUES (@p0, 500); SELECT @@IDENTITY", Line)
        ' One multi-row VALUES gives two stages: home to away and away to home, the outbound and
        ' return legs.
        P.Scalar("INSERT INTO istTransportStage (transstage_transstation_UniId_Departure, transstage_transstation_UniId_Arrival) VALUES (@p0, @p1), (@p1, @p0)", Home, Away)
        ' The first departure has one seat left: the party of two doesn't fit until more are given.
        Dim First As Object = P.Scalar("INSERT INTO istTransportCont (transcont_transline_UniId, transcont_DateTimeFrom, transcont_Amount) VALUES (@p0, @p1, 1); SELECT @@IDENTITY", Line, New Date(2027, 7, 1, 6, 0, 0))
        ' The second and third departures are one and two weeks after the first, with 40 seats
        ' each. Their identity keys follow First's, which the check inside the MoreTurn branch
        ' relies on.
        P.Scalar("INSERT INTO istTransportCont (transcont_transline_UniId, transcont_DateTimeFrom, transcont_Amount) VALUES (@p0, @p1, 40), (@p0, @p2, 40)", Line, New Date(2027, 7, 8, 6, 0, 0), New Date(2027, 7, 15, 6, 0, 0))
        ' The required service ties programme, accommodation and transport group together, so a
        ' search on the programme brings both the hotel and the flights.
        Dim Serv As Object = P.Scalar("INSERT INTO istProgramService (progserv_prog_UniId, progserv_accom_UniId, progserv_transgroup_UniId, progserv_Name, progserv_Required) VALUES (@p0, @p1, @p2, 'Hotel Knossos, kétágyas', 1); SELECT @@IDENTITY", Prog, Accom, Group)
        ' Priced per night.
        Dim Night As Object = P.Scalar("INSERT INTO istUnitType (unittype_Name, unittype_Night) VALUES ('éjszaka', 1); SELECT @@IDENTITY")
        ' Two nightly prices, 150,000 for the first week and 160,000 for the second, back to back
        ' with no gap.
        P.Scalar("INSERT INTO istServicePrice (servprice_progserv_UniId, servprice_servrule_UniId, servprice_priceunittype_UniId, servprice_PriceGross, servprice_DateFrom, servprice_DateTo) VALUES (@p0, 1, @p4, 150000, @p1, @p2), (@p0, 1, @p4, 160000, @p2, @p3)", Serv, New Date(2027, 7, 1), New Date(2027, 7, 8), New Date(2027, 7, 15), Night)
        ' The False pass covers the full outbound flight and its retried step. The True pass books
        ' a second week in the same hotel.
        For Each MoreTurn As Boolean In New Boolean() {False, True}
            P.CloseChildren()
            P.Click("TravelOut_Command")
            Dim f As Reservation.daldelorReservationSearch = P.Child(Of Reservation.daldelorReservationSearch)()
            CType(Field(f, "Search_Organizer_TechId"), ComboBox).SelectedValue = 931
            CType(Field(f, "Search_Reseller_TechId"), ComboBox).SelectedValue = 931
            CType(Field(f, "Search_Program_UniId"), ComboBox).SelectedValue = CInt(Prog)
            CType(Field(f, "Search_DateFrom"), C1.Win.C1Input.C1DateEdit).Value = New Date(2027, 7, 1)
            CType(Field(f, "Search_DateInterval"), ComboBox).SelectedValue = 7
            CType(Field(f, "Search_Adult"), NumericUpDown).Value = 2
            CType(Field(f, "Search_TransType_UniId"), ComboBox).SelectedIndex = 0
            ' ValidateChildren with ValidationConstraints.None validates every child control, so
            ' values set in code go through their validation before the first Next.
            f.ValidateChildren(ValidationConstraints.None)
            ClickOn(f, "NextBTN")
            If MoreTurn Then
                ' A second week in the same hotel: the next search runs from the first week's end.
                CType(Field(f, "MoreTurnCB"), RadioButton).Checked = True
                ClickOn(f, "NextBTN")
            Else
                ' No room on the outbound flight: the step stops; with seats added the user goes on.
                TheProgram.Confirm()
                ' With one seat for two people, Next must not open a reservation. The seats are
                ' then raised to 40 so the Next after the branch can go on.
                ClickOn(f, "NextBTN")
                Assert.Null(P.Child(Of Reservation.daldelorReservation)())
                P.Scalar("UPDATE istTransportCont SET transcont_Amount = 40 WHERE transcont_UniId = @p0", First)
            End If
            ClickOn(f, "NextBTN")
            Dim Res As Reservation.daldelorReservation = P.Child(Of Reservation.daldelorReservation)()
            ' The reservation ends one week after the start for a single turn, and two weeks after
            ' it when a second turn was added.
            Assert.Equal(New Date(2027, 7, IIf(MoreTurn, 15, 8)), CDate(Res.ParentTableCM.Current("res_DateTo")))
            ' The retried step holds its line once; two weeks hold a line each.
            Assert.Equal(IIf(MoreTurn, 2, 1), DS(Res).istReservationDetail.Rows.Count)
            ' Each line counts its own week's seven nights.
            For Each Det As DataRow In DS(Res).istReservationDetail.Rows : Assert.Equal(7, CInt(Det("resdet_Amount"))) : Next
            ' Both flights are booked, the retried step's return flight too.
            Assert.Equal(2, DS(Res).istReservationDetailCont.Rows.Count)
            ' Only the two-week pass is saved. The single-week reservation stays unsaved on its
            ' screen, and the next pass's CloseChildren closes it.
            If MoreTurn Then
                ' Out on the first day, home on the last; saved with the reservation.
                Field(Res, "res_ClientName").Text = "Nagy Béla"
                TheProgram.Press(Res, NavigatorButtons.SaveBTN)
                ' First and First + 2 are the outbound departure and the return two weeks later.
                ' This holds only if the departures' identity keys step by one.
                Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istReservationDetailCont WHERE resdetcont_transcont_UniId IN (@p0, @p0 + 2)", First)))
            End If
        Next
    End Sub

    ''' <summary>A reservation of two passengers and two lines, saved from the screen as the user saves it.</summary>
    Private Function SavedReservation(Optional ByVal Command As String = "Interior_Command") As Reservation.daldelorReservation
        ' Client 911 has country 2, which
        ' ClientsCountryAndCancellationInsuranceAreSetFromTheScreen checks. Client 912 is an
        ' organizer and serves as tour operator.
        P.Scalar("INSERT INTO istClient (client_TechId, client_SysActive, client_Name, client_country_UniId) VALUES (911, 1, @p0, 2)", "Szabó Éva")
        P.Scalar("INSERT INTO istClient (client_TechId, client_SysActive, client_Name, client_Organizer, client_trag_UniId) VALUES (912, 1, @p0, 1, 1)", "Balaton Tours")
        Dim f As Reservation.daldelorReservation = NewReservation(Command)
        CType(Field(f, "res_client_TechId_Sales"), ComboBox).SelectedValue = 911
        CType(Field(f, "res_client_TechId_TourOperator"), ComboBox).SelectedValue = 912
        ' The stay starts 20 days ahead. That falls inside the prices seeded from today to 60 days
        ' on, and inside the 0–30 day cancellation term one test seeds.
        CType(Field(f, "res_DateFrom"), C1.Win.C1Input.C1DateEdit).Value = Today.AddDays(20)
        CType(Field(f, "res_DateTo"), C1.Win.C1Input.C1DateEdit).Value = Today.AddDays(27)
        Field(f, "res_ClientName").Text = "Szabó Éva"
        For Each Name As String In New String() {"Szabó Éva", "Szabó Ádám"}
            Dim Pass As DataRow = DS(f).istReservationPassenger.NewRow()
            Pass("respass_Name") = Name
            DS(f).istReservationPassenger.Rows.Add(Pass)
        Next
        Dim Det As Reservation.ReservationDS.istReservationDetailRow = DS(f).istReservationDetail.NewistReservationDetailRow()
        ' The one line comes to 2 persons × 7 × 10,000 = 140,000, the sum the payment,
        ' cancellation and price tests build on.
        Det.resdet_Name = "Hotel Napfény" : Det.resdet_Person = 2 : Det.resdet_Amount = 7 : Det.resdet_PriceGross = 10000D
        DS(f).istReservationDetail.Rows.Add(Det)
        f.SetPrices()
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, f.FormState)
        Return f
    End Function

    ''' <summary>
    ''' DoEvents after PerformClick lets the forms a click opens be shown and their load handlers
    ''' run before the caller looks for them.
    ''' </summary>
    Private Shared Sub ClickOn(ByVal f As Form, ByVal Name As String)
        CType(Field(f, Name), Button).PerformClick()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub PaymentMakesACashReceiptThatTheFinanceGridShows()
        Dim f As Reservation.daldelorReservation = SavedReservation()
        Dim Res As Integer = CInt(f.ParentTableCM.Current("res_TechId"))
        ClickOn(f, "PaymentBTN")
        Dim Tool As Reservation.FinanceTool2Reservation = P.Child(Of Reservation.FinanceTool2Reservation)()
        CType(Field(Tool, "PayCheckBox"), CheckBox).Checked = True
        CType(Field(Tool, "InvoiceCheckBox"), CheckBox).Checked = True
        ' The invoice type is read as the tool shows it, and must equal the type name stored on
        ' the reservation's invoice.
        Dim Kind As String = Field(Tool, "inv_invtype_UniId").Text
        ClickOn(Tool, "CashReceiptBTN")
        ' The cash receipts must add up to the reservation's whole price of 140,000 from
        ' SavedReservation.
        Assert.Equal(140000D, CDec(P.Scalar("SELECT SUM(cashrec_PriceSum) FROM istCashReceipt WHERE cashrec_res_TechId = @p0", Res)))
        Assert.Equal(Kind, CStr(P.Scalar("SELECT invtype_Name FROM istInvoice, istInvoiceType WHERE inv_invtype_UniId = invtype_UniId AND inv_res_TechId = @p0", Res)))
        Dim Finance As Reservation.FinanceInfoGridReservation = CType(Field(f, "FinanceGrid"), Reservation.FinanceInfoGridReservation)
        ' After the receipt and the invoice, the finance grid on the reservation screen must show
        ' two rows.
        Assert.Equal(2, Finance.PrintViewTable.Rows.Count)
    End Sub

    <Fact>
    Public Sub VoucherIsPrintedAndRecorded()
        Dim f As Reservation.daldelorReservation = SavedReservation()
        ClickOn(f, "VoucherBTN")
        Dim Number As String = CStr(f.ParentTableCM.Current("res_Number"))
        ' The voucher file is expected in the temp folder as Voucher_ plus the reservation number
        ' plus .pdf, and the reservation must be marked as printed.
        Assert.True(IO.File.Exists(IO.Path.Combine(IO.Path.GetTempPath(), "Voucher_" & Number & ".pdf")))
        Assert.True(CBool(P.Scalar("SELECT res_VoucherPrinted FROM istReservation WHERE res_Number = @p0", Number)))
    End Sub

    <Fact>
    Public Sub BirthDatesGivenGoToThePassengers()
        Dim f As Reservation.daldelorReservation = SavedReservation()
        ' WhenShown is set up before the click that opens the dialog. For each of the two dates
        ' the handler fills the date, clicks AddBtn, and then closes the dialog.
        TheProgram.WhenShown("daldelorSetBirthDate", Sub(d)
                                                         For Each Born As Date In New Date() {New Date(1975, 5, 6), New Date(2015, 8, 9)}
                                                             CType(Field(d, "BirthDate"), C1.Win.C1Input.C1DateEdit).Value = Born
                                                             ClickOn(d, "AddBtn")
                                                         Next
                                                         d.Close()
                                                     End Sub)
        ClickOn(f, "BirthDateBTN")
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Dim Res As Integer = CInt(f.ParentTableCM.Current("res_TechId"))
        ' The earliest and latest birth dates stored for the reservation's passengers must be the
        ' two typed in.
        Assert.Equal(New Date(1975, 5, 6), CDate(P.Scalar("SELECT MIN(respass_DateOfBirth) FROM istReservationPassenger WHERE respass_res_TechId = @p0", Res)))
        Assert.Equal(New Date(2015, 8, 9), CDate(P.Scalar("SELECT MAX(respass_DateOfBirth) FROM istReservationPassenger WHERE respass_res_TechId = @p0", Res)))
    End Sub

    <Fact>
    Public Sub OptionalProgrammeChosenBecomesALine()
        P.Scalar("INSERT INTO istProgram (prog_SysActive, prog_Name, prog_Code) VALUES (1, @p0, 'BAL')", "Balatoni hét")
        Dim Prog As Integer = CInt(P.Scalar("SELECT MAX(prog_UniId) FROM istProgram"))
        P.Scalar("INSERT INTO istProgramService (progserv_SysActive, progserv_prog_UniId, progserv_Name, progserv_Required) VALUES (1, @p0, @p1, 0)", Prog, "Tihanyi hajókirándulás")
        Dim Serv As Integer = CInt(P.Scalar("SELECT MAX(progserv_UniId) FROM istProgramService"))
        ' The optional service has one price of 6,000 with unit 1, valid from today for 60 days,
        ' which covers the stay 20 days ahead.
        P.Scalar("INSERT INTO istServicePrice (servprice_SysActive, servprice_progserv_UniId, servprice_priceunittype_UniId, servprice_PriceGross, servprice_DateFrom, servprice_DateTo) VALUES (1, @p0, 1, 6000, @p1, @p2)", Serv, Today, Today.AddDays(60))
        Dim f As Reservation.daldelorReservation = SavedReservation()
        TheProgram.Press(f, NavigatorButtons.ModifyBTN)
        ' The programme is set straight on the current record rather than through its combo.
        f.ParentTableCM.Current("res_program_UniId") = Prog
        TheProgram.WhenShown("daldelorFacultativeProgram", Sub(d)
                                                               Dim Grid As DataGrid = CType(Field(d, "ServicePriceGrid"), DataGrid)
                                                               ' An amount of 2 is put on the first service row
                                                               ' before OK. The saved line must then hold 2 × 6,000
                                                               ' = 12,000.
                                                               CType(Grid.DataSource, DataView)(0)("progserv_Amount") = 2
                                                               ClickOn(d, "OkBtn")
                                                           End Sub)
        ClickOn(f, "FacultativeBTN")
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(12000D, CDec(P.Scalar("SELECT resdet_PriceSum FROM istReservationDetail WHERE resdet_progserv_UniId = @p0", Serv)))
    End Sub

    <Fact>
    Public Sub TwoServicesChosenThroughThePickerArePricedAndSaved()
        P.Scalar("INSERT INTO istProgram (prog_SysActive, prog_Name, prog_Code, prog_TurnHandler, prog_catalog_UniId) VALUES (1, @p0, 'HEV', 0, 1)", "Hévízi hét")
        Dim Prog As Integer = CInt(P.Scalar("SELECT MAX(prog_UniId) FROM istProgram"))
        ' Name, price, board (3: half board, 0: none), supplier, supplier currency (2: EUR, 3: USD), discount percent typed in the editor, supplier's key.
        Dim Services As Object()() = {New Object() {"Hotel Napfény, kétágyas szoba", 20000D, 3, "Napfény Szálló Kft.", 2, 10D, 921}, New Object() {"Autóbusz oda-vissza", 15000D, 0, "Volán Busz Zrt.", 3, 0D, 922}}
        For Each Serv As Object() In Services
            ' Each supplier is a client keyed Serv(6) (921, 922) and named Serv(3). The service
            ' carries its board Serv(2) as supply and the supplier key, and its price carries the
            ' supplier currency Serv(4).
            P.Scalar("INSERT INTO istClient (client_TechId, client_SysActive, client_Name) VALUES (@p0, 1, @p1)", Serv(6), Serv(3))
            P.Scalar("INSERT INTO istProgramService (progserv_SysActive, progserv_prog_UniId, progserv_Name, progserv_Required, progserv_supply_UniId, progserv_client_TechId) VALUES (1, @p0, @p1, 1, @p2, @p3)", Prog, Serv(0), Serv(2), Serv(6))
            P.Scalar("INSERT INTO istServicePrice (servprice_SysActive, servprice_progserv_UniId, servprice_servrule_UniId, servprice_pricecurr_UniId, servprice_priceunittype_UniId, servprice_PriceGross, servprice_DateFrom, servprice_DateTo, servprice_supplycurr_UniId) VALUES (1, (SELECT MAX(progserv_UniId) FROM istProgramService), 1, 1, 1, @p0, @p1, @p2, @p3)", Serv(1), Today, Today.AddDays(60), Serv(4))
        Next
        ' The hotel's second price: a child on an extra bed.
        P.Scalar("INSERT INTO istServicePrice (servprice_SysActive, servprice_progserv_UniId, servprice_servrule_UniId, servprice_pricecurr_UniId, servprice_priceunittype_UniId, servprice_PriceGross, servprice_DateFrom, servprice_DateTo) VALUES (1, (SELECT MIN(progserv_UniId) FROM istProgramService WHERE progserv_prog_UniId = @p0), 2, 1, 1, 8000, @p1, @p2)", Prog, Today, Today.AddDays(60))
        Dim f As Reservation.daldelorReservation = SavedReservation()
        Dim Res As Integer = CInt(f.ParentTableCM.Current("res_TechId"))
        TheProgram.Press(f, NavigatorButtons.ModifyBTN)
        CType(Field(f, "res_program_UniId"), ComboBox).SelectedValue = Prog
        ' WriteValue puts the programme into the record at once, so the service picker opened
        ' later sees it.
        Field(f, "res_program_UniId").DataBindings("SelectedValue").WriteValue()
        ' A turn typed first, before the picker opens.
        Dim Turn As DataRow = DS(f).istReservationTurn.NewRow()
        Turn("resturn_Name") = "1. turnus" : Turn("resturn_DateFrom") = Today.AddDays(20) : Turn("resturn_DateTo") = Today.AddDays(27)
        DS(f).istReservationTurn.Rows.Add(Turn)
        ' Shown starts at −1, so if the picker handler never ran, the assertion on 2 fails.
        Dim Shown As Integer = -1
        TheProgram.WhenShown("daldelorService", Sub(d)
                                                    CType(Field(d, "search_DateFrom"), C1.Win.C1Input.C1DateEdit).Value = Today.AddDays(20)
                                                    CType(Field(d, "search_DateTo"), C1.Win.C1Input.C1DateEdit).Value = Today.AddDays(27)
                                                    ClickOn(d, "RefreshBTN")
                                                    Dim Base As DataGrid = CType(Field(d, "ProgServGrid"), DataGrid)
                                                    ' Count is the number of service rows listed after
                                                    ' the refresh. Both services are expected.
                                                    Shown = CType(Base.BindingContext(Base.DataSource, Base.DataMember), CurrencyManager).Count
                                                    ' Each service's first price, then the hotel's (the second service's) second price, ticked by mouse and added
                                                    For Each Pick As Integer() In New Integer()() {New Integer() {0, 0}, New Integer() {1, 0}, New Integer() {1, 1}}
                                                        ClickRow(Base, Pick(0))
                                                        Tick(CType(Field(d, "ServPriceGrid"), DataGrid), Pick(1), 3)
                                                        ClickAt(Field(d, "AddServiceBTN"))
                                                    Next
                                                    ' Two heads on each line, typed in the grid's person column (the fourth)
                                                    Dim Lines As DataGrid = CType(Field(d, "ResDetGrid"), DataGrid)
                                                    For i As Integer = 0 To 1
                                                        ' The cell is made current in the person column
                                                        ' before its row is changed and ended, then moved to
                                                        ' column 0, as typing in the column and leaving it
                                                        ' would do.
                                                        Lines.CurrentCell = New DataGridCell(i, 3)
                                                        Dim Line As DataRowView = CType(Lines.DataSource, DataView)(i)
                                                        Line("resdet_Person") = 2 : Line.EndEdit()
                                                        Lines.CurrentCell = New DataGridCell(i, 0)
                                                    Next
                                                    ClickOn(d, "OkBTN")
                                                End Sub)
        ClickOn(f, "ServiceBTN")
        ' Both services must have been listed, which also proves the picker handler ran.
        Assert.Equal(2, Shown)
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        ' Three lines link to the programme's services: one price of each service plus the hotel's
        ' second price.
        Assert.Equal(3, CInt(P.Scalar("SELECT COUNT(*) FROM istReservationDetail, istProgramService WHERE resdet_progserv_UniId = progserv_UniId AND progserv_prog_UniId = @p0 AND resdet_res_TechId = @p1", Prog, Res)))
        ' 140,000 from the original line, plus 2 × 20,000 and 2 × 15,000 for the two lines given 2
        ' persons, plus 8,000 for the third line, whose persons were not typed: 218,000.
        Assert.Equal(140000D + 2 * 20000D + 2 * 15000D + 8000D, CDec(P.Scalar("SELECT res_Price FROM istReservation WHERE res_TechId = @p0", Res)))
        ' The line editor opens each picked line with its own price; the bus's amount changed there and the hotel's
        ' discount percent are saved, and the price follows.
        Dim Rows As CurrencyManager = CType(f.BindingContext(DS(f).istReservationDetail), CurrencyManager)
        For Each Line As Object() In Services
            For i As Integer = 0 To Rows.Count - 1
                ' The row is matched by name prefix and gross price, since the hotel has two
                ' lines. If several match, the last one clicked stays chosen.
                If CStr(CType(Rows.List(i), DataRowView)("resdet_Name")).StartsWith(CStr(Line(0))) AndAlso CDec(CType(Rows.List(i), DataRowView)("resdet_PriceGross")) = CDec(Line(1)) Then ClickRow(CType(Field(f, "ResDetGrid"), DataGrid), i)
            Next
            ClickOn(f, "ResDetBTN")
            Dim Editor As Form = P.Child(Of Reservation.daldelorReservationService)()
            Assert.Equal(CDec(Line(1)), CDec(CType(Field(Editor, "n_resdet_PriceGross"), C1.Win.C1Input.C1TextBox).Value))
            ' The bus's amount becomes 3 and the hotel's stays 1. Only the hotel, with 10 %, gets
            ' the discount tick before its percent is set.
            CType(Field(Editor, "n_resdet_Amount"), C1.Win.C1Input.C1TextBox).Value = If(Line(1) = 15000D, 3, 1)
            If Line(5) > 0 Then CType(Field(Editor, "resdet_DiscountPercentBit"), CheckBox).Checked = True
            CType(Field(Editor, "n_resdet_DiscountPercent"), NumericUpDown).Value = Line(5)
            ClickOn(Editor, "resdet_Save")
        Next
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        ' 140,000 + 2 × 18,000 (20,000 less 10 %) + 3 × 2 × 15,000 + 8,000 = 274,000.
        Assert.Equal(140000D + 2 * 18000D + 3 * 2 * 15000D + 8000D, CDec(P.Scalar("SELECT res_Price FROM istReservation WHERE res_TechId = @p0", Res)))
        ' The discounted hotel line must keep its board (3), supplier currency (2) and supplier
        ' (921).
        Assert.Equal(3, CInt(P.Scalar("SELECT resdet_supply_UniId FROM istReservationDetail WHERE resdet_res_TechId = @p0 AND resdet_DiscountPercent = 10 AND resdet_DiscountPercentBit = 1 AND resdet_supplycurr_UniId = 2 AND resdet_client_TechId = 921", Res)))
        ' Reopened by its key, as the reservation list opens it: each line shows its board, supplier, supplier currency and discount.
        P.CloseChildren()
        ' The screen is built from the reservation key in View mode and handed to the main window,
        ' in the way the comment above describes.
        P.Main.FormBirth(New Reservation.daldelorReservation(Res, FormTypes.View), Nothing)
        f = P.Child(Of Reservation.daldelorReservation)()
        Rows = CType(f.BindingContext(DS(f).istReservationDetail), CurrencyManager)
        For Each Line As Object() In Services
            For i As Integer = 0 To Rows.Count - 1
                If CStr(CType(Rows.List(i), DataRowView)("resdet_Name")).StartsWith(CStr(Line(0))) AndAlso CDec(CType(Rows.List(i), DataRowView)("resdet_PriceGross")) = CDec(Line(1)) Then ClickRow(CType(Field(f, "ResDetGrid"), DataGrid), i)
            Next
            ClickOn(f, "ResDetBTN")
            Dim Editor As Form = P.Child(Of Reservation.daldelorReservationService)()
            ' Line(2) to Line(5) are the board, supplier name, supplier currency and discount that
            ' each line must show when reopened.
            Assert.Equal(Line(2), CType(Field(Editor, "n_resdet_supply_UniId"), ComboBox).SelectedValue)
            Assert.Equal(Line(3), Field(Editor, "c_client_Name").Text)
            Assert.Equal(Line(4), CType(Field(Editor, "n_resdet_supplycurr_UniId"), ComboBox).SelectedValue)
            Assert.Equal(CDec(Line(5)), CType(Field(Editor, "n_resdet_DiscountPercent"), NumericUpDown).Value)
            If Line(5) > 0 Then Assert.True(CType(Field(Editor, "resdet_DiscountPercentBit"), CheckBox).Checked)
            ClickOn(Editor, "resdet_Cancel")
        Next
        ' After Mégse the second line is chosen by a click again.
        TheProgram.Press(f, NavigatorButtons.CancelSaveBTN)
        ClickRow(CType(Field(f, "ResDetGrid"), DataGrid), 1)
        ClickOn(f, "ResDetBTN")
        Assert.Equal(CDec(CType(Rows.List(1), DataRowView)("resdet_PriceGross")), CDec(CType(Field(P.Child(Of Reservation.daldelorReservationService)(), "n_resdet_PriceGross"), C1.Win.C1Input.C1TextBox).Value))
    End Sub

    ''' <summary>A nightly price picked for a week gives its line the margin and VAT of all seven nights.</summary>
    <Fact>
    Public Sub NightlyPricePickedForAWeekGivesItsLineTheMarginAndVatOfEveryNight()
        P.Scalar("INSERT INTO istUnitType (unittype_Name, unittype_Night) VALUES (@p0, 1)", "éjszaka")
        Dim Night As Integer = CInt(P.Scalar("SELECT MAX(unittype_UniId) FROM istUnitType"))
        P.Scalar("INSERT INTO istProgram (prog_SysActive, prog_Name, prog_Code, prog_TurnHandler, prog_catalog_UniId) VALUES (1, @p0, 'TIH', 0, 1)", "Tihanyi hét")
        Dim Prog As Integer = CInt(P.Scalar("SELECT MAX(prog_UniId) FROM istProgram"))
        P.Scalar("INSERT INTO istProgramService (progserv_SysActive, progserv_prog_UniId, progserv_Name, progserv_Required) VALUES (1, @p0, @p1, 1)", Prog, "Hotel Tihany")
        ' A nightly price with gross 12,700, margin 1,270 and VAT 270, valid from today for 60
        ' days.
        P.Scalar("INSERT INTO istServicePrice (servprice_SysActive, servprice_progserv_UniId, servprice_servrule_UniId, servprice_pricecurr_UniId, servprice_priceunittype_UniId, servprice_PriceGross, servprice_Margin, servprice_PriceVat, servprice_DateFrom, servprice_DateTo) VALUES (1, (SELECT MAX(progserv_UniId) FROM istProgramService), 1, 1, @p0, 12700, 1270, 270, @p1, @p2)", Night, Today, Today.AddDays(60))
        Dim f As Reservation.daldelorReservation = SavedReservation()
        Dim Res As Integer = CInt(f.ParentTableCM.Current("res_TechId"))
        TheProgram.Press(f, NavigatorButtons.ModifyBTN)
        CType(Field(f, "res_program_UniId"), ComboBox).SelectedValue = Prog
        Field(f, "res_program_UniId").DataBindings("SelectedValue").WriteValue()
        TheProgram.WhenShown("daldelorService", Sub(d)
                                                    CType(Field(d, "search_DateFrom"), C1.Win.C1Input.C1DateEdit).Value = Today.AddDays(20)
                                                    CType(Field(d, "search_DateTo"), C1.Win.C1Input.C1DateEdit).Value = Today.AddDays(27)
                                                    ClickOn(d, "RefreshBTN")
                                                    ClickRow(CType(Field(d, "ProgServGrid"), DataGrid), 0)
                                                    Tick(CType(Field(d, "ServPriceGrid"), DataGrid), 0, 3)
                                                    ClickAt(Field(d, "AddServiceBTN"))
                                                    ClickOn(d, "OkBTN")
                                                End Sub)
        ClickOn(f, "ServiceBTN")
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        ' Seven nights: 7 × 12,700 = 88,900 gross, 7 × 1,270 = 8,890 margin and 7 × 270 = 1,890
        ' VAT.
        Assert.Equal(7 * 12700D, CDec(P.Scalar("SELECT resdet_PriceSum FROM istReservationDetail WHERE resdet_res_TechId = @p0 AND resdet_Name LIKE 'Hotel Tihany%'", Res)))
        Assert.Equal(7 * 1270D, CDec(P.Scalar("SELECT resdet_Margin FROM istReservationDetail WHERE resdet_res_TechId = @p0 AND resdet_Name LIKE 'Hotel Tihany%'", Res)))
        Assert.Equal(7 * 270D, CDec(P.Scalar("SELECT resdet_PriceVAT FROM istReservationDetail WHERE resdet_res_TechId = @p0 AND resdet_Name LIKE 'Hotel Tihany%'", Res)))
        ' The line editor's name list offers the saved line of the programme's week; chosen, it brings back its margin.
        ClickOn(f, "ResDetBTN")
        Dim Editor As Form = P.Child(Of Reservation.daldelorReservationService)()
        Dim Names As ComboBox = CType(Field(Editor, "n_resdet_Name"), ComboBox)
        ' FindString gives the first item that starts with the text, and −1 if there is none. With
        ' −1 no item is chosen and the margin check fails.
        Names.SelectedIndex = Names.FindString("Hotel Tihany")
        Assert.Equal(7 * 1270D, CDec(CType(Field(Editor, "n_resdet_Margin"), C1.Win.C1Input.C1TextBox).Value))
    End Sub

    ''' <summary>
    ''' A new reservation whose empty lines grid was clicked first takes its partner typed in Ügyfél, and as its lines the prices
    ''' ticked by mouse in the service picker: a service's only price, and the two prices of a service that has two.
    ''' </summary>
    <Fact>
    Public Sub NewReservationClickedInItsEmptyLinesTakesItsPartnerAndTheTickedPrices()
        ' Client 941 is the sales client chosen below by typing, and client 942 is the tour
        ' operator.
        P.Scalar("INSERT INTO istClient (client_TechId, client_SysActive, client_Name, client_country_UniId) VALUES (941, 1, @p0, 2)", "Zala Utazási Iroda")
        P.Scalar("INSERT INTO istClient (client_TechId, client_SysActive, client_Name, client_Organizer, client_trag_UniId) VALUES (942, 1, @p0, 1, 1)", "Keszthely Tours")
        P.Scalar("INSERT INTO istProgram (prog_SysActive, prog_Name, prog_Code, prog_TurnHandler, prog_catalog_UniId) VALUES (1, @p0, 'KES', 0, 1)", "Keszthelyi hét")
        Dim Prog As Integer = CInt(P.Scalar("SELECT MAX(prog_UniId) FROM istProgram"))
        ' Name; its price of each rule (1: base price, 2: child on an extra bed)
        For Each Serv As Object() In New Object()() {New Object() {"Autóbusz oda-vissza", 15000D}, New Object() {"Hotel Helikon", 20000D, 8000D}}
            P.Scalar("INSERT INTO istProgramService (progserv_SysActive, progserv_prog_UniId, progserv_Name, progserv_Required) VALUES (1, @p0, @p1, 0)", Prog, Serv(0))
            ' Serv(Rule) is the price of that rule: the bus has only rule 1, and the hotel has
            ' rules 1 and 2.
            For Rule As Integer = 1 To Serv.Length - 1
                P.Scalar("INSERT INTO istServicePrice (servprice_SysActive, servprice_progserv_UniId, servprice_servrule_UniId, servprice_pricecurr_UniId, servprice_priceunittype_UniId, servprice_PriceGross, servprice_DateFrom, servprice_DateTo) VALUES (1, (SELECT MAX(progserv_UniId) FROM istProgramService), @p0, 1, 1, @p1, @p2, @p3)", Rule, Serv(Rule), Today, Today.AddDays(60))
            Next
        Next
        ' The error count before the screen opens. It must be unchanged after the save, so no
        ' error was reported on the way.
        Dim Reports As Integer = TheProgram.Errors.Count
        Dim f As Reservation.daldelorReservation = NewReservation()
        ' The empty lines grid is clicked first, since that is the case this test covers, before
        ' the client is typed in.
        ClickAt(Field(f, "ResDetGrid"))
        ClickAt(Field(f, "res_client_TechId_Sales"))
        ' Typing Z and Enter in the sales combo must land on client 941.
        TypeKeys("Z{ENTER}")
        Assert.Equal(941, CType(Field(f, "res_client_TechId_Sales"), ComboBox).SelectedValue)
        CType(Field(f, "res_client_TechId_TourOperator"), ComboBox).SelectedValue = 942
        CType(Field(f, "res_program_UniId"), ComboBox).SelectedValue = Prog
        Field(f, "res_program_UniId").DataBindings("SelectedValue").WriteValue()
        CType(Field(f, "res_DateFrom"), C1.Win.C1Input.C1DateEdit).Value = Today.AddDays(20)
        CType(Field(f, "res_DateTo"), C1.Win.C1Input.C1DateEdit).Value = Today.AddDays(27)
        TheProgram.WhenShown("daldelorService", Sub(d)
                                                    CType(Field(d, "search_DateFrom"), C1.Win.C1Input.C1DateEdit).Value = Today.AddDays(20)
                                                    CType(Field(d, "search_DateTo"), C1.Win.C1Input.C1DateEdit).Value = Today.AddDays(27)
                                                    ClickOn(d, "RefreshBTN")
                                                    ' The bus's price (its service current as the picker opens), then the hotel's base price and its second price
                                                    ' (rows of the services, of their prices)
                                                    For Each Pick As Integer() In New Integer()() {New Integer() {0, 0}, New Integer() {1, 0}, New Integer() {1, 1}}
                                                        ' With Pick(0) = 0 no row is clicked, so the first
                                                        ' tick relies on the first service being current
                                                        ' when the picker opens.
                                                        If Pick(0) > 0 Then ClickRow(CType(Field(d, "ProgServGrid"), DataGrid), Pick(0))
                                                        Tick(CType(Field(d, "ServPriceGrid"), DataGrid), Pick(1), 3)
                                                        ClickAt(Field(d, "AddServiceBTN"))
                                                    Next
                                                    ClickOn(d, "OkBTN")
                                                End Sub)
        ClickOn(f, "ServiceBTN")
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        ' No error was reported while the picker ran or the reservation was saved.
        Assert.Equal(Reports, TheProgram.Errors.Count)
        Dim Res As Integer = CInt(f.ParentTableCM.Current("res_TechId"))
        Assert.Equal(941, CInt(P.Scalar("SELECT res_client_TechId_Sales FROM istReservation WHERE res_TechId = @p0", Res)))
        Assert.Equal(3, CInt(P.Scalar("SELECT COUNT(*) FROM istReservationDetail WHERE resdet_res_TechId = @p0", Res)))
        ' Each of the three picked prices must appear on exactly one line.
        For Each Price As Decimal In New Decimal() {15000D, 20000D, 8000D}
            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istReservationDetail WHERE resdet_res_TechId = @p0 AND resdet_PriceGross = @p1", Res, Price)))
        Next
    End Sub

    ''' <summary>
    ''' Two turns and two passengers typed by keys into their grids, the lines ended by Tab (onto the next new line, where the
    ''' second turn's name is typed after a click into its cell; the last turn's date is left by going to the passengers), are
    ''' saved with the names typed, and no empty line; the screen still shows them as typed.
    ''' </summary>
    <Fact>
    Public Sub TurnsAndPassengersTypedIntoTheirGridsAreSavedAsTyped()
        P.Scalar("INSERT INTO istClient (client_TechId, client_SysActive, client_Name) VALUES (951, 1, @p0)", "Tóth Ilona")
        Dim f As Reservation.daldelorReservation = NewReservation()
        CType(Field(f, "res_client_TechId_Sales"), ComboBox).SelectedValue = 951
        CType(Field(f, "res_DateFrom"), C1.Win.C1Input.C1DateEdit).Value = Today.AddDays(20)
        CType(Field(f, "res_DateTo"), C1.Win.C1Input.C1DateEdit).Value = Today.AddDays(27)
        Dim Tabs As TabControl = CType(Field(f, "ResTAB"), TabControl)
        Dim Turns As DataGrid = CType(Field(f, "TurnGrid"), DataGrid)
        ' GetTabRect(2) is the third tab, clicked 5 pixels inside its corner.
        ClickAt(Tabs, Tabs.GetTabRect(2).Location + New Drawing.Size(5, 5))
        ClickRow(Turns, 0, 0)
        ' Dates are typed as yyyy.MM.dd. The first turn runs from 20 to 23 days ahead and the
        ' second from 24 to 27.
        TypeKeys("Turnus A{TAB}" & Today.AddDays(20).ToString("yyyy.MM.dd") & "{TAB}" & Today.AddDays(23).ToString("yyyy.MM.dd") & "{TAB}")
        ClickRow(Turns, 1, 0)
        ' Then Tab through the turns' new line and past it, and one Tab into the passengers' new line: no empty line is saved.
        TypeKeys("Turnus B{TAB}" & Today.AddDays(24).ToString("yyyy.MM.dd") & "{TAB}" & Today.AddDays(27).ToString("yyyy.MM.dd") & "{TAB}{TAB}{TAB}{TAB}")
        Dim Passengers As DataGrid = CType(Field(f, "PassengerGrid"), DataGrid)
        ClickAt(Tabs, Tabs.GetTabRect(1).Location + New Drawing.Size(5, 5))
        ClickRow(Passengers, 0, 0)
        ' One passenger's name and birth date, then the second's name. The trailing Tabs leave the
        ' last row without typing into a further one.
        TypeKeys("Toth Ilona{TAB}1970.05.06{TAB}{TAB}{TAB}Toth Balazs{TAB}{TAB}{TAB}{TAB}{TAB}")
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Dim Res As Integer = CInt(f.ParentTableCM.Current("res_TechId"))
        For Each Typed As Object() In New Object()() {New Object() {"istReservationTurn", "resturn", "Turnus A", "Turnus B"}, New Object() {"istReservationPassenger", "respass", "Toth Ilona", "Toth Balazs"}}
            ' Exactly two rows per table means the turns and passengers typed were saved and no
            ' empty line was.
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM " & CStr(Typed(0)) & " WHERE " & CStr(Typed(1)) & "_res_TechId = @p0", Res)))
            For Each Name As String In New String() {CStr(Typed(2)), CStr(Typed(3))}
                Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM " & CStr(Typed(0)) & " WHERE " & CStr(Typed(1)) & "_res_TechId = @p0 AND " & CStr(Typed(1)) & "_Name = @p1", Res, Name)))
                ' and the screen shows them so after the save
                Dim Shown As Integer = 0
                For Each Row As DataRow In DS(f).Tables(CStr(Typed(0))).Rows
                    ' Equals compares the values as objects, so a DBNull name just doesn't match.
                    If Equals(Row(CStr(Typed(1)) & "_Name"), Name) Then Shown += 1
                Next
                Assert.Equal(1, Shown)
            Next
        Next
        ' The second turn's start date must be saved as typed, 24 days ahead.
        Assert.Equal(Today.AddDays(24), CDate(P.Scalar("SELECT resturn_DateFrom FROM istReservationTurn WHERE resturn_res_TechId = @p0 AND resturn_Name = 'Turnus B'", Res)))
    End Sub

    ''' <summary>A saved reservation whose lines go on a bus departure of four seats (the departure's key is handed back).</summary>
    Private Function ReservationOnABus(ByRef Departure As Integer) As Reservation.daldelorReservation
        P.Scalar("INSERT INTO istCity (city_SysActive, city_Name) VALUES (1, 'Budapest')")
        P.Scalar("INSERT INTO istCity (city_SysActive, city_Name) VALUES (1, 'Hévíz')")
        ' City is the second city's key. City − 1 is taken as the first, which holds only if the
        ' keys step by one.
        Dim City As Integer = CInt(P.Scalar("SELECT MAX(city_UniId) FROM istCity"))
        P.Scalar("INSERT INTO istBusType (bustype_SysActive, bustype_Name, bustype_MaxSpace, bustype_UpperDeck, bustype_Rows, bustype_Cols) VALUES (1, 'Ikarus 256', 4, 0, 2, 2)")
        Dim Bus As Integer = CInt(P.Scalar("SELECT MAX(bustype_UniId) FROM istBusType"))
        For Each Seat As Integer() In New Integer()() {New Integer() {0, 0}, New Integer() {0, 1}, New Integer() {1, 0}, New Integer() {1, 1}}
            ' Seat names run 1 to 4 as row × 2 + column + 1: (0,0) is 1, (0,1) is 2, (1,0) is 3
            ' and (1,1) is 4.
            P.Scalar("INSERT INTO istBusMap (busmap_bustype_UniId, busmap_Row, busmap_Col, busmap_Name) VALUES (@p0, @p1, @p2, @p3)", Bus, Seat(0), Seat(1), CStr(Seat(0) * 2 + Seat(1) + 1))
        Next
        P.Scalar("INSERT INTO istTransportLine (transline_SysActive, transline_transtype_UniId, transline_Name, transline_Number) VALUES (1, 2, 'Budapest - Hévíz', 'H1')")
        Dim Line As Integer = CInt(P.Scalar("SELECT MAX(transline_UniId) FROM istTransportLine"))
        P.Scalar("INSERT INTO istTransportStation (transstation_SysActive, transstation_transline_UniId, transstation_city_UniId, transstation_Name, transstation_Number) VALUES (1, @p0, @p1, 'Népliget', 1)", Line, City - 1)
        P.Scalar("INSERT INTO istTransportStation (transstation_SysActive, transstation_transline_UniId, transstation_city_UniId, transstation_Name, transstation_Number) VALUES (1, @p0, @p1, 'Buszpályaudvar', 2)", Line, City)
        ' Station − 1 and Station are the departure and arrival stations just added, again
        ' assuming keys step by one.
        Dim Station As Integer = CInt(P.Scalar("SELECT MAX(transstation_UniId) FROM istTransportStation"))
        P.Scalar("INSERT INTO istTransportStage (transstage_SysActive, transstage_transstation_UniId_Departure, transstage_transstation_UniId_Arrival, transstage_Number) VALUES (1, @p0, @p1, 1)", Station - 1, Station)
        Dim Stage As Integer = CInt(P.Scalar("SELECT MAX(transstage_UniId) FROM istTransportStage"))
        ' The stage is grouped with itself, as both main and sub stage.
        P.Scalar("INSERT INTO istTransportStageGroup (transstagegroup_transstage_UniId_Main, transstagegroup_transstage_UniId_Sub) VALUES (@p0, @p0)", Stage)
        ' The departure leaves 20 days ahead, the day the reservation starts, runs 3 hours and has
        ' 4 seats.
        P.Scalar("INSERT INTO istTransportCont (transcont_SysActive, transcont_transline_UniId, transcont_bustype_UniId, transcont_DateTimeFrom, transcont_DateTimeTo, transcont_Amount) VALUES (1, @p0, @p1, @p2, @p3, 4)", Line, Bus, Today.AddDays(20), Today.AddDays(20).AddHours(3))
        Departure = CInt(P.Scalar("SELECT MAX(transcont_UniId) FROM istTransportCont"))
        Dim f As Reservation.daldelorReservation = SavedReservation()
        ' INSERT … SELECT gives every line of the saved reservation 2 heads on this departure and
        ' stage.
        P.Scalar("INSERT INTO istReservationDetailCont (resdetcont_SysActive, resdetcont_resdet_UniId, resdetcont_transcont_UniId, resdetcont_transstage_UniId, resdetcont_HeadCount) SELECT 1, resdet_UniId, @p0, @p1, 2 FROM istReservationDetail WHERE resdet_res_TechId = @p2", Departure, Stage, f.ParentTableCM.Current("res_TechId"))
        Return f
    End Function

    <Fact>
    Public Sub SeatsOfTheBookedBusGoToThePassengers()
        Dim Departure As Integer
        Dim f As Reservation.daldelorReservation = ReservationOnABus(Departure)
        Dim Res As Integer = CInt(f.ParentTableCM.Current("res_TechId"))
        ClickOn(f, "SeatingBTN")
        Dim d As Reservation.daldelorSeating = P.Child(Of Reservation.daldelorSeating)()
        TheProgram.Press(d, NavigatorButtons.ModifyBTN)
        Dim Passenger As ComboBox = CType(Field(d, "cbRespass_Name"), ComboBox)
        Dim Seats As ComboBox = CType(Field(d, "cbBusmap_Name"), ComboBox)
        For i As Integer = 0 To 1
            ' The two passengers get seat indexes 1 and 2, skipping index 0.
            Passenger.SelectedIndex = i
            Seats.SelectedIndex = i + 1
        Next
        TheProgram.Press(d, NavigatorButtons.SaveBTN)
        ' Both passengers must hold an active seat on this departure.
        Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(DISTINCT seat_respass_UniId) FROM istSeat, istReservationPassenger WHERE seat_SysActive = 1 AND seat_respass_UniId = respass_UniId AND respass_res_TechId = @p0 AND seat_transcont_UniId = @p1", Res, Departure)))
    End Sub

    ''' <summary>The seating of a reservation that has no bus opens without an error.</summary>
    <Fact>
    Public Sub SeatingOfAReservationWithoutABusOpens()
        Dim f As Reservation.daldelorReservation = SavedReservation()
        ' The error count after the save, so only errors raised by opening the seating screen are
        ' caught.
        Dim Reports As Integer = TheProgram.Errors.Count
        ClickOn(f, "SeatingBTN")
        Assert.NotNull(P.Child(Of Reservation.daldelorSeating)())
        Assert.Equal(Reports, TheProgram.Errors.Count)
    End Sub

    <Fact>
    Public Sub FetchedReservationIsSentToTheCentralServiceWithItsContingents()
        ' The service is started on a free port and writes its state to an XML file in the
        ' program's folder.
        Dim Port As Integer = SqlStandIn.FreePort()
        Dim State As String = Path.Combine(P.Folder, "mitenia.xml")
        ' Root is four folders above the test assembly, where both the service and the database
        ' folders are looked for.
        Dim Root As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(ReservationTests).Assembly.Location), "..", "..", "..", ".."))
        ' dotnet runs the service's DLL with the port and the state path as arguments. The paths
        ' are quoted in case they hold spaces.
        Dim Info As New ProcessStartInfo("dotnet", """" & Path.Combine(Root, "stubs", "Mitenia", "bin", "Debug", "Mitenia.dll") & """ " & Port & " """ & State & """")
        Info.UseShellExecute = False
        Using Service As Process = Process.Start(Info)
            Try
                Dim Until As Date = Now.AddSeconds(30)
                ' The state file appearing is taken as the sign the service is up. The wait gives
                ' up after 30 seconds, and a further 500 ms follows.
                Do Until File.Exists(State) OrElse Now > Until
                    Threading.Thread.Sleep(200)
                Loop
                Threading.Thread.Sleep(500)
                ' The centre row points at the local service's port, with login and password
                ' hashed by GetDolphyHash.
                P.Scalar("UPDATE istCenter SET center_NUraIP = @p0, center_NALogin = @p1, center_NAPassword = @p2", "http://127.0.0.1:" & Port & "/", CaltaVik.Globals.GetDolphyHash("minta"), CaltaVik.Globals.GetDolphyHash("mitenia"))
                ' prog_UniId_TO is set to 1 on the programme.
                P.Scalar("INSERT INTO istProgram (prog_SysActive, prog_Name, prog_Code, prog_TurnHandler, prog_UniId_TO) VALUES (1, @p0, 'SIO', 0, 1)", "Siófoki hét")
                Dim Prog As Integer = CInt(P.Scalar("SELECT MAX(prog_UniId) FROM istProgram"))
                ' The reservation is opened through TravelIn_Command rather than the default
                ' interior command.
                Dim f As Reservation.daldelorReservation = SavedReservation("TravelIn_Command")
                Dim Res As Integer = CInt(f.ParentTableCM.Current("res_TechId"))
                TheProgram.Press(f, NavigatorButtons.ModifyBTN)
                f.ParentTableCM.Current("res_program_UniId") = Prog
                TheProgram.WhenShown("daldelorService", Sub(d)
                                                            CType(Field(d, "search_DateFrom"), C1.Win.C1Input.C1DateEdit).Value = #7/3/2027#
                                                            CType(Field(d, "search_DateTo"), C1.Win.C1Input.C1DateEdit).Value = #7/10/2027#
                                                            ClickOn(d, "RefreshBTN")
                                                            Dim Base As DataGrid = CType(Field(d, "ProgServGrid"), DataGrid)
                                                            For i As Integer = 0 To CType(Base.BindingContext(Base.DataSource, Base.DataMember), CurrencyManager).Count - 1
                                                                Base.CurrentRowIndex = i
                                                                ' Each service row is made current and its first
                                                                ' price is ticked by setting Selected to 1 and
                                                                ' ending the edit, then added.
                                                                Dim Price As DataRowView = CType(CType(Field(d, "ServPriceGrid"), DataGrid).DataSource, DataView)(0)
                                                                Price("Selected") = 1 : Price.EndEdit()
                                                                ClickOn(d, "AddServiceBTN")
                                                            Next
                                                            ' The first OK leads to the transport panel. Two
                                                            ' seats are put on its first stage, and the second
                                                            ' OK closes the picker.
                                                            ClickOn(d, "OkBTN")
                                                            ' The transport panel: two seats on the first stage of the bus there
                                                            Dim Stage As DataRowView = CType(CType(Field(d, "TransStageGrid"), DataGrid).DataSource, DataView)(0)
                                                            Stage("Person") = 2 : Stage.EndEdit()
                                                            ClickOn(d, "OkBTN")
                                                        End Sub)
                ClickOn(f, "ServiceBTN")
                TheProgram.Press(f, NavigatorButtons.SaveBTN)
                Assert.Equal(FormStates.Browse, f.FormState)
                Dim Held As New DataSet()
                Held.ReadXml(State)
                ' The last row of SentReservation is the XML sent most recently. It must hold the
                ' reservation key and both contingent links.
                Dim Sent As String = CStr(Held.Tables("SentReservation").Rows(Held.Tables("SentReservation").Rows.Count - 1)("sent_Xml"))
                Assert.Contains("<res_UniId>" & Res & "</res_UniId>", Sent)
                Assert.Contains("<resdetcont_accomcont_UniId>", Sent)
                Assert.Contains("<resdetcont_transcont_UniId>", Sent)
            Finally
                ' The process is killed in Finally, so it doesn't outlive a failing test. Using
                ' then disposes the Process object.
                If Not Service.HasExited Then Service.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub InsuranceOpensForTheReservationsPassengers()
        Dim f As Reservation.daldelorReservation = SavedReservation()
        ClickOn(f, "InsuranceBTN")
        Dim Ins As Insurance.daldelorInsuranceFromReservation = P.Child(Of Insurance.daldelorInsuranceFromReservation)()
        ' The insurance screen must list the two passengers of the saved reservation.
        Assert.Equal(2, Ins.ParentTableCM.Count)
    End Sub

    <Fact>
    Public Sub CancellationTakesTheFeeOfTheCancellationTerms()
        ' The term covers 0 to 30 days at 20 %. The stay starts 20 days ahead, so the term
        ' applies: 20 % of 140,000 = 28,000, read back as text with two decimals.
        P.Scalar("INSERT INTO istReservationStornoOption (resstopt_SysActive, resstopt_From, resstopt_To, resstopt_Percent) VALUES (1, 0, 30, 20)")
        Dim f As Reservation.daldelorReservation = SavedReservation()
        Dim Res As Integer = CInt(f.ParentTableCM.Current("res_TechId"))
        ' Yes answers the confirmation, and the finance dialog that follows is closed unchanged.
        TheProgram.WhenShown("MessageBoxForm", Sub(m) m.DialogResult = DialogResult.Yes)
        TheProgram.WhenShown("daldelorReservationStornoFinance", Sub(d) d.Close())
        ClickOn(f, "StornoBTN")
        Assert.Equal(6, CInt(P.Scalar("SELECT res_resstat_UniId FROM istReservation WHERE res_TechId = @p0", Res)))
        Assert.Equal("28000.00", CStr(P.Scalar("SELECT res_Penalty FROM istReservation WHERE res_TechId = @p0", Res)))
    End Sub

    ''' <summary>A reservation saved on a screen opened new stays on it while its pieces run and close, one after the other.</summary>
    <Fact>
    Public Sub NewReservationStaysWhileItsPiecesRunOneAfterTheOther()
        ' The literal 0 fills the ByRef parameter, and the departure key handed back is not used
        ' here.
        Dim f As Reservation.daldelorReservation = ReservationOnABus(0)
        Dim Res As Integer = CInt(f.ParentTableCM.Current("res_TechId"))
        For Each Piece As String In New String() {"SeatingBTN", "PaymentBTN", "InsuranceBTN"}
            ClickOn(f, Piece)
            ' ActiveMdiChild is the piece the click just opened, and it must not be the
            ' reservation screen.
            Dim d As Form = P.Main.ActiveMdiChild
            Assert.NotSame(f, d)
            If Piece = "PaymentBTN" Then
                CType(Field(d, "PayCheckBox"), CheckBox).Checked = True
                ClickOn(d, "CashReceiptBTN")
            End If
            If Piece = "InsuranceBTN" Then Assert.Equal(2, CType(d, DataForm).ParentTableCM.Count)
            CType(d, DataForm).NoConfirmOnClose = True
            d.Close()
            Application.DoEvents()
            ' After each piece closes, the reservation screen must still hold the same single
            ' record.
            Assert.Equal(1, f.ParentTableCM.Count)
            Assert.Equal(Res, CInt(f.ParentTableCM.Current("res_TechId")))
        Next
        ' The line editor opens on the service line; its amount changed is saved with the reservation.
        Dim Reports As Integer = TheProgram.Errors.Count
        ' Pretence and realize service are keyed 931, so the editor's realize-service combo has an
        ' entry at index 1.
        P.Scalar("INSERT INTO istPretence (pretence_TechId, pretence_Name, pretence_Package) VALUES (931, @p0, 0)", "Szervezés")
        P.Scalar("INSERT INTO istRealizeService (realserv_TechId, realserv_pretence_TechId, realserv_vat_TechId, realserv_Name, realserv_Active, realserv_Service) VALUES (931, 931, 1, @p0, 1, 1)", "Szállás")
        ClickOn(f, "ResDetBTN")
        Dim Editor As Reservation.daldelorReservationService = P.Child(Of Reservation.daldelorReservationService)()
        CType(Field(Editor, "n_resdet_realizeservice_TechId"), ComboBox).SelectedIndex = 1
        CType(Field(Editor, "n_resdet_unittype_UniId"), ComboBox).SelectedIndex = 1
        CType(Field(Editor, "n_resdet_Amount"), C1.Win.C1Input.C1TextBox).Value = 6
        ClickOn(Editor, "resdet_Save")
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(Reports, TheProgram.Errors.Count)
        ' The amount of 6 typed in the editor must be saved with the reservation.
        Assert.Equal(6, CInt(P.Scalar("SELECT resdet_Amount FROM istReservationDetail WHERE resdet_res_TechId = @p0", Res)))
        Assert.Equal(Res, CInt(f.ParentTableCM.Current("res_TechId")))
        ' The receipt made in the Payment piece still totals 140,000, the price when it was made.
        Assert.Equal(140000D, CDec(P.Scalar("SELECT SUM(cashrec_PriceSum) FROM istCashReceipt WHERE cashrec_res_TechId = @p0", Res)))
        ClickOn(f, "VoucherBTN")
        Assert.True(CBool(P.Scalar("SELECT res_VoucherPrinted FROM istReservation WHERE res_TechId = @p0", Res)))
        TheProgram.WhenShown("MessageBoxForm", Sub(m) m.DialogResult = DialogResult.Yes)
        TheProgram.WhenShown("daldelorReservationStornoFinance", Sub(d) d.Close())
        ClickOn(f, "StornoBTN")
        Assert.Equal(6, CInt(P.Scalar("SELECT res_resstat_UniId FROM istReservation WHERE res_TechId = @p0", Res)))
        ' A second reservation entered on the same screen (Új after its line was clicked, the partner typed in Ügyfél) is
        ' saved with its partner and passenger and stays shown.
        ClickRow(CType(Field(f, "ResDetGrid"), DataGrid), 0)
        TheProgram.Press(f, NavigatorButtons.AddNewBTN)
        ClickAt(Field(f, "res_client_TechId_Sales"))
        ' Typing Sz and Enter in the combo picks client 911.
        TypeKeys("Sz{ENTER}")
        CType(Field(f, "res_DateFrom"), C1.Win.C1Input.C1DateEdit).Value = Today.AddDays(30)
        CType(Field(f, "res_DateTo"), C1.Win.C1Input.C1DateEdit).Value = Today.AddDays(37)
        Dim Pass As DataRow = DS(f).istReservationPassenger.NewRow()
        Pass("respass_Name") = "Kiss Péter"
        DS(f).istReservationPassenger.Rows.Add(Pass)
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        ' The second reservation's key is expected to be one above the first.
        Assert.Equal(Res + 1, CInt(f.ParentTableCM.Current("res_TechId")))
        Assert.Equal(911, CInt(P.Scalar("SELECT res_client_TechId_Sales FROM istReservation WHERE res_TechId = @p0", Res + 1)))
        Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istReservationPassenger WHERE respass_res_TechId = @p0", Res + 1)))
        Assert.Equal(Reports, TheProgram.Errors.Count)
    End Sub

    ''' <summary>The reservation takes its partner's country as the client's, and the cancellation-insurance tick of its check box.</summary>
    <Fact>
    Public Sub ClientsCountryAndCancellationInsuranceAreSetFromTheScreen()
        Dim f As Reservation.daldelorReservation = SavedReservation()
        Dim Res As Integer = CInt(f.ParentTableCM.Current("res_TechId"))
        ' The reservation class reads the client's country from the saved reservation, and must
        ' return 2, client 911's country.
        Assert.Equal(2, New CaltaVik.ReservationClass(Res, f.Connection).ClientCountryUniId)
        TheProgram.Press(f, NavigatorButtons.ModifyBTN)
        Dim Storno As CheckBox = CType(Field(f, "res_StornoInsurance"), CheckBox)
        Assert.False(Storno.Checked)
        Storno.Checked = True
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.True(CBool(P.Scalar("SELECT res_StornoInsurance FROM istReservation WHERE res_TechId = @p0", Res)))
        ' After the parent table is reread, the check box must show the saved tick.
        f.Reload_ParentTable()
        Assert.True(Storno.Checked)
    End Sub

    ''' <summary>
    ''' Every table, view, procedure and function that the SQL of the reservation module (and of the finance
    ''' and insurance code that works from a reservation) names is made by a script of database/.
    ''' </summary>
    <Fact>
    Public Sub EveryObjectTheReservationSqlNamesIsCreated()
        Dim Root As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(ReservationTests).Assembly.Location), "..", "..", "..", ".."))
        Dim Created As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        For Each f As String In Directory.GetFiles(Path.Combine(Root, "database"), "*.sql")
            ' This regex captures the name after CREATE TABLE, VIEW, PROCEDURE, PROC or FUNCTION,
            ' with an optional dbo. prefix and opening bracket, ignoring case.
            For Each m As Match In Regex.Matches(File.ReadAllText(f), "(?i)create\s+(?:table|view|procedure|proc|function)\s+(?:dbo\.)?\[?(\w+)")
                Created.Add(m.Groups(1).Value)
            Next
        Next
        ' All module sources, plus the listed finance, insurance and reservation class files that
        ' work from a reservation.
        Dim Files As New List(Of String)(Directory.GetFiles(Path.Combine(Root, "007_Reservation", "src"), "*.vb"))
        For Each f As String In New String() {"004_Finance/src/FinanceTool2.3.vb", "005_Insurance/src/daldelorInsuranceFromReservation.vb", "005_Insurance/src/daldelorInsuranceFromReservation.Designer.vb", "005_Insurance/src/GenerateCancellationInvoice.vb", "001_CaltaVik/src/ReservationClass.vb"}
            Files.Add(Path.Combine(Root, f))
        Next
        Dim Missing As New SortedSet(Of String)(StringComparer.OrdinalIgnoreCase)
        For Each f As String In Files
            ' This regex captures the text of every VB string literal, with doubled quotes kept
            ' inside.
            For Each Literal As Match In Regex.Matches(File.ReadAllText(f), """((?:[^""\n]|"""")*)""")
                Dim Sql As String = Literal.Groups(1).Value
                ' Only literals that look like SQL are kept: ones with a keyword, a lone name
                ' holding SP_, or text that starts with dbo.
                If Not Regex.IsMatch(Sql, "(?i)\b(select|exec|update|insert|delete|from|join)\b|^\[?\w+SP_\w+\]?$|^\[?dbo\]?\.") Then Continue For
                ' This regex finds names starting with ist or isv, or qualified by dbo, that are
                ' not preceded by a word character, @, a dot or a quote, and that are followed by
                ' a bracket, space, end, comma, dot or semicolon.
                For Each Name As Match In Regex.Matches(Sql, "(?<![\w@.'])\[?((?:ist|isv)\w+|dbo\]?\.\[?\w+)\]?(?=\s*(?:\(|\s|$|,|\.|\)|\]|;))")
                    Dim n As String = Regex.Replace(Name.Groups(1).Value, "^dbo\]?\.\[?", "")
                    If Not Created.Contains(n) Then Missing.Add(n & " (" & Path.GetFileName(f) & ")")
                Next
                ' Procedures named after EXEC or EXECUTE are checked as well, including those
                ' without the ist or isv prefix.
                For Each Proc As Match In Regex.Matches(Sql, "(?i)\bEXEC(?:UTE)?\s+\[?(\w+)")
                    If Not Created.Contains(Proc.Groups(1).Value) Then Missing.Add(Proc.Groups(1).Value & " (" & Path.GetFileName(f) & ")")
                Next
            Next
        Next
        ' The failure message lists every missing name with the file that names it. The list is
        ' sorted and holds no duplicates.
        Assert.True(Missing.Count = 0, String.Join(", ", Missing))
    End Sub

End Class

End Namespace
