' Exports bookkeeping records to Excel and saves one CSV file per entry in WorkbookNames. The base
' class drives the export by calling the overridden hooks. BeforeSending starts Excel, adds one
' single-sheet workbook per name, writes the headers and resets the row counters. AfterSaving and
' AfterVatSaving write each record's rows to the invoice, supplier or cash-receipt table, chosen
' by record type. BeforeSaving and OnEndSaving adjust detail amounts in between. AfterSending
' saves and closes everything, while OnException discards the workbooks; all of these share the
' Excel instance, the row-index arrays and OldSorszam.
Partial Public Class BookkeepingSendingExcel
    Inherits BookkeepingSending

    ''' <summary>
    ''' Pairs a cell text with an optional number format; both properties are returned as Object.
    ''' </summary>
    Private Structure Column
        Dim _Text As String
        Dim _Format As String
        Public ReadOnly Property Text() As Object
            Get
                Return _Text
            End Get
        End Property
        Public ReadOnly Property Format() As Object
            Get
                Return _Format
            End Get
        End Property

        Sub New(ByVal Text As String, ByVal Format As String)
            _Text = Text
            _Format = Format
        End Sub
        ''' <summary>
        ''' A column built from text alone gets an empty format.
        ''' </summary>
        Sub New(ByVal Text As String)
            Me.New(Text, "")
        End Sub
    End Structure
    
    ''' <summary>
    ''' The numbers match the OldSorszam slots that AfterSaving fills for invoice (1), supplier (2)
    ''' and cash receipt (3).
    ''' </summary>
    Private Enum TableType
        Invoice = 1
        Supplier = 2
        CashReceipt = 3
        BankRecord = 4
        ChangeOwnerInventory = 5
    End Enum

    ''' <summary>
    ''' Sums the HUF amounts of one record's detail rows in OsszegHUFSum. When the record ends (last
    ''' item, or ActualId differs from old_Id), the leftover Osszeg minus the sum is added to the
    ''' last written detail row. For example, Osszeg 100 with detail amounts 33.3, 33.3 and 33.3
    ''' adds 0.1 to column 11.
    ''' </summary>
    Private Sub DetailPriceCorrection(ByVal type As Integer, ByVal isLastItem As Boolean)
        Select Case type
            Case 0, 1, 4, 5
                If Not isFirstItem Then
                    If isLastItem OrElse old_Id <> ActualId Then
                        OsszegHUFSum += GetDetailOsszegHUF(False)

                        Select Case type
                            Case 1, 5
                                With Excel.Workbooks(GetWorksheetIndex(TableType.Invoice) + 1).Worksheets(1)
                                    ' SubTableRowIndex points at the next free row, so minus one
                                    ' is the detail row just written.
                                    .cells(SubTableRowIndex(1) - 1, 11).value += Osszeg - OsszegHUFSum
                                End With
                            Case 3, 14
                                With Excel.Workbooks(GetWorksheetIndex(TableType.Supplier) + 1).Worksheets(1)
                                    .cells(SubTableRowIndex(1) - 1, 11).value += Osszeg - OsszegHUFSum
                                End With
                        End Select

                        ' Resetting here starts the next record's total from zero.
                        OsszegHUFSum = 0
                        Exit Sub
                    End If
                End If
                OsszegHUFSum += GetDetailOsszegHUF()
        End Select

    End Sub

    Private Sub DetailPriceCorrection(ByVal type As Integer)
        DetailPriceCorrection(type, False)
    End Sub

    ''' <summary>
    ''' The target row is one or two below rowIndex, depending on kedveztarol. The discount moves
    ''' columns 2, 9 and 11 toward zero according to the sign of column 9: 500 becomes 450 and -500
    ''' becomes -450 for a discount of 50.
    ''' </summary>
    Protected Overrides Sub AddDiscountToDetailPrice(ByVal type As Integer)

        Dim MainRowIndex As Integer
        If kedveztarol <> 0 Then
            MainRowIndex = rowIndex + 1
        Else
            MainRowIndex = rowIndex + 2
        End If

        Select Case type
            Case 0, 1, 4, 5, 15
                ' Workbooks is 1-based in Excel's object model, hence the +1 on the index.
                If Excel.Workbooks(GetWorksheetIndex(TableType.Invoice) + 1).Worksheets(1).cells(MainRowIndex, 9).value > 0 Then
                    Excel.Workbooks(GetWorksheetIndex(TableType.Invoice) + 1).Worksheets(1).cells(MainRowIndex, 2).value -= kedvezmeny
                    Excel.Workbooks(GetWorksheetIndex(TableType.Invoice) + 1).Worksheets(1).cells(MainRowIndex, 9).value -= kedvezmeny
                    Excel.Workbooks(GetWorksheetIndex(TableType.Invoice) + 1).Worksheets(1).cells(MainRowIndex, 11).value -= kedvezmeny
                Else

                    Excel.Workbooks(GetWorksheetIndex(TableType.Invoice) + 1).Worksheets(1).cells(MainRowIndex, 2).value += kedvezmeny
                    Excel.Workbooks(GetWorksheetIndex(TableType.Invoice) + 1).Worksheets(1).cells(MainRowIndex, 9).value += kedvezmeny
                    Excel.Workbooks(GetWorksheetIndex(TableType.Invoice) + 1).Worksheets(1).cells(MainRowIndex, 11).value += kedvezmeny
                End If
        End Select

    End Sub

    Protected Overrides Sub BeforeSaving(ByVal type As Integer)
        MyBase.BeforeSaving(type)
        DetailPriceCorrection(type)
    End Sub

    Protected Overrides Sub OnEndSaving(ByVal type As Integer)
        MyBase.OnEndSaving(type)
        ' Passing True makes the final record's rounding difference get written before the export
        ' ends.
        DetailPriceCorrection(type, True)
    End Sub

    Protected Overrides Sub BeforeSending()
        OldSorszam(1) = 0

        ' Every workbook gets a single sheet, so Worksheets(1) is the whole table elsewhere.
        Excel = New Excel.ApplicationClass
        Excel.SheetsInNewWorkbook = 1

        ' Workbook positions follow the order of WorkbookNames, which AfterSending relies on when
        ' naming the files.
        For Each FileName As String In WorkbookNames
            Excel.Workbooks.Add()
        Next

        WriteInvoiceTableHeader()
        WriteSupplierTableHeader()
        WriteCashReceiptTableHeader()

        ' Row 1 holds the headers just written, so data starts at row 2; slot 0 is left untouched.
        For i As Integer = 1 To TableRowIndex.Length - 1
            TableRowIndex(i) = 2
        Next
        For i As Integer = 1 To SubTableRowIndex.Length - 1
            SubTableRowIndex(i) = 2
        Next
    End Sub

    Protected Overrides Sub AfterSending()
        Dim i As Integer
        Try
            i = 0
            For Each FileName As String In WorkbookNames
                i += 1
                Excel.Workbooks(i).Worksheets(1).Columns.AutoFit()
            Next
            ' Alerts are off so that SaveAs overwrites existing CSV files without prompting.
            Excel.DisplayAlerts = False
            i = 0
            For Each BookName As String In WorkbookNames
                i += 1
                Excel.Workbooks(i).SaveAs(Filename:=FileName & BookName & ".csv", FileFormat:=Global.Excel.XlFileFormat.xlCSVMSDOS)
            Next
        Finally
            i = 0
            For Each Filename As String In WorkbookNames
                i += 1
                ' Closing shifts the remaining workbooks down, so closing index 1 once per name
                ' closes them all.
                Excel.Workbooks(1).Close()
            Next

            Excel.DisplayAlerts = True
            Excel.Quit()
            Excel = Nothing
            ' Collect releases the dropped COM references so the Excel process can exit.
            System.GC.Collect()
        End Try
    End Sub

    Protected Overrides Sub AfterSaving(ByVal Type As Integer)
        Select Case Type
            Case 0, 1, 4, 5, 12
                WriteMainTableData(TableType.Invoice)
                WriteSubTableData(TableType.Invoice)
                ' Convert.ToInt32 throws if dinsz is not numeric, so the table rows are already
                ' written by then.
                OldSorszam(1) = Convert.ToInt32(dinsz)
            Case 2, 3, 13, 14
                WriteMainTableData(TableType.Supplier)
                WriteSubTableData(TableType.Supplier)
                OldSorszam(2) = Convert.ToInt32(dinsz)
            Case 6, 7, 8, 9, 10, 11
                WriteMainTableData(TableType.CashReceipt)
                WriteSubTableData(TableType.CashReceipt)
                OldSorszam(3) = Convert.ToInt32(dinsz)
        End Select
    End Sub

    Protected Overrides Sub AfterVatSaving(ByVal type As Integer)
        Select Case type
            Case 0, 1, 4, 5
                WriteVat(TableType.Invoice)
                ' CInt rounds a fractional dall to the nearest integer, with halves going to the
                ' even number.
                OldSorszam(1) = CInt(dall)
        End Select
    End Sub

    ''' <summary>
    ''' Returns False in both branches, because falling off the end yields the Boolean default; open
    ''' workbooks are closed without saving.
    ''' </summary>
    Protected Overrides Function OnException(ByVal ex As System.Exception) As Boolean
        If Excel IsNot Nothing Then
            For Each Book As Excel.Workbook In Excel.Workbooks
                Book.Close(False)
            Next

            Excel.DisplayAlerts = True
            Excel.Quit()
            Excel = Nothing
            System.GC.Collect()

            Return False
        End If
    End Function

End Class
