Option Strict Off
Option Explicit On

Partial Public Class BookkeepingSendingExcel
    Inherits BookkeepingSending

#Region "Import Excel feltöltés - adó sor beszúrása"
    ''' <summary>
    ''' Adó sort szúr be
    ''' </summary>
    Private Sub InsertTaxRow(ByVal type As TableType)
        ' A táblázatok bejegyzés soraihoz rendel egy adó sort
        Dim worksheet As Object = CType(Me.Excel.Workbooks.Item(Me.GetWorksheetIndex(type) + 1), Excel.Workbook).Worksheets(1)

        ' Excel's Workbooks collection is 1-based, hence the +1. Each table type has its own
        ' workbook, and only its first worksheet is filled.
        Select Case type
            Case TableType.Invoice ' Kimenő számlák esetén az adót a vevő által fizetett számlán sorként kell beszúrni
                ' Invoices with pay mode 5 are skipped entirely when OnlyRegFeeOnQUALARA is set, and
                ' then neither row counter moves. The Nothing check on actualRow runs first, so
                ' the column is read only when a row exists.
                If Not (OnlyRegFeeOnQUALARA AndAlso actualRow IsNot Nothing AndAlso actualRow("inv_paymode_UniId") = 5) Then
                    ' Van adó
                    If Tax <> 0 AndAlso Tax <> 0 Then
                        ' Bejegyzés sor adótartalom
                        worksheet.Cells(SubTableRowIndex(type), 2).value = Tax
                        ' Partner kód
                        If customerCode <> Nothing Then worksheet.Cells(SubTableRowIndex(type), 4).value = customerCode
                        ' Költséghely kód
                        worksheet.Cells(SubTableRowIndex(type), 5).value = costCenter
                        ' Bejegyzés sor anyag
                        worksheet.Cells(SubTableRowIndex(type), 6).value = material
                        ' Bejegyzés sor megnevezés
                        worksheet.Cells(SubTableRowIndex(type), 7).value = "Kiállítási díj"
                        ' Számlaszám megnevezés
                        If billInfoNumber <> Nothing Then
                            worksheet.Cells(SubTableRowIndex(type), 8).value = billInfoNumber
                        End If
                        ' Bejegyzés sor levonási adat
                        worksheet.cells(SubTableRowIndex(type), 9).value = Tax
                        ' Levonási adat megnevezés
                        Dim tmpString As String = ""
                        If AirlineCode = AirlineCode_MALEV Then ' MALÉV
                            tmpString = "M"
                        Else
                            tmpString = "E"
                        End If
                        If Not AirlineCode = Nothing Then tmpString += AirlineCode
                        ' Column 10 is written only when locationOfIssue is set. The text is "M"
                        ' or "E", then the airline code if present, then the location. For
                        ' example, a non-MALEV airline "AB" issued at "LOC" gives "EABLOC".
                        If locationOfIssue <> Nothing Then
                            tmpString += locationOfIssue
                            worksheet.cells(SubTableRowIndex(type), 10).value = tmpString
                        End If
                        ' Bejegyzés sor áfa adat
                        worksheet.cells(SubTableRowIndex(type), 11).value = Tax
                        ' Bejegyzés sor EKAER szám
                        worksheet.cells(SubTableRowIndex(type), 12).value = rowNumber
                        ' Rovatszám
                        worksheet.Cells(SubTableRowIndex(type), 3).value = GetLedgerNum(client_KeepBookingClientCode, RealizeServiceType.Tax)
                        ' Mezőszám 1
                        If fieldNumber1 <> Nothing Then
                            ' Optional values that are Nothing leave their cells untouched rather
                            ' than cleared.
                            worksheet.Cells(SubTableRowIndex(type), 1).value = fieldNumber1
                        End If
                        ' Kiadási bizonylatlista
                        worksheet.cells(SubTableRowIndex(type), 13).value = rowId
                        worksheet.cells(SubTableRowIndex(type), 14).value = DummyText
                        ' Következő bejegyzés sor megnövelése egyel
                        SubTableRowIndex(type) += 1
                    End If
                    ' rowIndex advances for every invoice that passes the pay-mode check, even
                    ' when Tax is zero and no line is written. SubTableRowIndex advances only when
                    ' a line is actually written.
                    rowIndex += 1
                End If

            Case TableType.Supplier ' Beszállítói szám
                ' Ha REP számlát generálunk akkor a hozzá tartozó adót egy sorba beszúrjuk
                If serviceCode.IndexOf("REP") >= 0 AndAlso GetBspTax() <> 0 Then
                    ' The detailed and summary layouts use different columns 2–8. Columns 1, 9,
                    ' 10, 13, 14 and 15 are filled below for both layouts.
                    If Detailed Then
                        ' Bejegyzés sor áfa kulcs
                        If BSPVATCode <> 0 Then
                            ' When BSPVATCode is zero, the BSP tax is left out of columns 2, 8 and
                            ' 11 and those cells keep whatever they held.
                            worksheet.Cells(SubTableRowIndex(type), 2).value = GetBspTax()
                        End If
                        ' Bejegyzés sor adótartalom
                        worksheet.Cells(SubTableRowIndex(type), 3).value = taxContent
                        ' EÁFA Azonosító
                        If EAFAAzon <> Nothing Then
                            worksheet.Cells(SubTableRowIndex(type), 4).value = EAFAAzon
                        End If
                        ' Partner kód
                        If supplierPartnerCode <> Nothing Then
                            worksheet.Cells(SubTableRowIndex(type), 5).value = supplierPartnerCode
                        End If
                        ' Költséghely kód
                        If supplierCostCenter <> Nothing Then
                            worksheet.Cells(SubTableRowIndex(type), 6).value = supplierCostCenter
                        End If
                        ' Bejegyzés sor megnevezés
                        Dim tmpString As String
                        If AirlineCode = AirlineCode_MALEV Then
                            tmpString = "M"
                        Else
                            tmpString = "E"
                        End If
                        ' The description is the prefix, then the position number, then " Repjegy
                        ' tax". For example, position 3 on a non-MALEV ticket gives "E3 Repjegy
                        ' tax".
                        worksheet.Cells(SubTableRowIndex(type), 7).value = tmpString & actualRow("suppdet_PositionNumber") & " Repjegy tax"
                        ' Bejegyzés sor levonási adat
                        If BSPVATCode <> 0 Then
                            worksheet.Cells(SubTableRowIndex(type), 8).value = GetBspTax()
                        End If
                        ' Bejegyzés sor Áfa adat
                        If BSPVATCode <> 0 Then
                            worksheet.Cells(SubTableRowIndex(type), 11).value = GetBspTax()
                        End If
                        ' Számlaszám megnevezés
                        If billInfoNumber <> Nothing Then
                            worksheet.Cells(SubTableRowIndex(type), 12).value = billInfoNumber
                        End If
                    Else
                        ' Bejegyzés sor adótartalom
                        worksheet.Cells(SubTableRowIndex(type), 2).value = GetBspTax()
                        ' Költséghely kód
                        worksheet.Cells(SubTableRowIndex(type), 3).value = costCenter
                        ' Bejegyzés sor anyag
                        If material <> Nothing Then
                            worksheet.Cells(SubTableRowIndex(type), 4).value = material
                        End If
                        ' IgazoltatniKey kód
                        If IgazoltatniKey <> Nothing Then
                            worksheet.Cells(SubTableRowIndex(type), 5).value = IgazoltatniKey
                        End If
                        ' Munka kód
                        If jobNumber <> Nothing Then
                            worksheet.Cells(SubTableRowIndex(type), 6).value = jobNumber
                        End If
                        ' Bejegyzés sor megnevezés
                        worksheet.Cells(SubTableRowIndex(type), 7).value = "Repjegy tax"
                        ' Bejegyzés sor levonási adat
                        worksheet.Cells(SubTableRowIndex(type), 8).value = GetBspTax()
                        ' Bejegyzés sor Áfa adat
                        worksheet.Cells(SubTableRowIndex(type), 11).value = GetBspTax()
                        ' Számlaszám megnevezés
                        If billInfoNumber <> Nothing Then
                            worksheet.cells(SubTableRowIndex(type), 12).value = billInfoNumber
                        End If
                    End If

                    ' Rovatszám
                    If TaxAccNum <> Nothing Then
                        ' The ledger number is written only when TaxAccNum is set, but the value
                        ' comes from GetLedgerNum for the supplier booking code.
                        worksheet.Cells(SubTableRowIndex(type), 9).value = GetLedgerNum(supplier_KeepBookingCode, RealizeServiceType.Tax)
                    End If
                    ' Partner kód
                    If customerCode <> Nothing Then
                        worksheet.Cells(SubTableRowIndex(type), 10).value = customerCode
                    End If
                    ' Bejegyzés sor EKAER szám
                    worksheet.Cells(SubTableRowIndex(type), 13).value = rowNumber
                    ' Mezőszám 1
                    If fieldNumber1 <> Nothing Then
                        Select Case type
                            Case TableType.Supplier
                                ' Supplier field numbers are passed through TruncateSupplierNumber
                                ' before being written.
                                worksheet.Cells(SubTableRowIndex(type), 1).value = TruncateSupplierNumber(fieldNumber1)
                            Case Else
                                worksheet.Cells(SubTableRowIndex(type), 1).value = fieldNumber1
                        End Select
                    End If
                    ' Kiadási bizonylatlista
                    worksheet.cells(SubTableRowIndex(type), 14).value = rowId
                    ' On the supplier sheet, rowId and DummyText sit one column further right than
                    ' on the invoice sheet, in columns 14 and 15 instead of 13 and 14.
                    worksheet.cells(SubTableRowIndex(type), 15).value = DummyText
                    ' Következő bejegyzés sor megnövelése egyel
                    SubTableRowIndex(type) += 1
                End If
        End Select
        ' This drops only the local reference to the COM worksheet. Nothing here closes or saves
        ' the workbook.
        worksheet = Nothing
    End Sub

#End Region

End Class
