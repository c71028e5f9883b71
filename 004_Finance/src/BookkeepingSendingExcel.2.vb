' Writes cash-receipt header text and per-column number formats into the first worksheet of two
' workbooks, and maps a numeric entry type to "V" or "S". For types 6 to 8, IsSupplierOrCustomer
' checks whether a customer, supplier or department name is set, and then the sign of detailLM. It
' falls back to GetLedgerNumType, which matches ldgNumTypeName against the first bookkeeping
' config row.
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports C1.Win.C1Input

Partial Public Class BookkeepingSendingExcel
    Inherits BookkeepingSending

#Region "Export"


    ''' <summary>
    ''' 收/付款单表头
    ''' </summary>
    Private Sub WriteCashReceiptTableHeader()
        ' Row 1 holds the headers, and the column counter starts at 1 because Excel cells are
        ' 1-based.
        Dim MainTable As Object = Me.Excel.Workbooks(GetWorksheetIndex(TableType.CashReceipt)).Worksheets(1)
        Dim MainIndex As Integer = 1
        For Each MainCol As Column In Me.MainTableHeaders(2)
            MainTable.Cells(1, MainIndex) = MainCol.Text
            MainTable.Columns(MainIndex).NumberFormat = MainCol.Format
            MainIndex += 1
        Next
        MainTable = Nothing

        ' The sub table is read from the workbook directly after the main one, so the two
        ' workbooks must stay adjacent in the Workbooks collection.
        Dim SubTable As Object = Me.Excel.Workbooks(GetWorksheetIndex(TableType.CashReceipt) + 1).Worksheets(1)
        Dim SubIndex As Integer = 1
        For Each SubCol As Column In Me.SubTableHeaders(2)
            SubTable.Cells(1, SubIndex) = SubCol.Text
            SubTable.Columns(SubIndex).NumberFormat = SubCol.Format
            SubIndex += 1
        Next
        SubTable = Nothing
    End Sub

#End Region

    ''' <summary>
    ''' Any unlisted type, or type 8 with detailLM of zero and no names set, falls through and
    ''' returns Nothing, which for a Char is ChrW(0).
    ''' </summary>
    Private Function IsSupplierOrCustomer(ByVal Type As Integer) As Char
        Select Case Type
            Case 0, 1, 4, 5
                Return "V"c
            Case 2, 3
                Return "S"c
            Case 6, 7
                ' Name checks come before any ledger lookup, so a set customer or supplier name
                ' always gives "V".
                If Not cusName = Nothing Then Return "V"c
                If Not supplierName = Nothing Then Return "V"c
                If Not departmentName = Nothing Then Return "S"c
                Select Case Type
                    Case 6
                        ' GetLedgerNumType(True) can only give "S" or Nothing, so type 6 yields
                        ' "S" on a supplier ledger match and "V" otherwise.
                        If GetLedgerNumType(True) <> Nothing Then Return GetLedgerNumType(True)
                        Return "V"c
                    Case 7
                        If GetLedgerNumType(False) <> Nothing Then Return GetLedgerNumType(False)
                        Return "S"c
                End Select
            Case 8
                If Not cusName = Nothing Then Return "V"c
                If Not supplierName = Nothing Then Return "V"c
                If Not departmentName = Nothing Then Return "S"c
                ' A positive detailLM follows the type 6 path and a negative one the type 7 path.
                If detailLM > 0 Then
                    If GetLedgerNumType(True) <> Nothing Then Return GetLedgerNumType(True)
                    Return "V"c
                ElseIf detailLM < 0 Then
                    If GetLedgerNumType(False) <> Nothing Then Return GetLedgerNumType(False)
                    Return "S"c
                End If
            Case 9, 10, 11
                Return "V"c
        End Select
        Return Nothing
    End Function

    Private Function GetLedgerNumType(ByVal inOut As Boolean) As Char
        ' Or does not short-circuit, so all six columns are read, and row 0 of
        ' istBookKeepingConfig must exist.
        If (CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_Customer_T").Equals(ldgNumTypeName) Or CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_Advance_T").Equals(ldgNumTypeName) Or CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_Advance_K").Equals(ldgNumTypeName) Or _
           CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_ExternalCustomer_T").Equals(ldgNumTypeName) Or CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_ExternalAdvance_T").Equals(ldgNumTypeName) Or CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_ExternalAdvance_K").Equals(ldgNumTypeName)) And inOut = False Then
            Return "V"c
        ElseIf (CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_Supplier_T").Equals(ldgNumTypeName) Or CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_ExternalSupplier_T").Equals(ldgNumTypeName)) And inOut = True Then
            Return "S"c
        End If
        Return Nothing
    End Function

End Class
