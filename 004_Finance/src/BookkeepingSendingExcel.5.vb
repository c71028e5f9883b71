' Writes one row of VAT figures into the sub-table of the workbook chosen by GetWorksheetIndex
' plus one, advancing that table's row index only when VAT data was written.
Imports VB = Microsoft.VisualBasic

Partial Public Class BookkeepingSendingExcel
    Inherits BookkeepingSending

    Private Sub WriteVat(ByVal Type As TableType)
        ' ÁFA részt tartalmaz-e
        Dim hasVat As Boolean = False
        Dim sheet As Object = Excel.Workbooks(GetWorksheetIndex(Type) + 1).Worksheets(1)

        ' Only TableType.Invoice writes cells; for any other type hasVat stays False and the row
        ' index is unchanged.
        Select Case Type
            Case TableType.Invoice

                If AfaErtek <> 0 Then
                    sheet.Cells(SubTableRowIndex(Type), 2).value = AfaErtek : hasVat = True
                End If
                If AfaKulcs <> "" Then
                    sheet.Cells(SubTableRowIndex(Type), 4).value = AfaKulcs : hasVat = True
                End If
                If AfaAlapErtek <> 0 Then
                    sheet.Cells(SubTableRowIndex(Type), 5).value = AfaAlapErtek : hasVat = True
                End If
                If AfaKulcs2 <> 0 Then
                    sheet.Cells(SubTableRowIndex(Type), 6).value = AfaKulcs2 : hasVat = True
                End If
                If Marza <> "" Then
                    sheet.Cells(SubTableRowIndex(Type), 7).value = "Árrés" : hasVat = True
                End If
                ' A non-zero AfaErtek is written to column 9 as well as column 2.
                If AfaErtek <> 0 Then
                    sheet.cells(SubTableRowIndex(Type), 9).value = AfaErtek : hasVat = True
                End If
                ' Column 11 gets 0 even when nothing else is set; the row index then does not
                ' advance, so the next call writes to the same row.
                sheet.cells(SubTableRowIndex(Type), 11).value = 0

                If hasVat Then
                    If AfaForintErtek <> "" Then
                        sheet.Cells(SubTableRowIndex(Type), 1).value = AfaForintErtek
                    End If
                    sheet.cells(SubTableRowIndex(Type), 12).value = rowId

                End If

        End Select

        ' Example: AfaErtek = 0, AfaAlapErtek = 0, AfaKulcs2 = 0, and empty AfaKulcs and Marza
        ' write only column 11 and keep the row.
        If hasVat Then
            SubTableRowIndex(Type) += 1
        End If
        sheet = Nothing
    End Sub

End Class
