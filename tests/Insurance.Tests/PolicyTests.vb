Imports System.Reflection
Imports Xunit
Imports BRADENO.Tests

Namespace Global.Insurance.Tests

''' <summary>
''' The insurance jobs as a user does them: the Biztosítás menus of the main window open the policy screen
''' (Gépi, Kézi) and Finance's insurance invoices (Számlák) for the seeded insurer (EUB, 7).
''' </summary>
<Collection("program")>
Public Class PolicyTests
    Implements IDisposable

    Private ReadOnly P As TheProgram

    Public Sub New(ByVal p As TheProgram)
        Me.P = p
        ' As Main sets it once the program runs (the payment tool loads only then).
        CaltaVik.Globals.RunTime = True
        CloseScreens()
        AddHandler Application.Idle, AddressOf Idled
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Answering.Stop()
        RemoveHandler Application.Idle, AddressOf Idled
        CloseScreens()
    End Sub

    ''' <summary>
    ''' Closes the screens a test opened beside the policy screen, which stays open for the next test as a
    ''' user keeps it open.
    ''' </summary>
    Private Sub CloseScreens()
        For Each f As Form In P.Main.MdiChildren
            If Not TypeOf f Is daldelorInsurancePolicy Then f.Dispose()
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>The screen of type T that the last click opened.</summary>
    Private Function Child(Of T As Form)() As T
        Dim found As T = Nothing
        For Each f As Form In P.Main.MdiChildren
            If TypeOf f Is T AndAlso Not f.IsDisposed Then found = CType(f, T)
        Next
        Return found
    End Function

    ''' <summary>The texts of the questions and messages answered with Yes/OK since Answer started.</summary>
    Private ReadOnly Asked As New List(Of String)
    Private WithEvents Answering As New Timer With {.Interval = 100}

    ''' <summary>The message box last seen, and whether the program has waited for the user (its loop went idle) since.</summary>
    Private Seen As Form
    Private Waited As Boolean

    ''' <summary>The file name the next save dialog is answered with.</summary>
    Private SaveAs As String

    Private Sub Answer()
        Asked.Clear()
        Answering.Start()
    End Sub

    Private Sub Idled(ByVal sender As Object, ByVal e As System.EventArgs)
        Waited = True
    End Sub

    Private Sub Answering_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Answering.Tick
        For Each f As Form In Application.OpenForms
            If f.Visible AndAlso f.GetType.Name = "DialogForm" AndAlso Not IsNothing(SaveAs) Then
                ' Mono's save dialog: the file name is typed into its empty box, then Save is clicked.
                Dim name As String = SaveAs
                SaveAs = Nothing
                For Each c As Control In f.Controls
                    If TypeOf c Is ComboBox AndAlso c.Text = "" Then c.Text = name
                Next
                For Each c As Control In f.Controls
                    If TypeOf c Is Button AndAlso c.Text = "Save" Then GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
                Next
                Exit For
            End If
            If f.GetType.Name = "MessageBoxForm" AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None Then
                ' A user answers a box only once it waits for them: the screen that showed it knows then that it has asked.
                If Not f Is Seen Then Seen = f : Waited = False
                If Not Waited Then Exit For
                Asked.Add(CStr(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = DialogResult.Yes
                Exit For
            End If
        Next
    End Sub

    ''' <summary>A control of a screen by its name.</summary>
    Public Shared Function C(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Brings up the button's tab page and clicks it, if it is enabled.</summary>
    Public Shared Sub Click(ByVal f As Form, ByVal name As String)
        Dim b As Button = C(Of Button)(f, name)
        TheProgram.ShowTab(b)
        If b.Enabled Then GetType(Button).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Types a value into a field and leaves it: the value reaches the record and the field's Validated runs.</summary>
    Public Shared Sub Enter(ByVal field As Control, ByVal value As Object)
        If TypeOf field Is ComboBox Then
            CType(field, ComboBox).SelectedValue = value
        ElseIf TypeOf field Is C1.Win.C1Input.C1DateEdit Then
            CType(field, C1.Win.C1Input.C1DateEdit).Value = value
        Else
            field.Text = CStr(value)
        End If
        For Each b As Binding In field.DataBindings
            b.WriteValue()
        Next
        GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(field, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Two mouse clicks on a row's tick in the first column, as the grid gets them: the first chooses the row, the second sets the tick.</summary>
    Public Shared Sub Tick(ByVal grid As DataGrid, ByVal row As Integer)
        Dim cell As Drawing.Rectangle = grid.GetCellBounds(row, 0)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, cell.Left + cell.Width \ 2, cell.Top + cell.Height \ 2, 0)
        grid.Focus()
        For i As Integer = 1 To 2
            GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, New Object() {e})
            GetType(Control).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, New Object() {e})
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>Clicks the insurer's command in one of the three insurance menus.</summary>
    Private Sub ClickMenu(ByVal menu As C1.Win.C1Command.C1CommandMenu)
        Dim cmd As C1.Win.C1Command.C1Command = menu.CommandLinks(0).Command
        GetType(C1.Win.C1Command.C1Command).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cmd, New Object() {Nothing})
        Application.DoEvents()
    End Sub

    ''' <summary>The policy screen, opened from Biztosítás ▸ Gépi unless it is open.</summary>
    Private Function OpenPolicies() As daldelorInsurancePolicy
        If IsNothing(Child(Of daldelorInsurancePolicy)()) Then ClickMenu(P.Main.InsurancePolicy_Menu)
        Return Child(Of daldelorInsurancePolicy)()
    End Function

    ''' <summary>A new policy of the seeded product for ten days from today, with two insured persons, saved.</summary>
    Private Function NewPolicy(ByVal client As String, Optional ByVal number As String = "", Optional ByVal save As Boolean = True) As daldelorInsurancePolicy
        Dim f As daldelorInsurancePolicy = OpenPolicies()
        TheProgram.Press(f, NavigatorButtons.AddNewBTN)
        Enter(C(Of ComboBox)(f, "ins_insprod_UniId"), 1)
        Enter(C(Of C1.Win.C1Input.C1DateEdit)(f, "ins_DateFrom"), Date.Today)
        Enter(C(Of C1.Win.C1Input.C1DateEdit)(f, "ins_DateTo"), Date.Today.AddDays(9))
        Enter(C(Of TextBox)(f, "c_ins_ClientName"), client)
        ' A person begun and cancelled by clicks; a click into the empty grid of persons gives no error report.
        For Each Name As String In New String() {"AddNewDetailBTN", "CancelDetailBTN"}
            TheProgram.ShowTab(C(Of Button)(f, Name))
            ClickAt(C(Of Button)(f, Name))
        Next
        ClickAt(C(Of DataGrid)(f, "DetailGrid"))
        AddPerson(f, "Kiss Anna", New Date(1980, 3, 1))
        AddPerson(f, "Kiss Béla", New Date(1978, 6, 2))
        ' The last person deleted by clicks, a click chooses the first; Béla is added again.
        Dim persons As DataGrid = C(Of DataGrid)(f, "DetailGrid")
        ClickRow(persons, 1)
        Answer()
        Click(f, "DeleteDetailBTN")
        ClickRow(persons, 0)
        Assert.Equal("Kiss Anna", C(Of TextBox)(f, "insdet_Name").Text)
        AddPerson(f, "Kiss Béla", New Date(1978, 6, 2))
        ' A manual policy's number and prices are typed.
        If number <> "" Then Enter(C(Of TextBox)(f, "c_ins_Number"), number) : Enter(C(Of Control)(f, "ins_PriceBase"), 10000) : Enter(C(Of Control)(f, "ins_Price"), 10000)
        If Not save Then Return f
        Try
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Catch ex As Exception
        End Try
        Return f
    End Function

    Private Sub AddPerson(ByVal f As daldelorInsurancePolicy, ByVal name As String, ByVal born As Date)
        Click(f, "AddNewDetailBTN")
        Enter(C(Of TextBox)(f, "insdet_Name"), name)
        Enter(C(Of C1.Win.C1Input.C1DateEdit)(f, "insdet_DateOfBirth"), born)
        Click(f, "SaveDetailBTN")
    End Sub

    <Fact>
    Public Sub InsurerIsListedUnderGepiKeziAndSzamlak()
        For Each menu As C1.Win.C1Command.C1CommandMenu In New C1.Win.C1Command.C1CommandMenu() {P.Main.InsurancePolicy_Menu, P.Main.InsurancePolicyManual_Menu, P.Main.InsuranceInvoice_Menu}
            Assert.Equal(1, menu.CommandLinks.Count)
            Assert.Equal("EUB Biztosító", menu.CommandLinks(0).Command.Text)
        Next
    End Sub

    <Fact>
    Public Sub PolicyWithTwoInsuredPersonsIsNumberedFromTheCardRangeAndPriced()
        Dim f As daldelorInsurancePolicy = NewPolicy("Kiss Anna", save:=False)
        ' A third person added; a click chooses the person shown (that Módosítás edits) and the one Törlés removes; with the
        ' last deleted, the grid marks the person shown.
        AddPerson(f, "Kiss Cecil", New Date(1985, 1, 5))
        Dim persons As DataGrid = C(Of DataGrid)(f, "DetailGrid")
        ClickRow(persons, 0)
        Assert.Equal("Kiss Anna", C(Of TextBox)(f, "insdet_Name").Text)
        ClickRow(persons, 2)
        Answer()
        Click(f, "DeleteDetailBTN")
        Assert.Equal(1, persons.CurrentRowIndex)
        Assert.Equal("Kiss Béla", C(Of TextBox)(f, "insdet_Name").Text)
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Dim id As Integer = CInt(P.Scalar("SELECT MAX(ins_UniId) FROM istInsurancePolicy WHERE ins_ClientName = @p0", "Kiss Anna"))
        Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istInsuranceDetail WHERE insdet_ins_UniId = @p0 AND insdet_Name IN ('Kiss Anna', N'Kiss Béla')", id)))
        Assert.Equal(10000D, CDec(P.Scalar("SELECT ins_Price FROM istInsurancePolicy WHERE ins_UniId = @p0", id)))
        ' The card range's last number given, eight digits.
        Dim number As String = (CInt(P.Scalar("SELECT inscardrange_NumberNext FROM istInsuranceCardRange WHERE inscardrange_insco_TechId = 7")) - 1).ToString("00000000")
        Assert.InRange(CInt(number), 10000001, 10999999)
        Assert.Equal(number, CStr(P.Scalar("SELECT ins_Number FROM istInsurancePolicy WHERE ins_UniId = @p0", id)))
        Assert.Equal(number, CStr(f.ParentTableCM.Current("ins_Number")))
        ' A person typed by hand is modified and saved again.
        TheProgram.Press(f, NavigatorButtons.ModifyBTN)
        Click(f, "ModifyDetailBTN")
        Enter(C(Of TextBox)(f, "insdet_Name"), "Kiss Annamária")
        Click(f, "SaveDetailBTN")
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istInsuranceDetail WHERE insdet_ins_UniId = @p0 AND insdet_Name = N'Kiss Annamária' AND insdet_pass_TechId = 0", id)))
        Assert.Empty(TheProgram.Errors)
    End Sub

    <Fact>
    Public Sub PolicyShowsInThePrintViewAndExports()
        Dim f As daldelorInsurancePolicy = NewPolicy("Nagy Ödön")
        f.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Print, NavigatorButtons.PrintViewBTN))
        Application.DoEvents()
        Dim view As CaltaVik.daldelorPrintView = Child(Of CaltaVik.daldelorPrintView)()
        Assert.NotNull(view)

        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "kotveny-" & Guid.NewGuid.ToString("N") & ".pdf")
        SaveAs = file
        Answer()
        f.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Print, NavigatorButtons.PrintToFileBTN))
        Application.DoEvents()
        Assert.True(IO.File.Exists(file))
        Assert.Contains(CStr(f.ParentTableCM.Current("ins_Number")), IO.File.ReadAllText(file))
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub SearchByClientNameFindsThePolicy()
        NewPolicy("Szabó Péter")
        Dim f As daldelorInsurancePolicy = NewPolicy("Tóth Ilona")
        f.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Search, NavigatorButtons.SearchBTN))
        Application.DoEvents()
        C(Of TextBox)(f, "c_ins_ClientName").Text = "Szabó"
        f.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Search, NavigatorButtons.SeekBTN))
        Application.DoEvents()
        Assert.Equal(1, f.SearchResult.Rows.Count)
        Assert.Equal("Szabó Péter", CStr(f.ParentTableCM.Current("ins_ClientName")))
    End Sub

    <Fact>
    Public Sub StornoAsksAndEndsWithTheStornoedPolicy()
        Dim f As daldelorInsurancePolicy = NewPolicy("Kovács Ede")
        Dim id As Integer = CInt(f.ParentTableCM.Current("ins_UniId"))
        Answer()
        TheProgram.Press(f, NavigatorButtons.DeleteBTN)
        Assert.Equal(CaltaVik.Globals.GetMessage(421), Assert.Single(Asked))
        Assert.Equal(True, CBool(P.Scalar("SELECT ins_Storno FROM istInsurancePolicy WHERE ins_UniId = @p0", id)))
        Assert.Equal(0D, CDec(P.Scalar("SELECT ins_Price FROM istInsurancePolicy WHERE ins_UniId = @p0", id)))
    End Sub

    <Fact>
    Public Sub RefundAsksAndEndsWithThePaybackPolicy()
        Dim f As daldelorInsurancePolicy = NewPolicy("Fehér Gábor")
        Dim id As Integer = CInt(f.ParentTableCM.Current("ins_UniId"))
        Dim number As String = CStr(f.ParentTableCM.Current("ins_Number"))
        Answer()
        Click(f, "RefundButton")
        Assert.Single(Asked)
        Assert.Equal(True, CBool(P.Scalar("SELECT ins_Paybacked FROM istInsurancePolicy WHERE ins_UniId = @p0", id)))
        Dim back As Integer = CInt(P.Scalar("SELECT ins_UniId FROM istInsurancePolicy WHERE ins_PayBack = 1 AND ins_PaybackNumber = @p0", number))
        Assert.Equal(-10000D, CDec(P.Scalar("SELECT ins_Price FROM istInsurancePolicy WHERE ins_UniId = @p0", back)))
        Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istInsuranceDetail WHERE insdet_ins_UniId = @p0", back)))
        Assert.Equal(back, CInt(f.ParentTableCM.Current("ins_UniId")))
    End Sub

    <Fact>
    Public Sub ExtensionAsksAndEndsWithTheExtendingPolicy()
        Dim f As daldelorInsurancePolicy = NewPolicy("Lengyel Éva")
        Dim id As Integer = CInt(f.ParentTableCM.Current("ins_UniId"))
        Dim number As String = CStr(f.ParentTableCM.Current("ins_Number"))
        Answer()
        Click(f, "LengthenButton")
        Assert.Single(Asked)
        Enter(C(Of C1.Win.C1Input.C1DateEdit)(f, "ins_DateTo"), Date.Today.AddDays(19))
        Try
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Catch ex As Exception
        End Try
        Assert.Equal(True, CBool(P.Scalar("SELECT ins_Lengthen FROM istInsurancePolicy WHERE ins_UniId = @p0", id)))
        Dim ext As Integer = CInt(P.Scalar("SELECT ins_UniId FROM istInsurancePolicy WHERE ins_LengthenNumber = @p0", number))
        Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istInsuranceDetail WHERE insdet_ins_UniId = @p0", ext)))
        Assert.Equal(10000D, CDec(P.Scalar("SELECT ins_Price FROM istInsurancePolicy WHERE ins_UniId = @p0", ext)))
        Assert.NotEqual(number, CStr(P.Scalar("SELECT ins_Number FROM istInsurancePolicy WHERE ins_UniId = @p0", ext)))
    End Sub

    <Fact>
    Public Sub TwoPoliciesAreInvoicedTogetherSavedAndPaid()
        NewPolicy("Varga Ödön")
        ' The first policy of a reservation, with Ödön's sorting before it: the reservation's other policy is ticked by mouse.
        Dim res As Global.Reservation.daldelorReservation = Reservation(9306, False)
        PoliciesFromReservation(res, False, 1)
        Dim first As daldelorInsurancePolicy = Child(Of daldelorInsurancePolicy)()
        PoliciesFromReservation(res, False)
        Dim second As Object = Child(Of daldelorInsurancePolicy)().ParentTableCM.Current("ins_Number")
        Click(first, "InvoiceButton")
        Dim sel As daldelorInsuranceInvoiceSelect = Child(Of daldelorInsuranceInvoiceSelect)()
        Tick(C(Of DataGrid)(sel, "DataGrid1"), sel.ParentView.Find(second))
        C(Of Button)(sel, "NextButton").Focus()
        Click(sel, "NextButton")
        Dim inv As Integer = CInt(P.Scalar("SELECT MAX(insinv_UniId) FROM istInsuranceInvoice"))
        Assert.Equal(CDec(P.Scalar("SELECT SUM(ins_Price) FROM istInsurancePolicy WHERE ins_PositionNumber = 'P9306'")), CDec(P.Scalar("SELECT insinv_Price FROM istInsuranceInvoice WHERE insinv_UniId = @p0", inv)))
        Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istInsurancePolicy WHERE ins_insinv_UniId = @p0 AND ins_PositionNumber = 'P9306'", inv)))

        Dim other As Object = NewPolicy("Varga Zoltán").ParentTableCM.Current("ins_Number")
        ' The client's other policy is of the day before.
        P.Scalar("UPDATE istInsurancePolicy SET ins_Date = DATEADD(day, -1, ins_Date) WHERE ins_Number = @p0", other)
        Dim f As daldelorInsurancePolicy = NewPolicy("Varga Zoltán")
        Click(f, "InvoiceButton")
        sel = Child(Of daldelorInsuranceInvoiceSelect)()
        ' Every day's policies listed ("Összes").
        C(Of CheckBox)(sel, "AllPolicyCB").Checked = True
        Application.DoEvents()
        Assert.True(sel.ParentView.Find(other) >= 0)
        ' Unticked, the list goes back to the day; ticked again, every day's.
        C(Of CheckBox)(sel, "AllPolicyCB").Checked = False
        Application.DoEvents()
        Assert.Equal(-1, sel.ParentView.Find(other))
        C(Of CheckBox)(sel, "AllPolicyCB").Checked = True
        Application.DoEvents()
        ' The policy in hand is chosen (its mark stays empty); the client's other policy, below Ödön's, is ticked by mouse.
        Tick(C(Of DataGrid)(sel, "DataGrid1"), sel.ParentView.Find(other))
        C(Of Button)(sel, "NextButton").Focus()
        Click(sel, "NextButton")
        inv = CInt(P.Scalar("SELECT MAX(insinv_UniId) FROM istInsuranceInvoice"))
        Assert.Equal(20000D, CDec(P.Scalar("SELECT insinv_Price FROM istInsuranceInvoice WHERE insinv_UniId = @p0", inv)))
        Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istInsuranceInvoiceDetail WHERE insinvdet_insinv_UniId = @p0", inv)))
        Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istInsurancePolicy WHERE ins_insinv_UniId = @p0", inv)))

        Dim invoice As Finance.daldelorInsuranceInvoice = Child(Of Finance.daldelorInsuranceInvoice)()
        Answer()
        Click(invoice, "PayInBTN")
        Dim pay As Finance.FinanceTool2Insurance = Child(Of Finance.FinanceTool2Insurance)()
        Click(pay, "CashReceiptBTN")
        Dim receipt As Integer = CInt(P.Scalar("SELECT cashrec_UniId FROM istCashReceipt WHERE cashrec_insinv_UniId = @p0", inv))
        Assert.Equal(20000D, CDec(P.Scalar("SELECT cashrec_PriceSum FROM istCashReceipt WHERE cashrec_UniId = @p0", receipt)))
        Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istInsurancePolicy WHERE ins_cashrec_UniId = @p0", receipt)))
        Assert.False(IsDBNull(P.Scalar("SELECT insinv_PaymentDate FROM istInsuranceInvoice WHERE insinv_UniId = @p0", inv)))
    End Sub

    <Fact>
    Public Sub InvoiceStornoGivesTheNegatedInvoiceAndFreesItsPolicies()
        Dim f As daldelorInsurancePolicy = NewPolicy("Balogh Ferenc")
        Dim id As Integer = CInt(f.ParentTableCM.Current("ins_UniId"))
        Click(f, "InvoiceButton")
        Dim sel As daldelorInsuranceInvoiceSelect = Child(Of daldelorInsuranceInvoiceSelect)()
        For Each r As DataRow In sel.ParentView.Table.Rows
            If Not IsDBNull(r("selected")) Then r("selected") = False
        Next
        Click(sel, "NextButton")
        Dim inv As Integer = CInt(P.Scalar("SELECT ins_insinv_UniId FROM istInsurancePolicy WHERE ins_UniId = @p0", id))
        Dim number As String = CStr(P.Scalar("SELECT insinv_Number FROM istInsuranceInvoice WHERE insinv_UniId = @p0", inv))

        Answer()
        TheProgram.Press(Child(Of Finance.daldelorInsuranceInvoice)(), NavigatorButtons.DeleteBTN)
        Assert.NotEmpty(Asked)
        Assert.Equal(True, CBool(P.Scalar("SELECT insinv_Storno FROM istInsuranceInvoice WHERE insinv_UniId = @p0", inv)))
        Dim storno As Integer = CInt(P.Scalar("SELECT insinv_UniId FROM istInsuranceInvoice WHERE insinv_StornoNumber = @p0", number))
        Assert.Equal(-10000D, CDec(P.Scalar("SELECT insinv_Price FROM istInsuranceInvoice WHERE insinv_UniId = @p0", storno)))
        Assert.Equal(-10000D, CDec(P.Scalar("SELECT SUM(insinvdet_SumPrice) FROM istInsuranceInvoiceDetail WHERE insinvdet_insinv_UniId = @p0", storno)))
        Assert.Equal(0, CInt(P.Scalar("SELECT ins_insinv_UniId FROM istInsurancePolicy WHERE ins_UniId = @p0", id)))
    End Sub

    <Fact>
    Public Sub CashReceiptIsMadeForThePolicy()
        Dim f As daldelorInsurancePolicy = NewPolicy("Molnár Júlia")
        Dim id As Integer = CInt(f.ParentTableCM.Current("ins_UniId"))
        Answer()
        Dim cmd As C1.Win.C1Command.C1Command = CType(GetType(daldelorInsurancePolicy).GetProperty("AutoCashReceipt_MenuItem", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).GetValue(f, Nothing), C1.Win.C1Command.C1Command)
        GetType(C1.Win.C1Command.C1Command).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cmd, New Object() {Nothing})
        Application.DoEvents()
        Dim receipt As Integer = CInt(P.Scalar("SELECT ins_cashrec_UniId FROM istInsurancePolicy WHERE ins_UniId = @p0", id))
        Assert.True(receipt > 0)
        Assert.Equal(10000D, CDec(P.Scalar("SELECT cashrec_PriceSum FROM istCashReceipt WHERE cashrec_UniId = @p0", receipt)))
        Assert.Equal("Molnár Júlia", CStr(P.Scalar("SELECT cashrec_Name FROM istCashReceipt WHERE cashrec_UniId = @p0", receipt)))
    End Sub

    <Fact>
    Public Sub AnAddOnOfASaveAnsweredNoIsSavedWithThePolicyNextTime()
        ' Two add-ons of the seeded product: one ticked, and a children's one left unticked, which the save asks about.
        For Each a As Object() In New Object()() {New Object() {"Baleset", 0}, New Object() {"Gyermek", 1}}
            P.Scalar("INSERT INTO istInsuranceAddition (insadd_insco_TechId, insadd_Name, insadd_Percent, insadd_Fix, insadd_Child) VALUES (7, @p0, 10, 1, @p1)", a(0), a(1))
            P.Scalar("INSERT INTO istInsuranceProductAddition (insprodadd_insprod_UniId, insprodadd_insadd_UniId) VALUES (1, (SELECT MAX(insadd_UniId) FROM istInsuranceAddition))")
        Next
        Try
            Dim f As daldelorInsurancePolicy = NewPolicy("Fekete Gábor", save:=False)
            Dim additions As DataGrid = C(Of DataGrid)(f, "AdditionGrid")
            ' The first add-on's tick set, as its tick column sets it.
            CType(additions.DataSource, DataView)(0)("selected") = True
            ' Saved from the toolbar (which validates no field): No to the question cancels the save; the next save, answered
            ' Yes, keeps the ticked add-on.
            TheProgram.WhenShown("MessageBoxForm", Sub(m) m.DialogResult = DialogResult.No)
            f.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN))
            Application.DoEvents()
            Answer()
            f.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN))
            Application.DoEvents()
            Assert.Single(Asked)
            Dim id As Integer = CInt(P.Scalar("SELECT MAX(ins_UniId) FROM istInsurancePolicy WHERE ins_ClientName = @p0", "Fekete Gábor"))
            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istInsuranceAdditionDetail, istInsuranceAddition WHERE insadddet_insadd_UniId = insadd_UniId AND insadd_Name = 'Baleset' AND insadddet_ins_UniId = @p0", id)))
        Finally
            P.Scalar("UPDATE istInsuranceAddition SET insadd_SysActive = 0 WHERE insadd_Name IN ('Baleset', 'Gyermek')")
        End Try
    End Sub

    <Fact>
    Public Sub EachPolicyScreenOfTheSessionListsTheProductsAndSavesAPolicy()
        Dim i As Integer = 0
        Dim used As String = ""
        For Each menu As C1.Win.C1Command.C1CommandMenu In New C1.Win.C1Command.C1CommandMenu() {P.Main.InsurancePolicy_Menu, P.Main.InsurancePolicyManual_Menu, P.Main.InsurancePolicy_Menu}
            i += 1
            Dim old As daldelorInsurancePolicy = Child(Of daldelorInsurancePolicy)()
            If Not IsNothing(old) Then old.NoConfirmOnClose = True : old.Close() : old.Dispose()
            ClickMenu(menu)
            Dim g As daldelorInsurancePolicy = OpenPolicies()
            If i = 1 Then TheProgram.Press(g, NavigatorButtons.AddNewBTN)
            If i < 3 Then
                ' With no person (a new policy; the Kézi screen with no policy listed): Tab through the persons' boxes, and a
                ' click into their empty grid and Tab, end nothing.
                TheProgram.ShowTab(C(Of DataGrid)(g, "DetailGrid"))
                ClickAt(C(Of Control)(g, "insdet_DateOfBirth"))
                For j As Integer = 1 To 13
                    PressTab(g.ActiveControl)
                Next
                ClickAt(C(Of DataGrid)(g, "DetailGrid"))
                PressTab(g.ActiveControl)
            End If
            If i = 1 Then
                ' A policy with no product is refused.
                g.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN))
                Assert.Equal(CaltaVik.Globals.GetMessage(395), g.ErrorProvider.GetError(C(Of ComboBox)(g, "ins_insprod_UniId")))
                TheProgram.Press(g, NavigatorButtons.CancelSaveBTN)
            End If
            Dim f As daldelorInsurancePolicy = NewPolicy("Képernyő " & i, If(i = 2, used, ""))
            If i = 2 Then
                ' A manual number already used is refused; a new one is saved.
                Assert.Equal("Már létezik ez a kötvényszám az adatbázisban.", f.ErrorProvider.GetError(C(Of TextBox)(f, "c_ins_Number")))
                Enter(C(Of TextBox)(f, "c_ins_Number"), "00000001")
                f.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN))
            End If
            used = CStr(f.ParentTableCM.Current("ins_Number"))
            Assert.Equal(2, C(Of ComboBox)(f, "ins_insprod_UniId").Items.Count)
            Dim id As Integer = CInt(P.Scalar("SELECT MAX(ins_UniId) FROM istInsurancePolicy WHERE ins_ClientName = @p0", "Képernyő " & i))
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istInsuranceDetail WHERE insdet_ins_UniId = @p0", id)))
            Assert.Equal(i = 2, CBool(P.Scalar("SELECT ins_Manual FROM istInsurancePolicy WHERE ins_UniId = @p0", id)))
            ' After Ok the product box shows the policy's product; Módosítás, the client's name typed on and Tab, Ok saves it with the product.
            Dim product As ComboBox = C(Of ComboBox)(f, "ins_insprod_UniId")
            Assert.Equal(1, CInt(product.SelectedValue))
            TheProgram.Press(f, NavigatorButtons.ModifyBTN)
            TheProgram.ShowTab(C(Of TextBox)(f, "c_ins_ClientName"))
            ClickAt(C(Of TextBox)(f, "c_ins_ClientName"))
            TypeKeys("{END} B")
            PressTab(C(Of TextBox)(f, "c_ins_ClientName"))
            TheProgram.Press(f, NavigatorButtons.SaveBTN)
            Assert.Equal("Képernyő " & i & " B", CStr(P.Scalar("SELECT ins_ClientName FROM istInsurancePolicy WHERE ins_UniId = @p0", id)))
            Assert.Equal(1, CInt(P.Scalar("SELECT ins_insprod_UniId FROM istInsurancePolicy WHERE ins_UniId = @p0", id)))
            Assert.Equal(1, CInt(product.SelectedValue))
            Assert.Empty(TheProgram.Errors)
        Next
    End Sub

    ''' <summary>
    ''' A saved reservation for ten days from next week, with two passengers with birth dates, opened on
    ''' the reservation screen as the main window opens one. Its client country (its partner's, as the
    ''' reservation's save copies it) and cancellation insurance flag are given here: the reservation
    ''' screen's own setting of them is another issue.
    ''' </summary>
    Private Function Reservation(ByVal tech As Integer, ByVal stornoInsurance As Boolean, Optional ByVal country As Object = 1) As Global.Reservation.daldelorReservation
        P.Scalar("INSERT INTO istClient (client_TechId, client_SysActive, client_Name, client_country_UniId) VALUES (@p0, 1, @p1, @p2)", tech, "Kelemen Éva", country)
        P.Scalar("INSERT INTO istReservation (res_TechId, res_client_TechId_TourOperator, res_client_TechId_Sales, res_curr_UniId, res_resstat_UniId, res_restype_UniId, res_Number, res_SubNumber, res_PositionNumber, res_DateFrom, res_DateTo, res_BookingDate, res_Price, res_ClientName, res_ClientPostCode, res_ClientCity, res_ClientAddress, res_ClientCountry_UniId, res_StornoInsurance, res_Adult, res_Child, res_Infant) " &
                 "VALUES (@p0, 0, @p0, 1, 1, 1, @p1, '1', @p2, @p3, @p4, @p5, 100000, 'Kelemen Éva', '1111', 'Budapest', 'Fő utca 1.', @p7, @p6, 2, 0, 0)", tech, "F" & tech, "P" & tech, Date.Today.AddDays(7), Date.Today.AddDays(16), Date.Today, stornoInsurance, country)
        For Each name As String In New String() {"Szabó Éva", "Szabó Ádám"}
            Dim pass As Integer = CInt(P.Scalar("SELECT ISNULL(MAX(pass_TechId), 0) + 1 FROM istPassenger"))
            P.Scalar("INSERT INTO istPassenger (pass_TechId, pass_Name, pass_DateOfBirth) VALUES (@p0, @p1, @p2)", pass, name, New Date(1980, 5, 6))
            P.Scalar("INSERT INTO istReservationPassenger (respass_pass_TechId, respass_res_TechId, respass_Name, respass_DateOfBirth) VALUES (@p0, @p1, @p2, @p3)", pass, tech, name, New Date(1980, 5, 6))
        Next
        P.Main.OpenReservationFromPassenger(Nothing, CInt(P.Scalar("SELECT res_UniId FROM istReservation WHERE res_TechId = @p0", tech)))
        Return Child(Of Global.Reservation.daldelorReservation)()
    End Function

    ''' <summary>Policies from the reservation's insurance button: the products of EUB, all passengers ticked or one row's tick clicked.</summary>
    Private Function PoliciesFromReservation(ByVal res As Global.Reservation.daldelorReservation, ByVal separate As Boolean, Optional ByVal row As Integer = -1) As daldelorInsuranceFromReservation
        Click(res, "InsuranceBTN")
        Dim f As daldelorInsuranceFromReservation = Child(Of daldelorInsuranceFromReservation)()
        Enter(C(Of ComboBox)(f, "CompanyBox"), 7)
        Enter(C(Of ComboBox)(f, "ProductBox"), 1)
        C(Of RadioButton)(f, If(separate, "SeparatePolicy", "OnePolicy")).Checked = True
        If row < 0 Then Click(f, "SelectAllButton") Else Tick(C(Of DataGrid)(f, "PassangerGrid"), row)
        ' A click on Next takes the focus from the grid.
        C(Of Button)(f, "NextButton").Focus()
        Application.DoEvents()
        Click(f, "NextButton")
        Return f
    End Function

    <Fact>
    Public Sub PoliciesFromAReservationOnePerPassengerThenOneForTheTicked()
        Dim res As Global.Reservation.daldelorReservation = Reservation(9301, False)
        PoliciesFromReservation(res, True)
        Assert.Empty(TheProgram.Errors)
        Dim list As daldelorInsurancePolicyList = Child(Of daldelorInsurancePolicyList)()
        Assert.Equal(2, list.ParentView.Count)
        Dim last As Integer = CInt(P.Scalar("SELECT inscardrange_NumberNext FROM istInsuranceCardRange WHERE inscardrange_insco_TechId = 7")) - 1
        Assert.Equal((last - 1).ToString("00000000"), CStr(list.ParentView(0)("ins_Number")))
        Assert.Equal(last.ToString("00000000"), CStr(list.ParentView(1)("ins_Number")))
        For Each r As DataRowView In list.ParentView
            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istInsuranceDetail WHERE insdet_ins_UniId = @p0", r("ins_UniId"))))
        Next
        ' Opened again, it lists no passenger: each has their policy.
        Click(res, "InsuranceBTN")
        Assert.Equal(0, Child(Of daldelorInsuranceFromReservation)().ParentView.Count)

        ' A reservation whose partner has no country: the second passenger's tick clicked, one policy for him.
        res = Reservation(9302, False, DBNull.Value)
        PoliciesFromReservation(res, False, 1)
        Assert.Empty(TheProgram.Errors)
        Dim id As Integer = CInt(P.Scalar("SELECT MAX(ins_UniId) FROM istInsurancePolicy"))
        Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istInsuranceDetail WHERE insdet_ins_UniId = @p0", id)))
        Assert.Equal("Szabó Ádám", CStr(P.Scalar("SELECT insdet_Name FROM istInsuranceDetail WHERE insdet_ins_UniId = @p0", id)))
        Assert.Equal("P9302", CStr(P.Scalar("SELECT ins_PositionNumber FROM istInsurancePolicy WHERE ins_UniId = @p0", id)))
        ' Opened again, the first passenger alone is listed and goes on the next policy; the second keeps his.
        PoliciesFromReservation(res, False)
        Assert.Equal("Szabó Éva", CStr(P.Scalar("SELECT insdet_Name FROM istInsuranceDetail WHERE insdet_ins_UniId = (SELECT MAX(ins_UniId) FROM istInsurancePolicy)")))
        Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istInsuranceDetail WHERE insdet_ins_UniId >= @p0", id)))
        Assert.Equal(id, CInt(P.Scalar("SELECT insdet_ins_UniId FROM istInsuranceDetail, istReservationPassenger WHERE respass_insdet_UniId = insdet_UniId AND respass_Name = 'Szabó Ádám' AND respass_res_TechId = 9302")))
        Click(res, "InsuranceBTN")
        Assert.Equal(0, Child(Of daldelorInsuranceFromReservation)().ParentView.Count)
    End Sub

    <Fact>
    Public Sub InvoiceSelectionOffersThePoliciesOfThePolicysReservation()
        PoliciesFromReservation(Reservation(9304, False), True)
        PoliciesFromReservation(Reservation(9305, False), False)
        Dim f As daldelorInsurancePolicy = Child(Of daldelorInsurancePolicy)()
        ' Its two persons: a click chooses the second.
        Dim persons As DataGrid = C(Of DataGrid)(f, "DetailGrid")
        TheProgram.ShowTab(persons)
        ClickRow(persons, 1)
        Assert.Equal("Szabó Ádám", C(Of TextBox)(f, "insdet_Name").Text)
        Dim id As Integer = CInt(f.ParentTableCM.Current("ins_UniId"))
        Click(f, "InvoiceButton")
        Dim sel As daldelorInsuranceInvoiceSelect = Child(Of daldelorInsuranceInvoiceSelect)()
        Assert.Equal("Foglalási szám: F9305", C(Of DataGrid)(sel, "DataGrid1").CaptionText)
        Assert.Equal(1, sel.ParentView.Count)
        Assert.Equal(id, CInt(sel.ParentView(0)("ins_UniId")))

        Click(NewPolicy("Somogyi Lili"), "InvoiceButton")
        sel = Child(Of daldelorInsuranceInvoiceSelect)()
        Assert.Equal("", C(Of DataGrid)(sel, "DataGrid1").CaptionText)
        For Each r As DataRowView In sel.ParentView
            Assert.Equal(0, CInt(P.Scalar("SELECT COUNT(*) FROM istInsuranceDetail WHERE insdet_ins_UniId = @p0 AND insdet_respass_UniId > 0", r("ins_UniId"))))
        Next
    End Sub

    <Fact>
    Public Sub CancellingAReservationWithCancellationInsuranceGivesItsInvoice()
        ' Its partner has no country.
        Dim f As Global.Reservation.daldelorReservation = Reservation(9303, True, DBNull.Value)
        P.Scalar("INSERT INTO istReservationDetail (resdet_res_TechId, resdet_Name, resdet_PriceGross, resdet_Person, resdet_Amount) VALUES (9303, @p0, 4500, 2, 1)", CaltaVik.Globals.GetMessage(464))
        Answer()
        TheProgram.WhenShown("daldelorReservationStornoFinance", Sub(d) d.Close())
        Click(f, "StornoBTN")
        Assert.Single(Asked)
        Dim invoice As Finance.daldelorInsuranceInvoice = Child(Of Finance.daldelorInsuranceInvoice)()
        ' Line 1's policy number typed into its open box, and a click where Save Detail sits: it is shown only once a line's edit begins (as it opened, it dropped the invoice to browsing).
        Dim save As Button = C(Of Button)(invoice, "SaveDetailBTN")
        TheProgram.ShowTab(save)
        Enter(C(Of TextBox)(invoice, "insinvdet_InsNumber"), "K0001")
        Dim spot As New Drawing.Point(save.Left + 5, save.Top + 5)
        Dim there As Control = If(save.Parent.GetChildAtPoint(spot, GetChildAtPointSkip.Invisible), save.Parent)
        ClickAt(there, there.PointToClient(save.Parent.PointToScreen(spot)))
        Assert.Equal(FormStates.AddNew, invoice.FormState)
        ' A second line through the lines panel; the grid draws both, and the line clicked is the one Módosítás changes.
        Click(invoice, "AddNewDetailBTN")
        Enter(C(Of TextBox)(invoice, "insinvdet_InsNumber"), "K0002")
        Enter(C(Of Control)(invoice, "insinvdet_Price"), 2000)
        Click(invoice, "SaveDetailBTN")
        Dim lines As DataGrid = C(Of DataGrid)(invoice, "DetailGrid")
        Assert.True(DarkPixels(lines, 1, 1) > 0)
        ' A third line dropped by Cancel Detail, then one saved and deleted by Delete Detail: a click and a key still find the lines.
        Click(invoice, "AddNewDetailBTN")
        Enter(C(Of TextBox)(invoice, "insinvdet_InsNumber"), "K0003")
        Click(invoice, "CancelDetailBTN")
        ClickRow(lines, 0)
        PressKey(lines, Keys.End)
        Click(invoice, "AddNewDetailBTN")
        Enter(C(Of TextBox)(invoice, "insinvdet_InsNumber"), "K0003")
        Enter(C(Of Control)(invoice, "insinvdet_Price"), 1000)
        Click(invoice, "SaveDetailBTN")
        ClickRow(lines, 2)
        Click(invoice, "DeleteDetailBTN")
        ClickRow(lines, 0)
        PressKey(lines, Keys.Down)
        Assert.Equal(1, lines.CurrentRowIndex)
        Assert.Empty(TheProgram.Errors)
        For Each line As Integer In New Integer() {0, 1}
            ClickRow(lines, line)
            Click(invoice, "ModifyDetailBTN")
            Enter(C(Of TextBox)(invoice, "insinvdet_InsNumber"), "K000" & (line + 1).ToString)
            Enter(C(Of Control)(invoice, "insinvdet_Amount"), line + 2)
            Click(invoice, "SaveDetailBTN")
        Next
        ' Saved from the toolbar, which validates no field.
        invoice.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN))
        Application.DoEvents()
        Assert.Empty(TheProgram.Errors)
        ' The invoice asks for the country and is saved once one is picked.
        Assert.Equal("Kötelező mező.", invoice.ErrorProvider.GetError(C(Of ComboBox)(invoice, "insinv_country_UniId")))
        Enter(C(Of ComboBox)(invoice, "insinv_country_UniId"), 1)
        invoice.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN))
        Application.DoEvents()
        Dim inv As Integer = CInt(P.Scalar("SELECT insinv_UniId FROM istInsuranceInvoice WHERE insinv_res_TechId = 9303"))
        Assert.Equal(15000D, CDec(P.Scalar("SELECT insinv_Price FROM istInsuranceInvoice WHERE insinv_UniId = @p0", inv)))
        Assert.Equal(9000D, CDec(P.Scalar("SELECT insinvdet_SumPrice FROM istInsuranceInvoiceDetail WHERE insinvdet_insinv_UniId = @p0 AND insinvdet_InsNumber = 'K0001'", inv)))
        Assert.Equal(6000D, CDec(P.Scalar("SELECT insinvdet_SumPrice FROM istInsuranceInvoiceDetail WHERE insinvdet_insinv_UniId = @p0 AND insinvdet_InsNumber = 'K0002'", inv)))

        ClickMenu(P.Main.InsuranceInvoice_Menu)
        Dim list As Finance.daldelorInsuranceInvoice = Child(Of Finance.daldelorInsuranceInvoice)()
        Assert.NotSame(invoice, list)
        ' The menu opens it on a new invoice: that is given up, and the list is walked to the generated one.
        TheProgram.Press(list, NavigatorButtons.CancelSaveBTN)
        For i As Integer = 0 To list.ParentTableCM.Count - 1
            If CInt(CType(list.ParentTableCM.List(i), DataRowView)("insinv_UniId")) = inv Then list.ParentTableCM.Position = i
        Next
        Assert.Equal(15000D, CDec(list.ParentTableCM.Current("insinv_Price")))
        list.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Print, NavigatorButtons.PrintViewBTN))
        Application.DoEvents()
        Assert.NotNull(Child(Of CaltaVik.daldelorPrintView)())
        Assert.Empty(TheProgram.Errors)
    End Sub

    <Fact>
    Public Sub InvoiceOfTwoPoliciesIsMadeFromTheMenuPaidAndPrinted()
        Dim numbers As New List(Of String)
        For i As Integer = 1 To 2
            numbers.Add(CStr(NewPolicy("Pap Rita").ParentTableCM.Current("ins_Number")))
        Next
        ClickMenu(P.Main.InsuranceInvoice_Menu)
        Dim f As Finance.daldelorInsuranceInvoice = Child(Of Finance.daldelorInsuranceInvoice)()
        Assert.Equal(FormStates.AddNew, f.FormState)
        Enter(C(Of TextBox)(f, "c_insinv_Name"), "Pap Rita")
        Enter(C(Of TextBox)(f, "insinv_PostCode"), "6720")
        Enter(C(Of TextBox)(f, "insinv_City"), "Szeged")
        Enter(C(Of TextBox)(f, "insinv_Address"), "Kárász utca 2.")
        Enter(C(Of ComboBox)(f, "insinv_country_UniId"), 1)
        Enter(C(Of C1.Win.C1Input.C1DateEdit)(f, "insinv_FulfillmentDateFrom"), Date.Today)
        Enter(C(Of C1.Win.C1Input.C1DateEdit)(f, "insinv_FulfillmentDateTo"), Date.Today.AddDays(9))
        For Each number As String In numbers
            Click(f, "AddNewDetailBTN")
            Enter(C(Of TextBox)(f, "insinvdet_InsNumber"), number)
            Enter(C(Of Control)(f, "insinvdet_Price"), 10000)
            Click(f, "SaveDetailBTN")
        Next
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Empty(TheProgram.Errors)
        Dim inv As Integer = CInt(P.Scalar("SELECT MAX(insinv_UniId) FROM istInsuranceInvoice WHERE insinv_Name = @p0", "Pap Rita"))
        Assert.Equal(20000D, CDec(P.Scalar("SELECT insinv_Price FROM istInsuranceInvoice WHERE insinv_UniId = @p0", inv)))
        Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istInsuranceInvoiceDetail WHERE insinvdet_insinv_UniId = @p0 AND insinvdet_InsNumber IN (@p1, @p2)", inv, numbers(0), numbers(1))))

        Answer()
        Click(f, "PayInBTN")
        Click(Child(Of Finance.FinanceTool2Insurance)(), "CashReceiptBTN")
        Assert.Equal(20000D, CDec(P.Scalar("SELECT cashrec_PriceSum FROM istCashReceipt WHERE cashrec_insinv_UniId = @p0", inv)))

        f.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Print, NavigatorButtons.PrintViewBTN))
        Application.DoEvents()
        Assert.NotNull(Child(Of CaltaVik.daldelorPrintView)())
        Assert.Empty(TheProgram.Errors)
    End Sub

End Class

End Namespace
