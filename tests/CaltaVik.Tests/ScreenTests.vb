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

        ' 12.3: the screen sets its list's select parameter after SetParentDataSource.
        <Fact>
        Public Sub PartnersCommissionBandsAreListed()
            For Each c As Integer In New Integer() {10, 15}
                P.Scalar("INSERT INTO istBrokerageZone (brokzone_SysActive, brokzone_client_TechId, brokzone_Comission) VALUES (1, 7, @p0)", c)
            Next
            Dim f As Finance.daldelorBrokerageZone = Open(New Finance.daldelorBrokerageZone(7, FormTypes.Browse))
            Assert.Equal(2, f.ParentTableCM.Count)
            Assert.Equal(FormStates.Browse, f.FormState)
        End Sub

        ' 12.5: a detail row added to an existing record takes its key (the typed DataSet starts it at 0).
        <Fact>
        Public Sub BankAccountAddedToTheCentreStays()
            Dim f As BRADENO.daldelorCenter = Open(Of BRADENO.daldelorCenter)("Center_Command")
            Press(f, NavigatorButtons.ModifyBTN)
            BRADENO.Tests.TheProgram.ShowTab(f.AddNewBTN)
            f.AddNewBTN.PerformClick()
            f.c_bankacc_BankName.Text = "Első Bank"
            f.c_bankacc_AccountNumber.Text = "11111111-22222222"
            f.ValidateChildren()
            f.SaveBTN.PerformClick()
            Press(f, NavigatorButtons.SaveBTN)
            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istBankAccount WHERE bankacc_center_TechId = 1 AND bankacc_BankName = N'Első Bank'")))
            f = Open(Of BRADENO.daldelorCenter)("Center_Command")
            Assert.Equal(1, f.CenterDS1.istBankAccount.Rows.Count)
        End Sub

    End Class

End Namespace
