Imports Xunit

Namespace Global.Finance.Tests

    ''' <summary>Supplier invoices (Pénzügy ▸ Szállítói számlák) in the started program.</summary>
    <Collection("Globals")>
    Public Class SupplierTests
        Implements IDisposable

        Private ReadOnly P As New FinanceProgram()

        Public Sub Dispose() Implements IDisposable.Dispose
            P.Dispose()
        End Sub

        <Fact>
        Public Sub SupplierInvoiceWithTwoItemsIsSavedChangedAndSavedAgain()
            ' A euro invoice at 400 Ft.
            Dim Screen As Finance.daldelorSupplier = P.Open(New Finance.daldelorSupplier(CaltaVik.Enums.SupplierType.ForeignSupplier))
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            FinanceProgram.Member(Screen, "c_supp_Name").Text = "Szállító Kft."
            FinanceProgram.Member(Screen, "n_supp_Price").Text = "3810"
            FinanceProgram.Member(Screen, "supp_curr_UniId").SelectedValue = 2
            FinanceProgram.Member(Screen, "n_supp_CurrRateFulFill").Text = "400"
            For Each Net As Decimal In New Decimal() {1000D, 2000D}
                Dim r As DataRowView = CType(FinanceProgram.Member(Screen, "DetailView"), DataView).AddNew()
                r("suppdet_VAT_UniId") = 1
                r("suppdet_NetPrice") = Net
                r("suppdet_VATPrice") = Net * 0.27D
                r.EndEdit()
            Next
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
            Dim id As Integer = CInt(Screen.ParentTableCM.Current("supp_UniId"))
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istSupplierDetail WHERE suppdet_supp_UniId = " & id)))
            Assert.Equal(Today, CDate(P.Scalar("SELECT supp_MakeOutDate FROM istSupplier WHERE supp_UniId = " & id)).Date)
            Assert.False(IsDBNull(P.Scalar("SELECT supp_DeadlineDate FROM istSupplier WHERE supp_UniId = " & id)))
            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istSupplier WHERE supp_NetPrice = 3000 AND supp_VATPrice = 810 AND supp_PriceHUF = 1524000 AND supp_UniId = " & id)))
            ' The supplier list (its Frissítés) shows it in forints.
            P.Click("SupplierListForm_Command")
            Dim List As BRADENO.daldelorListForm = P.Child(Of BRADENO.daldelorListForm)()
            CType(List.Controls.Find("Checkbox0", True)(0), CheckBox).Checked = True
            CType(List.Controls.Find("RelationCombobox0", True)(0), ComboBox).SelectedItem = "~"
            List.Controls.Find("Control0", True)(0).Text = "SK%"
            GetType(BRADENO.daldelorListForm).GetMethod("FillDataGrid", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(List, Nothing)
            Assert.Equal(1524000D, CDec(List.ParentView(0)("supp_PriceHUF")))
            List.Close()

            FinanceProgram.Press(Screen, NavigatorButtons.ModifyBTN)
            FinanceProgram.Member(Screen, "c_supp_Name").Text = "Szállító Zrt."
            Dim Item As DataRowView = CType(FinanceProgram.Member(Screen, "DetailView"), DataView)(0)
            Item("suppdet_Comment") = "javítva"
            Item.EndEdit()
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
            Assert.Equal("Szállító Zrt.", CStr(P.Scalar("SELECT supp_Name FROM istSupplier WHERE supp_UniId = " & id)))
            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istSupplierDetail WHERE suppdet_Comment = N'javítva' AND suppdet_supp_UniId = " & id)))

            ' Paid out by a cash receipt, at the day's euro rate.
            P.Scalar("INSERT INTO istCurrencyRate (currrate_SysActive, currrate_curr_UniId, currrate_Date, currrate_Rate, currrate_Amount) VALUES (1, 2, GETDATE(), 400, 1)")
            CType(FinanceProgram.Member(Screen, "PayOutBTN"), Button).PerformClick()
            Application.DoEvents()
            Dim Pay As Finance.FinanceTool2Supplier = P.Child(Of Finance.FinanceTool2Supplier)()
            CType(FinanceProgram.Member(Pay, "CashReceiptBTN"), Button).PerformClick()
            Application.DoEvents()
            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istCashReceipt WHERE cashrec_supp_UniId = " & id)))

            ' A second invoice; opened again, the list's row 2 (the first invoice) is chosen by a click and by Down, and
            ' Új then Mégse after the click adds none.
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            FinanceProgram.Member(Screen, "c_supp_Name").Text = "Második Kft."
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
            Dim Again As Finance.daldelorSupplier = P.Open(New Finance.daldelorSupplier(CaltaVik.Enums.SupplierType.ForeignSupplier))
            Dim Grid As DataGrid = CType(FinanceProgram.Member(Again, "SupplierGrid"), DataGrid)
            ClickRow(Grid, 1)
            Assert.Equal(id, CInt(Again.ParentTableCM.Current("supp_UniId")))
            ClickRow(Grid, 0)
            TypeKeys("{DOWN}")
            Assert.Equal(id, CInt(Again.ParentTableCM.Current("supp_UniId")))
            FinanceProgram.Press(Again, NavigatorButtons.AddNewBTN)
            FinanceProgram.Press(Again, NavigatorButtons.CancelSaveBTN)
            ClickRow(Grid, 0)
            Assert.Equal("Második Kft.", CStr(Again.ParentTableCM.Current("supp_Name")))
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istSupplier")))
        End Sub

    End Class

End Namespace
