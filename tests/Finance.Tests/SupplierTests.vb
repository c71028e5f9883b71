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
            ' The items typed into the grid, Tab from line 1's last cell going on to line 2's first (it once went into the line's
            ' keys); then line 1's comment clicked, and the new line's: each keeps its own.
            Dim Grid As DataGrid = CType(FinanceProgram.Member(Screen, "DetailGrid"), DataGrid)
            ClickRow(Grid, 0, 0)
            TypeKeys("1{TAB}1000{TAB}270{TAB}{TAB}{TAB}3 ej{TAB}")
            TypeKeys("1{TAB}2000{TAB}540{TAB}{TAB}{TAB}transzfer{TAB}")
            ClickRow(Grid, 0, 5)
            ClickRow(Grid, 2, 5)
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
            Dim id As Integer = CInt(Screen.ParentTableCM.Current("supp_UniId"))
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istSupplierDetail WHERE suppdet_supp_UniId = " & id)))
            Assert.Equal(Today, CDate(P.Scalar("SELECT supp_MakeOutDate FROM istSupplier WHERE supp_UniId = " & id)).Date)
            Assert.False(IsDBNull(P.Scalar("SELECT supp_DeadlineDate FROM istSupplier WHERE supp_UniId = " & id)))
            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istSupplier WHERE supp_NetPrice = 3000 AND supp_VATPrice = 810 AND supp_PriceHUF = 1524000 AND supp_UniId = " & id)))
            For Each Item As String In New String() {"1000 3 ej", "2000 transzfer"}
                Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istSupplierDetail WHERE suppdet_VAT_UniId = 1 AND suppdet_NetPrice = " & Item.Split(" "c)(0) & " AND suppdet_Comment = N'" & Item.Substring(5) & "' AND suppdet_supp_UniId = " & id)))
            Next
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
            ' Line 1's comment clicked, then line 2's net edited and Ok pressed in its cell: each line keeps its comment, and
            ' the line and the header's sum have the new net.
            ClickRow(Grid, 0, 5)
            ClickRow(Grid, 1, 1)
            TypeKeys("2500")
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
            Assert.Equal("Szállító Zrt.", CStr(P.Scalar("SELECT supp_Name FROM istSupplier WHERE supp_UniId = " & id)))
            Assert.Equal(3500D, CDec(P.Scalar("SELECT SUM(suppdet_NetPrice) FROM istSupplierDetail WHERE suppdet_supp_UniId = " & id)))
            Assert.Equal(3500D, CDec(P.Scalar("SELECT supp_NetPrice FROM istSupplier WHERE supp_UniId = " & id)))
            For Each Item As String In New String() {"1000 3 ej", "2500 transzfer"}
                Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istSupplierDetail WHERE suppdet_NetPrice = " & Item.Split(" "c)(0) & " AND suppdet_Comment = N'" & Item.Substring(5) & "' AND suppdet_supp_UniId = " & id)))
            Next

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
            Dim Invoices As DataGrid = CType(FinanceProgram.Member(Again, "SupplierGrid"), DataGrid)
            ClickRow(Invoices, 1)
            Assert.Equal(id, CInt(Again.ParentTableCM.Current("supp_UniId")))
            ClickRow(Invoices, 0)
            TypeKeys("{DOWN}")
            Assert.Equal(id, CInt(Again.ParentTableCM.Current("supp_UniId")))
            FinanceProgram.Press(Again, NavigatorButtons.AddNewBTN)
            FinanceProgram.Press(Again, NavigatorButtons.CancelSaveBTN)
            ClickRow(Invoices, 0)
            Assert.Equal("Második Kft.", CStr(Again.ParentTableCM.Current("supp_Name")))
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istSupplier")))

            ' A line given, its VAT amount typed and Tab (line 1's Pozíciószám), Ok; a list row clicked, Új: the new invoice's
            ' empty Pozíciószám clicked takes the number typed (once the edit box left shown over it took the click).
            FinanceProgram.Press(Again, NavigatorButtons.ModifyBTN)
            Dim Lines As DataGrid = CType(FinanceProgram.Member(Again, "DetailGrid"), DataGrid)
            ClickRow(Lines, 0, 0)
            TypeKeys("1{TAB}100{TAB}27{TAB}")
            FinanceProgram.Press(Again, NavigatorButtons.SaveBTN)
            ClickRow(Invoices, 0)
            FinanceProgram.Press(Again, NavigatorButtons.AddNewBTN)
            FinanceProgram.Member(Again, "c_supp_Name").Text = "Harmadik Kft."
            ClickRow(Lines, 0, 3)
            TypeKeys("77")
            FinanceProgram.Press(Again, NavigatorButtons.SaveBTN)
            Assert.Equal("77", CStr(P.Scalar("SELECT suppdet_PositionNumber FROM istSupplierDetail JOIN istSupplier ON supp_UniId = suppdet_supp_UniId WHERE supp_Name = N'Harmadik Kft.'")))
        End Sub

    End Class

End Namespace
