' Exports bookkeeping documents to Excel. Invoices, supplier invoices and cash receipts each get a
' main-table workbook and a detail-table workbook, reached through one Excel application object.
' Read-only properties pick the base model's fields by document type and expose them as the values
' written to the rows. The constructor builds the output folder path and registers the three
' header sets in invoice, supplier, cash-receipt order, which the header writers later read as
' items 0, 1 and 2. The header writers fill row 1 and set column formats, and CountNonEmpty
' reports how far a sheet is already filled.
Option Strict Off
Option Explicit On

Partial Public Class BookkeepingSendingExcel

    Inherits Finance.BookkeepingSending

    ''' <summary>
    ''' Width of the row scan in IsRowEmpty. Columns 1 to 23 cover the widest header set here, the
    ''' supplier main table with 21 columns.
    ''' </summary>
    Private Const ColumnNumber As Integer = 23

    ''' <summary>
    ''' Six entries, matching the six workbook positions the header writers reach through
    ''' GetWorksheetIndex (1, 3, 5) and its +1 detail offset (2, 4, 6).
    ''' </summary>
    Private WorkbookNames() As String = {"VLIKV", "VLM", "SLIKV", "SLM", "VLIKV1", "VLM1"}
    Private DummyText As String = "x"

    Private Excel As Excel.Application
    ''' <summary>
    ''' VB array bounds are upper indexes, so the first two arrays hold four elements (0 to 3) and
    ''' OldSorszam holds five (0 to 4).
    ''' </summary>
    Private TableRowIndex(3), SubTableRowIndex(3), OldSorszam(4) As Integer

    ' The main row of the document being written (WriteMainTableData).
    Private mNyomtatasDatuma, mFizetesiHatarido As Date
    Private mCim, mFizetesMod, mJogcim, mBeszerzesiIdoszak As String
    Private mOsszesAfasorSK1, mOsszesAfasorSK2, mOsszesAfasorSK3 As String
    ' Its VAT rate, VAT and forint total are the document's: the rate the invoice and supplier routines set
    ' (VATPriceField), a supplier invoice's VAT (kiAfaAr) or an invoice's summed over its items (SumOfVat), the forint
    ' total of an invoice (FizetendoOsszegEuroAtszamitva), a supplier invoice (kiArHUF), a receipt (bg) or an insurance
    ' invoice (its amount, c, as its item rows write theirs).
    Private ReadOnly Property mAfaErtek() As Decimal
        Get
            Return VATPriceField
        End Get
    End Property
    ''' <summary>
    ''' A document type outside the listed cases falls through the Select and returns Decimal's
    ''' default, 0.
    ''' </summary>
    Private ReadOnly Property mAfaOsszeg() As Decimal
        Get
            Select Case type
                Case 0, 1, 4, 5
                    Return SumOfVat(inv_UniId)
                Case 2, 3, 13, 14
                    Return kiAfaAr
            End Select
        End Get
    End Property
    ''' <summary>
    ''' Types 0 to 14 are all covered here; any other type returns 0.
    ''' </summary>
    Private ReadOnly Property mVegOsszegFt() As Decimal
        Get
            Select Case type
                Case 0, 1, 4, 5
                    Return FizetendoOsszegEuroAtszamitva
                Case 2, 3, 13, 14
                    Return kiArHUF
                Case 6 To 11
                    Return bg
                Case 12
                    Return c
            End Select
        End Get
    End Property
    ''' <summary>
    ''' Yields exactly the per-type forint total of mVegOsszegFt, so both properties give the same
    ''' number for a document.
    ''' </summary>
    Private ReadOnly Property mNettoErtekForintban() As Decimal
        Get
            Return mVegOsszegFt
        End Get
    End Property

    ' The detail rows (WriteSubTableData, WriteVat) and the ledger type of a cash receipt.
    Private bj, detailLM, kedveztarol, BSPVATCode As Decimal
    Private cusName, supplierName, departmentName As String
    Private AfaKulcs, AfaForintErtek, Marza As String
    Private AfaAlapErtek As Decimal
    Private customerCode, costCenter, material, billInfoNumber, locationOfIssue, rowNumber, fieldNumber1 As String
    Private serviceCode As String = ""
    Private taxContent, supplierPartnerCode, supplierCostCenter, IgazoltatniKey, jobNumber, TaxAccNum, supplier_KeepBookingCode As String
    Private Azon, Azon2, Doc_No, toSubAccount1_, DogatoKodja, AdoszamSzerviz, Megjegyzes_vectra As String
    Private KiallitasDatuma As Date

    ' The main rows are the document's (its id, number, name, amount, currency, dates and register), the item row's
    ' amount its gross, as the base model holds them.
    Private ReadOnly Property mSorszam() As Integer
        Get
            Return actualId
        End Get
    End Property
    Private ReadOnly Property dinsz() As String
        Get
            Return CStr(actualId)
        End Get
    End Property
    Private ReadOnly Property dall() As String
        Get
            Return CStr(actualId)
        End Get
    End Property
    Private ReadOnly Property mSzallito() As String
        Get
            Return b
        End Get
    End Property
    Private ReadOnly Property mNev() As String
        Get
            Return a
        End Get
    End Property
    Private ReadOnly Property mOsszeg() As Decimal
        Get
            Return c
        End Get
    End Property
    Private ReadOnly Property mPenzNem() As String
        Get
            Return p
        End Get
    End Property
    Private ReadOnly Property mPenztarkod() As String
        Get
            Return Penztarkod
        End Get
    End Property
    Private ReadOnly Property mSzamlaKelte() As Date
        Get
            Return i
        End Get
    End Property
    Private ReadOnly Property mTeljesitesDatuma() As Date
        Get
            Return h
        End Get
    End Property
    ' The ledger number whose kind a cash receipt's main row names.
    Private ReadOnly Property ldgNumTypeName() As String
        Get
            Return k
        End Get
    End Property
    Private ReadOnly Property ag() As Decimal
        Get
            Return FizetendoOsszeg
        End Get
    End Property
    Private SzervizAfa, ApoliceAfa As Decimal

    ''' <summary>
    ''' Each Column pairs a caption with an Excel number format. "@" is Excel's text format, so
    ''' values such as serial and ledger numbers are stored as text and keep leading zeros.
    ''' </summary>
    Private InvoiceMainTableHeaders() As Column = { _
      New Column("Név"), _
      New Column("Sorszám", "@"), _
      New Column("Összeg", "0,00"), _
      New Column("Foglalásszám", "#"), _
      New Column("Pozíciósszám", "@"), _
      New Column("Teljesítés dátuma"), _
      New Column("Kiállítás dátuma"), _
      New Column("Valutanem"), _
      New Column("Árfolyam", "0,00000"), _
      New Column("Partner azonosító", "@"), _
      New Column("Megjegyzés"), _
      New Column("Főkönyviszám2", "@"), _
      New Column("Számlaösszeg", "0,00"), _
      New Column("Hivatkozási szám", "#"), _
      New Column("Partner címe"), _
      New Column("Összeg HUF", "0,00"), _
      New Column("Esedékesség"), _
      New Column("ID"), _
      New Column("Iktatókönyv", "@"), _
      New Column("Dummy") _
    }

    Private InvoiceSubTableHeaders() As Column = { _
      New Column("Sorszám", "@"), _
      New Column("Nettó összeg", "0,00"), _
      New Column("Főkönyviszám", "@"), _
      New Column("ÁFA főkönyviszám", "@"), _
      New Column("ÁFA"), _
      New Column("ÁFA %", "@"), _
      New Column("Mit számlázunk"), _
      New Column("Üzemkód", "@"), _
      New Column("Osszeg", "0,00"), _
      New Column("Megjegyzés", "@"), _
      New Column("Összeg HUF", "0,00"), _
      New Column("Árfolyam", "0,00000"), _
      New Column("ID"), _
      New Column("Dummy") _
    }

    Private SupplierMainTableHeaders() As Column = { _
      New Column("Név"), _
      New Column("Sorszám", "@"), _
      New Column("Összeg", "0,00"), _
      New Column("Foglalásszám", "#"), _
      New Column("Pozíciósszám", "@"), _
      New Column("Teljesítés dátuma"), _
      New Column("Kiállítás dátuma"), _
      New Column("Valutanem"), _
      New Column("Árfolyam", "0,00000"), _
      New Column("Partner azonosító", "@"), _
      New Column("Megjegyzés"), _
      New Column("Főkönyviszám2", "@"), _
      New Column("Számlaösszeg", "0,00"), _
      New Column("Eredeti számlaszám", "@"), _
      New Column("Hivatkozási szám"), _
      New Column("Partner címe"), _
      New Column("Összeg HUF", "0,00"), _
      New Column("Esedékesség"), _
      New Column("ID"), _
      New Column("Iktatókönyv", "@"), _
      New Column("Dummy") _
    }

    Private SupplierSubTableHeaders() As Column = { _
      New Column("Sorszám", "@"), _
      New Column("Nettó összeg", "0,00"), _
      New Column("ÁFA"), _
      New Column("ÁFA %", "@"), _
      New Column("Pozíciószám", "@"), _
      New Column("Foglalásszám", "#"), _
      New Column("Megjegyzés", "@"), _
      New Column("Bruttó összeg", "0,00"), _
      New Column("Főkönyvszám"), _
      New Column("Áfa főkönyviszám"), _
      New Column("Összeg HUF", "0,00"), _
      New Column("Üzemkód"), _
      New Column("Árfolyam", "0,00000"), _
      New Column("ID"), _
      New Column("Dummy") _
    }

    Private CashReceiptMainTableHeaders() As Column = { _
      New Column("Név"), _
      New Column("Sorszám", "@"), _
      New Column("Összeg", "0,00"), _
      New Column("Foglalásszám", "#"), _
      New Column("Pozíciósszám", "@"), _
      New Column("Teljesítés dátuma"), _
      New Column("Kiállítás dátuma"), _
      New Column("Valutanem"), _
      New Column("Árfolyam", "0,00000"), _
      New Column("Megjegyzés"), _
      New Column("Főkönyviszám", "@"), _
      New Column("Pénztárkód", "@"), _
      New Column("Partnerkód", "@"), _
      New Column("Hivatkozási szám"), _
      New Column("Bevételi/kiadási"), _
      New Column("Mivel áll kapcsolatban"), _
      New Column("Összeg HUF", "0,00"), _
      New Column("ID"), _
      New Column("Iktatókönyv", "@"), _
      New Column("Dummy") _
    }

    Private CashReceiptSubTableHeaders() As Column = { _
      New Column("Sorszám", "@"), _
      New Column("Összeg", "0,00"), _
      New Column("Tétel"), _
      New Column("Főkönyviszám", "@"), _
      New Column("Összeg HUF", "0,00"), _
      New Column("Árfolyam", "0,00000"), _
      New Column("ID"), _
      New Column("Dummy") _
    }

    ''' <summary>
    ''' These ArrayLists hold whole Column arrays as items. The header writers walk an item with For
    ''' Each, which Option Strict Off allows on the untyped item.
    ''' </summary>
    Private MainTableHeaders As New System.Collections.ArrayList
    Private SubTableHeaders As New System.Collections.ArrayList

    Private rowId As Integer

    ''' <summary>
    ''' Hands every argument to the base sender, then registers the header arrays the header writers
    ''' depend on.
    ''' </summary>
    Public Sub New(ByVal DirName As String, ByRef Connection As System.Data.SqlClient.SqlConnection, ByRef DS As BookkeepingDS, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal bookkeep_UniId As Integer)
        MyBase.New(DirName, Connection, DS, DateFrom, DateTo, bookkeep_UniId)

        Dim Year As String = DateTo.Year.ToString.Remove(0, 2)
        Dim Month As String = CaltaVik.Globals.FillNumberWithZero(DateTo.Month, 2)
        ' FileName becomes the DirName folder under the current working directory with a trailing
        ' separator, so a file name can be appended directly.
        FileName = System.IO.Path.Combine(IO.Directory.GetCurrentDirectory, DirName) & IO.Path.DirectorySeparatorChar

        ' The order of these Add calls is what makes item 0 invoice, 1 supplier and 2 cash
        ' receipt; reordering them would put wrong captions on every sheet.
        MainTableHeaders.Add(InvoiceMainTableHeaders)
        MainTableHeaders.Add(SupplierMainTableHeaders)
        MainTableHeaders.Add(CashReceiptMainTableHeaders)

        SubTableHeaders.Add(InvoiceSubTableHeaders)
        SubTableHeaders.Add(SupplierSubTableHeaders)
        SubTableHeaders.Add(CashReceiptSubTableHeaders)

    End Sub


    ''' <summary>
    ''' Maps a VAT code only for the Likvid bookkeeper: AN becomes "0", ML becomes "AM", TA becomes
    ''' "NK". Any other code, and every code for another bookkeeper, passes through unchanged. For
    ''' example, "TA" gives "NK" under Likvid but stays "TA" otherwise.
    ''' </summary>
    Private Function GetVatMapping(ByVal afaAzon As String) As String

        If bookkeep_UniId = BookkeeperType.Likvid Then
            ' ÁFA kódok megfeleltetése UNI könyveléshez (UV-001469) (Pribevia Mtsz-riasztó 1579. lista)
            'the code could be optimized, not worth
            If afaAzon = "AN" Then
                Return "0"
            ElseIf afaAzon = "ML" Then
                Return "AM"
            ElseIf afaAzon = "TA" Then
                Return "NK"
            Else
                Return afaAzon
            End If
        Else
            Return afaAzon
        End If
    End Function

    ''' <summary>
    ''' A row counts as empty when none of columns 1 to ColumnNumber holds a value. Under late
    ''' binding, a blank cell's value compares equal to "", so unset cells count as empty.
    ''' </summary>
    Private Function IsRowEmpty(ByVal Cells As Excel.Range, ByVal RowIndex As Integer) As Boolean
        Dim i As Integer
        For i = 1 To ColumnNumber
            If Cells(RowIndex, i).value <> "" Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' Counts filled rows from row 1 downward and stops at the first empty one, so a gap ends the
    ''' count. For example, a header in row 1, data in rows 2 to 4 and row 5 blank gives 4, making
    ''' the next free row the count plus one. A blank row 1 gives 0.
    ''' </summary>
    Private Function CountNonEmpty(ByVal WorkSheet As Excel.Worksheet) As Integer
        Dim RowIndex As Integer

        CountNonEmpty = 0
        For RowIndex = 1 To WorkSheet.Rows.Count
            If Not IsRowEmpty(WorkSheet.Cells, RowIndex) Then
                CountNonEmpty += 1
            Else
                Exit Function
            End If
        Next
    End Function

    ''' <summary>
    ''' Returns the 1-based Workbooks position of a table's main workbook; its detail workbook sits
    ''' right after it. Any other TableType value returns 0.
    ''' </summary>
    Private Function GetWorksheetIndex(ByVal Type As TableType) As Integer
        Select Case Type
            Case TableType.Invoice
                Return 1
            Case TableType.Supplier
                Return 3
            Case TableType.CashReceipt
                Return 5
        End Select
    End Function

    ''' <summary>
    ''' Writes the captions into row 1 and applies each column's number format to the whole column.
    ''' It does this first for the invoice main workbook at position 1, then for its detail workbook
    ''' at position 2, so both must already be open.
    ''' </summary>
    Private Sub WriteInvoiceTableHeader()
        Dim WorkSheet As Object = Excel.Workbooks(GetWorksheetIndex(TableType.Invoice)).Worksheets(1)
        Dim col As Column, ColIndex As Integer

        ColIndex = 1

        ' Item(0) is the invoice main array, 20 columns. Column indexes start at 1, as Excel's do.
        For Each col In MainTableHeaders.Item(0)
            WorkSheet.Cells(1, ColIndex) = col.Text
            WorkSheet.Columns(ColIndex).NumberFormat = col.Format
            ColIndex += 1
        Next

        ' The detail sheet is the first worksheet of the workbook directly after the main one.
        WorkSheet = Excel.Workbooks(GetWorksheetIndex(TableType.Invoice) + 1).Worksheets(1)
        ColIndex = 1

        For Each col In SubTableHeaders.Item(0)
            WorkSheet.Cells(1, ColIndex) = col.Text
            WorkSheet.Columns(ColIndex).NumberFormat = col.Format
            ColIndex += 1
        Next
    End Sub

    ''' <summary>
    ''' Same steps as the invoice writer, for the supplier pair at positions 3 and 4 using header
    ''' item 1. Its main table has 21 columns, the widest here.
    ''' </summary>
    Private Sub WriteSupplierTableHeader()
        Dim WorkSheet As Object = Excel.Workbooks(GetWorksheetIndex(TableType.Supplier)).Worksheets(1)
        Dim col As Column, ColIndex As Integer

        ColIndex = 1

        For Each col In MainTableHeaders.Item(1)
            WorkSheet.Cells(1, ColIndex) = col.Text
            WorkSheet.Columns(ColIndex).NumberFormat = col.Format
            ColIndex += 1
        Next

        WorkSheet = Excel.Workbooks(GetWorksheetIndex(TableType.Supplier) + 1).Worksheets(1)
        ColIndex = 1

        ' Item(1) is the supplier detail array, 15 columns.
        For Each col In SubTableHeaders.Item(1)
            WorkSheet.Cells(1, ColIndex) = col.Text
            WorkSheet.Columns(ColIndex).NumberFormat = col.Format
            ColIndex += 1
        Next

    End Sub

End Class
