Imports Xunit

Namespace Global.Finance.Tests

    ''' <summary>Payment reminders (Fizetési felszólítás ▸ Vevői számlák) in the started program.</summary>
    <Collection("Globals")>
    Public Class PayPromptTests
        Implements IDisposable

        Private ReadOnly P As New FinanceProgram()

        Public Sub Dispose() Implements IDisposable.Dispose
            P.Dispose()
        End Sub

        <Fact>
        Public Sub ReminderListsAnOverdueInvoiceAndPrints()
            Dim Invoice As Finance.daldelorInvoice = P.Open(New Finance.daldelorInvoice(CaltaVik.Enums.InvoiceType.InlandCustomer))
            FinanceProgram.Press(Invoice, NavigatorButtons.AddNewBTN)
            FinanceProgram.Member(Invoice, "c_inv_Name").Text = "Késő Kft."
            FinanceProgram.Member(Invoice, "d_inv_DeadlineDate").Value = Today.AddDays(-10)
            Dim r As DataRowView = CType(FinanceProgram.Member(Invoice, "DetailView"), DataView).AddNew()
            r("invdet_Name") = "Szállás"
            r("invdet_vat_UniId") = 1
            r("invdet_NetPrice") = 1000D
            r("invdet_GrossPrice") = 1270D
            r.EndEdit()
            FinanceProgram.Press(Invoice, NavigatorButtons.SaveBTN)

            ' The centre's forint account, which the reminder names (given on the centre's screen).
            P.Scalar("INSERT INTO istBankAccount (bankacc_TechId, bankacc_SysActive, bankacc_AccountNumber, bankacc_BankName, bankacc_curr_UniId) VALUES (1, 1, '11111111-22222222', 'Minta Bank', 1)")
            Dim Screen As Finance.daldelorPayPrompt = P.Open(New Finance.daldelorPayPrompt(CaltaVik.Enums.InvoiceType.Invoice))
            Assert.Equal(1, Screen.ParentView.Count)
            Assert.Equal("Késő Kft.", CStr(Screen.ParentView(0)("inv_Name")))
            Screen.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Print, NavigatorButtons.PrintViewBTN))
            Application.DoEvents()
            Assert.NotNull(P.Child(Of CaltaVik.daldelorPrintView)())
        End Sub

    End Class

End Namespace
