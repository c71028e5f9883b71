Imports Xunit

Namespace Global.BRADENO.Tests

' The screens of the Tools and Records menus: each opens from its menu command, shows the seeded data,
' saves a change, and shows the change again when opened anew.
<Collection("program")>
Public Class ScreenTests
    Implements IDisposable

    Private ReadOnly P As TheProgram

    Public Sub New(ByVal p As TheProgram)
        Me.P = p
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

    <Fact>
    Public Sub CenterDataIsModifiedAndSaved()
        Dim f As daldelorCenter = Open(Of daldelorCenter)("Center_Command")
        Assert.Equal(CStr(P.Scalar("SELECT center_Name FROM istCenter WHERE center_TechId = 1")), f.c_center_Name.Text)
        TheProgram.Press(f, NavigatorButtons.ModifyBTN)
        f.c_center_Telephone.Text = "+36 1 555 0101"
        ' A bank account typed by keys, the cursor left in its number at the tool bar's Ok.
        TheProgram.ShowTab(f.AddNewBTN)
        ClickAt(f.AddNewBTN)
        TypeKeys("Elso Bank")
        ClickAt(f.c_bankacc_AccountNumber)
        TypeKeys("11111111-22222222")
        f.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN))
        Application.DoEvents()
        Assert.Equal(FormStates.Browse, f.FormState)
        f = Open(Of daldelorCenter)("Center_Command")
        Assert.Equal("+36 1 555 0101", f.c_center_Telephone.Text)
        Assert.Equal("11111111-22222222", f.c_bankacc_AccountNumber.Text)
    End Sub

    ''' <summary>An empty name, then two different passwords: each shows only its message (the password's
    ''' tab brought up); the mended centre saves.</summary>
    <Fact>
    Public Sub CenterMistakesShowTheirMessagesOnly()
        Dim errors As Integer = TheProgram.Errors.Count
        Dim f As daldelorCenter = Open(Of daldelorCenter)("Center_Command")
        Dim name As String = f.c_center_Name.Text
        TheProgram.Press(f, NavigatorButtons.ModifyBTN)
        f.c_center_Name.Text = ""
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(GetMessage(72), f.ErrorProvider.GetError(f.c_center_Name))
        f.c_center_Name.Text = name
        TheProgram.ShowTab(f.ModifyLoginInfoBTN)
        f.ModifyLoginInfoBTN.PerformClick()
        f.c_center_NAPassword.Text = "titok"
        f.c_center_NAPassword2.Text = "titko"
        f.TabControl1.SelectedIndex = 0
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(GetMessage(75), f.ErrorProvider.GetError(f.c_center_NAPassword2))
        Assert.Same(f.c_center_NAPassword2.Parent.Parent, f.TabControl1.SelectedTab)
        Assert.Equal(errors, TheProgram.Errors.Count)
        f.c_center_NAPassword2.Text = "titok"
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, f.FormState)
        Assert.Equal(GetDolphyHash("titok"), CType(P.Scalar("SELECT center_NAPassword FROM istCenter WHERE center_TechId = 1"), Byte()))
    End Sub

    ''' <summary>Two new offices imported one after the other from travel agencies (Importálás) are saved with
    ''' the program's centre, each with only its own agency's contacts.</summary>
    <Fact>
    Public Sub NewOfficesImportedFromTravelAgenciesAreSaved()
        Dim pecs As Integer = CInt(P.Scalar("INSERT INTO istTravelAgency (trag_Name, trag_trag_UniId, trag_Active, trag_UID, trag_PCC) VALUES (@p0, 0, 1, 'PE001', 'PEC1'); SELECT @@IDENTITY", "Pécsi Utazási Iroda"))
        P.Scalar("INSERT INTO objAvail (avail_AvailType, avail_ForeignTable, avail_ForeignId, avail_Prefix, avail_Number, avail_Fax) VALUES (1, 'istTravelAgency', @p0, '72', '555666', 1)", pecs)
        P.Scalar("INSERT INTO objAvail (avail_AvailType, avail_ForeignTable, avail_ForeignId, avail_Internet, avail_Mail) VALUES (2, 'istTravelAgency', @p0, 'pecs@iroda.hu', 1)", pecs)
        P.Scalar("INSERT INTO istTravelAgency (trag_Name, trag_trag_UniId, trag_Active, trag_UID, trag_PCC) VALUES (@p0, 0, 1, 'DE001', 'DEB1')", "Debreceni Utazási Iroda")
        Dim f As daldelorOffice = Open(Of daldelorOffice)("Office_Command")
        Assert.Equal("Központi iroda", CStr(f.ParentTableCM.Current("office_Name")))
        For Each agency As String In New String() {"Pécsi Utazási Iroda", "Debreceni Utazási Iroda"}
            TheProgram.Press(f, NavigatorButtons.AddNewBTN)
            f.TravelAgencyBTN.PerformClick()
            Application.DoEvents()
            Dim agencies As Finance.daldelorTravelAgency = P.Child(Of Finance.daldelorTravelAgency)()
            Assert.NotNull(agencies)
            For i As Integer = 0 To agencies.ParentView.Count - 1
                If CStr(agencies.ParentView(i)("trag_Name")) = agency Then agencies.ParentTableCM.Position = i
            Next
            agencies.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Close, NavigatorButtons.InsertBTN))
            Application.DoEvents()
            Assert.Equal(agency, f.c_office_Name.Text)
            TheProgram.Press(f, NavigatorButtons.SaveBTN)
            Assert.Equal(FormStates.Browse, f.FormState)
        Next
        Assert.Equal("72/555666 pecs@iroda.hu", CStr(P.Scalar("SELECT office_Fax + ' ' + office_Email FROM istOffice WHERE office_PCC = 'PEC1' AND office_center_TechId = 1 AND office_SysActive = 1")))
        Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istOffice WHERE office_PCC = 'DEB1' AND office_center_TechId = 1 AND office_SysActive = 1 AND ISNULL(office_Fax, '') + ISNULL(office_Email, '') = ''")))
        P.Scalar("UPDATE istOffice SET office_SysActive = 0 WHERE office_PCC IN ('PEC1', 'DEB1')")
    End Sub

    <Fact>
    Public Sub NewUserIsSavedWithItsGroup()
        Dim f As daldelorUser = Open(Of daldelorUser)("User_Command")
        TheProgram.Press(f, NavigatorButtons.AddNewBTN)
        f.c_user_Name.Text = "Teszt Elek"
        f.c_user_Code.Text = "TE"
        f.c_user_Login.Text = "elek"
        f.c_user_Password.Text = "jelszo"
        f.c_user_Password2.Text = "jelszo"
        f.permCLB.SetItemChecked(f.permCLB.Items.Count - 1, True)
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, f.FormState)
        Dim id As Integer = CInt(P.Scalar("SELECT user_TechId FROM istUser WHERE user_Name = 'Teszt Elek'"))
        Assert.Equal(CaltaVik.Globals.GetDolphyHash("elek"), CType(P.Scalar("SELECT user_Login FROM istUser WHERE user_TechId = @p0", id), Byte()))
        Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istUserGroup WHERE usergroup_user_TechId = @p0", id)))
        f = Open(Of daldelorUser)("User_Command")
        Assert.Equal(1, f.ParentTableCM.Count)
    End Sub

    <Fact>
    Public Sub GroupRuleIsGrantedAndSaved()
        Dim f As daldelorPermissions = Open(Of daldelorPermissions)("Permission_Command")
        For i As Integer = 0 To f.ParentView.Count - 1
            If CInt(f.ParentView(i)("group_UniId")) = 3 Then f.ParentTableCM.Position = i
        Next
        Application.DoEvents()
        TheProgram.Press(f, NavigatorButtons.ModifyBTN)
        f.PermCLB.SetItemChecked(0, True)
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, f.FormState)
        Dim granted As Integer = CInt(P.Scalar("SELECT COUNT(*) FROM istGroupRule WHERE grouprule_group_UniId = 3"))
        Assert.True(granted > 0)
        ' The tool bar's moves reach each group, the group saved last too, each shown with its own rules.
        For Each Move As Integer() In New Integer()() {New Integer() {NavigatorButtons.TopBTN, 0}, New Integer() {NavigatorButtons.DownBTN, 1}, New Integer() {NavigatorButtons.DownBTN, 2}, New Integer() {NavigatorButtons.UpBTN, 1}, New Integer() {NavigatorButtons.BottomBTN, 2}}
            TheProgram.Press(f, CType(Move(0), NavigatorButtons))
            Assert.Equal(Move(1), f.ParentTableCM.Position)
            Dim Group As Integer = CInt(f.ParentTableCM.Current("group_UniId"))
            Assert.Equal(Group, CInt(f.GroupLB.SelectedValue))
            Assert.Equal(CInt(P.Scalar("SELECT COUNT(*) FROM istGroupRule WHERE grouprule_group_UniId = @p0", Group)), f.PermCLB.CheckedItems.Count)
        Next
    End Sub

    <Fact>
    Public Sub SettingIsSaved()
        Dim f As daldelorSetFinance = Open(Of daldelorSetFinance)("SetFinance_MenuItem")
        ' The vouchers' invoice kind as shipped is one that its box offers; a save that doesn't touch it keeps it.
        Dim kind As Object = f.ComboBox1.SelectedValue
        Assert.NotNull(kind)
        TheProgram.Press(f, NavigatorButtons.ModifyBTN)
        TheProgram.ShowTab(f.center_EventLogMonth)
        ' The months are written beside the up/down buttons, not under them.
        Dim m As Control = f.center_EventLogMonth, text As Rectangle = m.RectangleToScreen(m.ClientRectangle)
        Dim near As New ArrayList(m.Controls)
        near.AddRange(m.Parent.Controls)
        For Each c As Control In near
            Assert.False(c IsNot m AndAlso c.Visible AndAlso c.RectangleToScreen(c.ClientRectangle).IntersectsWith(text))
        Next
        f.center_EventLogMonth.Value = 7
        TheProgram.ShowTab(f.Kedv2RB)
        f.Kedv2RB.Checked = True
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, f.FormState)
        Assert.Equal(7, CInt(P.Scalar("SELECT center_EventLogMonth FROM istCenter WHERE center_TechId = 1")))
        Assert.Equal(CInt(kind), CInt(P.Scalar("SELECT center_tokeninvtype_UniId FROM istCenter WHERE center_TechId = 1")))
        f = Open(Of daldelorSetFinance)("SetFinance_MenuItem")
        Assert.Equal(7, CInt(f.center_EventLogMonth.Value))
        Assert.True(f.Kedv2RB.Checked)
        ' The advance and the payment request (foreign) start numbers: each in its own column, shown as numbers.
        TheProgram.Press(f, NavigatorButtons.ModifyBTN)
        ' A low-cost invoice line with no part is refused, on the page that holds its boxes.
        TheProgram.ShowTab(f.center_FPinvoiceNumber)
        f.center_FPinvoiceNumber.Checked = False
        TheProgram.ShowTab(f.center_AdvanceExteriorBegin)
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.NotEqual(FormStates.Browse, f.FormState)
        Assert.Same(f.FapadTabPage, f.TabControl1.SelectedTab)
        f.center_FPinvoiceNumber.Checked = True
        TheProgram.ShowTab(f.center_AdvanceExteriorBegin)
        f.center_AdvanceExteriorBegin.Value = 6001
        f.center_PaymentrequestExteriorBegin.Value = 7001
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(7001, CInt(P.Scalar("SELECT center_PaymentrequestExteriorBegin FROM istCenter WHERE center_TechId = 1")))
        Assert.Equal(6001, CInt(P.Scalar("SELECT center_AdvanceExteriorBegin FROM istCenter WHERE center_TechId = 1")))
        f = Open(Of daldelorSetFinance)("SetFinance_MenuItem")
        Assert.Equal("7001", f.center_PaymentrequestExteriorBegin.Text)
        Assert.Equal("6001", f.center_AdvanceExteriorBegin.Text)
    End Sub

    <Fact>
    Public Sub TemplateTextIsSaved()
        Dim f As daldelorTemplateText = Open(Of daldelorTemplateText)("TemplateText_MenuItem")
        Assert.Equal(CInt(P.Scalar("SELECT COUNT(*) FROM istTemplateText")), f.ParentTableCM.Count)
        ' Row 2 (Megrendelő, after Jegy) chosen by a click is the one edited and saved.
        ClickRow(f.dgTemplateText, 1)
        Assert.Equal("Megrendelő", CStr(f.ParentTableCM.Current("templtext_Name")))
        TheProgram.Press(f, NavigatorButtons.ModifyBTN)
        f.tbTemplText_Value.Text = "Kelt: Budapest"
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Dim id As Integer = CInt(f.ParentTableCM.Current("templtext_UniId"))
        Assert.Equal("Kelt: Budapest", CStr(P.Scalar("SELECT templtext_Value FROM istTemplateText WHERE templtext_UniId = @p0", id)))
        Assert.Equal("Kelt: Budapest", CStr(P.Scalar("SELECT templtext_Value FROM istTemplateText WHERE templtext_Name = N'Megrendelő'")))
        ClickRow(f.dgTemplateText, 3)
        Assert.Equal(3, f.ParentTableCM.Position)
    End Sub

    <Fact>
    Public Sub TokenTypeIsAdded()
        Dim f As daldelorTokenType = Open(Of daldelorTokenType)("TokenType_Command")
        TheProgram.Press(f, NavigatorButtons.AddNewBTN)
        f.tokentype_Name.Text = "Ajándékutalvány"
        f.tokentype_Active.Checked = True
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istTokenType WHERE tokentype_Name = 'Ajándékutalvány'")))
    End Sub

    <Fact>
    Public Sub TokenWithItsVouchersIsSavedAndTheirStatusChanged()
        Dim f As daldelorToken = Open(Of daldelorToken)("Token_Command")
        ' An issue saved with no vouchers: Tab from the list into its read-only grid and Tab again, and a click into it, end nothing,
        ' and so after Új → Mégse. Tab after Ok or Mégse, the grid holding the focus, ends nothing either.
        TheProgram.Press(f, NavigatorButtons.AddNewBTN)
        ClickAt(f.token_Name)
        f.token_Name.Text = "Üres kör"
        PressTab(f.token_Name)
        Assert.True(f.DetailGrid.ContainsFocus)
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        PressTab(f.ActiveControl)
        For Each Cancelled As Boolean In New Boolean() {False, True}
            If Cancelled Then TheProgram.Press(f, NavigatorButtons.AddNewBTN) : ClickAt(f.DetailGrid) : TheProgram.Press(f, NavigatorButtons.CancelSaveBTN) : PressTab(f.ActiveControl)
            Assert.Equal(0, f.TokenDS1.istTokenDetail.Rows.Count)
            f.ListBox1.Focus()
            PressTab(f.ListBox1)
            PressTab(f.ActiveControl)
            ClickAt(f.DetailGrid)
        Next
        For Each Button As NavigatorButtons In New NavigatorButtons() {NavigatorButtons.SaveBTN, NavigatorButtons.CancelSaveBTN}
            TheProgram.Press(f, NavigatorButtons.ModifyBTN)
            ClickAt(f.DetailGrid)
            TheProgram.Press(f, Button)
            PressTab(f.ActiveControl)
        Next
        Assert.Empty(TheProgram.Errors)
        TheProgram.Press(f, NavigatorButtons.AddNewBTN)
        ' The user types the name, Tab, and the vouchers into the grid, each after a click on its first cell.
        ClickAt(f.token_Name)
        f.token_Name.Text = "Nyári akció"
        PressTab(f.token_Name)
        ClickRow(f.DetailGrid, 0, 0)
        TypeKeys("U-0001{TAB}A1{TAB}10000{TAB}")
        ClickRow(f.DetailGrid, 1, 0)
        TypeKeys("U-0002{TAB}A2{TAB}10000{TAB}")
        ' Tab past line 2's last cell: the new line that nothing is typed into is not saved.
        ClickRow(f.DetailGrid, 1, 6)
        TypeKeys("{TAB}")
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, f.FormState)
        Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istTokenDetail, istToken WHERE tokendet_token_UniId = token_UniId AND token_Name = 'Nyári akció'")))
        Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istTokenDetail, istToken WHERE tokendet_token_UniId = token_UniId AND token_Name = 'Nyári akció' AND tokendet_office_TechId = 1 AND tokendet_Price = 10000 AND tokendet_Sheet = 1 AND tokendet_Validity > GETDATE() AND tokendet_tokenstat_UniId = 1 AND (tokendet_Number = 'U-0001' AND tokendet_Code = 'A1' OR tokendet_Number = 'U-0002' AND tokendet_Code = 'A2')")))
        ' Opened again: the second voucher's code is changed by a click on it, and a third is added below the lines.
        f = Open(Of daldelorToken)("Token_Command")
        Assert.Equal(2, f.TokenDS1.istTokenDetail.Rows.Count)
        TheProgram.Press(f, NavigatorButtons.ModifyBTN)
        ClickRow(f.DetailGrid, 1, 1)
        TypeKeys("^aB2{TAB}")
        ClickRow(f.DetailGrid, 2, 0)
        TypeKeys("U-0003{TAB}A3{TAB}10000{TAB}")
        ClickRow(f.DetailGrid, 3, 0)
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(3, CInt(P.Scalar("SELECT COUNT(*) FROM istTokenDetail, istToken WHERE tokendet_token_UniId = token_UniId AND token_Name = 'Nyári akció'")))
        Assert.Equal("B2", CStr(P.Scalar("SELECT tokendet_Code FROM istTokenDetail WHERE tokendet_Number = 'U-0002'")))
        Assert.Equal("A3", CStr(P.Scalar("SELECT tokendet_Code FROM istTokenDetail WHERE tokendet_Number = 'U-0003' AND tokendet_Price = 10000")))
        ' Line 2's Állapot chosen from its list by mouse: it is saved.
        TheProgram.Press(f, NavigatorButtons.ModifyBTN)
        ClickRow(f.DetailGrid, 1, 4)
        Dim Status As ComboBox = CType(f.DetailGrid.GetChildAtPoint(f.DetailGrid.GetCellBounds(1, 4).Location + New Drawing.Size(5, 5)), ComboBox)
        ClickAt(Status)
        Assert.True(Status.DroppedDown)
        ClickAt(CType(GetType(ComboBox).GetField("listbox_ctrl", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Status), Control), New Drawing.Point(10, Status.ItemHeight * 3 \ 2))
        ClickRow(f.DetailGrid, 0, 1)
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(2, CInt(P.Scalar("SELECT tokendet_tokenstat_UniId FROM istTokenDetail WHERE tokendet_Number = 'U-0002'")))
        ' A voucher's Állapot cell clicked, then the empty issue chosen in the list: its grid clicked, then Tab, end nothing.
        ClickRow(f.DetailGrid, 0, 4)
        ClickAt(f.ListBox1, New Drawing.Point(10, f.ListBox1.GetItemRectangle(f.ListBox1.FindStringExact("Üres kör")).Top + 5))
        ClickAt(f.DetailGrid)
        PressTab(f.ActiveControl)
        Assert.Empty(TheProgram.Errors)
        ' Two vouchers typed into it, Down from line 2 onto the new line, then Ok: both are saved under it.
        TheProgram.Press(f, NavigatorButtons.ModifyBTN)
        ClickRow(f.DetailGrid, 0, 0)
        TypeKeys("U-0004{TAB}A4{TAB}10000{TAB}")
        ClickRow(f.DetailGrid, 1, 0)
        TypeKeys("U-0005{TAB}A5{TAB}10000{TAB}{DOWN}")
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istTokenDetail, istToken WHERE tokendet_token_UniId = token_UniId AND token_Name = 'Üres kör' AND (tokendet_Number = 'U-0004' AND tokendet_Code = 'A4' OR tokendet_Number = 'U-0005' AND tokendet_Code = 'A5')")))

        ' Voucher status change (the Records menu's modal dialog): both vouchers become "Kiadott"; the dialog is
        ' disposed once done (left to the finalizer, it was laid out again at exit: GDI+ error, exit code 255).
        Dim dialog As Form = Nothing
        TheProgram.WhenShown("daldelorChangeTokenStatus", Sub(d)
                                                              dialog = d
                                                              CType(d, daldelorChangeTokenStatus).FromTB.Text = "U-0001"
                                                              CType(d, daldelorChangeTokenStatus).ToTB.Text = "U-0002"
                                                              CType(d, daldelorChangeTokenStatus).StatusCB.SelectedValue = 3
                                                              TheProgram.Confirm()
                                                              CType(d, daldelorChangeTokenStatus).SetBTN.PerformClick()
                                                          End Sub)
        P.Click("TokenModify_Command")
        Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istTokenDetail WHERE tokendet_tokenstat_UniId = 3 AND tokendet_Number LIKE 'U-000%'")))
        Assert.True(dialog.IsDisposed)
    End Sub

    ''' <summary>The duty roster's menu needs the HR module, which is not licensed: it is opened directly.</summary>
    <Fact>
    Public Sub DutyRosterWeekIsSaved()
        P.CloseChildren()
        Dim f As New daldelorTimeTable(CaltaVik.Enums.TimeTableType.Duty)
        P.Main.FormBirth(f, Nothing)
        Application.DoEvents()
        TheProgram.Press(f, NavigatorButtons.AddNewBTN)
        ' This week's days up to today are locked.
        Assert.Equal(Today.DayOfWeek = DayOfWeek.Sunday, f.fr_1.Enabled)
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, f.FormState)
        Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istTimeTable WHERE timetab_PrePost = 0 AND timetab_user_TechId = 1")))
        ' A second roster for the same person and week is refused with its message.
        Dim shown As String = Nothing
        TheProgram.WhenShown("MessageBoxForm", Sub(m)
                                                   shown = CStr(m.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(m))
                                                   m.DialogResult = DialogResult.OK
                                               End Sub)
        TheProgram.Press(f, NavigatorButtons.AddNewBTN)
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(GetMessage(348), shown)
        Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istTimeTable WHERE timetab_PrePost = 0 AND timetab_user_TechId = 1")))
    End Sub

    <Fact>
    Public Sub EventLogListShowsTheLoggedEvents()
        CaltaVik.Globals.WriteToLog(102, "daldelorChangePwd", "", "", "", "", Nothing)
        P.CloseChildren()
        P.Click("EventLog_Command")
        Dim f As daldelorListForm = P.Child(Of daldelorListForm)()
        Assert.NotNull(f)
        Assert.True(f.ParentView.Count > 0)
    End Sub

    ''' <summary>A double-click on a list row opens that row's record in its screen (istListForm's assembly and form).</summary>
    <Fact>
    Public Sub ListRowsOpenTheirInvoiceReservationAndVoucher()
        Dim invs, ress, tokens As New List(Of Integer)
        For k As Integer = 1 To 3
            invs.Add(CInt(P.Scalar("INSERT INTO istInvoice (inv_center_UniId, inv_invtype_UniId, inv_curr_UniId, inv_office_UniId, inv_Number, inv_Name, inv_MakeOutDate, inv_Price) VALUES (1, 1, 1, 1, @p0, 'Kovács Anna', GETDATE(), 150000); SELECT @@IDENTITY", "LV00000" & k)))
            ress.Add(CInt(P.Scalar("INSERT INTO istReservation (res_SysActive, res_office_TechId, res_Number, res_ClientName, res_BookingDate, res_Price, res_Adult, res_Child, res_Several) VALUES (1, 1, @p0, 'Kovács Anna', GETDATE(), 150000, 2, 0, 0); SELECT @@IDENTITY", "LF-10" & k)))
            tokens.Add(CInt(P.Scalar("INSERT INTO istToken (token_Name) VALUES ('Téli akció'); SELECT @@IDENTITY")))
            P.Scalar("INSERT INTO istTokenDetail (tokendet_token_UniId, tokendet_office_TechId, tokendet_Number, tokendet_Price) VALUES (@p0, 1, @p1, 5000)", tokens(k - 1), "LT-000" & k)
        Next
        ' The voucher list opens the main program's own screen, whose classes the tests build into their assembly.
        P.Scalar("UPDATE istListForm SET listform_AssemblyName = @p0 WHERE listform_UniId = 5", IO.Path.GetFileName(GetType(daldelorMain).Assembly.Location))
        For Each row As Object() In New Object()() {New Object() {1, "LV00000%", GetType(Finance.daldelorInvoice), "inv_UniId", invs}, _
                                                   New Object() {4, "LF-10%", GetType(Reservation.daldelorReservation), "res_UniId", ress}, _
                                                   New Object() {5, "LT-000%", GetType(daldelorToken), "token_UniId", tokens}}
            P.CloseChildren()
            Dim list As New daldelorListForm(CInt(row(0)))
            P.Main.FormBirth(list, Nothing)
            Application.DoEvents()
            CType(list.FilterPanel.Controls.Find("Checkbox0", True)(0), CheckBox).Checked = True
            CType(list.FilterPanel.Controls.Find("RelationCombobox0", True)(0), ComboBox).SelectedItem = "~"
            list.FilterPanel.Controls.Find("Control0", True)(0).Text = CStr(row(1))
            GetType(daldelorListForm).GetMethod("FillDataGrid", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list, Nothing)
            Assert.Equal(3, list.ParentView.Count)
            If CInt(row(0)) = 4 Then
                ' The price column is as wide as the price it shows (150,000.00), so it is not cut.
                Using g As Drawing.Graphics = list.DataGrid.CreateGraphics()
                    Dim shown As Single = g.MeasureString(150000D.ToString("N2"), list.DataGrid.Font, 500, New Drawing.StringFormat(Drawing.StringFormat.GenericTypographic)).Width
                    Assert.True(list.DataGrid.TableStyles(0).GridColumnStyles("res_Price").Width >= CInt(shown))
                End Using
            End If
            ' The user double-clicks each row: the list loads the screen's assembly from the program's folder.
            Dim folder As String = IO.Directory.GetCurrentDirectory()
            Dim opened As New List(Of Integer)
            For i As Integer = 0 To 2
                Dim cell As Drawing.Rectangle = list.DataGrid.GetCellBounds(i, 1)
                Dim at As New Drawing.Point(cell.Left + 5, cell.Top + cell.Height \ 2)
                GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list.DataGrid, New Object() {New MouseEventArgs(MouseButtons.Left, 1, at.X, at.Y, 0)})
                GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list.DataGrid, New Object() {New MouseEventArgs(MouseButtons.Left, 1, at.X, at.Y, 0)})
                ' The click's row is chosen and the edit box goes to the hidden key column, so a double-click's second
                ' click lands on the grid, not in the cell's edit box.
                Application.DoEvents()
                Assert.Equal(New DataGridCell(i, 0), list.DataGrid.CurrentCell)
                Cursor.Position = list.DataGrid.PointToScreen(at)
                IO.Directory.SetCurrentDirectory(IO.Path.GetDirectoryName(GetType(daldelorMain).Assembly.Location))
                Try
                    GetType(daldelorListForm).GetMethod("DataGrid_DoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list, New Object() {list.DataGrid, System.EventArgs.Empty})
                Finally
                    IO.Directory.SetCurrentDirectory(folder)
                End Try
                Application.DoEvents()
                For Each f As Form In P.Main.MdiChildren
                    If f.GetType Is CType(row(2), Type) Then
                        opened.Add(CInt(CType(f, DataForm).ParentTableCM.Current(CStr(row(3)))))
                        CType(f, DataForm).NoConfirmOnClose = True
                        f.Close()
                    End If
                Next
            Next
            opened.Sort()
            Assert.Equal(CType(row(4), List(Of Integer)), opened)
        Next
    End Sub

    <Fact>
    Public Sub ReleaseNotesAreShownAndStampTheUser()
        IO.File.WriteAllText(IO.Path.Combine(P.Folder, "release_notes.rtf"), "{\rtf1 Új verzió}")
        P.Scalar("UPDATE istUser SET user_RelnotesTimestamp = NULL WHERE user_TechId = 1")
        Dim f As daldelorReleaseNotes = Open(Of daldelorReleaseNotes)("RealaseNotes_Menu")
        Assert.Contains("Új verzió", f.RichTextBox1.Text)
        Assert.False(IsDBNull(P.Scalar("SELECT user_RelnotesTimestamp FROM istUser WHERE user_TechId = 1")))
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersion()
        TheProgram.WhenShown("daldelorAbout", Sub(f)
                                                  Assert.Contains(GetType(daldelorMain).Assembly.GetName.Version.ToString, CType(f, daldelorAbout).VersionLB.Text)
                                                  f.Close()
                                              End Sub)
        P.Click("About_Command")
    End Sub
End Class

End Namespace
