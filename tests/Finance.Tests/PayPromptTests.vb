Imports Xunit

Namespace Global.Finance.Tests

    ''' <summary>Payment reminders (Fizetési felszólítás ▸ Vevői számlák, Fizetésbekérők, Előlegszámlák) in the started program.</summary>
    <Collection("Globals")>
    Public Class PayPromptTests
        Implements IDisposable

        Private ReadOnly P As New FinanceProgram()

        Public Sub Dispose() Implements IDisposable.Dispose
            P.Dispose()
        End Sub

        <Fact>
        Public Sub EachKindListsItsOverdueInvoiceAndPrints()
            ' The centre's forint account, which the reminder names (given on the centre's screen).
            P.Scalar("INSERT INTO istBankAccount (bankacc_TechId, bankacc_SysActive, bankacc_AccountNumber, bankacc_BankName, bankacc_curr_UniId) VALUES (1, 1, '11111111-22222222', 'Minta Bank', 1)")
            ' The same run is repeated for each of the three invoice kinds, each on its own
            ' screen.
            For Each Kind As CaltaVik.Enums.InvoiceType In {CaltaVik.Enums.InvoiceType.Invoice, CaltaVik.Enums.InvoiceType.Paymentrequest, CaltaVik.Enums.InvoiceType.AdvanceInvoice}
                ' An empty list's grid is left as the user tabs on.
                Dim Screen As Finance.daldelorPayPrompt = P.Open(New Finance.daldelorPayPrompt(Kind))
                ' Nothing is overdue before the invoices are made, so the list opens empty.
                Assert.Equal(0, Screen.ParentView.Count)
                FinanceProgram.Member(Screen, "PayPromptDG").Focus()
                FinanceProgram.Member(Screen, "clientCB").Focus()
                ' DoEvents lets the focus change run its handlers on the empty grid before the
                ' screen closes.
                Application.DoEvents()
                Screen.Close()

                ' Two overdue invoices, the later deadline listed second.
                For Days As Integer = 10 To 5 Step -5
                    Dim Invoice As Finance.daldelorInvoice = P.Open(New Finance.daldelorInvoice(Kind))
                    FinanceProgram.Press(Invoice, NavigatorButtons.AddNewBTN)
                    FinanceProgram.Member(Invoice, "c_inv_Name").Text = "Késő Kft. " & Kind & "/" & Days
                    FinanceProgram.Member(Invoice, "d_inv_DeadlineDate").Value = Today.AddDays(-Days)
                    ' AddNew on the detail view adds one item row, and EndEdit commits it to the
                    ' detail table before the invoice is saved.
                    Dim r As DataRowView = CType(FinanceProgram.Member(Invoice, "DetailView"), DataView).AddNew()
                    r("invdet_Name") = "Szállás"
                    r("invdet_vat_UniId") = 1
                    r("invdet_NetPrice") = 1000D
                    r("invdet_GrossPrice") = 1270D
                    r.EndEdit()
                    FinanceProgram.Press(Invoice, NavigatorButtons.SaveBTN)
                    Invoice.Close()
                Next

                ' The user clicks the second row and prints its reminder.
                Screen = P.Open(New Finance.daldelorPayPrompt(Kind))
                ' Both overdue invoices are listed when the screen opens again.
                Assert.Equal(2, Screen.ParentView.Count)
                Dim Grid As DataGrid = FinanceProgram.Member(Screen, "PayPromptDG")
                ' Row 1 is the second row (the deadline 5 days ago), in column 1. The mouse is
                ' pressed 5 pixels inside that cell.
                Dim Cell As Drawing.Rectangle = Grid.GetCellBounds(1, 1)
                For Each Name As String In New String() {"OnMouseDown", "OnMouseUp"}
                    ' OnMouseDown and OnMouseUp are protected, so they are invoked by reflection.
                    ' The grid then reacts as to a user's click and moves to that row.
                    GetType(DataGrid).GetMethod(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Grid, New Object() {New MouseEventArgs(MouseButtons.Left, 1, Cell.Left + 5, Cell.Top + 5, 0)})
                Next
                Application.DoEvents()
                Screen.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Print, NavigatorButtons.PrintViewBTN))
                Application.DoEvents()
                Dim View As CaltaVik.daldelorPrintView = P.Child(Of CaltaVik.daldelorPrintView)()
                Assert.NotNull(View)
                ' The report's first row must be the clicked invoice, the one whose name ends with
                ' /5, not the first listed one.
                Assert.Equal("Késő Kft. " & Kind & "/5", CType(FinanceProgram.Member(Screen, "PayPromptDS"), Finance.PayPromptDS).isvInvoiceReport(0).inv_Name)
                View.Close()
                Screen.Close()
            Next
            ' After all three kinds, no message box or other form was recorded as shown.
            Assert.Empty(P.Shown)
        End Sub

    End Class

End Namespace
