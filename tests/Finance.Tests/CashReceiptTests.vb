Imports Xunit

Namespace Global.Finance.Tests

    ''' <summary>The cash receipts of a register, as the Pénzügy menu opens them, in the current finance year.</summary>
    <Collection("Globals")>
    Public Class CashReceiptTests
        Implements IDisposable

        ''' <summary>
        ''' Each test gets its own program, which Dispose ends.
        ''' </summary>
        Private ReadOnly P As New FinanceProgram()

        Public Sub Dispose() Implements IDisposable.Dispose
            P.Dispose()
        End Sub

        <Fact>
        Public Sub ReceiptIsMadeInTheCurrentYearAndCancelled()
            ' The centre asks for a storno print, which the user takes.
            P.Scalar("UPDATE istCenter SET center_StornoMustPrint = 1")
            ' The screen is opened for cash register 1.
            Dim Screen As Finance.daldelorCashReceipt = P.Open(New Finance.daldelorCashReceipt(1))
            Assert.NotNull(Screen.ParentTableCM)
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            ' Member returns Object, so .Text and .Value here are late-bound.
            FinanceProgram.Member(Screen, "c_cashrec_Name").Text = "Kovács János"
            FinanceProgram.Member(Screen, "c_cashrec_Item1").Text = "Előleg"
            FinanceProgram.Member(Screen, "cashrec_Price1").Value = 5000D
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
            ' The new receipt is found by its name and by a date in the current year.
            Dim id As Integer = CInt(P.Scalar("SELECT MAX(cashrec_UniId) FROM istCashReceipt WHERE cashrec_Name = N'Kovács János' AND YEAR(cashrec_Date) = YEAR(GETDATE())"))

            ' Delete does not remove the receipt. The next two lines show it is marked storno and
            ' printed. The questions it asks are answered Yes by FinanceProgram, because no
            ' Replies are queued.
            FinanceProgram.Press(Screen, NavigatorButtons.DeleteBTN)
            Assert.True(CBool(P.Scalar("SELECT cashrec_Storno FROM istCashReceipt WHERE cashrec_UniId = " & id)))
            Assert.True(CBool(P.Scalar("SELECT cashrec_Printed FROM istCashReceipt WHERE cashrec_UniId = " & id)))
        End Sub

        <Fact>
        Public Sub ScreenWithAnEmptyListIsClosed()
            Dim Screen As Finance.daldelorCashReceipt = P.Open(New Finance.daldelorCashReceipt(1))
            ' A new database has no receipts for the register, so the list is empty.
            Assert.Equal(0, Screen.ParentTableCM.Count)
            ' A field has focus when the screen closes. The test checks that closing an empty list
            ' still works from there.
            FinanceProgram.Member(Screen, "c_cashrec_TransNumber").Focus()
            Application.DoEvents()
            Screen.Close()
            Application.DoEvents()
            ' Either way the screen is gone, whether the form was disposed or only hidden.
            Assert.True(Screen.IsDisposed OrElse Not Screen.Visible)
        End Sub

        <Fact>
        Public Sub VoucherReceiptIsSavedAndTheVoucherIsCashed()
            ' An own travel voucher, issued (status 3) and valid, with its check code; the centre asks for the code.
            P.Scalar("UPDATE istCenter SET center_TokenCode = 1; INSERT INTO istTokenType (tokentype_Name, tokentype_Active, tokentype_Own) VALUES (N'Saját utalvány', 1, 1); INSERT INTO istToken (token_Name) VALUES (N'Utalvány')")
            ' The voucher number has nine digits, and its status starts at 3.
            P.Scalar("INSERT INTO istTokenDetail (tokendet_token_UniId, tokendet_Number, tokendet_Code, tokendet_Validity, tokendet_tokenstat_UniId, tokendet_Price) VALUES (1, '000000101', 'K7', DATEADD(day, 30, GETDATE()), 3, 5000)")
            ' The register is the lowest-numbered one with cashreg_InOut = 1 and type 3.
            Dim Register As Integer = CInt(P.Scalar("SELECT MIN(cashreg_UniId) FROM istCashRegister WHERE cashreg_InOut = 1 AND cashreg_cashregtype_UniId = 3"))
            Dim Screen As Finance.daldelorCashReceipt = P.Open(New Finance.daldelorCashReceipt(Register))
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            FinanceProgram.Member(Screen, "c_cashrec_Name").Text = "Kovács János"
            FinanceProgram.Member(Screen, "c_cashrec_Item1").Text = "Utalvány"
            FinanceProgram.Member(Screen, "cashrec_Price1").Value = 5000D
            ' The voucher fields sit on another page. That page is brought forward so the fields
            ' can take focus.
            BRADENO.Tests.TheProgram.ShowTab(FinanceProgram.Member(Screen, "c_cashrec_TokenNumber"))
            ' The voucher number is typed and left (it is padded and accepted), the member number typed; then Save.
            For Each Field As String() In {New String() {"c_cashrec_TokenNumber", "101"}, New String() {"c_cashrec_TokenMemberNumber", "K7"}}
                ' Focus comes before typing. Moving focus to the next field in the next pass
                ' leaves the voucher number, which pads it. Save then leaves the member number
                ' field.
                FinanceProgram.Member(Screen, Field(0)).Focus()
                FinanceProgram.Member(Screen, Field(0)).Text = Field(1)
                Application.DoEvents()
            Next
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
            ' The typed "101" is stored padded to nine digits, as "000000101".
            Assert.Equal("000000101", CStr(P.Scalar("SELECT cashrec_TokenNumber FROM istCashReceipt WHERE cashrec_cashreg_UniId = @p0 AND cashrec_Name = N'Kovács János'", Register)))
            ' After the receipt is saved, the voucher's status is expected to be 5 instead of 3.
            Assert.Equal(5, CInt(P.Scalar("SELECT tokendet_tokenstat_UniId FROM istTokenDetail WHERE tokendet_Number = '000000101'")))
            ' No message or error of any kind may show.
            Assert.Empty(P.Shown)
        End Sub

    End Class

End Namespace
