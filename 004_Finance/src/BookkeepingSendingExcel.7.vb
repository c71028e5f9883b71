' Writes invoice lines into Excel sheets through late-bound automation. Each routine opens the
' first worksheet of the workbook chosen for the table type, and acts only for TableType.Invoice.
' It fills one row from the current record's fields held on the class. Those fields must be set
' before each call. Both routines share SubTableRowIndex(type) as the next free row, so successive
' calls stack rows downward.
Imports System.Data.SqlClient
Imports System.Math
Imports Base.DAL.Global
Imports Finance.Base.AdoHelper
Imports System.Runtime.InteropServices.Marshal

Partial Public Class BookkeepingSendingExcel
    Inherits BookkeepingSending

    Private Sub InsertSzervizRow(ByVal type As TableType)
        Dim comment As String, Worksheet As Object
        ' Excel's Workbooks collection is 1-based, hence the +1 on the zero-based index from
        ' GetWorksheetIndex.
        Worksheet = Excel.Workbooks(GetWorksheetIndex(type) + 1).Worksheets(1)
        Select Case type
            Case TableType.Invoice
                If Szerviz <> 0 AndAlso Szerviz <> 0 Then
                    Worksheet.Cells(SubTableRowIndex(type), 2).value = Szerviz
                    If Azon <> "" Then Worksheet.Cells(SubTableRowIndex(type), 4).value = Azon
                    Worksheet.Cells(SubTableRowIndex(type), 5).value = Doc_No
                    Worksheet.Cells(SubTableRowIndex(type), 6).value = KiallitasDatuma
                    Worksheet.Cells(SubTableRowIndex(type), 7).value = "Kiállítási díj"
                    If Megjegyzes <> "" Then Worksheet.Cells(SubTableRowIndex(type), 8).value = Megjegyzes

                    Worksheet.Cells(SubTableRowIndex(type), 9).value = Szerviz
                    comment = ""
                    ' Builds the column-10 tag: "M" or "E" by carrier, then the airline code and
                    ' sub-account appended. For example, a non-MALEV code "XY" with sub-account
                    ' "123" gives "EXY123".
                    If AirlineCode = AirlineCode_MALEV Then
                        comment = "M"
                    Else
                        comment = "E"
                    End If
                    If AirlineCode <> "" Then comment = comment & AirlineCode
                    If toSubAccount1_ <> "" Then
                        comment = comment & toSubAccount1_
                        ' The tag is written only when a sub-account exists; otherwise column 10
                        ' stays empty even if the airline code is set.
                        Worksheet.Cells(SubTableRowIndex(type), 10).value = comment
                    End If
                    ' Column 11 carries the fee scaled by q, while column 12 records q itself so
                    ' the scaled amount can be traced back.
                    Worksheet.Cells(SubTableRowIndex(type), 11).value = Szerviz * q
                    Worksheet.Cells(SubTableRowIndex(type), 12).value = q

                    ' The ledger number is looked up for the registration-fee service type of the
                    ' bookkeeping client.
                    Worksheet.Cells(SubTableRowIndex(type), 3).value = GetLedgerNum(client_KeepBookingClientCode, RealizeServiceType.RegFee)
                    If DogatoKodja <> "" Then Worksheet.Cells(SubTableRowIndex(type), 1).value = DogatoKodja
                    Worksheet.Cells(SubTableRowIndex(type), 13).value = rowId
                    Worksheet.Cells(SubTableRowIndex(type), 14).value = DummyText

                    ' Advances the shared row cursor only after a row was written, so the next
                    ' call fills the line below.
                    SubTableRowIndex(type) += 1
                End If
        End Select
        ' Drops the reference to the COM worksheet object once the row is filled.
        Worksheet = Nothing
    End Sub
    Private Sub InsertVatRow(ByVal type As TableType)
        ' Unlike the service-fee routine, this one writes only for EU country-type records that
        ' have both VAT amounts nonzero.
        Dim Worksheet As Object = Excel.Workbooks(GetWorksheetIndex(type) + 1).Worksheets(1)
        Dim Logistic As Boolean = False, diff As Decimal

        Select Case type
            Case TableType.Invoice
                If SzervizAfa <> 0 AndAlso ApoliceAfa <> 0 AndAlso RealservCountryType = RealizeServiceCountryType.EU Then
                    ' OrElse short-circuits, so actualRow is read only when it is not Nothing. The
                    ' row is skipped only when OnlyRegFeeOnQUALARA is set, the paymode id is 5 and
                    ' invdet_ft_UniId is nonzero.
                    If (Not OnlyRegFeeOnQUALARA) OrElse actualRow Is Nothing OrElse actualRow("inv_paymode_UniId") <> 5 OrElse actualRow("invdet_ft_UniId") = 0 Then
                        Worksheet.Cells(SubTableRowIndex(type), 2).value = ApoliceAfa
                        If AdoszamSzerviz <> "" Then Worksheet.Cells(SubTableRowIndex(type), 3).value = AdoszamSzerviz
                        If AfaFokonyviszam2 <> "" Then Worksheet.Cells(SubTableRowIndex(type), 4).value = AfaFokonyviszam2
                        Worksheet.Cells(SubTableRowIndex(type), 5).value = SzervizAfa

                        If KiallitasDatuma <> "" Then Worksheet.Cells(SubTableRowIndex(type), 6).value = AFAAzon2
                        '*************  Vectra
                        If Megjegyzes_vectra <> "" Then Worksheet.Cells(SubTableRowIndex(type), 7).value = Megjegyzes_vectra
                        If Megjegyzes <> "" Then Worksheet.Cells(SubTableRowIndex(type), 8).value = Megjegyzes

                        Worksheet.Cells(SubTableRowIndex(type), 9).value = ApoliceAfa + SzervizAfa
                        If Azon2 <> "" Then Worksheet.Cells(SubTableRowIndex(type), 10).value = Azon2


                        ' diff makes the scaled total equal the sum of the separately rounded
                        ' parts. Math.Round on Decimal rounds to even. With both amounts 10.4 and
                        ' q=1, the parts give 10+10=20, while the total rounds to 21, so diff=-1
                        ' and column 11 gets 20.
                        diff = Round(ApoliceAfa * q) + Round(SzervizAfa * q) - Round((ApoliceAfa + SzervizAfa) * q)
                        Worksheet.Cells(SubTableRowIndex(type), 11).value = Round(((ApoliceAfa + SzervizAfa) * q)) + diff

                        Worksheet.Cells(SubTableRowIndex(type), 12).value = q

                        If DogatoKodja <> "" Then Worksheet.Cells(SubTableRowIndex(type), 1).value = DogatoKodja
                        Worksheet.Cells(SubTableRowIndex(type), 13).value = rowId
                        Worksheet.Cells(SubTableRowIndex(type), 14).value = DummyText

                    End If
                    ' The cursor advances whenever the outer VAT condition holds, whether or not
                    ' the inner check wrote the row.
                    SubTableRowIndex(type) += 1
                End If
        End Select
        Worksheet = Nothing
    End Sub

End Class
