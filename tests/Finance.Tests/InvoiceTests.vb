Imports Xunit

Namespace Global.Finance.Tests

    ''' <summary>The customer invoice screen as the Pénzügy menu opens it, in the running program.</summary>
    <Collection("Globals")>
    Public Class InvoiceTests
        Implements IDisposable

        Private ReadOnly P As New FinanceProgram()

        Public Sub Dispose() Implements IDisposable.Dispose
            P.Dispose()
        End Sub

        ''' <summary>A new invoice of the kind with two items (27% and 5% VAT), saved through the screen.</summary>
        Private Function NewInvoice(ByVal Kind As CaltaVik.Enums.InvoiceType) As Finance.daldelorInvoice
            Dim Screen As Finance.daldelorInvoice = P.Open(New Finance.daldelorInvoice(Kind))
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            FinanceProgram.Member(Screen, "c_inv_Name").Text = "Kovács Kft."
            AddItem(Screen, "Szállás", 1, 1000, 1270)
            AddItem(Screen, "Utazás", 2, 2000, 2100)
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
            Return Screen
        End Function

        Private Shared Sub AddItem(ByVal Screen As Finance.daldelorInvoice, ByVal Name As String, ByVal vat As Integer, ByVal Net As Decimal, ByVal Gross As Decimal)
            Dim r As DataRowView = CType(FinanceProgram.Member(Screen, "DetailView"), DataView).AddNew()
            r("invdet_Name") = Name
            r("invdet_vat_UniId") = vat
            r("invdet_Amount") = 1
            r("invdet_NetPrice") = Net
            r("invdet_GrossPrice") = Gross
            r.EndEdit()
        End Sub

        ''' <summary>Issue 11: both items of the invoice reach the database through the screen's SqlCommandBuilder.</summary>
        <Fact>
        Public Sub InvoiceOfEachKindIsSavedWithTwoItemsAndItsVAT()
            Dim Prefixes() As String = {"VB", "VK", "EB", "EK", "DB", "DK", "TB", "TK"}
            For Kind As Integer = 0 To 7
                Dim Screen As Finance.daldelorInvoice = NewInvoice(CType(Kind, CaltaVik.Enums.InvoiceType))
                Dim id As Integer = CInt(Screen.ParentTableCM.Current("inv_UniId"))
                Assert.True(id > 0, Prefixes(Kind))
                Assert.StartsWith(Prefixes(Kind), CStr(P.Scalar("SELECT inv_Number FROM istInvoice WHERE inv_UniId = " & id)))
                Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istInvoiceDetail WHERE invdet_inv_UniId = " & id)))
                Assert.Equal(3370D, CDec(P.Scalar("SELECT inv_Price FROM istInvoice WHERE inv_UniId = " & id)))
                Assert.Equal(270D, CDec(P.Scalar("SELECT invvat_VATPrice FROM istInvoiceVAT WHERE invvat_vat_UniId = 1 AND invvat_inv_UniId = " & id)))
                Assert.Equal(100D, CDec(P.Scalar("SELECT invvat_VATPrice FROM istInvoiceVAT WHERE invvat_vat_UniId = 2 AND invvat_inv_UniId = " & id)))
            Next
        End Sub

        <Fact>
        Public Sub InvoiceIsShownPaidByACashReceiptAndCancelled()
            Dim Screen As Finance.daldelorInvoice = NewInvoice(CaltaVik.Enums.InvoiceType.InlandCustomer)
            Dim id As Integer = CInt(Screen.ParentTableCM.Current("inv_UniId"))

            Screen.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Print, NavigatorButtons.PrintViewBTN))
            Application.DoEvents()
            Assert.NotNull(P.Child(Of CaltaVik.daldelorPrintView)())
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istInvoiceVAT WHERE invvat_inv_UniId = " & id)))

            P.Child(Of CaltaVik.daldelorPrintView)().Close()
            Application.DoEvents()
            CType(FinanceProgram.Member(Screen, "PayInBTN"), Button).PerformClick()
            Application.DoEvents()
            Dim Pay As Finance.FinanceTool2Invoice = P.Child(Of Finance.FinanceTool2Invoice)()
            CType(FinanceProgram.Member(Pay, "CashReceiptBTN"), Button).PerformClick()
            Application.DoEvents()
            Assert.Equal(3370D, CDec(P.Scalar("SELECT SUM(cashrec_PriceSum) FROM istCashReceipt WHERE cashrec_inv_UniId = " & id)))
            Assert.False(IsDBNull(P.Scalar("SELECT inv_PaymentDate FROM istInvoice WHERE inv_UniId = " & id)))

            Screen.ParentTableCM.Position = Screen.ParentView.Find(CObj(id))
            FinanceProgram.Press(Screen, NavigatorButtons.DeleteBTN)
            Dim Storno As Object = P.Scalar("SELECT inv_UniId FROM istInvoice WHERE inv_inv_UniId_Storno = " & id)
            Assert.Equal(CInt(Storno), CInt(P.Scalar("SELECT inv_inv_UniId_Storno FROM istInvoice WHERE inv_UniId = " & id)))
            Assert.Equal(-3370D, CDec(P.Scalar("SELECT inv_Price FROM istInvoice WHERE inv_UniId = " & CInt(Storno))))
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istInvoiceDetail WHERE invdet_GrossPrice < 0 AND invdet_inv_UniId = " & CInt(Storno))))
        End Sub

        <Fact>
        Public Sub InvoiceIsFoundByItsName()
            Dim Screen As Finance.daldelorInvoice = NewInvoice(CaltaVik.Enums.InvoiceType.InlandCustomer)
            Dim id As Integer = CInt(Screen.ParentTableCM.Current("inv_UniId"))
            FinanceProgram.Press(Screen, NavigatorButtons.SearchBTN)
            FinanceProgram.Member(Screen, "c_inv_Name").Text = "Kovács"
            FinanceProgram.Press(Screen, NavigatorButtons.SeekBTN)

            Assert.Equal(1, Screen.SearchResult.Rows.Count)
            Assert.Equal(id, CInt(Screen.ParentTableCM.Current("inv_UniId")))
        End Sub

        ''' <summary>Issue 27.2: two invoices saved one after the other on one screen each get their VAT rows, and so does the storno of one (negated).</summary>
        <Fact>
        Public Sub TwoInvoicesOnOneScreenAndAStornoHaveTheirVAT()
            Dim Screen As Finance.daldelorInvoice = NewInvoice(CaltaVik.Enums.InvoiceType.InlandCustomer)
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            FinanceProgram.Member(Screen, "c_inv_Name").Text = "Nagy Bt."
            AddItem(Screen, "Szállás", 1, 1000, 1270)
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
            For Each Name As String In New String() {"Kovács Kft.", "Nagy Bt."}
                Assert.Equal(270D, CDec(P.Scalar("SELECT SUM(invvat_VATPrice) FROM istInvoiceVAT, istInvoice WHERE invvat_vat_UniId = 1 AND invvat_inv_UniId = inv_UniId AND inv_Name = N'" & Name & "'")))
            Next

            Dim id As Integer = CInt(P.Scalar("SELECT inv_UniId FROM istInvoice WHERE inv_Name = N'Nagy Bt.'"))
            Screen.ParentTableCM.Position = Screen.ParentView.Find(CObj(id))
            FinanceProgram.Press(Screen, NavigatorButtons.DeleteBTN)
            Assert.Equal(-270D, CDec(P.Scalar("SELECT invvat_VATPrice FROM istInvoiceVAT, istInvoice WHERE invvat_inv_UniId = inv_UniId AND inv_inv_UniId_Storno = " & id & " AND inv_UniId <> " & id)))
        End Sub

    End Class

End Namespace
