Imports System.Reflection
Imports Xunit

Namespace Global.Finance.Tests

    ''' <summary>Supplier invoices from BSP (Pénzügy ▸ BSP-ből szállítói számla) in the started program.</summary>
    <Collection("Globals")>
    Public Class BSPTests
        Implements IDisposable

        Private ReadOnly P As New FinanceProgram()

        Public Sub Dispose() Implements IDisposable.Dispose
            P.Dispose()
        End Sub

        <Fact>
        Public Sub SupplierInvoiceIsMadeFromTwoBSPLines()
            For Each Ticket As String In New String() {"1111111111", "2222222222"}
                P.Scalar("INSERT INTO istFlightTicket (ft_Number, ft_PositionNumber, ft_NotInvoice) VALUES ('" & Ticket & "', '', 1)")
                P.Scalar("INSERT INTO istBSP (bsp_bsptranstype_UniId, bsp_FlightTicketNumber, bsp_AirlineCode, bsp_IATACode, bsp_PriceNet, bsp_PriceGross, bsp_MakeoutDate, bsp_Month) " & _
                         "VALUES (2, '" & Ticket & "', '125', '1234567', 1000, 1000, '2026-11-10', '2026-11-01')")
            Next
            P.Main.GetType.GetMethod("BSPGenerate_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(P.Main, New Object() {Nothing, Nothing})
            Application.DoEvents()
            CType(FinanceProgram.Member(P.Child(Of Finance.daldelorBSPGenerator)(), "btGenerate"), Button).PerformClick()
            Application.DoEvents()
            Dim id As Integer = CInt(P.Scalar("SELECT MAX(bsp_supp_UniId) FROM istBSP"))
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istBSP WHERE bsp_supp_UniId = " & id)))
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istSupplierDetail WHERE suppdet_supp_UniId = " & id)))
            Assert.Equal(2000D, CDec(P.Scalar("SELECT supp_NetPrice FROM istSupplier WHERE supp_UniId = " & id)))
        End Sub

    End Class

End Namespace
