Imports Xunit

Namespace Global.Finance.Tests

    ''' <summary>Automatic (advance) invoice generation (Pénzügy ▸ Automatikus számlagenerálás) in the started program.</summary>
    <Collection("Globals")>
    Public Class GenerateInvoiceTests
        Implements IDisposable

        ''' <summary>
        ''' Each test gets its own started program, and Dispose releases it, so no state carries
        ''' over between the tests of the "Globals" collection.
        ''' </summary>
        Private ReadOnly P As New FinanceProgram()

        Public Sub Dispose() Implements IDisposable.Dispose
            P.Dispose()
        End Sub

        ''' <summary>Ticks every listed row and generates: yes; the report: OK; export, print and view the invoices: no.</summary>
        Private Function Generate(ByVal Kind As CaltaVik.Enums.InvoiceType) As DataView
            ' Opens the generation screen for the given kind; both seeded reservations must be
            ' listed before all of them are ticked.
            Dim Screen As Finance.daldelorGenerateInvoice = P.Open(New Finance.daldelorGenerateInvoice(Kind))
            Dim List As DataView = CType(FinanceProgram.Member(Screen, "ReservationView"), DataView)
            Assert.Equal(2, List.Count)
            CType(FinanceProgram.Member(Screen, "SelectAllBTN"), Button).PerformClick()
            ' Five replies queued in the order the screen's dialogs ask them: Yes to generate, OK
            ' to the report, then No to export, print and view.
            For Each r As DialogResult In New DialogResult() {DialogResult.Yes, DialogResult.OK, DialogResult.No, DialogResult.No, DialogResult.No}
                P.Replies.Enqueue(r)
            Next
            CType(FinanceProgram.Member(Screen, "GenerateInvoiceBTN"), Button).PerformClick()
            ' Lets the queued window work finish. The returned view is read after generation, when
            ' the caller expects it empty.
            Application.DoEvents()
            Return List
        End Function

        <Fact>
        Public Sub BothKindsGenerateInvoicesWithItemsAndVAT()
            ' Two reservations whose trips have ended, each with an invoiceable line of a 27 % invoice item and a
            ' paid payment request (Díjbekérő) for its price.
            P.Scalar("INSERT INTO istRealizeService (realserv_TechId, realserv_vat_TechId, realserv_Name) VALUES (1, 1, N'Szállás')")
            ' Reservations 1 and 2 (numbers F0001 and F0002) run from ten days ago to two days
            ' ago, so both trips have ended.
            For i As Integer = 1 To 2
                P.Scalar("INSERT INTO istReservation (res_TechId, res_SysActive, res_Number, res_DateFrom, res_DateTo, res_Price, res_curr_UniId, res_ClientName, res_user_TechId, res_office_TechId, res_client_TechId, res_client_TechId_Sales) " & _
                    "VALUES (@p0, 1, 'F000' + CAST(@p0 AS nvarchar(1)), DATEADD(day, -10, GETDATE()), DATEADD(day, -2, GETDATE()), 127000, 1, N'Kovács', 1, 1, 0, 0)", i)
                ' Gross 127000 with 27000 VAT on a net of 100000, which is the 27 % case the
                ' assertions below expect.
                P.Scalar("INSERT INTO istReservationDetail (resdet_SysActive, resdet_res_TechId, resdet_realizeservice_TechId, resdet_Name, resdet_PriceGross, resdet_PriceVAT, resdet_Amount, resdet_PriceSum, resdet_Invoiceable) VALUES (1, @p0, 1, N'Szállás', 127000, 27000, 1, 127000, 1)", i)
                ' A paid request (its PaymentDate is set) of type 3 for each reservation, for the
                ' full price.
                P.Scalar("INSERT INTO istInvoice (inv_invtype_UniId, inv_curr_UniId, inv_res_TechId, inv_Number, inv_Name, inv_Price, inv_PaymentDate, inv_client_UniId) VALUES (3, 1, @p0, 'DB00000' + CAST(@p0 AS nvarchar(1)), N'Kovács', 127000, GETDATE(), 0)", i)
            Next

            ' Each pair is the screen's invoice kind and the inv_invtype_UniId its generated
            ' invoices must carry. The advance run comes first, and the same two reservations must
            ' be listed again for the ordinary invoice.
            For Each Kind As Object() In {New Object() {CaltaVik.Enums.InvoiceType.AdvanceInvoice, 2}, New Object() {CaltaVik.Enums.InvoiceType.Invoice, 1}}
                Dim List As DataView = Generate(Kind(0))
                Assert.Equal(0, List.Count)
                For i As Integer = 1 To 2
                    Dim id As Integer = CInt(P.Scalar("SELECT inv_UniId FROM istInvoice WHERE inv_res_TechId = @p0 AND inv_invtype_UniId = @p1", i, Kind(1)))
                    ' The 27 % line of the reservation detail is carried over whole: gross 127000,
                    ' VAT 27000.
                    Assert.Equal(127000D, CDec(P.Scalar("SELECT SUM(invdet_GrossPrice) FROM istInvoiceDetail WHERE invdet_vat_UniId = 1 AND invdet_inv_UniId = @p0", id)))
                    Assert.Equal(27000D, CDec(P.Scalar("SELECT invvat_VATPrice FROM istInvoiceVAT WHERE invvat_vat_UniId = 1 AND invvat_inv_UniId = @p0", id)))
                    ' Only for advance invoices: the reservation's type 3 request must point to
                    ' the advance invoice generated for it.
                    If Kind(1) = 2 Then Assert.Equal(id, CInt(P.Scalar("SELECT inv_inv_UniId_Advance FROM istInvoice WHERE inv_invtype_UniId = 3 AND inv_res_TechId = @p0", i)))
                Next
            Next

            ' The reminders list the generated advance invoice that is unpaid, not the one whose request a receipt paid, and print it.
            P.Scalar("INSERT INTO istCashReceipt (cashrec_inv_UniId, cashrec_PriceBase) SELECT inv_UniId, 127000 FROM istInvoice WHERE inv_invtype_UniId = 3 AND inv_res_TechId = 1")
            ' One active bank account in currency 1, the currency of every seeded invoice.
            P.Scalar("INSERT INTO istBankAccount (bankacc_TechId, bankacc_SysActive, bankacc_AccountNumber, bankacc_BankName, bankacc_curr_UniId) VALUES (1, 1, '11111111-22222222', 'Minta Bank', 1)")
            Dim Reminders As Finance.daldelorPayPrompt = P.Open(New Finance.daldelorPayPrompt(CaltaVik.Enums.InvoiceType.AdvanceInvoice))
            ' Reservation 1's request was paid by the receipt above, so only reservation 2's
            ' advance invoice remains listed.
            Assert.Equal(1, Reminders.ParentView.Count)
            Assert.Equal(2, CInt(P.Scalar("SELECT inv_res_TechId FROM istInvoice WHERE inv_UniId = @p0", Reminders.ParentView(0)("inv_UniId"))))
            ' The Print event is raised directly, as the toolbar would raise it.
            Reminders.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Print, NavigatorButtons.PrintViewBTN))
            Application.DoEvents()
            Assert.NotNull(P.Child(Of CaltaVik.daldelorPrintView)())
            ' The report data prepared for printing holds the full advance amount.
            Assert.Equal(127000D, CType(FinanceProgram.Member(Reminders, "PayPromptDS"), Finance.PayPromptDS).isvInvoiceReport(0).inv_Price)
            ' No error window appeared at any point in the run.
            Assert.DoesNotContain(P.Shown, Function(s) s.StartsWith("ErrorForm"))
        End Sub

    End Class

End Namespace
