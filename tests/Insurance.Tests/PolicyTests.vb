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
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        P.CloseChildren()
    End Sub

    ''' <summary>A control of a screen by its name.</summary>
    Public Shared Function C(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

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

    ''' <summary>Clicks the insurer's command in one of the three insurance menus.</summary>
    Private Sub ClickMenu(ByVal menu As C1.Win.C1Command.C1CommandMenu)
        Dim cmd As C1.Win.C1Command.C1Command = menu.CommandLinks(0).Command
        GetType(C1.Win.C1Command.C1Command).GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cmd, New Object() {Nothing})
        Application.DoEvents()
    End Sub

    Private Function OpenPolicies() As daldelorInsurancePolicy
        P.CloseChildren()
        ClickMenu(P.Main.InsurancePolicy_Menu)
        Return P.Child(Of daldelorInsurancePolicy)()
    End Function

    ''' <summary>A new policy of the seeded product for ten days from today, with two insured persons, saved.</summary>
    Private Function NewPolicy(ByVal client As String) As daldelorInsurancePolicy
        Dim f As daldelorInsurancePolicy = OpenPolicies()
        TheProgram.Press(f, NavigatorButtons.AddNewBTN)
        Enter(C(Of ComboBox)(f, "ins_insprod_UniId"), 1)
        Enter(C(Of C1.Win.C1Input.C1DateEdit)(f, "ins_DateFrom"), Date.Today)
        Enter(C(Of C1.Win.C1Input.C1DateEdit)(f, "ins_DateTo"), Date.Today.AddDays(9))
        Enter(C(Of TextBox)(f, "c_ins_ClientName"), client)
        AddPerson(f, "Kiss Anna", New Date(1980, 3, 1))
        AddPerson(f, "Kiss Béla", New Date(1978, 6, 2))
        TheProgram.Press(f, NavigatorButtons.SaveBTN)
        Return f
    End Function

    Private Sub AddPerson(ByVal f As daldelorInsurancePolicy, ByVal name As String, ByVal born As Date)
        TheProgram.ShowTab(C(Of Button)(f, "AddNewDetailBTN"))
        C(Of Button)(f, "AddNewDetailBTN").PerformClick()
        Application.DoEvents()
        Enter(C(Of TextBox)(f, "insdet_Name"), name)
        Enter(C(Of C1.Win.C1Input.C1DateEdit)(f, "insdet_DateOfBirth"), born)
        C(Of Button)(f, "SaveDetailBTN").PerformClick()
        Application.DoEvents()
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
        Dim f As daldelorInsurancePolicy = NewPolicy("Kiss Anna")
        Dim id As Integer = CInt(P.Scalar("SELECT MAX(ins_UniId) FROM istInsurancePolicy WHERE ins_ClientName = @p0", "Kiss Anna"))
        Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istInsuranceDetail WHERE insdet_ins_UniId = @p0", id)))
        Assert.Equal(10000D, CDec(P.Scalar("SELECT ins_Price FROM istInsurancePolicy WHERE ins_UniId = @p0", id)))
        Assert.Equal("10000001", CStr(P.Scalar("SELECT ins_Number FROM istInsurancePolicy WHERE ins_UniId = @p0", id)))
        Assert.Equal("10000001", CStr(f.ParentTableCM.Current("ins_Number")))
        Assert.Empty(TheProgram.Errors)
    End Sub

End Class

End Namespace
