Imports Xunit

Namespace Global.Finance.Tests

    ''' <summary>Passengers (Nyilvántartás ▸ Utasok) in the started program.</summary>
    <Collection("Globals")>
    Public Class PassengerTests
        Implements IDisposable

        Private ReadOnly P As New FinanceProgram()

        Public Sub Dispose() Implements IDisposable.Dispose
            P.Dispose()
        End Sub

        <Fact>
        Public Sub PassengerIsMadeAndMovedIntoTheCustomers()
            Dim Screen As Finance.daldelorPassenger = P.Open(New Finance.daldelorPassenger())
            ' Új then Mégse on the freshly opened screen, which holds no passenger: no error report.
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            FinanceProgram.Press(Screen, NavigatorButtons.CancelSaveBTN)
            Assert.DoesNotContain(P.Shown, Function(s) s.StartsWith("ErrorForm"))
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            FinanceProgram.Member(Screen, "c_pass_LastName").Text = "Kovács"
            FinanceProgram.Member(Screen, "c_pass_FirstName").Text = "János"
            FinanceProgram.Member(Screen, "TransferToClient").Checked = True
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)

            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istPassenger WHERE pass_SysActive = 1 AND pass_Name = N'János Kovács'")))
            Dim Client As Object = P.Scalar("SELECT pass_client_TechId_Transfered FROM istPassenger WHERE pass_Name = N'János Kovács'")
            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istClient WHERE client_Client = 1 AND client_Name = N'János Kovács' AND client_TechId = " & CInt(Client))))

            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            FinanceProgram.Member(Screen, "c_pass_LastName").Text = "Tóth"
            FinanceProgram.Member(Screen, "c_pass_FirstName").Text = "Zoltán"
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)

            ' Új then Mégse on the first of the saved passengers, opened again, shows him again, transferred.
            Screen.Close()
            Screen = P.Open(New Finance.daldelorPassenger())
            FinanceProgram.Press(Screen, NavigatorButtons.TopBTN)
            Assert.True(FinanceProgram.Member(Screen, "TransferToClient").Checked)
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            FinanceProgram.Member(Screen, "c_pass_LastName").Text = "Szabó"
            FinanceProgram.Member(Screen, "TransferToClient").Checked = False
            FinanceProgram.Press(Screen, NavigatorButtons.CancelSaveBTN)
            Assert.Equal("Kovács", FinanceProgram.Member(Screen, "c_pass_LastName").Text)
            Assert.True(FinanceProgram.Member(Screen, "TransferToClient").Checked)
            Assert.DoesNotContain(P.Shown, Function(s) s.StartsWith("ErrorForm"))
        End Sub

    End Class

End Namespace
