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

    End Class

End Namespace
