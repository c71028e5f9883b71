Imports Xunit

''' <summary>
''' The reservation master-data screens against the SQL Server stand-in and database/330_reservation.sql:
''' a new entry is saved through the screen's procedures and listed again; the airport list narrows by
''' the code typed (the @where condition of istAirportSP_Select).
''' </summary>
<Collection("Globals")>
Partial Public Class MasterDataTests
    Implements IDisposable

    Private ReadOnly Sql As New SqlStandIn()
    Private Screen As DataForm

    Public Sub New()
        CaltaVik.Globals.ConnectionString = Sql.ConnectionString
        CaltaVik.Globals.Version = New Version(3, 0)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not IsNothing(Screen) Then
            Screen.NoConfirmOnClose = True
            Screen.Close()
            Screen.Dispose()
        End If
        If Not IsNothing(Watcher) Then Watcher.Dispose()
        If Not IsNothing(Host) Then Host.Dispose()
        Sql.Dispose()
    End Sub

    Private Host As ReservationHost

    ''' <summary>Opens the screen in the main window, as the menu handlers do (FormBirth).</summary>
    Private Sub Birth(ByVal f As DataForm)
        If IsNothing(Host) Then
            Host = New ReservationHost
            Host.Show()
            Watch()
        End If
        Screen = f
        Host.FormBirth(f, Nothing)
        Application.DoEvents()
    End Sub

    Private Watcher As Timer

    ''' <summary>Closes every message box and error window that a step leaves open (with OK), and writes its text out.</summary>
    Private Sub Watch()
        Dim t As New Timer
        Watcher = t
        t.Interval = 300
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.GetType.Name = "MessageBoxForm" OrElse TypeOf f Is CaltaVik.ErrorForm Then
                                       Dim Text As String = f.Text
                                       For Each c As Control In f.Controls
                                           Text &= " | " & c.Text
                                       Next
                                       For Each fi As Reflection.FieldInfo In f.GetType.GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                                           If fi.FieldType Is GetType(String) Then Text &= " | " & CStr(fi.GetValue(f))
                                       Next
                                       Console.Error.WriteLine("DIALOG " & Text)
                                       f.DialogResult = DialogResult.OK
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Answers the next message box (or error window) with Button, from inside its modal loop (the watcher, which would answer it with OK, waits meanwhile).</summary>
    Private Sub Answer(ByVal Button As DialogResult)
        If Not IsNothing(Watcher) Then Watcher.Stop()
        Dim t As New Timer
        t.Interval = 100
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.GetType.Name = "MessageBoxForm" OrElse TypeOf f Is CaltaVik.ErrorForm Then
                                       t.Stop()
                                       f.DialogResult = Button
                                       If Not IsNothing(Watcher) Then Watcher.Start()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    Private Function Scalar(ByVal Query As String) As Object
        Using c As New SqlClient.SqlConnection(Sql.ConnectionString), cmd As New SqlClient.SqlCommand(Query, c)
            c.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Sub Click(ByVal Name As String)
        CType(Field(Name), Button).PerformClick()
        Application.DoEvents()
    End Sub

    Private Sub Open(ByVal f As DataForm)
        Screen = f
        Screen.Show()
        Application.DoEvents()
    End Sub

    Private Sub Press(ByVal Type As NavigatorEventTypes, ByVal Button As NavigatorButtons)
        Screen.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(Type, Button))
        Application.DoEvents()
    End Sub

    Private Function Field(ByVal Name As String) As Control
        Return Screen.Controls.Find(Name, True)(0)
    End Function

    <Fact>
    Public Sub NewMediumIsSavedAndListedAgain()
        Open(New Reservation.daldelorMedia)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
        Field("c_media_Name").Text = "Rádió"
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, Screen.FormState)
        Screen.NoConfirmOnClose = True
        Screen.Close()
        Open(New Reservation.daldelorMedia)
        Assert.Equal(1, Screen.ParentTableCM.Count)
        Assert.Equal("Rádió", CStr(Screen.ParentTableCM.Current("media_Name")))
    End Sub

    <Fact>
    Public Sub AirportListNarrowsByTheCodeTyped()
        Sql.Execute("INSERT INTO istAirport (airport_SysActive, airport_Name, airport_Code, airport_Important) VALUES (1, @p0, @p1, 1)", "Debrecen", "DEB")
        Birth(New Reservation.daldelorAirport)
        Dim Grid As DataGrid = CType(Field("DataGrid1"), DataGrid)
        Assert.Equal(CInt(Scalar("SELECT COUNT(*) FROM istAirport")), Screen.ParentView.Count)
        Assert.Equal(Screen.ParentView.Count, Grid.VisibleRowCount)
        ' Budapest, saved as important, shows ticked as Debrecen does (the black pixels of the tick cell drawn).
        Assert.Equal(DarkPixels(Grid, 1, 0), DarkPixels(Grid, 0, 0))
        ' Row 2 (Debrecen) is made not important by clicks in the grid (one chooses the row, one unticks), then row 3 clicked.
        Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
        ClickRow(Grid, 1, 0)
        ClickRow(Grid, 1, 0)
        ClickRow(Grid, 2)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.False(CBool(Scalar("SELECT airport_Important FROM istAirport WHERE airport_Code = 'DEB'")))
        Assert.True(CBool(Scalar("SELECT airport_Important FROM istAirport WHERE airport_Code = 'BUD'")))
        ' Ticked again by clicks (one chooses the row, one ticks) and Ok straight away: saved; unticked so and Mégse: the row stays ticked, also after the next Ok.
        Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
        ClickRow(Grid, 1, 0)
        ClickRow(Grid, 1, 0)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.True(CBool(Scalar("SELECT airport_Important FROM istAirport WHERE airport_Code = 'DEB'")))
        Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
        ClickRow(Grid, 2)
        ClickRow(Grid, 1, 0)
        ClickRow(Grid, 1, 0)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.CancelSaveBTN)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
        Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
        Assert.True(CBool(Scalar("SELECT airport_Important FROM istAirport WHERE airport_Code = 'DEB'")))
        Field("c_airport_Code").Text = "DE"
        Application.DoEvents()
        Assert.Equal(1, Screen.ParentView.Count)
        Assert.Equal("Debrecen", CStr(Screen.ParentView(0)("airport_Name")))
        ' The search emptied again lists them all, and row 2 is chosen by a click.
        Field("c_airport_Code").Text = ""
        Application.DoEvents()
        ClickRow(Grid, 1)
        Assert.Equal(1, Grid.BindingContext(Grid.DataSource, Grid.DataMember).Position)
    End Sub

End Class
