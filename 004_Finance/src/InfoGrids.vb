' Supplies three finance info grids that differ only in the data class they create and in how they
' load cash receipts. The supplier and insurance grids build their own SQL query keyed by
' ParentId. The invoice grid asks its data class for the table instead. CreateNewDataClass and
' LoadCashreceiptTable are overrides of the base grid, and the supplier grid also overrides
' GetSzorzoValue.
Imports CaltaVik.FOLTdb
Public Class FinanceInfoGridSupplier

    Public Sub New()
        MyBase.New()

        'Az InitializeComponent() hívás a Windows Forms Designerhez szükséges.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The data class is bound to the same ParentId that the receipt query filters on.
    ''' </summary>
    Protected Overrides Function CreateNewDataClass(ByVal sql_conn As System.Data.SqlClient.SqlConnection) As CaltaVik.AbstractDataClass
        Return New CaltaVik.SupplierClass(Me.ParentId, sql_conn)
    End Function

    Protected Overrides Function LoadCashreceiptTable() As System.Data.DataTable
        Dim sqlselect As String
        ' Comma joins link each receipt to its register and currency through the WHERE clause. The
        ' left join keeps receipts that have no token type, leaving tokentype_Name null.
        sqlselect = "SELECT tokentype_Name, cashreg_cashregtype_UniId, cashreg_InOut, cashrec_UniId, cashrec_Number, cashrec_Date, cashrec_PriceSum, cashrec_PriceBase, cashrec_Storno, curr_Name, cashrec_BankReceiptNumber"
        sqlselect += " FROM  istCashRegister, istCurrency,istCashReceipt"
        sqlselect += " LEFT OUTER JOIN istTokenType ON tokentype_UniId=cashrec_tokentype_techId"
        ' Storno receipts are left out, and ParentId is concatenated into the query as its integer
        ' string.
        sqlselect += " WHERE cashrec_storno=0 AND cashrec_cashreg_UniId=cashreg_UniId AND cashrec_curr_UniId=curr_UniId AND cashrec_supp_UniId=" & Me.ParentId.ToString

        sqlselect += " ORDER BY cashrec_Date"
        Return CaltaVik.Globals.ExecuteReader(sqlselect, Nothing, Nothing, False, Nothing, -1)
    End Function

    ''' <summary>
    ''' Fixed at -1 for the supplier grid; the other grids keep the base value.
    ''' </summary>
    Protected Overrides Function GetSzorzoValue() As Short
        Return -1
    End Function

End Class

Public Class FinanceInfoGridInvoice

    Public Sub New()
        MyBase.New()

        'Az InitializeComponent() hívás a Windows Forms Designerhez szükséges.
        InitializeComponent()

    End Sub

    Protected Overrides Function CreateNewDataClass(ByVal sql_conn As System.Data.SqlClient.SqlConnection) As CaltaVik.AbstractDataClass
        Return New CaltaVik.InvoiceClass(Me.ParentId, sql_conn)
    End Function

    Protected Overrides Function LoadCashreceiptTable() As System.Data.DataTable
        ' If no data class exists yet, the function ends without a Return and so yields Nothing.
        If Not IsNothing(Me.DataClass) Then
            Return DataClass.GetCashReceiptDatatable()
        End If
    End Function

End Class

Public Class FinanceInfoGridInsurance

    Public Sub New()
        MyBase.New()

        'Az InitializeComponent() hívás a Windows Forms Designerhez szükséges.
        InitializeComponent()

    End Sub

    Protected Overrides Function CreateNewDataClass(ByVal sql_conn As System.Data.SqlClient.SqlConnection) As CaltaVik.AbstractDataClass
        Return New CaltaVik.InsuranceInvoiceClass(Me.ParentId, sql_conn)
    End Function

    Protected Overrides Function LoadCashreceiptTable() As System.Data.DataTable
        Dim sqlselect As String
        ' Uses the same columns and joins as the supplier query but filters on
        ' cashrec_insinv_UniId. The trailing spaces keep the concatenated pieces apart.
        sqlselect = "SELECT tokentype_Name, cashreg_cashregtype_UniId, cashreg_InOut, cashrec_UniId, cashrec_Number, cashrec_Date, cashrec_PriceSum, cashrec_PriceBase, cashrec_Storno, curr_Name, cashrec_BankReceiptNumber "
        sqlselect += "FROM istCashRegister, istCurrency,istCashReceipt "
        sqlselect += "    LEFT OUTER JOIN istTokenType ON tokentype_UniId=cashrec_tokentype_techId "
        sqlselect += "WHERE cashrec_storno=0 AND cashrec_cashreg_UniId=cashreg_UniId AND cashrec_curr_UniId=curr_UniId AND cashrec_insinv_UniId=" & Me.ParentId.ToString & " "

        ' Receipts come out oldest first.
        sqlselect += "ORDER BY cashrec_Date"
        Return CaltaVik.Globals.ExecuteReader(sqlselect, Nothing, Nothing, False, Nothing, -1)
    End Function

End Class
