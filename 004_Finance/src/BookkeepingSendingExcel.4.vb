' Writes one row of an Excel sub-table for the invoice, supplier or cash-receipt sheet from the
' field values held on the object, then calls InsertTaxRow, InsertSzervizRow and InsertVatRow.
' Each table has its own next-row counter in SubTableRowIndex. Cells are written at that row
' first, and the counter moves on only when at least one qualifying field was found. A row without
' one is therefore overwritten by the next call, while the three insert calls always run after the
' counter has been settled.
Partial Public Class BookkeepingSendingExcel
    Inherits BookkeepingSending
    ''' <summary>
    ''' hasData decides whether the row is kept. Only some optional fields set it, so mandatory
    ''' cells such as amounts and q are written even for rows that will later be overwritten.
    ''' </summary>
    Private Sub WriteSubTableData(ByVal sheetType As TableType)
        Dim hasData As Boolean = False
        ' The index from GetWorksheetIndex is offset by one because the Excel Workbooks collection
        ' is 1-based. Each table type lives in the first worksheet of its own workbook.
        With Me.Excel.Workbooks(GetWorksheetIndex(sheetType) + 1).Worksheets(1)
            Select Case sheetType
                Case TableType.Invoice
                    'Alapok
                    If Not j = 0 AndAlso Not ag = 0 Then
                        ' With OnlyRegFeeOnQUALARA set, the row is skipped only when actualRow exists,
                        ' its pay mode id is 5 and its ft id is nonzero.
                        If Not OnlyRegFeeOnQUALARA OrElse _
                            (actualRow Is Nothing OrElse _
                             actualRow("inv_paymode_UniId") <> 5 OrElse _
                             actualRow("invdet_ft_UniId") = 0) Then

                            ' IIf evaluates both branches before choosing one. When aw is nonzero
                            ' and the country type is EU, column 2 gets ag - aw - bj, for example
                            ' 1000 - 200 - 50 = 750. In every other case it gets j.
                            .Cells(SubTableRowIndex(sheetType), 2).value = IIf(aw <> 0 AndAlso aw <> 0 AndAlso RealservCountryType = RealizeServiceCountryType.EU, ag - aw - bj, j)
                            ' In VB, comparing with Nothing tests for the type's default value, so
                            ' zero numbers and empty strings count as missing here and do not set
                            ' hasData.
                            If Not k = Nothing Then
                                .Cells(SubTableRowIndex(sheetType), 3).value = k
                                hasData = True
                            End If
                            If Not l = Nothing Then
                                .Cells(SubTableRowIndex(sheetType), 4).value = l
                                hasData = True
                            End If
                            .Cells(SubTableRowIndex(sheetType), 5).value = m
                            If Not ae = Nothing Then
                                .Cells(SubTableRowIndex(sheetType), 6).value = GetVatMapping(ae)
                                hasData = True
                            End If

                            If Not r = Nothing Then
                                .Cells(SubTableRowIndex(sheetType), 7).value = r
                                hasData = True
                            End If
                            If Not t = Nothing Then
                                .Cells(SubTableRowIndex(sheetType), 8).value = t
                                hasData = True
                            End If

                            .cells(SubTableRowIndex(sheetType), 9).value = GetDetailOsszeg()
                            If Not ax = Nothing Then
                                .cells(SubTableRowIndex(sheetType), 10).value = ax
                                hasData = True
                            End If
                            ' When type is 12, column 11 takes ag directly instead of the value
                            ' from GetDetailOsszegHUF.
                            If type = 12 Then
                                .cells(SubTableRowIndex(sheetType), 11).value = ag
                            Else
                                .cells(SubTableRowIndex(sheetType), 11).value = GetDetailOsszegHUF()
                            End If
                            .cells(SubTableRowIndex(sheetType), 12).value = q

                            ' Column 1, the row id and DummyText are added only to kept rows, so a
                            ' discarded row leaves those cells empty until the next call fills the
                            ' same row.
                            If hasData Then
                                If Not b = Nothing Then .Cells(SubTableRowIndex(sheetType), 1).value = b
                                .cells(SubTableRowIndex(sheetType), 13).value = rowId
                                .cells(SubTableRowIndex(sheetType), 14).value = DummyText
                            End If
                        End If
                    End If

                Case TableType.Supplier
                    ' In the detailed layout, hasData is set unconditionally just below, so every
                    ' detailed supplier row advances the counter even when ai and all the optional
                    ' fields are empty.
                    If Detailed Then
                        If Not ai = 0 Then
                            hasData = True
                            .Cells(SubTableRowIndex(sheetType), 2).value = ai - GetBspTax()
                        End If
                        hasData = True
                        .Cells(SubTableRowIndex(sheetType), 3).value = ak
                        If Not EAFAAzon = Nothing Then
                            hasData = True
                            .Cells(SubTableRowIndex(sheetType), 4).value = GetVatMapping(EAFAAzon)
                        End If
                        If Not ah = Nothing Then
                            hasData = True
                            .Cells(SubTableRowIndex(sheetType), 5).value = ah
                        End If
                        If Not am = Nothing Then
                            hasData = True
                            .Cells(SubTableRowIndex(sheetType), 6).value = am
                        End If
                        If Not an = Nothing Then
                            hasData = True
                            .Cells(SubTableRowIndex(sheetType), 7).value = an
                        End If
                        ' Columns 8 and 11 are filled only when ai is nonzero. With ai = 1000, ak
                        ' = 270 and a BSP tax of 0, column 2 gets 1000 and column 8 gets 1270.
                        If Not ai = 0 Then
                            .Cells(SubTableRowIndex(sheetType), 8).value = ai + ak - GetBspTax()
                        End If
                        If Not ai = 0 Then
                            .Cells(SubTableRowIndex(sheetType), 11).value = GetDetailOsszegHUF()
                        End If
                        If Not t = Nothing Then
                            .cells(SubTableRowIndex(sheetType), 12).value = t
                        End If
                    Else
                        ' This is written even when none of EAFAAzon, g, f or v is set. In that case the
                        ' row index stays put and the cell is overwritten later.
                        .Cells(SubTableRowIndex(sheetType), 2).value = j - GetBspTax()
                        .Cells(SubTableRowIndex(sheetType), 3).value = m
                        If Not EAFAAzon = Nothing Then
                            hasData = True
                            .Cells(SubTableRowIndex(sheetType), 4).value = GetVatMapping(EAFAAzon)
                        End If
                        If Not g = Nothing Then
                            hasData = True
                            .Cells(SubTableRowIndex(sheetType), 5).value = g
                        End If
                        If Not f = Nothing Then
                            hasData = True
                            .Cells(SubTableRowIndex(sheetType), 6).value = f
                        End If
                        If Not v = Nothing Then
                            hasData = True
                            .Cells(SubTableRowIndex(sheetType), 7).value = v
                        End If
                        .Cells(SubTableRowIndex(sheetType), 8).value = j + m - GetBspTax()
                        ' Math.Round with one argument rounds halves to the nearest even number.
                        ' With j = 100, m = 27, BSP tax 0 and q = 2.5, the value 317.5 becomes
                        ' 318, and 316.5 would become 316.
                        .Cells(SubTableRowIndex(sheetType), 11).value = System.Math.Round((j + m - GetBspTax()) * q)
                        If Not t = Nothing Then
                            .cells(SubTableRowIndex(sheetType), 12).value = t
                        End If
                    End If
                    ' Columns 9, 10 and 13 are shared by both supplier layouts. They are written
                    ' before the hasData check, so they are set even on rows that will be
                    ' overwritten.
                    If Not k = Nothing Then
                        .Cells(SubTableRowIndex(sheetType), 9).value = k
                    End If
                    If Not l = Nothing Then
                        .Cells(SubTableRowIndex(sheetType), 10).value = l
                    End If
                    .Cells(SubTableRowIndex(sheetType), 13).value = q
                    If hasData Then
                        If Not b = Nothing Then
                            Select Case sheetType
                                Case TableType.Supplier
                                    ' Supplier rows store the value from TruncateSupplierNumber
                                    ' rather than b itself in column 1.
                                    .Cells(SubTableRowIndex(sheetType), 1).value = TruncateSupplierNumber(b)
                                Case Else
                                    .Cells(SubTableRowIndex(sheetType), 1).value = b
                            End Select
                        End If

                        .cells(SubTableRowIndex(sheetType), 14).value = rowId
                        .cells(SubTableRowIndex(sheetType), 15).value = DummyText
                    End If
                Case TableType.CashReceipt
                    Dim adat() As Decimal = {c, Osszeg2, Osszeg3}
                    Dim date1() As String = {x, y, z}
                    .cells(SubTableRowIndex(sheetType), 2).value = c
                    ' Only a non-empty x marks a cash-receipt row as kept. Columns 2, 4, 5 and 6
                    ' are written regardless.
                    If Not x = Nothing AndAlso x <> "" Then
                        hasData = True
                        .cells(SubTableRowIndex(sheetType), 3).value = x
                    End If
                    If Not w = Nothing Then
                        .cells(SubTableRowIndex(sheetType), 4).value = w
                    End If
                    If Not bg = 0 Then
                        .cells(SubTableRowIndex(sheetType), 5).value = bg
                    End If
                    .cells(SubTableRowIndex(sheetType), 6).value = q
                    If hasData Then
                        If Not b = Nothing Then
                            .Cells(SubTableRowIndex(sheetType), 1).value = b
                        End If
                        .cells(SubTableRowIndex(sheetType), 7).value = rowId
                        .cells(SubTableRowIndex(sheetType), 8).value = DummyText
                    End If
            End Select
            ' This is the only place where the counter advances, and at most once per call,
            ' whichever table was filled.
            If hasData Then SubTableRowIndex(sheetType) += 1
        End With
        ' These run on every call, after the counter update and in this fixed order, whether or
        ' not the data row was kept.
        InsertTaxRow(sheetType)
        InsertSzervizRow(sheetType)
        InsertVatRow(sheetType)
    End Sub

End Class
