Imports System.Reflection
Imports Xunit

Namespace Global.Finance.Tests

    ''' <summary>Supplier invoices from BSP (Pénzügy ▸ BSP-ből szállítói számla) in the started program.</summary>
    <Collection("Globals")>
    Public Class BSPTests
        Implements IDisposable

        ''' <summary>
        ''' xUnit makes a new instance of the class for each test, so each test starts its own
        ''' program here and ends it in Dispose. The "Globals" collection keeps these tests from
        ''' running in parallel with other tests in that collection.
        ''' </summary>
        Private ReadOnly P As New FinanceProgram()

        Public Sub Dispose() Implements IDisposable.Dispose
            P.Dispose()
        End Sub

        <Fact>
        Public Sub SupplierInvoiceIsMadeFromTwoBSPLines()
            ' Each ticket is stored twice. The flight ticket row has an empty position number and
            ' ft_NotInvoice = 1. The BSP line has the same ticket number, the same airline and a
            ' net of 1000.
            For Each Ticket As String In New String() {"1111111111", "2222222222"}
                P.Scalar("INSERT INTO istFlightTicket (ft_Number, ft_PositionNumber, ft_NotInvoice) VALUES ('" & Ticket & "', '', 1)")
                P.Scalar("INSERT INTO istBSP (bsp_bsptranstype_UniId, bsp_FlightTicketNumber, bsp_AirlineCode, bsp_IATACode, bsp_PriceNet, bsp_PriceGross, bsp_MakeoutDate, bsp_Month) " & _
                         "VALUES (2, '" & Ticket & "', '125', '1234567', 1000, 1000, '2026-11-10', '2026-11-01')")
            Next
            ' The handler is private, so it is found by reflection and called with Nothing as both
            ' sender and event arguments. It opens the generator screen that P.Child finds two
            ' lines below.
            P.Main.GetType.GetMethod("BSPGenerate_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(P.Main, New Object() {Nothing, Nothing})
            ' This lets the generator screen open before it is looked up.
            Application.DoEvents()
            CType(FinanceProgram.Member(P.Child(Of Finance.daldelorBSPGenerator)(), "btGenerate"), Button).PerformClick()
            Application.DoEvents()
            ' The newest invoice id on any BSP line is taken as the invoice this run made. This
            ' only holds because the test starts with no invoices of its own.
            Dim id As Integer = CInt(P.Scalar("SELECT MAX(bsp_supp_UniId) FROM istBSP"))
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istBSP WHERE bsp_supp_UniId = " & id)))
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istSupplierDetail WHERE suppdet_supp_UniId = " & id)))
            ' The two nets add up: 1000 + 1000 = 2000.
            Assert.Equal(2000D, CDec(P.Scalar("SELECT supp_NetPrice FROM istSupplier WHERE supp_UniId = " & id)))
        End Sub

        ''' <summary>Three airlines in one run; the middle one's lines add up to nothing, so its invoice is dropped.</summary>
        <Fact>
        Public Sub EachBSPInvoiceHoldsOnlyItsOwnLines()
            ' Airline 126 has two lines, +1000 and -1000, which add up to 0. Airlines 125 and 127
            ' have one line each.
            For Each Line As String() In {New String() {"1111111111", "125", "1000"}, New String() {"2222222222", "126", "1000"}, New String() {"3333333333", "126", "-1000"}, New String() {"4444444444", "127", "500"}}
                ' The values after the SQL text fill @p0, @p1 and so on, in order.
                P.Scalar("INSERT INTO istFlightTicket (ft_Number, ft_PositionNumber, ft_NotInvoice) VALUES (@p0, '', 1)", Line(0))
                ' @p2 fills both the net and the gross price. CDec makes the price a decimal, not
                ' a string.
                P.Scalar("INSERT INTO istBSP (bsp_bsptranstype_UniId, bsp_FlightTicketNumber, bsp_AirlineCode, bsp_IATACode, bsp_PriceNet, bsp_PriceGross, bsp_MakeoutDate, bsp_Month) " & _
                         "VALUES (2, @p0, @p1, '1234567', @p2, @p2, '2026-11-10', '2026-11-01')", Line(0), Line(1), CDec(Line(2)))
            Next
            P.Main.GetType.GetMethod("BSPGenerate_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(P.Main, New Object() {Nothing, Nothing})
            Application.DoEvents()
            CType(FinanceProgram.Member(P.Child(Of Finance.daldelorBSPGenerator)(), "btGenerate"), Button).PerformClick()
            Application.DoEvents()
            For Each Airline As String In {"125", "127"}
                ' The subquery finds the invoice on this airline's only line. A count of 1 shows
                ' that no line of another airline was put on that invoice. The subquery must
                ' return a single row, which holds because each of these airlines has exactly one
                ' line.
                Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istBSP WHERE bsp_supp_UniId = (SELECT bsp_supp_UniId FROM istBSP WHERE bsp_AirlineCode = @p0)", Airline)))
            Next
            ' Both lines of airline 126 must keep an invoice id of 0, that is, no invoice.
            Assert.Equal(0, CInt(P.Scalar("SELECT COUNT(*) FROM istBSP WHERE bsp_AirlineCode = '126' AND bsp_supp_UniId <> 0")))
        End Sub

        ''' <summary>A ticket stored twice, first without a position number, then with one.</summary>
        <Fact>
        Public Sub BSPInvoiceTakesThePositionNumberOfTheTicket()
            ' The same ticket number is stored twice. Only the second row has a position number,
            ' and it has ft_NotInvoice = 0.
            P.Scalar("INSERT INTO istFlightTicket (ft_Number, ft_PositionNumber, ft_NotInvoice) VALUES ('5555555555', '', 1), ('5555555555', 'P0042/261130', 0)")
            P.Scalar("INSERT INTO istBSP (bsp_bsptranstype_UniId, bsp_FlightTicketNumber, bsp_AirlineCode, bsp_IATACode, bsp_PriceNet, bsp_PriceGross, bsp_MakeoutDate, bsp_Month) " & _
                     "VALUES (2, '5555555555', '125', '1234567', 1000, 1000, '2026-11-10', '2026-11-01')")
            P.Main.GetType.GetMethod("BSPGenerate_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(P.Main, New Object() {Nothing, Nothing})
            Application.DoEvents()
            CType(FinanceProgram.Member(P.Child(Of Finance.daldelorBSPGenerator)(), "btGenerate"), Button).PerformClick()
            Application.DoEvents()
            ' The invoice is looked up by only the part of the position number before the slash.
            ' So the test expects that part to be stored on the invoice.
            Assert.Equal(New Date(2026, 11, 30), CDate(P.Scalar("SELECT supp_FulFilmentDate FROM istSupplier WHERE supp_PositionNumber = 'P0042'")))
        End Sub

        ''' <summary>Two BSP files imported one after the other (BSP importálás ▸ Importálás, each chosen in the file dialog).</summary>
        <Fact>
        Public Sub TwoBSPFilesAreImportedOneAfterTheOther()
            P.Click("BSP_Command")
            Dim Screen As Finance.daldelorBSP = P.Child(Of Finance.daldelorBSP)()
            For Each Ticket As String In New String() {"1111111111", "2222222222"}
                ' A month record (November 2026) and a sale of the ticket, at their fixed offsets.
                Dim Head As String = New String("0"c, 160), Sale As String = New String("0"c, 160)
                Mid(Head, 8, 4) = "1126"
                Mid(Sale, 7, 1) = "1" : Mid(Sale, 16, 3) = "125" : Mid(Sale, 20, 1) = "1" : Mid(Sale, 21, 10) = Ticket : Mid(Sale, 36, 6) = "101126" : Mid(Sale, 160, 1) = "+"
                Dim File As String = IO.Path.Combine(IO.Path.GetTempPath(), "bsp" & Ticket & ".txt")
                IO.File.WriteAllLines(File, New String() {Head, Sale})
                ' Mono's file dialog: the file's name typed, Open.
                P.Dialogs("DialogForm") = Sub(f As Form)
                                              For Each c As Control In f.Controls
                                                  ' The editable combo box is where the dialog takes a
                                                  ' typed file name.
                                                  If TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then c.Text = File
                                              Next
                                              For Each c As Control In f.Controls
                                                  If c.Text = "Open" AndAlso TypeOf c Is Button Then CType(c, Button).PerformClick() : Exit For
                                              Next
                                          End Sub
                ' Import opens the file dialog as a modal window. The FinanceProgram timer then
                ' runs the answer set above.
                CType(FinanceProgram.Member(Screen, "btImport"), Button).PerformClick()
                Application.DoEvents()
            Next
            ' One line is kept from each file, both for airline 125.
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istBSP WHERE bsp_AirlineCode = '125'")))
            ' Other messages may show, but no error report may.
            Assert.DoesNotContain(P.Shown, Function(m) m.StartsWith("ErrorForm"))
        End Sub

    End Class

End Namespace
