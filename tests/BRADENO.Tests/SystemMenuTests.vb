Imports Xunit

' The System menu's own dialogs: period, office, password.
Namespace Global.BRADENO.Tests

''' <summary>
''' The "program" collection shares one TheProgram fixture, so these tests act on the same main
''' window, the same daldelorMain shared fields and the same database. Each test therefore sets the
''' state it checks instead of counting on a fresh start.
''' </summary>
<Collection("program")>
Public Class SystemMenuTests
    ''' <summary>
    ''' xUnit passes this in from the collection fixture. It is the running main window, together
    ''' with the helpers that click its commands and query its database.
    ''' </summary>
    Private ReadOnly P As TheProgram

    Public Sub New(ByVal p As TheProgram)
        Me.P = p
    End Sub

    <Fact>
    Public Sub PeriodChangeSetsTheYearShownInTheStatusBar()
        ' WhenShown has to be armed before the click, because the dialog opens inside Click. The
        ' timer's tick fills the dialog in and presses OK from within its modal loop. If it were
        ' armed after the click, the test would wait on the open dialog.
        TheProgram.WhenShown("daldelorSetFinanceYear", Sub(f)
                                                           Dim d As daldelorSetFinanceYear = CType(f, daldelorSetFinanceYear)
                                                           d.AllYearChB.Checked = True
                                                           d.SetBTN.PerformClick()
                                                       End Sub)
        P.Click("ChangeFinaceYear_Command")
        ' With all years ticked, the stored finance year is 0, and the status panel shows the
        ' all-years label in parentheses.
        Assert.Equal(0, daldelorMain.FinanceYear)
        Assert.Contains("(Összes év)", P.Main.ViewOffice_Panel.Text)

        ' All years unticked and no year picked: OK keeps the dialog open and the period as it was.
        Using d As New daldelorSetFinanceYear
            ' The dialog is shown modelessly here, so the test can press OK itself and then check
            ' Visible. Using disposes it even though it is still open.
            d.Show()
            d.AllYearChB.Checked = False
            d.SetBTN.PerformClick()
            ' The refused OK shows up as the dialog still being visible: it did not close.
            Assert.True(d.Visible)
            ' The period is still the 0 set by the first step, which proves the refused OK wrote
            ' nothing.
            Assert.Equal(0, daldelorMain.FinanceYear)
        End Using

        ' Each WhenShown timer stops after its first hit, so every opening of a dialog needs its
        ' own call.
        TheProgram.WhenShown("daldelorSetFinanceYear", Sub(f)
                                                           Dim d As daldelorSetFinanceYear = CType(f, daldelorSetFinanceYear)
                                                           d.AllYearChB.Checked = False
                                                           ' Because the current year is picked, the expected
                                                           ' value depends on when the test runs, so both
                                                           ' asserts below use Today.Year rather than a fixed
                                                           ' number.
                                                           d.YearCB.SelectedItem = Today.Year
                                                           d.SetBTN.PerformClick()
                                                       End Sub)
        P.Click("ChangeFinaceYear_Command")
        Assert.Equal(Today.Year, daldelorMain.FinanceYear)
        ' The panel text must hold the chosen year in parentheses, built the same way as the year
        ' picked above.
        Assert.Contains("(" & Today.Year & ")", P.Main.ViewOffice_Panel.Text)
    End Sub

    <Fact>
    Public Sub OfficeChangeSetsTheViewedOffice()
        ' The office dialog follows the same pattern: ticking all offices stores 0 as the viewed
        ' office id.
        TheProgram.WhenShown("daldelorSetOffice", Sub(f)
                                                      Dim d As daldelorSetOffice = CType(f, daldelorSetOffice)
                                                      d.AllOffice.Checked = True
                                                      d.SetBTN.PerformClick()
                                                  End Sub)
        P.Click("ChangeOffice_Command")
        ' Here 0 stands for every office, which the panel confirms by starting with the
        ' all-offices label.
        Assert.Equal(0, daldelorMain.OfficeTechId_View)
        Assert.StartsWith("Összes iroda", P.Main.ViewOffice_Panel.Text)

        TheProgram.WhenShown("daldelorSetOffice", Sub(f)
                                                      Dim d As daldelorSetOffice = CType(f, daldelorSetOffice)
                                                      d.AllOffice.Checked = False
                                                      ' Value 1 matches the OfficeID that TheProgram
                                                      ' writes into the configuration. The panel must then
                                                      ' start with that office's name.
                                                      d.OfficeNameLB.SelectedValue = 1
                                                      d.SetBTN.PerformClick()
                                                  End Sub)
        P.Click("ChangeOffice_Command")
        Assert.Equal(1, daldelorMain.OfficeTechId_View)
        Assert.StartsWith("Központi iroda", P.Main.ViewOffice_Panel.Text)
    End Sub

    ''' <summary>The new password logs in at the next start; the dialog is disposed once done (left to the
    ''' finalizer, it was laid out again at exit over its freed fonts, and the program ended with a GDI+ error).</summary>
    <Fact>
    Public Sub PasswordChangeStoresTheNewHash()
        ' The stored hash is read first, so the Finally can put it back whatever happens to the
        ' asserts in between.
        Dim old As Object = P.Scalar("SELECT user_Password FROM istUser WHERE user_TechId = 1")
        ' The handler captures the dialog here, so the test can check afterwards that it was
        ' disposed.
        Dim dialog As Form = Nothing
        Try
            TheProgram.WhenShown("daldelorChangePwd", Sub(f)
                                                          dialog = f
                                                          Dim d As daldelorChangePwd = CType(f, daldelorChangePwd)
                                                          d.OldPwdTB.Text = "admin"
                                                          d.NewPwd1TB.Text = "titok"
                                                          d.NewPwd2TB.Text = "titok"
                                                          ' Confirm is armed before the OK press, so its own
                                                          ' timer answers the message box that the press
                                                          ' brings up while this tick is still running.
                                                          TheProgram.Confirm()
                                                          d.SetBTN.PerformClick()
                                                      End Sub)
            P.Click("ChangePassword_Command")
            ' The column holds the raw bytes of the hash, so the assert compares byte arrays.
            Assert.Equal(CaltaVik.Globals.GetDolphyHash("titok"), CType(P.Scalar("SELECT user_Password FROM istUser WHERE user_TechId = 1"), Byte()))
            Assert.True(dialog.IsDisposed)
            ' This is a fresh configuration with only the autologin fields set, so the LoginForm
            ' makes the same check a next start would. AuthReady being Login proves that the
            ' stored hash matches the new password.
            Dim konfig As New BradeNoConfig(New BradeNoConfigDS)
            konfig.autologin_Login = "admin"
            konfig.autologin_Password = "titok"
            Using login As New LoginForm(konfig)
                Assert.Equal(CaltaVik.Enums.LoginForm.AuthResult.Login, login.AuthReady)
            End Using

            ' Opened again in the same session, the dialog takes the new password as the old one.
            TheProgram.WhenShown("daldelorChangePwd", Sub(f)
                                                          Dim d As daldelorChangePwd = CType(f, daldelorChangePwd)
                                                          ' The old password is now the one just set, so this
                                                          ' round also brings the seeded password back through
                                                          ' the dialog itself.
                                                          d.OldPwdTB.Text = "titok"
                                                          d.NewPwd1TB.Text = "admin"
                                                          d.NewPwd2TB.Text = "admin"
                                                          TheProgram.Confirm()
                                                          d.SetBTN.PerformClick()
                                                          ' If the dialog is still open after OK, it is closed
                                                          ' here so that Click can return. This round does not
                                                          ' assert disposal.
                                                          If f.Visible Then f.Close()
                                                      End Sub)
            P.Click("ChangePassword_Command")
            ' The stored hash must be the seeded password's hash again.
            Assert.Equal(CaltaVik.Globals.GetDolphyHash("admin"), CType(P.Scalar("SELECT user_Password FROM istUser WHERE user_TechId = 1"), Byte()))
        Finally
            ' Scalar names its parameters @p0, @p1 and so on, so old binds to @p0. This runs even
            ' when an assert above has thrown.
            P.Scalar("UPDATE istUser SET user_Password = @p0 WHERE user_TechId = 1", old)
        End Try
    End Sub
End Class

End Namespace
