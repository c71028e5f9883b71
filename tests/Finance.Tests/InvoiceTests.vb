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

        <Fact>
        Public Sub InvoiceWithTwoItemsIsSavedWithItsVAT()
            Dim Screen As Finance.daldelorInvoice = NewInvoice(CaltaVik.Enums.InvoiceType.InlandCustomer)
            Dim id As Integer = CInt(Screen.ParentTableCM.Current("inv_UniId"))

            Assert.True(id > 0)
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istInvoiceDetail WHERE invdet_inv_UniId = " & id)))
            Assert.Equal(3370D, CDec(P.Scalar("SELECT inv_Price FROM istInvoice WHERE inv_UniId = " & id)))
            Assert.Equal(270D, CDec(P.Scalar("SELECT invvat_VATPrice FROM istInvoiceVAT WHERE invvat_vat_UniId = 1 AND invvat_inv_UniId = " & id)))
            Assert.Equal(100D, CDec(P.Scalar("SELECT invvat_VATPrice FROM istInvoiceVAT WHERE invvat_vat_UniId = 2 AND invvat_inv_UniId = " & id)))
        End Sub

    End Class

End Namespace
