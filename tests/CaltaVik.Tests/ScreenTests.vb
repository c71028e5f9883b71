Imports Xunit

Namespace Global.CaltaVik.Tests

    ''' <summary>
    ''' The shared data-screen behaviour (DataForm) as the program's own screens use it: each screen is
    ''' opened from its menu command (or as its menu handler opens it) in the running program.
    ''' </summary>
    <Collection("program")>
    Public Class ScreenTests
        Implements IDisposable

        Private ReadOnly P As BRADENO.Tests.TheProgram

        Public Sub New(ByVal p As BRADENO.Tests.TheProgram)
            Me.P = p
            ' The DataForm tests point the shared connection at their own stand-in.
            Globals.ConnectionString = p.Sql.ConnectionString
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            P.CloseChildren()
        End Sub

        Private Function Open(Of T As DataForm)(ByVal command As String) As T
            P.CloseChildren()
            P.Click(command)
            Dim f As T = P.Child(Of T)()
            Assert.NotNull(f)
            Return f
        End Function

        Private Function Open(Of T As DataForm)(ByVal f As T) As T
            P.CloseChildren()
            P.Main.FormBirth(f, Nothing)
            Application.DoEvents()
            Return f
        End Function

        ''' <summary>A toolbar command that the main window keeps to itself (Friend).</summary>
        Private Function Command(ByVal name As String) As C1.Win.C1Command.C1Command
            Return CType(GetType(MainForm).GetProperty(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(P.Main, Nothing), C1.Win.C1Command.C1Command)
        End Function

        Private Shared Function Find(ByVal f As Form, ByVal name As String) As Control
            Return f.Controls.Find(name, True)(0)
        End Function

        Private Shared Sub Press(ByVal f As DataForm, ByVal button As NavigatorButtons)
            BRADENO.Tests.TheProgram.Press(f, button)
        End Sub

        ' 12.1: a field tagged for search alone (the office's name) opens for input too.
        <Fact>
        Public Sub NewOfficeIsSavedWithItsName()
            Dim f As BRADENO.daldelorOffice = Open(Of BRADENO.daldelorOffice)("Office_Command")
            Press(f, NavigatorButtons.AddNewBTN)
            Assert.True(f.c_office_Name.Enabled)
            f.c_office_Name.Text = "Szegedi iroda"
            f.n_office_center_TechId.SelectedIndex = 0
            Press(f, NavigatorButtons.SaveBTN)
            Assert.Equal(FormStates.Browse, f.FormState)
            Assert.False(f.c_office_Name.Enabled)
            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istOffice WHERE office_Name = N'Szegedi iroda' AND office_center_TechId = 1")))
            P.Scalar("UPDATE istOffice SET office_SysActive = 0 WHERE office_Name = N'Szegedi iroda'")
        End Sub

        ' 12.3: the screen sets its list's select parameter after SetParentDataSource.
        <Fact>
        Public Sub PartnersCommissionBandsAreListed()
            For Each c As Integer In New Integer() {10, 15}
                P.Scalar("INSERT INTO istBrokerageZone (brokzone_SysActive, brokzone_client_TechId, brokzone_Comission) VALUES (1, 7, @p0)", c)
            Next
            Dim f As Finance.daldelorBrokerageZone = Open(New Finance.daldelorBrokerageZone(7, FormTypes.Browse))
            Assert.Equal(2, f.ParentTableCM.Count)
            Assert.Equal(FormStates.Browse, f.FormState)
        End Sub

        ' 12.5: a detail row added to an existing record takes its key (the typed DataSet starts it at 0).
        <Fact>
        Public Sub BankAccountAddedToTheCentreStays()
            Dim f As BRADENO.daldelorCenter = Open(Of BRADENO.daldelorCenter)("Center_Command")
            Press(f, NavigatorButtons.ModifyBTN)
            BRADENO.Tests.TheProgram.ShowTab(f.AddNewBTN)
            f.AddNewBTN.PerformClick()
            f.c_bankacc_BankName.Text = "Első Bank"
            f.c_bankacc_AccountNumber.Text = "11111111-22222222"
            f.ValidateChildren()
            f.SaveBTN.PerformClick()
            Press(f, NavigatorButtons.SaveBTN)
            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istBankAccount WHERE bankacc_center_TechId = 1 AND bankacc_BankName = N'Első Bank'")))
            f = Open(Of BRADENO.daldelorCenter)("Center_Command")
            Assert.Equal(1, f.CenterDS1.istBankAccount.Rows.Count)
        End Sub

        ' 12.6: a new record is in the adding state when _AddNew runs, and counts as a move.
        <Fact>
        Public Sub NewPermissionGroupSavesItsOwnRules()
            Dim f As BRADENO.daldelorPermissions = Open(Of BRADENO.daldelorPermissions)("Permission_Command")
            Assert.True(f.PermCLB.CheckedItems.Count > 0)
            Press(f, NavigatorButtons.AddNewBTN)
            Assert.Equal(0, f.PermCLB.CheckedItems.Count)
            f.c_group_Name.Text = "Pénztárosok"
            f.PermCLB.SetItemChecked(0, True)
            Press(f, NavigatorButtons.SaveBTN)
            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istGroupRule, istGroup WHERE grouprule_group_UniId = group_UniId AND group_Name = N'Pénztárosok'")))
        End Sub

        <Fact>
        Public Sub NewDutyWeekLocksThePastDays()
            Dim f As BRADENO.daldelorTimeTable = Open(Of BRADENO.daldelorTimeTable)("TimeTableBeosztas_Command")
            Press(f, NavigatorButtons.AddNewBTN)
            Assert.Equal(FormStates.AddNew, f.FormState)
            Assert.Equal(Now.DayOfWeek = DayOfWeek.Sunday, f.d_1.Enabled)
            Assert.True(f.d_7.Enabled)
        End Sub

        ' 12.8: the menu opens the policy screen with FormTypes.Browse, an ordinary data screen.
        <Fact>
        Public Sub PolicyScreenOpensWithNewOn()
            Dim f As Insurance.daldelorInsurancePolicy = Open(New Insurance.daldelorInsurancePolicy("auto:7", FormTypes.Browse))
            Assert.Same(f, P.Main.WhichForm)
            Assert.True(P.Main.AddNew_Command.Enabled)
        End Sub

        ' 12.8: the centre screen treats FormStates.Lookup as browsing: after a save its bank buttons are off.
        <Fact>
        Public Sub CentreBrowsesAfterItsSave()
            Dim f As BRADENO.daldelorCenter = Open(Of BRADENO.daldelorCenter)("Center_Command")
            Press(f, NavigatorButtons.ModifyBTN)
            Assert.True(f.AddNewBTN.Enabled)
            Press(f, NavigatorButtons.SaveBTN)
            Assert.Equal(FormStates.Browse, f.FormState)
            Assert.False(f.AddNewBTN.Enabled)
        End Sub

        ' The transport group opens its line picker with FormTypes.New_Form and takes the line back by Paste.
        <Fact>
        Public Sub LinePickerOffersPaste()
            P.Scalar("INSERT INTO istTokenType (tokentype_SysActive, tokentype_Name, tokentype_Invoice, tokentype_Active, tokentype_Own) VALUES (1, N'Üdülési csekk', 0, 1, 0)")
            Dim f As New BRADENO.daldelorTokenType()
            f.FormType = FormTypes.New_Form
            Open(f)
            Assert.True(Command("Paste_Command").Enabled)
        End Sub

        ' 12.9: a save sent to a screen with no data source does what its handlers do, with no error.
        <Fact>
        Public Sub SaveOnAScreenWithNoDataSource()
            P.Click("RealaseNotes_Menu")
            Dim f As BRADENO.daldelorReleaseNotes = P.Child(Of BRADENO.daldelorReleaseNotes)()
            Press(f, NavigatorButtons.SaveBTN)
            Assert.Equal(FormStates.NoData, f.FormState)
        End Sub

        ' 12.11: the lookups that a screen fills first may use ParentTableCM in their change handlers.
        <Fact>
        Public Sub CashRegisterScreenOpens()
            Dim f As Finance.daldelorCashRegister = Open(New Finance.daldelorCashRegister())
            ' The screen's setup reaches its last step, SetParentDataSource.
            Assert.NotNull(f.ParentTableCM)
            Assert.Equal(0, CInt(CType(Find(f, "cashreg_user_TechId"), ComboBox).SelectedValue))
        End Sub

        ' 12.12: number boxes bound in InitializeComponent follow the screen's current record.
        <Fact>
        Public Sub CurrencyRateIsSavedInItsNewRow()
            P.Scalar("INSERT INTO istCurrencyRate (currrate_SysActive, currrate_curr_UniId, currrate_Date, currrate_Rate, currrate_Amount) VALUES (1, 1, GETDATE(), 1, 1)")
            Dim f As Finance.daldelorCurrencyRate = Open(Of Finance.daldelorCurrencyRate)("CurrencyRate_Command")
            Press(f, NavigatorButtons.AddNewBTN)
            CType(Find(f, "currrate_curr_UniId"), ComboBox).SelectedValue = 2
            CType(Find(f, "currrate_Rate"), NumericUpDown).Value = 390.5D
            CType(Find(f, "currrate_Amount"), NumericUpDown).Value = 1
            Press(f, NavigatorButtons.SaveBTN)
            Assert.Equal(FormStates.Browse, f.FormState)
            Assert.Equal(390.5D, CDec(P.Scalar("SELECT currrate_Rate FROM istCurrencyRate WHERE currrate_curr_UniId = 2")))
            Assert.Equal(0, CInt(P.Scalar("SELECT COUNT(*) FROM istCurrencyRate WHERE currrate_curr_UniId = 1 AND currrate_Rate = 390.5")))
            ' The box shows the saved rate's currency, and that rate is modified and saved.
            Assert.Equal(2, CInt(CType(Find(f, "currrate_curr_UniId"), ComboBox).SelectedValue))
            Press(f, NavigatorButtons.ModifyBTN)
            CType(Find(f, "currrate_Rate"), NumericUpDown).Value = 391D
            Press(f, NavigatorButtons.SaveBTN)
            Assert.Equal(391D, CDec(P.Scalar("SELECT currrate_Rate FROM istCurrencyRate WHERE currrate_curr_UniId = 2")))
        End Sub

        ' 12.7: the policy screen reads its insured persons' current row after every move.
        <Fact>
        Public Sub PolicyMovesWithItsInsuredPersons()
            For Each Name As String In New String() {"Kovács Anna", "Nagy Béla"}
                P.Scalar("INSERT INTO istInsurancePolicy (ins_SysActive, ins_user_TechId, ins_office_TechId, ins_insprod_UniId, ins_Number, ins_Date, ins_DateFrom, ins_DateTo, ins_ClientName, ins_Price, ins_PriceBase, ins_PrintCount, ins_PaybackNumber, ins_LengthenNumber) VALUES (1, 1, 1, 1, @p0, GETDATE(), GETDATE(), GETDATE(), @p0, 5000, 5000, 0, '', '')", Name)
                P.Scalar("INSERT INTO istInsuranceDetail (insdet_ins_UniId, insdet_Name) VALUES (@@IDENTITY, @p0)", Name)
            Next
            Dim Reports As Integer = BRADENO.Tests.TheProgram.Errors.Count
            Dim f As Insurance.daldelorInsurancePolicy = Open(New Insurance.daldelorInsurancePolicy("auto:7", FormTypes.Browse))
            Press(f, NavigatorButtons.BottomBTN)
            Press(f, NavigatorButtons.TopBTN)
            Dim Details As CurrencyManager = CType(f.GetType.GetProperty("DetailCM", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f, Nothing), CurrencyManager)
            Assert.Equal(Reports, BRADENO.Tests.TheProgram.Errors.Count)
            Assert.Equal(0, Details.Position)
        End Sub

        ' 12.10: a screen that asks itself before a delete is not asked for again.
        <Fact>
        Public Sub MediumIsDeletedAfterOneQuestion()
            P.Scalar("INSERT INTO istMedia (media_SysActive, media_Name) VALUES (1, N'Rádió')")
            Dim f As Reservation.daldelorMedia = Open(New Reservation.daldelorMedia())
            Assert.Equal(1, Boxes(Sub() Press(f, NavigatorButtons.DeleteBTN)))
            Assert.Equal(0, CInt(P.Scalar("SELECT COUNT(*) FROM istMedia WHERE media_SysActive = 1 AND media_Name = N'Rádió'")))
        End Sub

        ' 12.10: the lookups that the screen's setup fills after its records show the record's values.
        <Fact>
        Public Sub FirstCountryShowsItsContinent()
            P.Scalar("INSERT INTO istContinent (cont_SysActive, cont_Name) VALUES (1, N'Afrika')")
            P.Scalar("INSERT INTO istContinent (cont_SysActive, cont_Name) VALUES (1, N'Európa')")
            P.Scalar("INSERT INTO istCountry (country_SysActive, country_NameHun, country_cont_UniId) SELECT 1, N'Ausztria', cont_UniId FROM istContinent WHERE cont_Name = N'Európa'")
            Dim f As Reservation.daldelorCountry = Open(New Reservation.daldelorCountry())
            Assert.Equal("Ausztria", CStr(f.ParentTableCM.Current("country_NameHun")))
            Assert.Equal(f.ParentTableCM.Current("country_cont_UniId"), CType(Find(f, "ContinentCB"), ComboBox).SelectedValue)
        End Sub

        ' 25.1: a screen whose list (the parent) has no update command saves its detail rows.
        <Fact>
        Public Sub ListScreenColumnsAreSaved()
            Dim f As Finance.daldelorListFormSettings = Open(Of Finance.daldelorListFormSettings)("ListFormSettings_Command")
            Dim Hidden As Integer = CType(Find(f, "AvailColumnsListBox"), ListBox).Items.Count
            Dim Reports As Integer = BRADENO.Tests.TheProgram.Errors.Count
            Press(f, NavigatorButtons.ModifyBTN)
            For i As Integer = 1 To 2
                CType(Find(f, "VisibleColumnsListBox"), ListBox).SelectedIndex = 0
                CType(Find(f, "RemoveColumnBTN"), Button).PerformClick()
            Next
            ' A column clicked, then Fel clicked twice, is shown two places higher, still chosen; Le likewise.
            Dim Visible As ListBox = CType(Find(f, "VisibleColumnsListBox"), ListBox)
            Dim Moved As New List(Of String)
            For Each Move As Object() In {New Object() {2, "UpColumnBTN", 0}, New Object() {3, "DownColumnBTN", 5}}
                Dim Name As String = Visible.GetItemText(Visible.Items(Move(0)))
                ClickAt(Visible, New Drawing.Point(10, Visible.GetItemRectangle(Move(0)).Top + 5))
                ClickAt(Find(f, Move(1)))
                ClickAt(Find(f, Move(1)))
                Assert.Equal(CInt(Move(2)), Visible.SelectedIndex)
                Assert.Equal(Name, Visible.GetItemText(Visible.Items(Move(2))))
                Moved.Add(Name)
            Next
            Press(f, NavigatorButtons.SaveBTN)
            Assert.Equal(Reports, BRADENO.Tests.TheProgram.Errors.Count)
            f = Open(Of Finance.daldelorListFormSettings)("ListFormSettings_Command")
            Assert.Equal(Hidden + 2, CType(Find(f, "AvailColumnsListBox"), ListBox).Items.Count)
            Visible = CType(Find(f, "VisibleColumnsListBox"), ListBox)
            Assert.Equal(Moved(0), Visible.GetItemText(Visible.Items(0)))
            Assert.Equal(Moved(1), Visible.GetItemText(Visible.Items(5)))
        End Sub

        ' 25.2: a second row for the same insurer is refused with the screen's message (the stock screen's
        ' check for an item's own row stands in Finance.Tests' stock test).
        <Fact>
        Public Sub SecondBookkeepingRowOfAnInsurerIsRefused()
            Dim f As Finance.daldelorSetBookkeepingInsurance = Open(Of Finance.daldelorSetBookkeepingInsurance)("SetBookkeepingInsurance")
            Dim Insurer As ComboBox = CType(Find(f, "bookcfgins_insco_TechId"), ComboBox)
            For Each Ledger As String In New String() {"381", "382"}
                Press(f, NavigatorButtons.AddNewBTN)
                Insurer.SelectedValue = 7
                Find(f, "c_bookcfgins_LedgerNum_K").Text = Ledger
                Press(f, NavigatorButtons.SaveBTN)
            Next
            Assert.Equal(FormStates.AddNew, f.FormState)
            Assert.Equal(GetMessage(29), f.ErrorProvider.GetError(Insurer))
            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istBookkeepingConfigInsurance WHERE bookcfgins_insco_TechId = 7")))
        End Sub

        ''' <summary>
        ''' How many message boxes showed while act ran, each answered Yes once it waits for the user (the program idle since it
        ''' showed), as a user answers it: a screen whose box was answered before takes it as not asked, and asks again.
        ''' </summary>
        Private Shared Function Boxes(ByVal act As Action) As Integer
            Dim n As Integer = 0
            Dim Seen As Form = Nothing
            Dim Waited As Boolean = False
            Dim Idled As EventHandler = Sub(s As Object, e As System.EventArgs) Waited = True
            Dim t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each m As Form In Application.OpenForms
                                       If m.GetType.Name = "MessageBoxForm" AndAlso m.Visible Then
                                           If m IsNot Seen Then Seen = m : Waited = False
                                           If Not Waited Then Exit For
                                           n += 1
                                           m.DialogResult = DialogResult.Yes
                                           Exit For
                                       End If
                                   Next
                               End Sub
            AddHandler Application.Idle, Idled
            t.Start()
            act()
            t.Stop()
            RemoveHandler Application.Idle, Idled
            Return n
        End Function

        ' 25.3: a screen whose delete handler only checks references gets the framework's question.
        <Fact>
        Public Sub TransportGroupIsDeletedAfterOneQuestion()
            P.Scalar("INSERT INTO istTransportGroup (transgroup_SysActive, transgroup_Name) VALUES (1, 'Dunai hajók')")
            Dim f As Reservation.daldelorTransportGroup = Open(New Reservation.daldelorTransportGroup)
            Assert.Equal(1, Boxes(Sub() Press(f, NavigatorButtons.DeleteBTN)))
            Assert.Equal(0, CInt(P.Scalar("SELECT COUNT(*) FROM istTransportGroup WHERE transgroup_SysActive = 1 AND transgroup_Name = 'Dunai hajók'")))
        End Sub

        ' 25.4: a hit picked in the result list of a screen with no InitSearch opens its own record.
        ' 40.2: a second search, the first list still open, fills the list with no error report.
        <Fact>
        Public Sub PickedPermissionGroupIsOpened()
            Dim Reports As Integer = BRADENO.Tests.TheProgram.Errors.Count
            Dim f As BRADENO.daldelorPermissions = Open(Of BRADENO.daldelorPermissions)("Permission_Command")
            For Each Search As Integer In New Integer() {1, 2}
                Press(f, NavigatorButtons.SearchBTN)
                f.NavigatorEvents(New EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Search, NavigatorButtons.SeekBTN))
                Application.DoEvents()
                Dim Hits As SearchResultForm = f.SearchResultFrm
                Dim Grid As DataGrid = CType(Find(Hits, "SearchResultGrid"), DataGrid)
                For Each i As Integer In New Integer() {2, 1}
                    Grid.CurrentCell = New DataGridCell(i, 0)
                    Application.DoEvents()
                    Assert.Equal(Hits.ParentView(i)("group_Name"), f.ParentTableCM.Current("group_Name"))
                Next
            Next
            Assert.Equal(Reports, BRADENO.Tests.TheProgram.Errors.Count)
        End Sub

        ' 25.5: two cash receipts entered one after the other on one open screen.
        <Fact>
        Public Sub TwoReceiptsOneAfterTheOther()
            Dim f As Finance.daldelorCashReceipt = Open(New Finance.daldelorCashReceipt(1))
            For Each Name As String In New String() {"Tóth Ede", "Varga Ida"}
                Press(f, NavigatorButtons.AddNewBTN)
                Find(f, "c_cashrec_Name").Text = Name
                Find(f, "c_cashrec_Item1").Text = "Előleg"
                CType(Find(f, "cashrec_Price1"), Object).Value = 2000D
                Press(f, NavigatorButtons.SaveBTN)
                Assert.Equal(FormStates.Browse, f.FormState)
            Next
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istCashReceipt WHERE cashrec_Name IN (N'Tóth Ede', N'Varga Ida')")))
        End Sub

        ' 40.3: Utasok opened after another screen: the fields on its tab pages are saved and shown again.
        <Fact>
        Public Sub PassengersOnAScreenOpenedSecondAreSavedWithEveryField()
            P.CloseChildren()
            P.Click("Office_Command")
            P.Click("Passenger_Command")
            Dim f As Finance.daldelorPassenger = P.Child(Of Finance.daldelorPassenger)()
            For Each Name As String() In New String()() {New String() {"Fekete", "Anna", "Kiss Éva"}, New String() {"Fehér", "Béla", "Nagy Ida"}}
                Press(f, NavigatorButtons.AddNewBTN)
                Find(f, "c_pass_LastName").Text = Name(0)
                Find(f, "c_pass_FirstName").Text = Name(1)
                Find(f, "c_pass_MotherName").Text = Name(2)
                CType(Find(f, "pass_DateOfBirth"), Object).Value = New Date(1980, 5, 6)
                Press(f, NavigatorButtons.SaveBTN)
                Assert.Equal(FormStates.Browse, f.FormState)
            Next
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istPassenger WHERE pass_LastName IN (N'Fekete', N'Fehér') AND pass_MotherName LIKE N'% %' AND pass_DateOfBirth = '1980-05-06'")))
            P.CloseChildren()
            P.Click("Office_Command")
            P.Click("Passenger_Command")
            f = P.Child(Of Finance.daldelorPassenger)()
            For Each Name As String In New String() {"Fekete", "Fehér"}
                f.ID = CInt(P.Scalar("SELECT pass_UniId FROM istPassenger WHERE pass_LastName = @p0", Name))
                Assert.Equal(Name, Find(f, "c_pass_LastName").Text)
                Assert.Equal(New Date(1980, 5, 6), CDate(CType(Find(f, "pass_DateOfBirth"), Object).Value))
            Next
        End Sub

        ' 25.7: Print on a machine with no printer (the duty roster's month): the print dialog says so itself;
        ' OK on it then reports the failed print once, and the screen stays.
        <Fact>
        Public Sub PrintWithNoPrinterShowsTheMessage()
            Assert.Equal(0, Drawing.Printing.PrinterSettings.InstalledPrinters.Count)
            Dim Reports As Integer = BRADENO.Tests.TheProgram.Errors.Count
            Dim f As BRADENO.daldelorTimeTable = Open(New BRADENO.daldelorTimeTable(TimeTableType.Duty))
            Dim Shown As New List(Of String)
            Dim Dialog As Form = Nothing
            Dim Under As Boolean = True
            ' The user picks the month, reads the message and presses OK on the print dialog.
            Dim t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each m As Form In Application.OpenForms
                                       If Not m.Visible Then Continue For
                                       Select Case m.GetType.Name
                                           Case "daldelorTimeTableReportFilter"
                                               CType(Find(m, "OKBTN"), Button).PerformClick()
                                           Case "MessageBoxForm"
                                               Shown.Add(CStr(m.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(m)))
                                               m.DialogResult = DialogResult.OK
                                           Case "PrintDialog"
                                               Dialog = m
                                               Dim Parts As Control.ControlCollection = Find(m, "Issues").Controls
                                               Under = Parts(0).Bounds.IntersectsWith(Parts(1).Bounds)
                                               If Shown.Count = 0 OrElse Not m.Enabled Then Continue For
                                               m.BeginInvoke(New MethodInvoker(AddressOf CType(Find(m, "OKBTN"), Button).PerformClick))
                                           Case Else
                                               Continue For
                                       End Select
                                       Exit For
                                   Next
                               End Sub
            t.Start()
            Try
                f.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Print, NavigatorButtons.Nyomtat))
            Finally
                t.Stop()
            End Try
            Assert.Contains("Nincs nyomtató telepítve! Kérem ellenőrizze!", Shown)
            Assert.Single(Shown, "Hiba nyomtatás közben!")
            Assert.Equal(Reports, BRADENO.Tests.TheProgram.Errors.Count)
            Assert.Same(f, P.Child(Of BRADENO.daldelorTimeTable)())
            ' Its number of copies shows beside its arrows, not under them.
            Assert.False(Under)
            ' Disposed once shown: left to the finalizer it was laid out again at exit (a GDI+ error).
            Assert.True(Dialog.IsDisposed)
        End Sub

    End Class

End Namespace
