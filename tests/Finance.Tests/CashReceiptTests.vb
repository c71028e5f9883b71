Imports Xunit

Namespace Global.Finance.Tests

    ''' <summary>The cash receipts of a register, as the Pénzügy menu opens them, in the current finance year.</summary>
    <Collection("Globals")>
    Public Class CashReceiptTests
        Implements IDisposable

        Private ReadOnly P As New FinanceProgram()

        Public Sub Dispose() Implements IDisposable.Dispose
            P.Dispose()
        End Sub

        <Fact>
        Public Sub ReceiptIsMadeInTheCurrentYearAndCancelled()
            Dim Screen As Finance.daldelorCashReceipt = P.Open(New Finance.daldelorCashReceipt(1))
            Assert.NotNull(Screen.ParentTableCM)
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            FinanceProgram.Member(Screen, "c_cashrec_Name").Text = "Kovács János"
            FinanceProgram.Member(Screen, "c_cashrec_Item1").Text = "Előleg"
            FinanceProgram.Member(Screen, "cashrec_Price1").Value = 5000D
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
            Dim id As Integer = CInt(P.Scalar("SELECT MAX(cashrec_UniId) FROM istCashReceipt WHERE cashrec_Name = N'Kovács János' AND YEAR(cashrec_Date) = YEAR(GETDATE())"))

            FinanceProgram.Press(Screen, NavigatorButtons.DeleteBTN)
            Assert.True(CBool(P.Scalar("SELECT cashrec_Storno FROM istCashReceipt WHERE cashrec_UniId = " & id)))
        End Sub

    End Class

End Namespace
