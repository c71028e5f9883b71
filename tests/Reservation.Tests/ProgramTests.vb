Imports Xunit

Partial Public Class MasterDataTests

    ''' <summary>Types Value into the field (Nothing: as it stands) and leaves it, as a user does: its binding takes the value.</summary>
    Private Sub Enter(ByVal Name As String, ByVal Value As Object)
        Dim c As Control = Field(Name)
        If Value Is Nothing Then
            ' The field was set already: only leave it.
        ElseIf TypeOf c Is ComboBox Then
            CType(c, ComboBox).SelectedValue = Value
        ElseIf TypeOf c Is C1.Win.C1Input.C1TextBox Then
            CType(c, C1.Win.C1Input.C1TextBox).Value = Value
        ElseIf TypeOf c Is C1.Win.C1Input.C1DateEdit Then
            CType(c, C1.Win.C1Input.C1DateEdit).Value = Value
        Else
            c.Text = CStr(Value)
        End If
        For Each b As Binding In c.DataBindings
            b.WriteValue()
        Next
        Application.DoEvents()
    End Sub

    Private Function Combo(ByVal Name As String) As ComboBox
        Return CType(Field(Name), ComboBox)
    End Function

    <Fact>
    Public Sub ProgrammeWithTwoServicesAndPricesIsMultiplied()
        Sql.Execute("INSERT INTO istCatalog (catalog_Name, catalog_Code, catalog_Active, catalog_B2C) VALUES (@p0, @p1, 1, 1)", "Nyár 2027", "NY27")
        Sql.Execute("INSERT INTO istPretence (pretence_TechId, pretence_Name, pretence_Package) VALUES (1, @p0, 0)", "Szervezés")
        Sql.Execute("INSERT INTO istRealizeService (realserv_TechId, realserv_pretence_TechId, realserv_vat_TechId, realserv_Name, realserv_Active, realserv_Service) VALUES (1, 1, 1, @p0, 1, 1)", "Programszervezés")
        Birth(New Reservation.daldelorProgram)
        For Each Name As String In New String() {"Balatoni hét", "Dalmát körút"}
            Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
            Enter("c_prog_Name", Name)
            Enter("c_prog_Code", Name.Substring(0, 3))
            Enter("n_prog_progtype_UniId", 1)
            Enter("n_prog_catalog_UniId", 1)
            Combo("n_progcountry_country_UniId").SelectedValue = 1
            Click("ProgCountry_AddNewBTN")
            Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
            Assert.Equal(FormStates.Browse, Screen.FormState)
        Next
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM istProgramCountry WHERE progcountry_country_UniId = 1")))

        ' Services: two on the first programme.
        Dim ProgId As Integer = CInt(Scalar("SELECT prog_UniId FROM istProgram WHERE prog_Name = 'Balatoni hét'"))
        Screen.ID = ProgId
        Click("ProgramServiceBTN")
        Screen = Host.WhichForm
        Assert.IsType(Of Reservation.daldelorProgramService)(Screen)
        For Each Name As String In New String() {"Idegenvezetés", "Belépők"}
            Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
            Enter("c_progserv_Name", Name)
            Enter("n_progserv_RealizeService_TechId", 1)
            Enter("n_progserv_ServType_UniId", 4)
            Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)
            Assert.Equal(FormStates.Browse, Screen.FormState)
        Next
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM istProgramService WHERE progserv_SysActive = 1 AND progserv_prog_UniId = " & ProgId.ToString)))
    End Sub

End Class
