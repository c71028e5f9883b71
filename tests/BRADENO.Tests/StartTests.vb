Imports Xunit

' Start, login and the main window.
Namespace Global.BRADENO.Tests

<Collection("program")>
Public Class StartTests
    Private ReadOnly P As TheProgram

    Public Sub New(ByVal p As TheProgram)
        Me.P = p
    End Sub

    <Fact>
    Public Sub ConfigAndLoginBringTheSeededUserToTheOffice()
        ' These values are already set when the test starts, because it performs no login itself
        ' and only reads the shared static state of daldelorMain.
        Assert.Equal(1, daldelorMain.CenterTechID)
        Assert.Equal("Központi iroda", daldelorMain.OfficeName_Client)
        Assert.True(daldelorMain.LoggedIn)
        Assert.Equal(1, daldelorMain.User_Logged.TechId)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        ' A new config with only the autologin fields filled; AuthReady is read straight after
        ' construction with no user input, so the check relies on the constructor using these
        ' fields.
        Dim konfig As New BradeNoConfig(New BradeNoConfigDS)
        konfig.autologin_Login = "admin"
        konfig.autologin_Password = "rossz"
        Dim login As New LoginForm(konfig)
        Assert.Equal(CaltaVik.Enums.LoginForm.AuthResult.NotAuthorized, login.AuthReady)
        login.Dispose()
    End Sub

    <Fact>
    Public Sub MainWindowEnablesTheSystemMenusAndLeavesTheUnlicensedModulesOff()
        Assert.True(P.Main.Visible)
        Assert.True(P.Main.Center_Command.Enabled)
        Assert.True(P.Main.User_Command.Enabled)
        Assert.False(P.Main.Finance_Menu.Enabled)
        Assert.False(P.Main.Insurance_Menu.Enabled)
        Assert.False(P.Main.TimeTableBeosztas_Command.Enabled)
        Assert.Contains("Rendszergazda", P.Main.LoggedUser_Panel.Text)
    End Sub

    <Fact>
    Public Sub ToolbarListsTheListScreens()
        Dim names As New List(Of String)
        For Each link As C1.Win.C1Command.C1CommandLink In P.Main.C1CommandMenu11.CommandLinks
            names.Add(link.Command.Text)
        Next
        Assert.Contains("Eseménynapló", names)
        ' The toolbar must hold exactly one link per row of istListForm, so adding a row there
        ' changes the expected count.
        Assert.Equal(CInt(P.Scalar("SELECT COUNT(*) FROM istListForm")), names.Count)
    End Sub

    ''' <summary>A user whose groups lack a rule sees its command disabled.</summary>
    <Fact>
    Public Sub PermissionsDisableTheCommandsOfMissingRules()
        ' These rows put user 77 in group 3 and give group 3 rule 38.
        P.Scalar("INSERT INTO istUserGroup (usergroup_user_TechId, usergroup_group_UniId) VALUES (77, 3)")
        P.Scalar("INSERT INTO istGroupRule (grouprule_group_UniId, grouprule_rule_UniId) VALUES (3, 38)")
        Try
            ' The logged user and the permissions both change before the menus are rebuilt;
            ' EnableMenuByPermission is private, so it is reached by reflection.
            CaltaVik.Globals.UserTechIdLogged = 77
            CaltaVik.Globals.LoadPermissions(77)
            GetType(daldelorMain).GetMethod("EnableMenuByPermission", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(P.Main, Nothing)
            Assert.False(P.Main.Center_Command.Enabled)
            Assert.True(P.Main.Office_Command.Enabled)
        Finally
            ' Back to the seeded user, with the menus set up as after the login.
            CaltaVik.Globals.UserTechIdLogged = 1
            ' This runs even when an assertion fails, so later tests in the shared program see
            ' user 1 again; UpdateUserData is private and also reached by reflection.
            GetType(daldelorMain).GetMethod("UpdateUserData", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(P.Main, Nothing)
        End Try
        ' Checked after the restore to confirm the menus came back.
        Assert.True(P.Main.Center_Command.Enabled)
    End Sub
End Class

End Namespace
