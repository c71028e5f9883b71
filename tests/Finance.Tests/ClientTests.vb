Imports Xunit

Namespace Global.Finance.Tests

    ''' <summary>Partners, customers and suppliers (Nyilvántartás menu) in the started program.</summary>
    <Collection("Globals")>
    Public Class ClientTests
        Implements IDisposable

        Private ReadOnly P As New FinanceProgram()

        Public Sub Dispose() Implements IDisposable.Dispose
            P.Dispose()
        End Sub

        <Fact>
        Public Sub PartnerCustomerAndSupplierAreMadeAndChanged()
            For Each Kind As CaltaVik.Enums.ClientType In New CaltaVik.Enums.ClientType() {CaltaVik.Enums.ClientType.Partner, CaltaVik.Enums.ClientType.Customer, CaltaVik.Enums.ClientType.Supplier}
                Dim Screen As Finance.daldelorClient = P.Open(New Finance.daldelorClient(Kind))
                FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
                FinanceProgram.Member(Screen, "c_client_Name").Text = "Ügyfél " & Kind.ToString
                ' A partner is a customer or a supplier or both: the user ticks one.
                If Not FinanceProgram.Member(Screen, "client_Supplier").Checked Then FinanceProgram.Member(Screen, "client_Client").Checked = True
                FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
                Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istClient WHERE client_SysActive = 1 AND client_Name = N'Ügyfél " & Kind.ToString & "'")))

                FinanceProgram.Press(Screen, NavigatorButtons.ModifyBTN)
                FinanceProgram.Member(Screen, "c_client_Name").Text = "Új " & Kind.ToString
                FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
                Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istClient WHERE client_SysActive = 1 AND client_Name = N'Új " & Kind.ToString & "'")))
            Next
        End Sub

        <Fact>
        Public Sub PartnerIsFoundByName()
            Dim Screen As Finance.daldelorClient = P.Open(New Finance.daldelorClient(CaltaVik.Enums.ClientType.Partner))
            For Each Name As String In New String() {"Kovács Kft.", "Nagy Bt."}
                FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
                FinanceProgram.Member(Screen, "c_client_Name").Text = Name
                FinanceProgram.Member(Screen, "client_Client").Checked = True
                FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
            Next
            FinanceProgram.Press(Screen, NavigatorButtons.SearchBTN)
            FinanceProgram.Member(Screen, "c_client_Name").Text = "Kovács"
            FinanceProgram.Press(Screen, NavigatorButtons.SeekBTN)

            Assert.Equal(1, Screen.SearchResult.Rows.Count)
            Assert.Equal("Kovács Kft.", CStr(Screen.ParentTableCM.Current("client_Name")))
        End Sub

    End Class

End Namespace
