' Writes one bookkeeping record per call as a row of cells in the first worksheet of an Excel
' workbook picked by table kind, using late-bound cell access. The values come from member fields
' of the class, which must be filled before the call. A row is written only when the value
' OldSorszam gives for the kind differs from mSorszam. TableRowIndex for that kind is then
' advanced, so each kind keeps its own current row across calls. Supplier, Invoice and CashReceipt
' rows share their first columns but differ in the tail, which ends with a running number,
' iktatokonyv and DummyText.
Imports System.Data.SqlClient

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource

Imports CrystalDecisions.Shared


Partial Public Class BookkeepingSendingExcel
    Inherits BookkeepingSending

#Region "WriteMainTableData"
    ''' <summary>
    ''' Fills the row TableRowIndex(tableKind) of the sheet for this kind, then moves that kind's
    ''' row pointer down by one. Kinds other than Invoice, Supplier and CashReceipt write only the
    ''' three trailing cells.
    ''' </summary>
    Private Sub WriteMainTableData(ByVal tableKind As TableType)
        ' Despite its name, this holds the column where the three trailing cells start, not a
        ' worksheet number.
        Dim worksheetIndex As Integer
        Dim BevetelKiadas As String

        Dim sheet As Object
        ' The workbook is chosen by GetWorksheetIndex and its first worksheet is always used.
        ' Because sheet is Object, the Cells calls below are late-bound, so a wrong column or
        ' member name fails only at run time.
        sheet = CType(Excel.Workbooks(GetWorksheetIndex(tableKind)), Excel._Workbook).Worksheets(1)

        ' Naplósorszám
        If OldSorszam(tableKind) <> mSorszam Then

            ' Invoice and Supplier share the layout of columns 1 to 15. Columns from 14 on are
            ' then adjusted per kind below.
            If tableKind = TableType.Invoice Or tableKind = TableType.Supplier Then

                ' Bizonylat dátuma: mSzamlaKelte
                If mSzamlaKelte <> Nothing Then
                    ' Throughout this method, `<> Nothing` also treats an empty string or a value
                    ' type's default (a zero amount, the default Date) as unset. In that case the
                    ' cell keeps whatever it held before.
                    sheet.Cells(TableRowIndex(tableKind), 1).value = mSzamlaKelte
                End If

                ' Szállító: szállító
                If mSzallito <> Nothing Then
                    ' Inside this branch only Supplier can satisfy this test, so Supplier rows get
                    ' the truncated supplier number and Invoice rows get mSzallito unchanged.
                    If tableKind = TableType.Supplier Or tableKind = TableType.CashReceipt Or tableKind = TableType.BankRecord Or tableKind = TableType.ChangeOwnerInventory Then
                        sheet.Cells(TableRowIndex(tableKind), 2).value = TruncateSupplierNumber(mSzallito)
                    Else
                        sheet.Cells(TableRowIndex(tableKind), 2).value = mSzallito
                    End If
                End If

                ' 1Vevő/Szállító neve: Vevő/Szállító
                sheet.Cells(TableRowIndex(tableKind), 3).value = mNev

                ' 2Vevő/Szállító címe: Vevő/Szállító
                If mCim <> Nothing Then
                    sheet.Cells(TableRowIndex(tableKind), 4).value = mCim
                End If

                ' Teljesítés dátuma: mTeljesitesDatuma
                If mTeljesitesDatuma <> Nothing Then
                    sheet.Cells(TableRowIndex(tableKind), 5).value = mTeljesitesDatuma
                End If

                ' Bizonylat kelte mNyomtatasDatuma
                If mNyomtatasDatuma <> Nothing Then
                    sheet.Cells(TableRowIndex(tableKind), 6).value = mNyomtatasDatuma
                End If

                ' Lejárat mFizetesiHatarido
                If mFizetesiHatarido <> Nothing Then
                    sheet.Cells(TableRowIndex(tableKind), 7).value = mFizetesiHatarido
                End If

                ' Fizetési mód mFizetesMod
                If mFizetesMod <> Nothing Then
                    sheet.Cells(TableRowIndex(tableKind), 8).value = mFizetesMod
                End If

                ' Összeg kiírása
                If mOsszeg <> Nothing Then
                    sheet.Cells(TableRowIndex(tableKind), 9).value = mOsszeg
                End If

                ' Pénznem
                If mPenzNem <> Nothing Then
                    sheet.Cells(TableRowIndex(tableKind), 10).value = mPenzNem
                End If

                ' ÁFA kulcs: mAfaErtek
                If mAfaErtek <> Nothing Then
                    sheet.Cells(TableRowIndex(tableKind), 11).value = mAfaErtek
                End If

                ' ÁFA összeg: mAfaOsszeg
                If mAfaOsszeg <> Nothing Then
                    sheet.Cells(TableRowIndex(tableKind), 12).value = mAfaOsszeg
                End If

                ' Végösszeg forintban: mVegOsszegFt
                sheet.Cells(TableRowIndex(tableKind), 13).value = mVegOsszegFt

                ' Hivatkozási szám 
                If GetHivatkozasiszam(tableKind) <> Nothing Then
                    sheet.Cells(TableRowIndex(tableKind), 14).value = GetHivatkozasiszam(tableKind)
                End If

                ' Az ÁFA összesítő, hibás, ezért készül ez.
                If mOsszesAfasorSK1 <> Nothing AndAlso mOsszesAfasorSK2 <> Nothing AndAlso mOsszesAfasorSK3 <> Nothing Then
                    ' The three VAT summary parts are joined with single spaces, and only when all
                    ' three are set.
                    sheet.Cells(TableRowIndex(tableKind), 15).value = mOsszesAfasorSK1 + " " + mOsszesAfasorSK2 + " " + mOsszesAfasorSK3
                End If


                ' For Supplier, columns 14 and 15 written above are overwritten, shifting the
                ' reference number and VAT summary one column right. If mBeszerzesiIdoszak is
                ' unset, column 14 keeps the reference number written earlier.
                If tableKind = TableType.Supplier Then
                    ' Beszerzési időszak:
                    If mBeszerzesiIdoszak <> Nothing Then
                        ' Column 14 here gets the procurement period, replacing the reference
                        ' number written above.
                        sheet.Cells(TableRowIndex(tableKind), 14).value = mBeszerzesiIdoszak
                    End If

                    ' Hivatkozási szám: mHivatkozasi_szam
                    If GetHivatkozasiszam(tableKind) <> Nothing Then
                        sheet.Cells(TableRowIndex(tableKind), 15).value = GetHivatkozasiszam(tableKind)
                    End If

                    If mOsszesAfasorSK1 <> Nothing AndAlso mOsszesAfasorSK2 <> Nothing AndAlso mOsszesAfasorSK3 <> Nothing Then
                        sheet.Cells(TableRowIndex(tableKind), 16).value = mOsszesAfasorSK1 + " " + mOsszesAfasorSK2 + " " + mOsszesAfasorSK3
                    End If

                    ' Nettó érték forintban
                    sheet.Cells(TableRowIndex(tableKind), 17).value = Math.Round(mNettoErtekForintban)

                    ' bank
                    sheet.cells(TableRowIndex(tableKind), 18).value = mPenztarkod
                End If

                ' Penztarkod
                If tableKind = TableType.Invoice Then
                    ' Invoice stores the net value unrounded here, whereas Supplier rounds it with
                    ' Math.Round, which rounds half to even (for example 2.5 becomes 2).
                    sheet.Cells(TableRowIndex(tableKind), 16).value = mNettoErtekForintban
                    sheet.cells(TableRowIndex(tableKind), 17).value = mPenztarkod
                End If

            ElseIf tableKind = TableType.CashReceipt Then
                ' Bizonylat dátuma: mSzamlaKelte
                If mSzamlaKelte <> Nothing Then
                    sheet.Cells(TableRowIndex(tableKind), 1).value = mSzamlaKelte
                End If

                ' Szállító: szállító
                If mSzallito <> Nothing Then
                    sheet.Cells(TableRowIndex(tableKind), 2).value = mSzallito
                End If

                ' 1Vevő/Szállító neve: Vevő/Szállító
                sheet.Cells(TableRowIndex(tableKind), 3).value = mNev

                ' 2Vevő/Szállító címe: Vevő/Szállító
                If mCim <> Nothing Then
                    sheet.Cells(TableRowIndex(tableKind), 4).value = mCim
                End If

                ' Teljesítés dátuma: mTeljesitesDatuma
                If mTeljesitesDatuma <> Nothing Then
                    sheet.Cells(TableRowIndex(tableKind), 5).value = mTeljesitesDatuma
                End If

                ' Bizonylat kelte mNyomtatasDatuma
                If mNyomtatasDatuma <> Nothing Then
                    sheet.Cells(TableRowIndex(tableKind), 6).value = mNyomtatasDatuma
                End If

                ' Lejárat mFizetesiHatarido
                If mFizetesiHatarido <> Nothing Then
                    sheet.Cells(TableRowIndex(tableKind), 7).value = mFizetesiHatarido
                End If

                ' Fizetési mód mFizetesMod
                If mFizetesMod <> Nothing Then
                    sheet.Cells(TableRowIndex(tableKind), 8).value = mFizetesMod
                End If

                ' Összeg kiírása
                If mOsszeg <> Nothing Then
                    sheet.Cells(TableRowIndex(tableKind), 9).value = mOsszeg
                End If

                ' Szállító
                sheet.Cells(TableRowIndex(tableKind), 10).value = mSzallito

                ' Jogcím
                If mJogcim <> Nothing Then
                    sheet.Cells(TableRowIndex(tableKind), 11).value = mJogcim
                End If

                ' Pénztárkód
                If Penztarkod <> Nothing Then
                    sheet.Cells(TableRowIndex(tableKind), 12).value = Penztarkod
                End If

                ' Pénznem
                If mPenzNem <> Nothing Then
                    sheet.Cells(TableRowIndex(tableKind), 13).value = mPenzNem
                End If

                ' Hivatkozási szám 
                If GetHivatkozasiszam(type) <> Nothing Then
                    sheet.Cells(TableRowIndex(tableKind), 14).value = GetHivatkozasiszam(type)
                End If


                ' Naplósorszám
                If InOut Then
                    ' The journal label depends on InOut: Bevételi when it is true, Kiadási
                    ' otherwise.
                    BevetelKiadas = "Bevételi"
                Else
                    BevetelKiadas = "Kiadási"
                End If

                ' When type equals 8, the label is replaced by Bank regardless of InOut.
                If type = 8 Then
                    BevetelKiadas = "Bank"
                End If

                ' With the label in column 15, the CashReceipt layout runs to column 17, so its
                ' trailing cells start at 18.
                sheet.Cells(TableRowIndex(tableKind), 15).value = BevetelKiadas

                ' Valuta váltási bizonylat
                sheet.Cells(TableRowIndex(tableKind), 16).value = IsSupplierOrCustomer(type).ToString
                ' Nettó érték forintban
                sheet.Cells(TableRowIndex(tableKind), 17).value = mNettoErtekForintban
            End If

            ' Itt kell egyre növelni a sorindexet
            rowId = TableRowIndex(tableKind) - 1

            ' The trailing cells start right after each layout's last column. Supplier ends at 18,
            ' so it starts at 19. Invoice and CashReceipt end at 17, so they start at 18.
            Select Case tableKind
                Case TableType.Supplier
                    worksheetIndex = 19
                Case TableType.CashReceipt
                    worksheetIndex = 18
                Case Else
                    worksheetIndex = 18
            End Select

            ' The running number is the row position minus one and is kept in the member rowId.
            ' For example, writing into row 5 stores 4 here.
            sheet.Cells(TableRowIndex(tableKind), worksheetIndex).value = rowId
            sheet.Cells(TableRowIndex(tableKind), worksheetIndex + 1).value = iktatokonyv
            sheet.Cells(TableRowIndex(tableKind), worksheetIndex + 2).value = DummyText
            ' The row pointer is advanced only after every cell of the record is written, so all
            ' of them land in one row. A call whose mSorszam matches OldSorszam adds no row and
            ' does not advance the pointer.
            TableRowIndex(tableKind) += 1

        End If

        'releasing
        sheet = Nothing

    End Sub
#End Region

End Class
