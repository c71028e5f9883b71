Imports Xunit

Namespace Global.Finance.Tests

    ''' <summary>The storno finance of a reservation cancelled on the reservation screen, in the started program.</summary>
    <Collection("Globals")>
    Public Class StornoFinanceTests
        Implements IDisposable

        ''' <summary>
        ''' xUnit makes a new instance of the class for each test, so each test gets its own started
        ''' program. Dispose ends it after that test. The "Globals" collection keeps these tests
        ''' from running in parallel with the others in that collection.
        ''' </summary>
        Private ReadOnly P As New FinanceProgram()

        Public Sub Dispose() Implements IDisposable.Dispose
            P.Dispose()
        End Sub

        <Fact>
        Public Sub CancelledReservationIsSettledWithWhatWasPaidAndItsPenalty()
            ' A reservation of 400,000 leaving in 10 days, invoiced and paid 226,000 in cash; within 30 days the
            ' terms take 25 %. The centre cancels the invoices of a cancelled reservation (its setting).
            P.Scalar("UPDATE istCenter SET center_ReservationStornoInvoice = 1; INSERT INTO istClient (client_TechId, client_SysActive, client_Name) VALUES (911, 1, N'Kovács'); INSERT INTO istReservationStornoOption (resstopt_SysActive, resstopt_From, resstopt_To, resstopt_Percent) VALUES (1, 0, 30, 25)")
            ' The departure is 10 days from today. That falls in the 0–30 day range of the storno
            ' option above, so its 25 % applies: 400,000 × 25 % = 100,000 penalty.
            P.Scalar("INSERT INTO istReservation (res_TechId, res_SysActive, res_Number, res_DateFrom, res_DateTo, res_Price, res_curr_UniId, res_ClientName, res_PositionNumber, res_user_TechId, res_office_TechId, res_client_TechId, res_client_TechId_Sales, res_client_TechId_TourOperator, res_Adult, res_Child, res_Infant) " & _
                "VALUES (1, 1, 'F0001', DATEADD(day, 10, GETDATE()), DATEADD(day, 17, GETDATE()), 400000, 1, N'Kovács', '', 1, 1, 0, 911, 0, 2, 0, 0)")
            P.Scalar("INSERT INTO istInvoice (inv_invtype_UniId, inv_paymode_UniId, inv_curr_UniId, inv_res_TechId, inv_inv_UniId_Storno, inv_Number, inv_Name, inv_Price) VALUES (1, 1, 1, 1, 0, 'VB000001', N'Kovács', 400000)")
            ' The receipt points at invoice id 1, so the test takes the invoice inserted just
            ' above to have id 1. The storno query below relies on the same id.
            P.Scalar("INSERT INTO istCashReceipt (cashrec_SysActive, cashrec_cashreg_UniId, cashrec_res_TechId, cashrec_inv_UniId, cashrec_insinv_UniId, cashrec_curr_UniId, cashrec_PriceSum, cashrec_PriceBase, cashrec_Storno, cashrec_Name, cashrec_Date) VALUES (1, 1, 1, 1, 0, 1, 226000, 226000, 0, N'Kovács', GETDATE())")

            ' Stays Nothing if the storno finance dialog never appears, and then the first
            ' assertion fails.
            Dim Seen As Decimal() = Nothing
            ' The handler takes the user's place on the dialog. It copies the paid amount and
            ' penalty the dialog proposes, then accepts them with OK.
            P.Dialogs("daldelorReservationStornoFinance") = Sub(d)
                                                                Dim Dialog As Finance.daldelorReservationStornoFinance = CType(d, Finance.daldelorReservationStornoFinance)
                                                                ' Read before OK is pressed, so these are the
                                                                ' dialog's own proposals and not anything stored
                                                                ' afterwards.
                                                                Seen = New Decimal() {CDec(Dialog.res_Paid.Value), CDec(Dialog.res_Penalty.Value)}
                                                                CType(FinanceProgram.Member(Dialog, "OKBTN"), Button).PerformClick()
                                                            End Sub
            ' The reservation is opened for browsing only, with no edit started.
            Dim Screen As Reservation.daldelorReservation = P.Open(New Reservation.daldelorReservation(1, CaltaVik.Enums.FormTypes.Browse))
            CType(FinanceProgram.Member(Screen, "StornoBTN"), Button).PerformClick()
            ' Lets the queued window work run, so the dialog handler and the saves finish before
            ' the checks.
            Application.DoEvents()

            ' Paid 226,000 comes from the cash receipt. The penalty is 25 % of 400,000.
            Assert.Equal(New Decimal() {226000D, 100000D}, Seen)
            ' The storno invoice points back to invoice 1 and negates its full price.
            Assert.Equal(-400000D, CDec(P.Scalar("SELECT inv_Price FROM istInvoice WHERE inv_inv_UniId_Storno = 1 AND inv_res_TechId = 1")))
            ' Registers with cashreg_InOut = 0 carry the refund. The whole 226,000 paid in is
            ' expected back, with no deduction for the penalty.
            Assert.Equal(226000D, CDec(P.Scalar("SELECT SUM(cashrec_PriceBase) FROM istCashReceipt, istCashRegister WHERE cashrec_cashreg_UniId = cashreg_UniId AND cashreg_InOut = 0 AND cashrec_res_TechId = 1")))
            ' The penalty is a separate invoice flagged inv_Penalty. Its id is taken here to find
            ' the receipt that pays it.
            Dim Penalty As Integer = CInt(P.Scalar("SELECT inv_UniId FROM istInvoice WHERE inv_Penalty = 1 AND inv_Price = 100000 AND inv_res_TechId = 1"))
            ' The penalty receipt is recognised by its item text and tied to the penalty invoice
            ' through @p0.
            Assert.Equal(100000D, CDec(P.Scalar("SELECT cashrec_PriceBase FROM istCashReceipt WHERE cashrec_Item1 = N'Kötbér' AND cashrec_inv_UniId = @p0", Penalty)))
            ' The cancellation is expected to leave the reservation with status id 6.
            Assert.Equal(6, CInt(P.Scalar("SELECT res_resstat_UniId FROM istReservation WHERE res_TechId = 1")))
            ' Any error form the program showed during the run fails the test.
            Assert.DoesNotContain(P.Shown, Function(s) s.StartsWith("ErrorForm"))
        End Sub

        <Fact>
        Public Sub EuroReservationIsRefundedFromTheEuroRegisterWithItsForintValue()
            ' A reservation of 1,000 euros leaving in 10 days, 300 euros paid in cash into the office's euro register; the euro is at 390 forints.
            ' Within 30 days the terms take 25 %. The refund and the penalty go through the euro registers.
            P.Scalar("INSERT INTO istCurrencyRate (currrate_SysActive, currrate_curr_UniId, currrate_Date, currrate_Rate, currrate_Amount) VALUES (1, 2, GETDATE(), 390, 1); INSERT INTO istClient (client_TechId, client_SysActive, client_Name) VALUES (911, 1, N'Kovács'); INSERT INTO istReservationStornoOption (resstopt_SysActive, resstopt_From, resstopt_To, resstopt_Percent) VALUES (1, 0, 30, 25)")
            ' Two euro registers (currency 2) are created for the office: one with InOut 1 for
            ' payments in, one with InOut 0 for payments out.
            For Each InOut As Integer In {1, 0}
                P.Scalar("INSERT INTO istCashRegister (cashreg_SysActive, cashreg_center_TechId, cashreg_office_TechId, cashreg_user_TechId, cashreg_curr_UniId, cashreg_cashregtype_UniId, cashreg_paymode_UniId, cashreg_Name, cashreg_InOut, cashreg_in_UniId, cashreg_Prefix, cashreg_RegisterBook, cashreg_NumberBegin) VALUES (1, 1, 1, 0, 2, 1, 1, N'Európénztár', @p0, 0, N'E', N'', 1)", InOut)
            Next
            ' The InOut 1 register takes the customer's payment. The refund is expected in the
            ' InOut 0 register.
            Dim Register As Integer = CInt(P.Scalar("SELECT cashreg_UniId FROM istCashRegister WHERE cashreg_curr_UniId = 2 AND cashreg_InOut = 1"))
            P.Scalar("INSERT INTO istReservation (res_TechId, res_SysActive, res_Number, res_DateFrom, res_DateTo, res_Price, res_curr_UniId, res_ClientName, res_PositionNumber, res_user_TechId, res_office_TechId, res_client_TechId, res_client_TechId_Sales, res_client_TechId_TourOperator, res_Adult, res_Child, res_Infant) " & _
                "VALUES (1, 1, 'F0001', DATEADD(day, 10, GETDATE()), DATEADD(day, 17, GETDATE()), 1000, 2, N'Kovács', '', 1, 1, 0, 911, 0, 2, 0, 0)")
            ' 300 euros at the day's rate of 390 is recorded as 117,000 forints. No invoice is
            ' linked (cashrec_inv_UniId 0).
            P.Scalar("INSERT INTO istCashReceipt (cashrec_SysActive, cashrec_cashreg_UniId, cashrec_res_TechId, cashrec_inv_UniId, cashrec_insinv_UniId, cashrec_curr_UniId, cashrec_PriceSum, cashrec_PriceBase, cashrec_PriceSumHUF, cashrec_Storno, cashrec_Name, cashrec_Date) VALUES (1, @p0, 1, 0, 0, 2, 300, 300, 117000, 0, N'Kovács', GETDATE())", Register)

            ' Here the dialog's proposals are accepted as they are, without being read.
            P.Dialogs("daldelorReservationStornoFinance") = Sub(d) CType(FinanceProgram.Member(d, "OKBTN"), Button).PerformClick()
            Dim Screen As Reservation.daldelorReservation = P.Open(New Reservation.daldelorReservation(1, CaltaVik.Enums.FormTypes.Browse))
            CType(FinanceProgram.Member(Screen, "StornoBTN"), Button).PerformClick()
            Application.DoEvents()

            ' The refund of 300 euros and the penalty of 250 euros carry their forint values at the day's rate.
            Assert.Equal(117000D, CDec(P.Scalar("SELECT cashrec_PriceSumHUF FROM istCashReceipt, istCashRegister WHERE cashrec_cashreg_UniId = cashreg_UniId AND cashreg_InOut = 0 AND cashrec_res_TechId = 1")))
            ' The penalty is 25 % of 1,000 = 250 euros, and 250 × 390 = 97,500 forints, at the
            ' rate inserted at the start of the test.
            Assert.Equal(97500D, CDec(P.Scalar("SELECT cashrec_PriceSumHUF FROM istCashReceipt WHERE cashrec_Item1 = N'Kötbér' AND cashrec_res_TechId = 1")))
            ' Any error form the program showed during the run fails the test.
            Assert.DoesNotContain(P.Shown, Function(s) s.StartsWith("ErrorForm"))
        End Sub

        ''' <summary>
        ''' A bank account is seeded because this penalty is left unpaid and so can be reminded
        ''' about.
        ''' </summary>
        <Fact>
        Public Sub UnpaidPenaltyInvoiceIsReminded()
            ' A reservation of 400,000 leaving in 10 days, nothing paid; within 30 days the terms take 25 %. The penalty is not taken in cash.
            P.Scalar("INSERT INTO istBankAccount (bankacc_TechId, bankacc_SysActive, bankacc_AccountNumber, bankacc_BankName, bankacc_curr_UniId) VALUES (1, 1, '11111111-22222222', 'Minta Bank', 1); INSERT INTO istReservationStornoOption (resstopt_SysActive, resstopt_From, resstopt_To, resstopt_Percent) VALUES (1, 0, 30, 25); INSERT INTO istClient (client_TechId, client_SysActive, client_Name) VALUES (911, 1, N'Kovács')")
            P.Scalar("INSERT INTO istReservation (res_TechId, res_SysActive, res_Number, res_DateFrom, res_DateTo, res_Price, res_curr_UniId, res_ClientName, res_PositionNumber, res_user_TechId, res_office_TechId, res_client_TechId, res_client_TechId_Sales, res_client_TechId_TourOperator, res_Adult, res_Child, res_Infant) " & _
                "VALUES (1, 1, 'F0001', DATEADD(day, 10, GETDATE()), DATEADD(day, 17, GETDATE()), 400000, 1, N'Kovács', '', 1, 1, 0, 911, 0, 2, 0, 0)")
            P.Dialogs("daldelorReservationStornoFinance") = Sub(d)
                                                                ' Clearing this box keeps the penalty from being
                                                                ' taken by cash receipt, so its invoice stays
                                                                ' unpaid.
                                                                CType(FinanceProgram.Member(d, "CashReceiptIn"), CheckBox).Checked = False
                                                                CType(FinanceProgram.Member(d, "OKBTN"), Button).PerformClick()
                                                            End Sub
            Dim Screen As Reservation.daldelorReservation = P.Open(New Reservation.daldelorReservation(1, CaltaVik.Enums.FormTypes.Browse))
            CType(FinanceProgram.Member(Screen, "StornoBTN"), Button).PerformClick()
            Application.DoEvents()

            ' The reminders of customer invoices list the penalty invoice with its amount and print it.
            Dim Reminders As Finance.daldelorPayPrompt = P.Open(New Finance.daldelorPayPrompt(CaltaVik.Enums.InvoiceType.Invoice))
            ' With nothing else invoiced, the penalty invoice should be the one and only reminder
            ' row.
            Assert.Equal(1, Reminders.ParentView.Count)
            Assert.Equal(100000D, CDec(Reminders.ParentView(0)("inv_Price")))
            ' Raises the toolbar's print-preview event directly, as clicking its button would.
            Reminders.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Print, NavigatorButtons.PrintViewBTN))
            Application.DoEvents()
            ' The print view opening as a child form is taken as proof the preview ran.
            Assert.NotNull(P.Child(Of CaltaVik.daldelorPrintView)())
            ' The report's dataset is read through its private member to check that the printed
            ' row carries the penalty amount.
            Assert.Equal(100000D, CType(FinanceProgram.Member(Reminders, "PayPromptDS"), Finance.PayPromptDS).isvInvoiceReport(0).inv_Price)
            ' Any error form the program showed during the run fails the test.
            Assert.DoesNotContain(P.Shown, Function(s) s.StartsWith("ErrorForm"))
        End Sub

    End Class

End Namespace
