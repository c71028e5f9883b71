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
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, f.FormState)
        f = Open(Of daldelorCenter)("Center_Command")
        Assert.Equal("+36 1 555 0101", f.c_center_Telephone.Text)
    End Sub

    <Fact>
    Public Sub NewOfficeIsSaved()
        Dim f As daldelorOffice = Open(Of daldelorOffice)("Office_Command")
        Assert.Equal("Központi iroda", CStr(f.ParentTableCM.Current("office_Name")))
        TheProgram.Press(f, NavigatorButtons.AddNewBTN)
        f.c_office_Name.Text = "Debreceni iroda"
        f.c_office_City.Text = "Debrecen"
        ' A new office starts with no center; the screen asks for one (message 71) before it saves.
        f.n_office_center_TechId.SelectedIndex = 0
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, f.FormState)
        Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istOffice WHERE office_Name = 'Debreceni iroda' AND office_SysActive = 1")))
        f = Open(Of daldelorOffice)("Office_Command")
        Assert.Equal(2, f.ParentTableCM.Count)
        P.Scalar("UPDATE istOffice SET office_SysActive = 0 WHERE office_Name = 'Debreceni iroda'")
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
    End Sub

    <Fact>
    Public Sub SettingIsSaved()
        Dim f As daldelorSetFinance = Open(Of daldelorSetFinance)("SetFinance_MenuItem")
        TheProgram.Press(f, NavigatorButtons.ModifyBTN)
        TheProgram.ShowTab(f.center_EventLogMonth)
        f.center_EventLogMonth.Value = 7
        ' An invoice line pattern needs at least one part, for flight tickets and low-cost tickets alike.
        TheProgram.ShowTab(f.center_FTinvoiceNumber)
        f.center_FTinvoiceNumber.Checked = True
        TheProgram.ShowTab(f.center_FPinvoiceNumber)
        f.center_FPinvoiceNumber.Checked = True
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, f.FormState)
        Assert.Equal(7, CInt(P.Scalar("SELECT center_EventLogMonth FROM istCenter WHERE center_TechId = 1")))
        f = Open(Of daldelorSetFinance)("SetFinance_MenuItem")
        Assert.Equal(7, CInt(f.center_EventLogMonth.Value))
    End Sub

    <Fact>
    Public Sub TemplateTextIsSaved()
        Dim f As daldelorTemplateText = Open(Of daldelorTemplateText)("TemplateText_MenuItem")
        Assert.Equal(CInt(P.Scalar("SELECT COUNT(*) FROM istTemplateText")), f.ParentTableCM.Count)
        TheProgram.Press(f, NavigatorButtons.ModifyBTN)
        f.tbTemplText_Value.Text = "Kelt: Budapest"
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Dim id As Integer = CInt(f.ParentTableCM.Current("templtext_UniId"))
        Assert.Equal("Kelt: Budapest", CStr(P.Scalar("SELECT templtext_Value FROM istTemplateText WHERE templtext_UniId = @p0", id)))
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
        TheProgram.Press(f, NavigatorButtons.AddNewBTN)
        f.token_Name.Text = "Nyári akció"
        For Each n As String In New String() {"U-0001", "U-0002"}
            Dim r As DataRow = f.TokenDS1.istTokenDetail.NewRow()
            r("tokendet_Number") = n
            r("tokendet_Price") = 10000
            f.TokenDS1.istTokenDetail.Rows.Add(r)
        Next
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, f.FormState)
        Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istTokenDetail, istToken WHERE tokendet_token_UniId = token_UniId AND token_Name = 'Nyári akció' AND tokendet_office_TechId = 1")))
        f = Open(Of daldelorToken)("Token_Command")
        Assert.Equal(2, f.TokenDS1.istTokenDetail.Rows.Count)

        ' Voucher status change (the Records menu's modal dialog): both vouchers become "Kiadott".
        Dim changed As Integer = New daldelorChangeTokenStatus().ChangeStatus("U-0001", "U-0002", 3)
        Assert.Equal(2, changed)
        Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istTokenDetail WHERE tokendet_tokenstat_UniId = 3 AND tokendet_Number LIKE 'U-000%'")))
    End Sub

    ''' <summary>The duty roster's menu needs the HR module, which is not licensed: it is opened directly.</summary>
    <Fact>
    Public Sub DutyRosterWeekIsSaved()
        P.CloseChildren()
        Dim f As New daldelorTimeTable(CaltaVik.Enums.TimeTableType.Duty)
        P.Main.FormBirth(f, Nothing)
        Application.DoEvents()
        TheProgram.Press(f, NavigatorButtons.AddNewBTN)
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, f.FormState)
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

    <Fact>
    Public Sub ReleaseNotesAreShownAndStampTheUser()
        IO.File.WriteAllText(IO.Path.Combine(P.Folder, "release_notes.rtf"), "{\rtf1 Új verzió}")
        P.Scalar("UPDATE istUser SET user_RelnotesTimestamp = NULL WHERE user_TechId = 1")
        Dim f As daldelorReleaseNotes = Open(Of daldelorReleaseNotes)("RealaseNotes_Menu")
        f.Invalidate()
        Application.DoEvents()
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
