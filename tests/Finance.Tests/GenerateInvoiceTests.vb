Imports Xunit

Namespace Global.Finance.Tests

    ''' <summary>Automatic invoice generation (Pénzügy ▸ Automatikus számlagenerálás) in the started program.</summary>
    <Collection("Globals")>
    Public Class GenerateInvoiceTests
        Implements IDisposable

        Private ReadOnly P As New FinanceProgram()

        Public Sub Dispose() Implements IDisposable.Dispose
            P.Dispose()
        End Sub

        <Fact>
        Public Sub InvoiceIsGeneratedFromAnEndedReservation()
            ' A reservation whose trip has ended, with an item to invoice, as the reservation screen saves it.
            P.Scalar("INSERT INTO istReservation (res_TechId, res_SysActive, res_Number, res_DateFrom, res_DateTo, res_Price, res_curr_UniId, res_ClientName, res_user_TechId, res_office_TechId, res_client_TechId, res_client_TechId_Sales) " & _
                "VALUES (1, 1, 'F0001', DATEADD(day, -10, GETDATE()), DATEADD(day, -2, GETDATE()), 100000, 1, N'Kovács', 1, 1, 0, 0)")
            P.Scalar("INSERT INTO istReservationDetail (resdet_SysActive, resdet_res_TechId, resdet_Name, resdet_PriceGross, resdet_Amount, resdet_PriceSum, resdet_Invoiceable) VALUES (1, 1, N'Szállás', 100000, 1, 100000, 1)")
            Dim Screen As Finance.daldelorGenerateInvoice = P.Open(New Finance.daldelorGenerateInvoice(CaltaVik.Enums.InvoiceType.Invoice))
            Dim List As DataView = CType(FinanceProgram.Member(Screen, "ReservationView"), DataView)
            Assert.Equal(1, List.Count)
            Assert.Equal("F0001", CStr(List(0)("res_Number")))

            CType(FinanceProgram.Member(Screen, "SelectAllBTN"), Button).PerformClick()
            ' Generate: yes; the report of the result: OK; export and print the invoices: no.
            For Each r As DialogResult In New DialogResult() {DialogResult.Yes, DialogResult.OK, DialogResult.No, DialogResult.No}
                P.Replies.Enqueue(r)
            Next
            CType(FinanceProgram.Member(Screen, "GenerateInvoiceBTN"), Button).PerformClick()
            Application.DoEvents()
            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istInvoice WHERE inv_res_TechId = 1 AND inv_invtype_UniId = 1")))
        End Sub

    End Class

End Namespace
