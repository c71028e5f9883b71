Imports Xunit

Namespace Global.BRADENO.Tests

' A screen's search: the seek runs the screen's select procedure with the SEARCH-tagged boxes' values
' as its parameters (DataForm, Globals.GenCmd).
<Collection("program")>
Public Class SearchTests
    Implements IDisposable

    Private ReadOnly P As TheProgram

    Public Sub New(ByVal p As TheProgram)
        Me.P = p
        P.Sql.Execute("INSERT INTO istOffice (office_TechId, office_SysActive, office_center_TechId, office_Name, office_Active) VALUES (90, 1, 1, @p0, 1)", "Szegedi iroda")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        P.CloseChildren()
        P.Sql.Execute("UPDATE istOffice SET office_SysActive = 0 WHERE office_TechId IN (90, 91)")
    End Sub

    Private Shared Sub Press(ByVal form As DataForm, ByVal button As NavigatorButtons)
        form.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Search, button))
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub OfficeSearchByNameFindsTheMatchingOffice()
        P.CloseChildren()
        ' A screen opened first (as the release notes at the start) stays under it.
        P.Click("Token_Command")
        P.Click("Office_Command")
        Dim f As daldelorOffice = P.Child(Of daldelorOffice)()
        f.WindowState = FormWindowState.Maximized
        Assert.Equal("Központi iroda", CStr(f.ParentTableCM.Current("office_Name")))

        Press(f, NavigatorButtons.SearchBTN)
        Assert.True(f.c_office_Name.Enabled)
        f.c_office_Name.Text = "Szeg"
        Press(f, NavigatorButtons.SeekBTN)

        Assert.Equal(1, f.SearchResult.Rows.Count)
        Assert.Equal("Szegedi iroda", CStr(f.SearchResult.Rows(0)("office_Name")))
        Assert.Equal("Szegedi iroda", CStr(f.ParentTableCM.Current("office_Name")))
        Assert.Equal(FormStates.Browse, f.FormState)

        ' Two hits are listed: a double-click on the second opens its office and closes the list.
        P.Sql.Execute("INSERT INTO istOffice (office_TechId, office_SysActive, office_center_TechId, office_Name, office_Active) VALUES (91, 1, 1, @p0, 1)", "Szolnoki iroda")
        Press(f, NavigatorButtons.SearchBTN)
        f.c_office_Name.Text = "Sz"
        Press(f, NavigatorButtons.SeekBTN)
        Dim hits As SearchResultForm = f.SearchResultFrm
        Dim second As String = CStr(hits.ParentView(1)("office_Name"))
        ClickRow(CType(hits.Controls.Find("SearchResultGrid", True)(0), DataGrid), 1, 1, 2)
        Assert.True(hits.IsDisposed)
        Assert.Equal(second, CStr(f.ParentTableCM.Current("office_Name")))

        ' The maximized screen comes back and its tool bar works again once its list, and then another screen, has closed over it.
        Assert.Same(f, P.Main.WhichForm)
        P.Click("User_Command")
        P.Child(Of daldelorUser)().Close()
        Application.DoEvents()
        Assert.Same(f, P.Main.ActiveMdiChild)
        Dim Tool = Sub(c As C1.Win.C1Command.C1Command)
                       For Each i As ToolStripItem In P.Main.Navigator.Items
                           If TypeOf i Is ToolStripButton AndAlso CType(i.Tag, C1.Win.C1Command.C1CommandLink).Command Is c Then
                               ' The mouse comes over the button before its click.
                               Cursor.Position = P.Main.Navigator.PointToScreen(i.Bounds.Location + New Drawing.Size(5, 5))
                               Application.DoEvents()
                               ClickAt(P.Main.Navigator, i.Bounds.Location + New Drawing.Size(5, 5))
                           End If
                       Next
                   End Sub
        Tool(P.Main.Modify_Command)
        Assert.Equal(FormStates.Modify, f.FormState)
        f.c_office_Name.Focus()
        f.c_office_Name.Text = second & " 2"
        Tool(P.Main.Ok_Command)
        Assert.Equal(second & " 2", P.Scalar("SELECT office_Name FROM istOffice WHERE office_TechId = @p0", CInt(f.ParentTableCM.Current("office_TechId"))))
    End Sub

    ''' <summary>Travel agencies (Finance's screen, behind the module licence, opened directly): a search by name.</summary>
    <Fact>
    Public Sub TravelAgencySearchByNameFindsTheAgency()
        P.Sql.Execute("INSERT INTO istTravelAgency (trag_Name, trag_trag_UniId, trag_Active, trag_PCC) VALUES (@p0, 0, 1, 'SZG1')", "Szegedi Utazási Iroda")
        P.Sql.Execute("INSERT INTO istTravelAgency (trag_Name, trag_trag_UniId, trag_Active, trag_PCC) VALUES (@p0, 0, 1, 'BUD1')", "Budai Utazási Iroda")
        P.CloseChildren()
        Dim f As New Finance.daldelorTravelAgency()
        P.Main.FormBirth(f, Nothing)
        Application.DoEvents()

        Press(f, NavigatorButtons.SearchBTN)
        f.Controls.Find("c_trag_Name", True)(0).Text = "Szeg"
        Press(f, NavigatorButtons.SeekBTN)

        Assert.Equal(1, f.SearchResult.Rows.Count)
        Assert.Equal("SZG1", CStr(f.SearchResult.Rows(0)("trag_PCC")))
        Assert.Equal("Szegedi Utazási Iroda", CStr(f.ParentTableCM.Current("trag_Name")))
    End Sub

End Class

End Namespace
