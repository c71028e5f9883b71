Imports Xunit

Partial Public Class MasterDataTests

    ''' <summary>Types Value into the field (Nothing: as it stands) and leaves it, as a user does: its binding takes the value.</summary>
    Private Sub Enter(ByVal Name As String, ByVal Value As Object)
        ' Field finds the control by name. Each branch sets the property that fits the control
        ' type: SelectedValue for a ComboBox, Value for the two C1 input controls, and Text (the
        ' value passed through CStr) for any other control. A value of a type the control can't
        ' take fails here, before any binding is touched.
        Dim c As Control = Field(Name)
        ' Nothing skips the typing step. The caller has already set the control, for example a
        ' combo's SelectedValue or a grid, so only the binding write-back and the message pump
        ' below run.
        If Value Is Nothing Then
            ' The field was set already: only leave it.
        ElseIf TypeOf c Is ComboBox Then
            CType(c, ComboBox).SelectedValue = Value
        ElseIf TypeOf c Is C1.Win.C1Input.C1TextBox Then
            CType(c, C1.Win.C1Input.C1TextBox).Value = Value
        ElseIf TypeOf c Is C1.Win.C1Input.C1DateEdit Then
            CType(c, C1.Win.C1Input.C1DateEdit).Value = Value
        Else
            c.Text = CStr(Value)
        End If
        ' Binding.WriteValue copies the control's current value into the bound data source at
        ' once, as leaving the field would. The record therefore holds the value before the next
        ' field is filled or a toolbar button is pressed. A control with no bindings simply skips
        ' this loop.
        For Each b As Binding In c.DataBindings
            b.WriteValue()
        Next
        ' DoEvents lets queued window messages run, so handlers set off by the change have
        ' finished before the test takes its next step.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The cast throws InvalidCastException when the named control is not a ComboBox, so a test
    ''' that expects a combo fails at the lookup rather than later.
    ''' </summary>
    Private Function Combo(ByVal Name As String) As ComboBox
        Return CType(Field(Name), ComboBox)
    End Function

    ''' <summary>
    ''' Two programmes are saved through the screen, each with one country, and then a service is
    ''' added to the first of them through the service screen that the programme screen opens.
    ''' </summary>
    <Fact>
    Public Sub ProgrammesWithTheirCountriesAndAServiceAreSaved()
        ' The programme fields below refer to catalogue, pretence and realize service by key 1.
        ' These seed rows must therefore be the ones holding key 1, either given explicitly
        ' (pretence, realize service) or as the first identity of an empty table (catalogue).
        Sql.Execute("INSERT INTO istCatalog (catalog_Name, catalog_Code, catalog_Active, catalog_B2C) VALUES (@p0, @p1, 1, 1)", "Nyár 2027", "NY27")
        Sql.Execute("INSERT INTO istPretence (pretence_TechId, pretence_Name, pretence_Package) VALUES (1, @p0, 0)", "Szervezés")
        Sql.Execute("INSERT INTO istRealizeService (realserv_TechId, realserv_pretence_TechId, realserv_vat_TechId, realserv_Name, realserv_Active, realserv_Service) VALUES (1, 1, 1, @p0, 1, 1)", "Programszervezés")
        Birth(New Reservation.daldelorProgram)
        ' Each pass starts a new record, fills the header, puts country 1 on the programme's
        ' country list and saves. The code is the name's first three letters, so the two passes
        ' save "Bal" and "Dal", which keeps the codes distinct.
        For Each Name As String In New String() {"Balatoni hét", "Dalmát körút"}
            Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
            Enter("c_prog_Name", Name)
            Enter("c_prog_Code", Name.Substring(0, 3))
            Enter("n_prog_progtype_UniId", 1)
            Enter("n_prog_catalog_UniId", 1)
            ' The country combo is set without Enter, so none of its bindings are written back.
            ' The pick takes effect only through the ProgCountry_AddNewBTN click that follows.
            Combo("n_progcountry_country_UniId").SelectedValue = 1
            Click("ProgCountry_AddNewBTN")
            Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
            ' Browse after the save press means the save went through. A refused save leaves the
            ' form outside Browse, as NewProgrammeWithoutACatalogIsRefused checks.
            Assert.Equal(FormStates.Browse, Screen.FormState)
        Next
        ' One country row per programme, both for country 1, gives the count of 2. A second pass
        ' that overwrote the first programme's country list would give 1.
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM istProgramCountry WHERE progcountry_country_UniId = 1")))

        ' A service on the first programme (it starts its own group).
        Dim ProgId As Integer = CInt(Scalar("SELECT prog_UniId FROM istProgram WHERE prog_Name = 'Balatoni hét'"))
        ' Setting Screen.ID moves the programme screen onto the programme just looked up. The
        ' service screen opened by ProgramServiceBTN belongs to whichever programme is current.
        Screen.ID = ProgId
        Click("ProgramServiceBTN")
        ' The button opens a new form in the host. Screen is pointed at it so that Press, Enter,
        ' Field and Combo act on the service screen from here on, which the type check then
        ' confirms.
        Screen = Host.WhichForm
        Assert.IsType(Of Reservation.daldelorProgramService)(Screen)
        For Each Name As String In New String() {"Idegenvezetés"}
            Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
            Enter("c_progserv_Name", Name)
            Enter("n_progserv_RealizeService_TechId", 1)
            Enter("n_progserv_ServType_UniId", 4)
            Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
            Assert.Equal(FormStates.Browse, Screen.FormState)
        Next
        ' The count needs the service to be active, to have type 4 and the typed name, and to
        ' belong to the first programme. progserv_MID = progserv_UniId is the "own group" of the
        ' comment above: the first service carries its own key as its group key.
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM istProgramService WHERE progserv_SysActive = 1 AND progserv_servtype_UniId = 4 AND progserv_Name = 'Idegenvezetés' AND progserv_MID = progserv_UniId AND progserv_prog_UniId = " & ProgId.ToString)))
    End Sub

    ''' <summary>
    ''' The catalogue field is the one left empty. Every other field needed for the first programme
    ''' is filled, so the refusal can only come from the catalogue.
    ''' </summary>
    <Fact>
    Public Sub NewProgrammeWithoutACatalogIsRefused()
        Birth(New Reservation.daldelorProgram)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
        Enter("c_prog_Name", "Balatoni hét")
        Enter("c_prog_Code", "BAL")
        Enter("n_prog_progtype_UniId", 1)
        Combo("n_progcountry_country_UniId").SelectedValue = 1
        Click("ProgCountry_AddNewBTN")
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.NotEqual(FormStates.Browse, Screen.FormState)
        ' The error text on the catalogue field must be message 19 of the global message table.
        ' The count of 0 then shows that nothing reached istProgram, neither the programme nor its
        ' country row.
        Assert.Equal(CaltaVik.Globals.GetMessage(19), Screen.ErrorProvider.GetError(Field("n_prog_catalog_UniId")))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM istProgram")))
    End Sub

    <Fact>
    Public Sub CountryDeleteWithNoCountryListedLeavesTheNewProgrammeOpen()
        Birth(New Reservation.daldelorProgram)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
        ' Deleting from an empty country list must neither end nor reset the new record, so the
        ' form stays in AddNew.
        Click("ProgCountry_DeleteBTN")
        Assert.Equal(FormStates.AddNew, Screen.FormState)
    End Sub

    <Fact>
    Public Sub ProgrammeWhoseCodeHasAnApostropheIsSavedWithItsCountry()
        Sql.Execute("INSERT INTO istCatalog (catalog_Name, catalog_Code, catalog_Active, catalog_B2C) VALUES (@p0, @p1, 1, 1)", "Nyár 2027", "NY27")
        Birth(New Reservation.daldelorProgram)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
        ' The apostrophe in both name and code reaches the screen's save path unescaped.
        Enter("c_prog_Name", "L'Aquila hét")
        Enter("c_prog_Code", "L'AQ")
        Enter("n_prog_progtype_UniId", 1)
        Enter("n_prog_catalog_UniId", 1)
        Combo("n_progcountry_country_UniId").SelectedValue = 4
        Click("ProgCountry_AddNewBTN")
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, Screen.FormState)
        ' In the assertion's SQL the apostrophe is doubled ('L''AQ') to match the stored code. The
        ' join on progcountry_prog_UniId shows that the country row, country 4 here, still points
        ' at the saved programme.
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM istProgramCountry, istProgram WHERE progcountry_prog_UniId = prog_UniId AND progcountry_country_UniId = 4 AND prog_Code = 'L''AQ'")))
    End Sub

End Class

Partial Public Class MasterDataTests

    <Fact>
    Public Sub HeadCountContingentWithTwoPeriodsIsReadByTheProgrammesService()
        ' Inserted straight into the table, so this programme is assumed to take key 1, which
        ' n_headcount_program_UniId gets below.
        Sql.Execute("INSERT INTO istProgram (prog_SysActive, prog_Name, prog_Code, prog_progtype_UniId, prog_catalog_UniId, prog_Active, prog_TurnHandler) VALUES (1, @p0, @p1, 1, 1, 1, 1)", "Balatoni hét", "BAL")
        Birth(New Reservation.daldelorHeadCount)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
        Enter("c_headcount_Name", "Nyári buszok")
        Enter("n_headcount_program_UniId", 1)
        ' Two back-to-back periods, each running from its start to seven days later, with 45
        ' places each. AddPeriodBTN adds the pickers' current values as a period row, so each pass
        ' must click before the next pass overwrites the pickers.
        For Each Period As Date In New Date() {New Date(2027, 7, 1), New Date(2027, 7, 8)}
            CType(Field("headcont_DateFrom"), DateTimePicker).Value = Period
            CType(Field("headcont_DateTo"), DateTimePicker).Value = Period.AddDays(7)
            CType(Field("headcont_Headcount"), NumericUpDown).Value = 45
            Click("AddPeriodBTN")
        Next
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, Screen.FormState)
        ' Both periods are saved under the one head count, which belongs to programme 1, each with
        ' its 45 places.
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM istHeadCountCont, istHeadCount WHERE headcont_headcount_UniId = headcount_UniId AND headcount_program_UniId = 1 AND headcont_Headcount = 45")))
        ' The programme's service screen offers it; the service picker reads a period's free places.
        Dim Programme As New DataTable
        ' The programme table is read straight from the database to hand the service screen's
        ' constructor a row view. DefaultView(0) is the only programme seeded here.
        Using c As New SqlClient.SqlConnection(Sql.ConnectionString), DA As New SqlClient.SqlDataAdapter("SELECT * FROM istProgram", c)
            DA.Fill(Programme)
        End Using
        Birth(New Reservation.daldelorProgramService(Programme.DefaultView(0)))
        Dim HeadCounts As ComboBox = CType(Field("n_progserv_headcount_UniId"), ComboBox)
        Dim Names As New List(Of String)
        ' GetItemText returns each item's display text, so the check is on the name the user sees
        ' rather than on the key.
        For Each Item As Object In HeadCounts.Items
            Names.Add(HeadCounts.GetItemText(Item))
        Next
        Assert.Contains("Nyári buszok", Names)
        ' The second period's free places are Headcount − Booked. Nothing is booked yet, so this
        ' is 45 − 0 = 45.
        Assert.Equal(45, CInt(Scalar("SELECT headcont_Headcount - headcont_Booked FROM istHeadCountCont WHERE headcont_DateFrom = '7/8/2027' AND headcont_DateTo = '7/15/2027' AND headcont_headcount_UniId = 1")))
    End Sub

End Class

Partial Public Class MasterDataTests

    <Fact>
    Public Sub ProgrammeWithTwoServicesAndTheirPricesIsMultiplied()
        Sql.Execute("INSERT INTO istPretence (pretence_TechId, pretence_Name, pretence_Package) VALUES (1, @p0, 0)", "Szervezés")
        Sql.Execute("INSERT INTO istRealizeService (realserv_TechId, realserv_pretence_TechId, realserv_vat_TechId, realserv_Name, realserv_Active, realserv_Service) VALUES (1, 1, 1, @p0, 1, 1)", "Programszervezés")
        For Each Name As String In New String() {"Balatoni hét", "Dalmát körút"}
            ' Both programmes get the same settings. The first must take key 1 for Screen.ID
            ' below, and the second is the one the first programme's service is multiplied onto.
            Sql.Execute("INSERT INTO istProgram (prog_SysActive, prog_Name, prog_Code, prog_progtype_UniId, prog_catalog_UniId, prog_Active, prog_TurnHandler, prog_B2B, prog_B2C, prog_AllowMoreTurn, prog_Roundtour, prog_Organizer_UniId, prog_reg_UniId) VALUES (1, @p0, @p1, 1, 1, 1, 1, 0, 1, 0, 0, 0, 0)", Name, Name.Substring(0, 3))
        Next
        Birth(New Reservation.daldelorProgram)
        Screen.ID = 1
        Click("ProgramServiceBTN")
        Screen = Host.WhichForm
        ' Prices(i) pairs with the service name of the same index: 12,000 for the first service
        ' and 8,500 for the second.
        Dim Prices As Decimal() = {12000D, 8500D}
        For i As Integer = 0 To 1
            Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
            Enter("c_progserv_Name", New String() {"Idegenvezetés", "Múzeumbelépő"}(i))
            Enter("n_progserv_RealizeService_TechId", 1)
            Enter("n_progserv_ServType_UniId", 4)
            ' The price fields are on the ServicePrice tab page, so it is brought to the front
            ' before its own AddNewBTN is clicked.
            CType(Field("ProgramService_TabControl"), TabControl).SelectedTab = CType(Field("ServicePrice_TabPage"), TabPage)
            Click("AddNewBTN")
            ' Unit 1 is given, because a price without a unit (0) is not kept, as
            ' PriceWithoutAUnitIsNotKept shows.
            Enter("n_servprice_priceunittype_UniId", 1)
            Enter("n_servprice_PriceGross", Prices(i))
            ' Left with Tab: the field's Validated computes the VAT and the net.
            GetType(Control).GetMethod("OnValidated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Field("n_servprice_PriceGross"), New Object() {EventArgs.Empty})
            ' The price is kept with its own button (which takes the focus), the service with the toolbar.
            Field("SaveBTN").Focus()
            Click("SaveBTN")
            ' The service is saved only after its price row has been kept, and the form is back in
            ' Browse before the next pass adds the second service.
            Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
            Assert.Equal(FormStates.Browse, Screen.FormState)
        Next
        ' The gross price typed gives its VAT and net (computed as the gross field is left).
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM istServicePrice WHERE servprice_PriceVat > 0 AND servprice_PriceNet + servprice_PriceVat = servprice_PriceGross")))
        ' At 27 % a gross of 12,000 holds 2,551.18 VAT.
        Assert.Equal(2551D, Math.Floor(CDec(Scalar("SELECT servprice_PriceVat FROM istServicePrice WHERE servprice_PriceGross = 12000"))))
        ' The first service is offered to the other programme.
        Screen.ID = CInt(Scalar("SELECT progserv_UniId FROM istProgramService WHERE progserv_Name = 'Idegenvezetés'"))
        ' The WinForms timer ticks on the UI thread while the ServiceMultiplierButton click is
        ' still running. The dialog that click opens can therefore be found among the open forms
        ' and answered. t.Stop comes first, so the answer is given once even if the dialog is
        ' still open on a later tick.
        Dim t As New Timer
        t.Interval = 200
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If TypeOf f Is Reservation.daldelorProgramServiceMultiplier Then
                                       t.Stop()
                                       ' Find with searchAll True also looks inside nested
                                       ' containers. Index 0 throws if the list is missing, and
                                       ' inside the timer that surfaces as an unhandled exception
                                       ' rather than a failed assertion.
                                       Dim List As CheckedListBox = CType(f.Controls.Find("ProgramCheckedList", True)(0), CheckedListBox)
                                       For n As Integer = 0 To List.Items.Count - 1
                                           ' Every listed programme is ticked, so the check below
                                           ' can expect the service on both programme 1 and
                                           ' programme 2.
                                           List.SetItemChecked(n, True)
                                       Next
                                       CType(f.Controls.Find("okBtn", True)(0), Button).PerformClick()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        ' The ServiceMultiplierButton is on the ProgramService tab page, which was left behind
        ' when the price tab was selected, so it is brought back first.
        CType(Field("ProgramService_TabControl"), TabControl).SelectedTab = CType(Field("ProgramService_TabPage"), TabPage)
        Click("ServiceMultiplierButton")
        For Each Programme As Integer In New Integer() {1, 2}
            ' For each programme there must be exactly one active service of that name with a
            ' 12,000 price: the original on programme 1 and its copy on programme 2.
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM istServicePrice, istProgramService WHERE servprice_progserv_UniId = progserv_UniId AND progserv_SysActive = 1 AND progserv_Name = 'Idegenvezetés' AND servprice_PriceGross = 12000 AND progserv_prog_UniId = " & Programme)))
        Next
        ' Found again: the first programme's services show with their prices after reopening.
        Screen.NoConfirmOnClose = True
        ' NoConfirmOnClose is set just before, so Close doesn't stop on a question about unsaved
        ' changes.
        Screen.Close()
        Birth(New Reservation.daldelorProgram)
        Screen.ID = 1
        Click("ProgramServiceBTN")
        Screen = Host.WhichForm
        Dim Found As New List(Of Decimal)
        ' Each service row of the reopened screen is visited. Setting Screen.ID makes it current,
        ' and the price grid then shows that service's prices, which are gathered from the grid's
        ' DataView.
        For n As Integer = 0 To Screen.ParentTableCM.Count - 1
            Screen.ID = CInt(Screen.ParentView(n)("progserv_UniId"))
            Dim PriceList As DataGrid = CType(Field("ServicePriceGrid"), DataGrid)
            For Each r As DataRowView In CType(PriceList.DataSource, DataView)
                Found.Add(CDec(r("servprice_PriceGross")))
            Next
        Next
        ' The services' row order is not fixed, so the prices are sorted first. 8,500 and 12,000
        ' means one price for each of programme 1's two services.
        Found.Sort()
        Assert.Equal(New Decimal() {8500D, 12000D}, Found.ToArray)
    End Sub

    <Fact>
    Public Sub PriceWithoutAUnitIsNotKept()
        Sql.Execute("INSERT INTO istPretence (pretence_TechId, pretence_Name, pretence_Package) VALUES (1, @p0, 0)", "Szervezés")
        Sql.Execute("INSERT INTO istRealizeService (realserv_TechId, realserv_pretence_TechId, realserv_vat_TechId, realserv_Name, realserv_Active, realserv_Service) VALUES (1, 1, 1, @p0, 1, 1)", "Programszervezés")
        Sql.Execute("INSERT INTO istProgram (prog_SysActive, prog_Name, prog_Code, prog_progtype_UniId, prog_catalog_UniId, prog_Active, prog_TurnHandler, prog_B2B, prog_B2C, prog_AllowMoreTurn, prog_Roundtour, prog_Organizer_UniId, prog_reg_UniId) VALUES (1, @p0, 'BAL', 1, 1, 1, 1, 0, 1, 0, 0, 0, 0)", "Balatoni hét")
        Birth(New Reservation.daldelorProgram)
        Screen.ID = 1
        Click("ProgramServiceBTN")
        Screen = Host.WhichForm
        Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
        Enter("c_progserv_Name", "Idegenvezetés")
        Enter("n_progserv_RealizeService_TechId", 1)
        Enter("n_progserv_ServType_UniId", 4)
        CType(Field("ProgramService_TabControl"), TabControl).SelectedTab = CType(Field("ServicePrice_TabPage"), TabPage)
        Click("AddNewBTN")
        ' Unit 0 means no unit chosen. Every other field is valid, so the unit is the only reason
        ' the price can be refused.
        Enter("n_servprice_priceunittype_UniId", 0)
        Enter("n_servprice_PriceGross", 12000D)
        Field("SaveBTN").Focus()
        Click("SaveBTN")
        ' The price stays open with its message until a unit is chosen.
        Assert.True(Field("SaveBTN").Visible)
        Assert.NotEqual("", Screen.ErrorProvider.GetError(Field("n_servprice_PriceGross")))
    End Sub

End Class
