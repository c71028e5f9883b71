' Specializes the finance info grid for a single reservation, identified by ParentId. Each load
' override builds SQL filtered on that key, runs it through Globals.ExecuteReader and returns a
' DataTable of cash receipts, invoices, supplier bills or insurance invoices. Supplier rows come
' from two queries that both fill one table. TransferDataToPrintDS copies the finance rows into
' the print table and tags each row with the reservation key.
Imports CaltaVik

Public Class FinanceInfoGridReservation
    Inherits Finance.FinanceInfoGrid

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Protected Overrides Function CreateNewDataClass(ByVal sql_conn As System.Data.SqlClient.SqlConnection) As CaltaVik.AbstractDataClass
        ' The data class is bound to the same reservation key that every load query below filters
        ' on.
        Return New CaltaVik.ReservationClass(ParentId, sql_conn)
    End Function

    Protected Overrides Function LoadCashreceiptTable() As System.Data.DataTable
        Dim sSQL As String
        sSQL = "SELECT tokentype_Name, cashreg_cashregtype_UniId, cashreg_InOut, cashrec_UniId, cashrec_Number, cashrec_Date, cashrec_PriceSum, cashrec_PriceBase, cashrec_Storno, curr_Name, cashrec_BankReceiptNumber"
        sSQL &= " FROM istCashRegister, istCurrency,istCashReceipt "
        ' The left joins keep receipts that have no token type or no linked invoice.
        sSQL &= "    LEFT OUTER JOIN istTokenType ON tokentype_UniId=cashrec_tokentype_techId "
        sSQL &= "    LEFT OUTER JOIN istInvoice ON cashrec_inv_UniId=inv_UniId "
        sSQL &= " WHERE cashrec_SysActive=1 AND "
        sSQL &= "    cashrec_storno=0 AND "
        sSQL &= "    cashrec_cashreg_UniId=cashreg_UniId AND "
        sSQL &= "    cashrec_curr_UniId=curr_UniId AND "
        sSQL &= "    cashrec_res_TechId=" & ParentId.ToString & " AND "
        ' A receipt with no linked invoice gets a NULL inv_Premium through the left join, so it is
        ' kept, while receipts tied to premium invoices are dropped.
        sSQL &= "    (inv_Premium IS NULL OR inv_Premium=0)"
        sSQL &= " ORDER BY cashrec_Date"

        Return Globals.ExecuteReader(sSQL)

    End Function

    Protected Overrides Function LoadInvoiceTable() As System.Data.DataTable
        Dim sSQL As String
        sSQL = "SELECT inv_Penalty, inv_Premium, inv_UniId, invtype_Name, inv_Number, inv_Price, inv_MakeOutDate, curr_Name"
        sSQL &= " FROM istInvoice, istInvoiceType, istCurrency"
        sSQL &= " WHERE inv_invtype_UniId=invtype_UniId AND curr_UniId=inv_curr_UniId AND inv_res_TechId=" & ParentId.ToString
        sSQL &= " ORDER BY inv_MakeOutDate"
        Return Globals.ExecuteReader(sSQL)
    End Function

    Protected Overrides Function LoadSupplierTable() As System.Data.DataTable
        Dim ret As New DataTable
        Dim sSQL As String
        sSQL = "SELECT supp_Penalty, supp_Premium, supp_UniId, supptype_Name, supp_Number, supp_Price, supp_MakeOutDate, curr_Name"
        sSQL &= " FROM istSupplier, istSupplierType, istCurrency"
        ' Rows whose storno reference equals Int32.MaxValue are excluded, and any smaller value
        ' passes.
        sSQL &= " WHERE supp_supp_UniId_Storno<" & Int32.MaxValue.ToString & " AND supp_supptype_UniId=supptype_UniId AND curr_UniId=supp_curr_UniId AND supp_res_TechId=" & ParentId.ToString
        sSQL &= " ORDER BY supp_MakeOutDate"
        Globals.ExecuteReader(sSQL, , ret)

        ' This pass finds suppliers linked through detail lines that carry this reservation's
        ' number. Each such row is priced as that detail line's net plus VAT, so a supplier can
        ' appear once per matching detail and can also appear in the first pass.
        sSQL = "SELECT supp_Penalty, supp_Premium, supp_UniId, supptype_Name, supp_Number, suppdet_NetPrice+suppdet_VATPrice AS supp_Price, supp_MakeOutDate, curr_Name"
        sSQL &= " FROM istSupplier, istSupplierType, istCurrency, istSupplierDetail"
        sSQL &= " WHERE supp_supp_UniId_Storno<" & Int32.MaxValue.ToString & " AND supp_supptype_UniId=supptype_UniId AND curr_UniId=supp_curr_UniId AND suppdet_reservationnumber IN (SELECT res_Number FROM istReservation WHERE res_TechId=" & ParentId.ToString & ") AND suppdet_supp_UniId=supp_uniid"
        sSQL &= " ORDER BY supp_MakeOutDate"
        ' Both queries fill the same table, ret.
        Globals.ExecuteReader(sSQL, , ret)

        Return ret

    End Function

    Protected Overrides Function LoadInsuranceInvoiceTable() As System.Data.DataTable
        Dim ret As New DataTable
        Dim sSQL As String
        sSQL = "SELECT insinv_UniId, insinv_Number, insinv_MakeOutDate, insinv_Price, curr_Name"
        sSQL &= " FROM istInsuranceInvoice, istCurrency"
        sSQL &= " WHERE insinv_curr_UniId=curr_UniId AND insinv_SysActive=1 AND insinv_res_TechId=" & ParentId.ToString
        ' Insurance invoices are ordered by number, not by date.
        sSQL &= " ORDER BY insinv_Number"
        Globals.ExecuteReader(sSQL, , ret)

        Return ret
    End Function


    Protected Overrides Sub TransferDataToPrintDS()
        Dim row As Finance.FinanceInfoDS.FinanceTableRow

        ' Clearing the table first stops repeated calls from duplicating print rows.
        _PrintViewTable.Rows.Clear()
        For Each row In FinanceInfoDS1.FinanceTable.Rows
            ' The key is written into the source row before the import, so every printed row
            ' carries it.
            row("res_TechId") = ParentId
            _PrintViewTable.ImportRow(row)
        Next
    End Sub
End Class
