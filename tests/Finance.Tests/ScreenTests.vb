Imports System.Data.SqlClient
Imports Xunit

Namespace Global.Finance.Tests

    ''' <summary>
    ''' The finance master-data screens as the main menu opens them, driven through NavigatorEvents
    ''' against the SQL Server stand-in. Globals.ConnectionString is shared, so the classes run one
    ''' at a time.
    ''' </summary>
    <Collection("Globals")>
    Public Class ScreenTests
        Implements IDisposable

        ''' <summary>
        ''' Each test instance gets its own Sql, and its connection string is what the screens use
        ''' through the global set below.
        ''' </summary>
        Private ReadOnly Sql As New SqlStandIn()
        ''' <summary>
        ''' The main form, into which the screens are opened.
        ''' </summary>
        Private ReadOnly Main As New CaltaVik.MainForm()

        Public Sub New()
            ' The connection string is a shared global, which is why the class runs in the Globals
            ' collection, one test at a time.
            CaltaVik.Globals.ConnectionString = Sql.ConnectionString
            CaltaVik.Globals.Version = New Version(3, 0)
            ' The main form is shown before any screen is opened into it.
            Main.Show()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' The main form is disposed before Sql, so that its screens are closed while the
            ' database is still there.
            Main.Dispose()
            Sql.Dispose()
        End Sub

        Private Function Open(ByVal Screen As CaltaVik.DataForm) As CaltaVik.DataForm
            ' FormBirth opens the screen in the main form. DoEvents lets it load its data before
            ' the test uses it.
            Main.FormBirth(Screen, Nothing)
            Application.DoEvents()
            Return Screen
        End Function

        ''' <summary>
        ''' Sends the event a tool bar button raises, so the screen runs its own handler for that
        ''' button.
        ''' </summary>
        Private Sub Press(ByVal Screen As CaltaVik.DataForm, ByVal Type As NavigatorEventTypes, ByVal Button As NavigatorButtons)
            Screen.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(Type, Button))
            Application.DoEvents()
        End Sub

        Private Function Scalar(ByVal Query As String) As Object
            ' Each query opens its own connection and closes it on leaving the Using block, so no
            ' connection stays open between asserts.
            Using c As New SqlConnection(Sql.ConnectionString), cmd As New SqlCommand(Query, c)
                c.Open()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        <Fact>
        Public Sub NewPartnerTypeIsSavedAndListed()
            Dim Screen As CaltaVik.DataForm = Open(New Finance.daldelorClientType())
            Press(Screen, NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
            ' Controls.Find searches nested controls too. The first match is the bound name box.
            Dim Name As Control = Screen.Controls.Find("c_clienttype_Name", True)(0)
            Name.Text = "Utazási iroda"
            Press(Screen, NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)

            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM istClientType WHERE clienttype_SysActive = 1 AND clienttype_Name = N'Utazási iroda'")))
            ' After the save, the current row holds the saved name and the database-given id,
            ' which must be above 0.
            Assert.Equal("Utazási iroda", CStr(Screen.ParentTableCM.Current("clienttype_Name")))
            Assert.True(CInt(Screen.ParentTableCM.Current("clienttype_UniId")) > 0)
        End Sub

        <Fact>
        Public Sub PartnerTypeWithoutNameIsNotSaved()
            Dim Screen As CaltaVik.DataForm = Open(New Finance.daldelorClientType())
            Press(Screen, NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
            ' Saving a new record with no name must not write any row. The count is over the whole
            ' table, since a new Sql per test begins with no types.
            Press(Screen, NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)

            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM istClientType")))
        End Sub

    End Class

End Namespace
