''' <summary>
''' Exports bookkeeping documents into three Excel workbooks through COM automation: invoice header
''' rows, invoice item, fee and VAT rows, and cash receipt rows. BeforeSending must run before any
''' row is written, because it starts Excel, creates the workbooks in WorkbookNames order and writes
''' the invoice header rows. AfterSaving and AfterVatSaving then append rows for the current
''' document held in the base class fields. AfterSending saves each workbook as an .xls file under
''' FileName and quits Excel, while OnException closes everything without saving. The TableType
''' value picks both the workbook, via GetWorksheetIndex, and the slot in the row counters and
''' OldSorszam, which together keep one main row per document.
''' </summary>
Public Class BookkeepingSendingDradeBex
    Inherits BookkeepingSending

    ''' <summary>
    ''' IsRowEmpty inspects columns 1 through this count only, so data beyond column 23 does not
    ''' make a row count as filled.
    ''' </summary>
    Private Const ColumnNumber As Integer = 23

    ''' <summary>
    ''' The order matters: the workbook at position n (1-based) is saved under the nth name, so
    ''' invoice main rows go to the first name, invoice lines to the second and cash receipts to the
    ''' third.
    ''' </summary>
    Private WorkbookNames() As String = New String() {"vevo", "vevotetel", "bizonylatok"}

    Private Excel As Excel.Application
    ''' <summary>
    ''' Next sheet row to write for each main table, indexed by TableType value (1..3); slot 0 is
    ''' never used.
    ''' </summary>
    Private TableRowIndex(3) As Integer
    ''' <summary>
    ''' Next row on the line sheet that follows each main table's workbook; only the invoice slot is
    ''' advanced by the code here.
    ''' </summary>
    Private SubTableRowIndex(3) As Integer

    ''' <summary>
    ''' Last document id given a main row, per TableType; WriteMainTableData compares against it so
    ''' a document with several item rows still produces just one main row.
    ''' </summary>
    Private OldSorszam(4) As Integer

    ' The document being written: its number, header and line fields.
    Private Irsz, Telepules, Utca As String
    ' A main row is the document's (its id, partner code and name, booking, position, dates, payment mode), as the base
    ' model holds them.
    Private ReadOnly Property SorszamErtek() As Integer
        Get
            Return actualId
        End Get
    End Property
    Private ReadOnly Property PaymodeId() As Integer
        Get
            Return inv_paymode_UniId
        End Get
    End Property
    Private ReadOnly Property VevoKod() As String
        Get
            Return s
        End Get
    End Property
    Private ReadOnly Property Vevonev() As String
        Get
            Return a
        End Get
    End Property
    Private ReadOnly Property FoglalasSzam() As String
        Get
            Return f
        End Get
    End Property
    Private ReadOnly Property PoziciósSzam() As String
        Get
            Return g
        End Get
    End Property
    Private ReadOnly Property Kiallitas() As Date
        Get
            Return i
        End Get
    End Property
    Private ReadOnly Property Hataridő() As Date
        Get
            Return Hataridm_dt
        End Get
    End Property
    Private ÁFAAláVetTarkenység As String
    Private Kedvezmenyszazalek As Decimal
    ' An item row is the item's (its document's id, its VAT code in the AFAKOR column, its gross and VAT), as the base
    ' model holds them.
    Private ReadOnly Property AzonositoSzam() As String
        Get
            Return CStr(actualId)
        End Get
    End Property
    Private ReadOnly Property CikkSorszam() As String
        Get
            Return AFAKod
        End Get
    End Property
    Private ReadOnly Property NetAr() As Decimal
        Get
            Return FizetendoOsszeg
        End Get
    End Property
    Private ReadOnly Property AFA1() As Decimal
        Get
            Return VATPrice
        End Get
    End Property
    ' A VAT row's VAT amount is the one SaveInvoiceVat reads with its VAT code and rate.
    Private ReadOnly Property AFA2() As Decimal
        Get
            Return LastPriceVatvalue
        End Get
    End Property

    ''' <summary>
    ''' A format of "@" sets the whole column to Excel's text format, so values such as document
    ''' numbers and postal codes keep their leading zeros instead of being turned into numbers.
    ''' </summary>
    Private InvoiceMainTableHeaders() As Column = New Column() {New Column("VSA"), _
     New Column("BSZ", "@"), _
     New Column("FIZMOD"), _
     New Column("TDAT"), _
     New Column("DAT"), _
     New Column("FHAT"), _
     New Column("VEVOKOD"), _
     New Column("IRSZ", "@"), _
     New Column("TELEP"), _
     New Column("UTCA"), _
     New Column("STORNO"), _
     New Column("EBSZ", "@")}
    Private InvoiceSubTableHeaders() As Column = New Column() {New Column("SZAZ", "@"), _
     New Column("AFAKOR", "@"), _
     New Column("ALAP"), _
     New Column("AFA"), _
     New Column("KEDVEZM", "@"), _
     New Column("JOGCIM")}
    Private CashReceiptMainTableHeaders() As Column = New Column() {New Column("NEV"), _
     New Column("SORSZAM", "@"), _
     New Column("OSSZEG"), _
     New Column("FOGLALASSZAM", "@"), _
     New Column("POZICIOSZAM", "@"), _
     New Column("TELJESITES DATUMA"), _
     New Column("KIALLITAS DATUMA"), _
     New Column("MEGJEGYZES"), _
     New Column("PENZTARKOD"), _
     New Column("FIZMOD"), _
     New Column("HIVATKOZAS", "@")}

    ''' <summary>
    ''' One header cell: its caption and the NumberFormat applied to its entire column by
    ''' WriteInvoiceTableHeader.
    ''' </summary>
    Private Structure Column
        Public _text As String
        Public _format As String
        Public ReadOnly Property Text() As Object
            Get
                Return Me._text
            End Get
        End Property
        Public ReadOnly Property Format() As Object
            Get
                Return Me._format
            End Get
        End Property
        Public Sub New(ByVal Text As String, ByVal Format As String)
            _text = Text
            _format = Format
        End Sub
        Public Sub New(ByVal Text As String)
            Me.New(Text, "")
        End Sub
    End Structure
    ''' <summary>
    ''' Each ArrayList element is a whole Column array; the constructor stores only the invoice
    ''' arrays, at index 0, which is where WriteInvoiceTableHeader reads them.
    ''' </summary>
    Private MainTableHeaders As New ArrayList
    Private SubTableHeaders As New ArrayList
    ''' <summary>
    ''' The values double as array indices into the row counters and OldSorszam, and, through
    ''' GetWorksheetIndex, as workbook positions.
    ''' </summary>
    Private Enum TableType
        Invoice = 1
        Supplier = 2
        CashReceipt = 3
    End Enum

    Public Sub New(ByVal DirName As String, ByRef Connection As SqlClient.SqlConnection, ByRef DS As BookkeepingDS, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal bookkeep_UniId As Integer)
        MyBase.New(DirName, Connection, DS, DateFrom, DateTo, bookkeep_UniId)

        Dim Month As String = CaltaVik.Globals.FillNumberWithZero(DateTo.Month, 2)
        Dim Year As String = DateTo.Year.ToString.Remove(0, 2)

        ' Only the directory and a trailing separator are kept; AfterSending appends each workbook
        ' name and ".xls" to this.
        FileName = IO.Path.Combine(IO.Directory.GetCurrentDirectory, DirName) & IO.Path.DirectorySeparatorChar

        MainTableHeaders.Add(InvoiceMainTableHeaders)
        SubTableHeaders.Add(InvoiceSubTableHeaders)
    End Sub

    ''' <summary>
    ''' Maps the payment mode id to its short label; ids 0 and anything outside 1..10 fall through
    ''' and the function returns Nothing.
    ''' </summary>
    Private Function GetFizetesiModNev() As String
        Select Case Me.PaymodeId
            Case 0
            Case 1
                Return "KP"
            Case 2
                Return "Átut"
            Case 3
                Return "Utal"
            Case 4
                Return "HK"
            Case 5
                Return "HKCRS"
            Case 6
                Return "Csekk"
            Case 7
                Return "Barter"
            Case 8
                Return "PÜRNI"
            Case 9
                Return "HKFP"
            Case 10
                Return "KPTR"
        End Select
    End Function

    ''' <summary>
    ''' Returns False at the first of columns 1..ColumnNumber whose value differs from an empty
    ''' string, and True only after all of them have been checked.
    ''' </summary>
    Private Function IsRowEmpty(ByVal Cells As Excel.Range, ByVal RowIndex As Integer) As Boolean
        Dim ColIndex As Integer
        For ColIndex = 1 To ColumnNumber
            If Cells(RowIndex, ColIndex).value <> "" Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' Counts rows from row 1 down to the first empty one: a header row, five filled rows and then
    ''' a blank row give 6.
    ''' </summary>
    Private Function CountNonEmpty(ByVal WorkSheet As Excel.Worksheet) As Integer
        Dim Count As Integer = 0
        Dim RowIndex As Integer
        For RowIndex = 1 To WorkSheet.Rows.Count
            If Not IsRowEmpty(WorkSheet.Cells, RowIndex) Then _
             Count += 1 Else Return Count
        Next
        Return Count
    End Function

    ''' <summary>
    ''' Ordinal of the main row last written (its sheet row minus the header row), so the first
    ''' invoice at sheet row 2 gets 1; WriteVat copies it into column 12 of the VAT rows. It is not
    ''' changed when a repeated document skips its main row.
    ''' </summary>
    Dim rowId As Integer
    ''' <summary>
    ''' Returns a workbook position, not a sheet: invoice lines live in the next workbook (index +
    ''' 1); types without a case get the Integer default.
    ''' </summary>
    Private Function GetWorksheetIndex(ByVal Type As TableType) As Integer
        Select Case Type
            Case TableType.Invoice
                Return 1
            Case TableType.CashReceipt
                Return 3
        End Select
    End Function

    ''' <summary>
    ''' Row 1 of the first workbook gets the main captions and row 1 of the second the line
    ''' captions; every column's number format is set for the whole column at the same time.
    ''' </summary>
    Private Sub WriteInvoiceTableHeader()
        Dim WorkSheet As Object = Excel.Workbooks.Item(GetWorksheetIndex(TableType.Invoice)).Worksheets.Item(1)
        Dim ColId As Integer = 1
        Dim Current As Column
        For Each Current In Me.MainTableHeaders.Item(0)
            WorkSheet.Cells.Item(1, ColId) = Current.Text
            WorkSheet.Columns.Item(ColId).NumberFormat = Current.Format
            ColId += 1
        Next
        WorkSheet = Excel.Workbooks.Item(GetWorksheetIndex(TableType.Invoice) + 1).Worksheets.Item(1)
        ColId = 1
        For Each Current In Me.SubTableHeaders.Item(0)
            WorkSheet.Cells.Item(1, ColId) = Current.Text
            WorkSheet.Columns.Item(ColId).NumberFormat = Current.Format
            ColId += 1
        Next
    End Sub

    Private Sub WriteMainTableData(ByVal Type As TableType)
        Dim WorkSheet As Object = Excel.Workbooks.Item(GetWorksheetIndex(Type)).Worksheets.Item(1)

        ' Repeated item rows of the same document stop here, so only the first of them writes the
        ' main row and moves TableRowIndex.
        If SorszamErtek = OldSorszam(Type) Then Exit Sub

        If Type = TableType.Invoice Or Type = TableType.Supplier Then
            ' Comparing with Nothing skips empty strings, zero numbers and Date.MinValue alike, so
            ' such values leave their cell blank.
            If VevoKod <> Nothing Then WorkSheet.Cells.Item(TableRowIndex(Type), 1).value = VevoKod
            If Sorszam <> Nothing Then WorkSheet.Cells.Item(TableRowIndex(Type), 2).value = Sorszam
            If Me.FizetesiModNev <> Nothing Then WorkSheet.Cells.Item(TableRowIndex(Type), 3).value = GetFizetesiModNev()
            If Teljesites <> Nothing Then WorkSheet.Cells.Item(TableRowIndex(Type), 4).value = Teljesites
            If Kiallitas <> Nothing Then WorkSheet.Cells.Item(TableRowIndex(Type), 5).value = Kiallitas
            If Hataridő <> Nothing Then WorkSheet.Cells.Item(TableRowIndex(Type), 6).value = Hataridő
            ' Uncommented 2012.06.18
            If Irsz = "" OrElse Irsz = Nothing Then
                ' Each address field is read from actualRow only while it is still empty or
                ' Nothing; since these are class fields, a value once set is kept for later rows.
                If Not Me.actualRow Is Nothing AndAlso Not IsDBNull(Me.actualRow("inv_PostCode")) Then Irsz = Me.actualRow("inv_PostCode")
            End If

            If Telepules = "" OrElse Telepules = Nothing Then
                If Not Me.actualRow Is Nothing AndAlso Not IsDBNull(Me.actualRow("inv_City")) Then Telepules = Me.actualRow("inv_City")
            End If
            If Utca = "" OrElse Utca = Nothing Then
                If Not Me.actualRow Is Nothing AndAlso Not IsDBNull(Me.actualRow("inv_Address")) Then Utca = Me.actualRow("inv_Address")
            End If

            If Vevonev <> Nothing Then WorkSheet.Cells.Item(TableRowIndex(Type), 7).value = Vevonev
            If Irsz <> Nothing Then WorkSheet.Cells.Item(TableRowIndex(Type), 8).value = Irsz
            If Telepules <> Nothing Then WorkSheet.Cells.Item(TableRowIndex(Type), 9).value = Telepules
            If Utca <> Nothing Then WorkSheet.Cells.Item(TableRowIndex(Type), 10).value = Utca
            ' End of Uncommented 2012.06.18
            If Storno Then WorkSheet.Cells.Item(TableRowIndex(Type), 11).value = "S"
            If Storno AndAlso EredetiSorszam <> Nothing Then WorkSheet.Cells.Item(TableRowIndex(Type), 12).value = EredetiSorszam
        ElseIf Type = TableType.CashReceipt Then
            If VevoKod <> Nothing Then WorkSheet.Cells.Item(TableRowIndex(Type), 1).value = VevoKod
            If Sorszam <> Nothing Then WorkSheet.Cells.Item(TableRowIndex(Type), 2).value = Sorszam
            If Osszeg <> Nothing Then WorkSheet.Cells.Item(TableRowIndex(Type), 3).value = Osszeg
            If FoglalasSzam <> Nothing Then WorkSheet.Cells.Item(TableRowIndex(Type), 4).value = FoglalasSzam
            If PoziciósSzam <> Nothing Then WorkSheet.Cells.Item(TableRowIndex(Type), 5).value = PoziciósSzam
            If Teljesites <> Nothing Then WorkSheet.Cells.Item(TableRowIndex(Type), 6).value = Teljesites
            If Kiallitas <> Nothing Then WorkSheet.Cells.Item(TableRowIndex(Type), 7).value = Kiallitas
            If Megjegyzes <> Nothing Then WorkSheet.Cells.Item(TableRowIndex(Type), 8).value = Megjegyzes
            If Penztarkod <> Nothing Then WorkSheet.Cells.Item(TableRowIndex(Type), 9).value = Penztarkod
            If FizetesiModNev <> Nothing Then WorkSheet.Cells.Item(TableRowIndex(Type), 10).value = Me.FizetesiModNev
            ' Me.type is the instance member, not the Type parameter; VB names ignore case, so the
            ' Me qualifier is what selects it.
            If GetHivatkozasiszam(Me.type) <> Nothing Then WorkSheet.Cells.Item(TableRowIndex(Type), 11).value = GetHivatkozasiszam(Me.type)
        End If

        ' rowId is captured before the increment so it refers to the row just written.
        rowId = TableRowIndex(Type) - 1
        TableRowIndex(Type) += 1
    End Sub

    ''' <summary>
    ''' Writes the item row, then always goes on to the fee, service and VAT rows; an Exit Select
    ''' inside the Case only drops the item row itself.
    ''' </summary>
    Private Sub WriteSubTableData(ByVal Type As TableType)
        Dim IsWrittenRow As Boolean = False
        Dim WorkSheet As Object = Excel.Workbooks.Item(GetWorksheetIndex(Type) + 1).Worksheets.Item(1)
        Select Case Type
            Case TableType.Invoice
                ' A zero net amount means there is no item row to write.
                If NetAr = Nothing OrElse AzonositoSzam = Nothing Then Exit Select
                ' If RegFeeQUALARA = false and Paymode is QUALARA and item FT is something like Registration Fee
                ' then it is ot needed to write the row  (2010.10.21)
                If OnlyRegFeeOnQUALARA AndAlso Not (Me.actualRow Is Nothing) Then
                    ' Payment mode 5 is "HKCRS" in GetFizetesiModNev; with OnlyRegFeeOnQUALARA set,
                    ' only lines with fee type 0 are kept.
                    If actualRow("inv_paymode_UniId") = 5 AndAlso Not actualRow("invdet_ft_UniId") = 0 Then
                        ' With OnlyRegFeeOnQUALARA set, a mode 5 document keeps only fee type 0
                        ' item rows; the tax row has its own check, and InsertVatRow applies the
                        ' same test as here.
                        Exit Select
                    End If
                End If

                WorkSheet.Cells.Item(Me.SubTableRowIndex(Type), 1).value = Sorszam
                ' Only a non-empty VAT code counts the row as written; without one, the cells
                ' filled here stay on the same row and are overwritten by the next write.
                If CikkSorszam <> Nothing Then WorkSheet.Cells.Item(Me.SubTableRowIndex(Type), 2).value = CikkSorszam : IsWrittenRow = True
                ' A gross of 1270 with 270 VAT gives a base of 1000; when the VAT is 0 the full
                ' amount is used as the base.
                WorkSheet.Cells.Item(Me.SubTableRowIndex(Type), 3).value = IIf(AFA1 = 0, NetAr, NetAr - AFA1)

                ' 2010.03.29
                WorkSheet.Cells.Item(Me.SubTableRowIndex(Type), 4).value = Me.Kedvezmenyszazalek
                WorkSheet.Cells.Item(Me.SubTableRowIndex(Type), 6).value = ÁFAAláVetTarkenység
        End Select
        If IsWrittenRow Then Me.SubTableRowIndex(Type) += 1

        Me.InsertTaxRow(Type)
        Me.InsertSzervizRow(Type)
        Me.InsertVatRow(Type)
    End Sub

    ''' <summary>
    ''' Writes one VAT summary row on the invoice line sheet; the row counter moves only when at
    ''' least one conditional column was filled.
    ''' </summary>
    Private Sub WriteVat(ByVal Type As TableType)
        Dim IsWrittenRow As Boolean = False
        Dim WorkSheet As Object = Excel.Workbooks.Item(GetWorksheetIndex(Type) + 1).Worksheets.Item(1)

        Select Case Type
            Case TableType.Invoice
                If Me.AFA1 <> Nothing Then WorkSheet.Cells.Item(Me.SubTableRowIndex(Type), 2).value = Me.AFA1 : IsWrittenRow = True
                If Me.AFAAzon <> Nothing Then WorkSheet.Cells.Item(Me.SubTableRowIndex(Type), 4).value = AFAAzon : IsWrittenRow = True
                If Me.AFA2 <> Nothing Then WorkSheet.Cells.Item(Me.SubTableRowIndex(Type), 5).value = Me.AFA2 : IsWrittenRow = True
                If Me.AfaKulcs2 <> Nothing Then WorkSheet.Cells.Item(Me.SubTableRowIndex(Type), 6).value = AfaKulcs2 : IsWrittenRow = True
                If ÁFAAláVetTarkenység <> Nothing Then WorkSheet.Cells.Item(Me.SubTableRowIndex(Type), 7).value = "Árrés" : IsWrittenRow = True

                If AFA1 <> Nothing Then WorkSheet.cells.Item(Me.SubTableRowIndex(Type), 9).value = Me.AFA1 : IsWrittenRow = True
                ' Column 11 is always set to 0, even when the row is not counted, in which case
                ' the next row written lands on top of it.
                WorkSheet.cells.Item(Me.SubTableRowIndex(Type), 11).value = 0

                If IsWrittenRow Then
                    If Not Sorszam = Nothing Then WorkSheet.Cells.Item(Me.SubTableRowIndex(Type), 1).value = Sorszam
                    ' The document number and main row ordinal are written only for counted rows,
                    ' tying each VAT row to its document.
                    WorkSheet.Cells.Item(Me.SubTableRowIndex(Type), 12).value = rowId
                End If
        End Select
        If IsWrittenRow Then Me.SubTableRowIndex(Type) += 1
    End Sub
    Private Sub InsertTaxRow(ByVal type As TableType)
        Dim WorkSheet As Object = Excel.Workbooks.Item(GetWorksheetIndex(type) + 1).Worksheets.Item(1)

        Select Case type
            Case TableType.Invoice
                ' If RegFeeQUALARA = false and Paymode is QUALARA
                ' then it is ot needed to write the TAX row (2014.09.20)
                If OnlyRegFeeOnQUALARA AndAlso Not (Me.actualRow Is Nothing) Then
                    ' Unlike the item and VAT rows, the fee type is not looked at here: with the
                    ' flag on, no mode 5 document gets a tax row.
                    If actualRow("inv_paymode_UniId") = 5 _
                           Then
                        Exit Select
                    End If
                End If

                ' A zero or missing Tax writes nothing and leaves the counter unchanged.
                If Not Me.Tax = Nothing Then
                    WorkSheet.Cells.Item(Me.SubTableRowIndex(type), 1).value = Sorszam
                    WorkSheet.Cells.Item(Me.SubTableRowIndex(type), 2).value = CikkSorszam
                    WorkSheet.Cells.Item(Me.SubTableRowIndex(type), 3).value = Me.Tax
                    WorkSheet.Cells.Item(Me.SubTableRowIndex(type), 4).value = Me.Kedvezmenyszazalek
                    WorkSheet.Cells.Item(Me.SubTableRowIndex(type), 6).value = "Kiállítási díj"
                    Me.SubTableRowIndex(type) += 1
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Same layout and label as the tax row, but with the Szerviz amount and no payment mode check.
    ''' </summary>
    Private Sub InsertSzervizRow(ByVal type As TableType)
        Dim WorkSheet As Object = Excel.Workbooks.Item(GetWorksheetIndex(type) + 1).Worksheets.Item(1)

        Select Case type
            Case TableType.Invoice
                If Not Me.Szerviz = Nothing Then
                    WorkSheet.Cells.Item(Me.SubTableRowIndex(type), 1).value = Sorszam
                    WorkSheet.Cells.Item(Me.SubTableRowIndex(type), 2).value = CikkSorszam
                    WorkSheet.Cells.Item(Me.SubTableRowIndex(type), 3).value = Me.Szerviz
                    WorkSheet.Cells.Item(Me.SubTableRowIndex(type), 4).value = Me.Kedvezmenyszazalek
                    WorkSheet.Cells.Item(Me.SubTableRowIndex(type), 6).value = "Kiállítási díj"
                    Me.SubTableRowIndex(type) += 1
                End If
        End Select
    End Sub
    Private Sub InsertVatRow(ByVal type As TableType)
        Dim WorkSheet As Object = Excel.Workbooks.Item(GetWorksheetIndex(type) + 1).Worksheets.Item(1)

        Select Case type
            Case TableType.Invoice
                ' Both amounts have to be non-zero before a VAT row is considered.
                If AFA2 = Nothing OrElse AFA1 = Nothing Then Exit Select

                ' If RegFeeQUALARA = false and Paymode is QUALARA and item FT is something like Registration Fee
                ' then it is ot needed to write the VAT1 row (2010.10.21)
                If Not OnlyRegFeeOnQUALARA OrElse Me.actualRow Is Nothing OrElse actualRow("inv_paymode_UniId") <> 5 OrElse actualRow("invdet_ft_UniId") = 0 Then
                    ' The row is written unless all four hold: the flag is on, a row exists, the
                    ' payment mode is 5 and the fee type is not 0.
                    If AFAAzon2 <> Nothing Then WorkSheet.Cells.Item(Me.SubTableRowIndex(type), 2).value = AFAAzon2
                    WorkSheet.Cells.Item(Me.SubTableRowIndex(type), 3).value = AFA1
                    WorkSheet.Cells.Item(Me.SubTableRowIndex(type), 4).value = AFA2
                    If ÁFAAláVetTarkenység <> Nothing Then WorkSheet.Cells.Item(Me.SubTableRowIndex(type), 6).value = ÁFAAláVetTarkenység
                    If Sorszam <> Nothing Then WorkSheet.Cells.Item(Me.SubTableRowIndex(type), 1).value = Sorszam
                    Me.SubTableRowIndex(type) += 1
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Resets per-run state; it has to run before AfterSaving or AfterVatSaving, which use the
    ''' Excel instance and counters it sets up.
    ''' </summary>
    Protected Overrides Sub BeforeSending()
        OldSorszam(TableType.Invoice) = Nothing
        OldSorszam(TableType.CashReceipt) = Nothing

        ' With one sheet per new workbook, every workbook's data lives on Worksheets.Item(1).
        Excel = New Excel.ApplicationClass
        Excel.SheetsInNewWorkbook = 1

        Dim WorkbookName As String
        ' One workbook is added per name, so the count and order of WorkbookNames fix the workbook
        ' positions used everywhere else.
        For Each WorkbookName In WorkbookNames
            Excel.Workbooks.Add()
        Next

        ' Every counter restarts at row 1; the cash receipt workbook has no header, so its rows
        ' start there.
        For i As Integer = 1 To TableRowIndex.Length - 1
            TableRowIndex(i) = 1
        Next

        For i As Integer = 1 To SubTableRowIndex.Length - 1
            SubTableRowIndex(i) = 1
        Next
        ' The invoice workbooks begin with their header rows; their data follows below them.
        WriteInvoiceTableHeader()
        ' Row 1 of both invoice workbooks now holds the captions, so their data begins on row 2.
        TableRowIndex(TableType.Invoice) = 2
        SubTableRowIndex(TableType.Invoice) = 2
    End Sub

    ''' <summary>
    ''' Autofits and saves every workbook, then closes them and quits Excel in the Finally block
    ''' even when saving fails.
    ''' </summary>
    Protected Overrides Sub AfterSending()
        Dim n As Integer
        Try
            n = 0
            Dim WorkbookName As String
            For Each WorkbookName In WorkbookNames
                n += 1
                Excel.Workbooks.Item(n).Worksheets.Item(1).Columns.AutoFit()
            Next

            ' Alerts are off so SaveAs and the later closes run without Excel dialog prompts.
            Excel.DisplayAlerts = False
            n = 0
            For Each WorkbookName In WorkbookNames
                n += 1
                Excel.Workbooks.Item(n).SaveAs(FileName & WorkbookName & ".xls")
            Next
        Finally
            n = 0
            Dim ooS As String
            For Each ooS In WorkbookNames
                n = n + 1
                ' Closing shifts the remaining workbooks down by one, so closing position 1 once
                ' per name closes them all.
                Excel.Workbooks.Item(1).Close()
            Next

            Excel.DisplayAlerts = True
            Excel.Quit()
            Excel = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Type codes 0, 1, 4, 5 and 12 go to the invoice tables and 6 through 11 to the cash receipt
    ''' table; other codes write nothing.
    ''' </summary>
    Protected Overrides Sub AfterSaving(ByVal Type As Integer)
        Select Case Type
            Case 0, TableType.Invoice, 4, 5, 12
                WriteMainTableData(TableType.Invoice)
                WriteSubTableData(TableType.Invoice)
                ' This has to follow WriteMainTableData: it records the id the next call compares
                ' against, and setting it earlier would suppress this document's own main row.
                OldSorszam(TableType.Invoice) = SorszamErtek
            Case 6, 7, 8, 9, 10, 11
                WriteMainTableData(TableType.CashReceipt)
                OldSorszam(TableType.CashReceipt) = SorszamErtek
        End Select
    End Sub
    ''' <summary>
    ''' Type 12 is routed as an invoice in AfterSaving but gets no VAT row here.
    ''' </summary>
    Protected Overrides Sub AfterVatSaving(ByVal type As Integer)
        Select Case type
            Case 0, TableType.Invoice, 4, 5
                WriteVat(TableType.Invoice)
                OldSorszam(TableType.Invoice) = SorszamErtek
        End Select
    End Sub

    ''' <summary>
    ''' Closes every open workbook without saving, restores alerts and quits Excel, then returns
    ''' False in every case.
    ''' </summary>
    Protected Overrides Function OnException(ByVal ex As System.Exception) As Boolean

        If Not Me.Excel Is Nothing Then
            For Each Wb As Excel.Workbook In Me.Excel.Workbooks
                Wb.Close(False)
            Next
            Me.Excel.DisplayAlerts = True
            Me.Excel.Quit()
            Me.Excel = Nothing
            ' Forces a garbage collection once the reference to the Excel application has been
            ' dropped.
            System.GC.Collect()
        End If
        Return False
    End Function

End Class
