#Region " InvoiceClass "
''' <summary>
''' Wraps a single istInvoice row as InvoiceClass, whose RefreshFromDatabase loads the row into
''' MyDataTable along with its invoice type row and a ReservationClass; the properties then read
''' columns from row 0. The cash receipt list and the paid-sum queries share one filter: receipts
''' that are not cancelled and belong either to this invoice or to an invoice whose
''' inv_inv_UniId_Advance points to it. Correction runs in a single transaction on SqlConn. It
''' builds a corrective invoice from a copy of the header and the chosen detail lines, adds the
''' corrected lines and priced as their difference. InsuranceInvoiceClass does the same loading and
''' paid-sum queries for istInsuranceInvoice. InputErrorException carries a form control together
''' with a message.
''' </summary>
Public Class InvoiceClass
    Inherits AbstractDataClass

    ' Aktuális rekord adattáblái
    Private _InvoiceTypeTable As DataTable ' Számlatípus

    ''' <summary>
    ''' Stays Nothing until RefreshFromDatabase gets past loading the invoice row, so HasReservation
    ''' checks for Nothing first.
    ''' </summary>
    Private _Reservation As ReservationClass

#Region " Tulajdonságok "

    ' Publikus tulajdonságok

    Public ReadOnly Property InvoiceTypeTable() As DataTable
        Get
            Return _InvoiceTypeTable
        End Get
    End Property

    Public ReadOnly Property Reservation() As ReservationClass
        Get
            Return _Reservation
        End Get
    End Property

    Public ReadOnly Property InvUniId() As Integer
        Get
            ' Like the other column properties, this reads row 0 of MyDataTable, so it needs a
            ' loaded invoice row; a DBNull in a column converted to Integer, Decimal or String
            ' throws.
            Return MyDataTable.Rows(0)("inv_UniId")
        End Get
    End Property

    Public ReadOnly Property Name() As String
        Get
            Return MyDataTable.Rows(0)("inv_Name")
        End Get
    End Property

    Public ReadOnly Property PositionNumber() As String
        Get
            ' Only this column is checked for DBNull and mapped to an empty string; IIf evaluates
            ' both branches, which works here because reading the DBNull value itself does not
            ' throw.
            Return IIf(IsDBNull(MyDataTable.Rows(0)("inv_PositionNumber")), "", MyDataTable.Rows(0)("inv_PositionNumber"))
        End Get
    End Property

    Public ReadOnly Property Number() As String
        Get
            Return MyDataTable.Rows(0)("inv_Number")
        End Get
    End Property

    Public ReadOnly Property CurrencyUniId() As Integer
        Get
            Return MyDataTable.Rows(0)("inv_curr_UniId")
        End Get
    End Property

    Public ReadOnly Property Price() As Decimal
        Get
            Return MyDataTable.Rows(0)("inv_Price")
        End Get
    End Property

    Public ReadOnly Property InvTypeUniId() As Integer
        Get
            Return MyDataTable.Rows(0)("inv_invtype_UniId")
        End Get
    End Property

    Public ReadOnly Property InvTypeName() As String
        Get
            ' Reads the invoice type row, which exists only after RefreshFromDatabase has queried
            ' it by inv_invtype_UniId.
            Return _InvoiceTypeTable.Rows(0)("invtype_Name")
        End Get
    End Property

    Public ReadOnly Property InvResTechId() As Integer
        Get
            Return MyDataTable.Rows(0)("inv_res_TechId")
        End Get
    End Property

    Public ReadOnly Property UserUniId() As Integer
        Get
            Return MyDataTable.Rows(0)("inv_user_UniId")
        End Get
    End Property

    Public ReadOnly Property OfficeUniId() As Integer
        Get
            Return MyDataTable.Rows(0)("inv_office_UniId")
        End Get
    End Property

    Public ReadOnly Property CenterUniId() As Integer
        Get
            Return MyDataTable.Rows(0)("inv_center_UniId")
        End Get
    End Property

    Public ReadOnly Property PaymentModeUniId() As Integer
        Get
            Return MyDataTable.Rows(0)("inv_paymode_UniId")
        End Get
    End Property

#End Region ' Tulajdonságok

    ' Konstruktor

    Public Sub New(ByVal id As Integer, ByVal sql_conn As SqlClient.SqlConnection)
        MyBase.New(id, sql_conn)
    End Sub

    ''' <summary>
    ''' Returns every receipt that has not been cancelled (cashrec_storno=0) for this invoice, or
    ''' for invoices that name it in inv_inv_UniId_Advance, oldest first.
    ''' </summary>
    Public Overrides Function GetCashReceiptDatatable() As System.Data.DataTable
        Dim sql As String
        Dim dt As DataTable
        ' CashRec-->CashReg-->Currency
        sql = "SELECT tokentype_Name, cashreg_cashregtype_UniId, cashreg_InOut, cashrec_UniId, cashrec_Number, cashrec_Date, cashrec_PriceSum, cashrec_PriceBase, cashrec_Storno, curr_Name, cashrec_BankReceiptNumber"
        sql &= " FROM  istCashRegister, istCurrency, istInvoice, istCashReceipt"
        ' The left join keeps receipts with no token type, which then have a null tokentype_Name.
        sql &= " LEFT OUTER JOIN istTokenType ON tokentype_UniId=cashrec_tokentype_techId"
        sql &= " WHERE cashrec_inv_UniId=inv_UniId AND cashrec_storno=0 AND cashrec_cashreg_UniId=cashreg_UniId AND cashrec_curr_UniId=curr_UniId AND (cashrec_inv_UniId=" & MyID.ToString & " OR inv_inv_UniId_Advance=" & MyID.ToString & ")"
        sql &= " ORDER BY cashrec_Date"
        dt = Globals.ExecuteReader(sql)
        Return dt
    End Function

    ''' <summary>
    ''' Only builds the two queries and runs neither. Both use the receipt filter of
    ''' GetCashReceiptDatatable; _in sums receipts from registers with cashreg_InOut=1 and _out from
    ''' those with 0. ISNULL makes each query return 0 instead of NULL when no receipt matches.
    ''' </summary>
    Public Overrides Sub GetPayedSumInOutSql(ByRef _in As String, ByRef _out As String)
        ' SZAMLA EGYENLEGE
        ' CashRec-->Col "cashreg_InOut" in  Table "istCashRegister". Value "1"
        _in = "SELECT ISNULL(SUM(cashrec_PriceBase), 0)"
        _in &= " FROM  istCashRegister, istCurrency, istInvoice, istCashReceipt"
        _in &= " LEFT OUTER JOIN istTokenType ON tokentype_UniId=cashrec_tokentype_techId"
        _in &= " WHERE cashrec_inv_UniId=inv_UniId AND cashrec_storno=0 AND cashrec_cashreg_UniId=cashreg_UniId AND cashrec_curr_UniId=curr_UniId AND (cashrec_inv_UniId=" & MyID.ToString & " OR inv_inv_UniId_Advance=" & MyID.ToString & ")"
        _in &= "    AND cashreg_InOut=1"
        _out = "SELECT ISNULL(SUM(cashrec_PriceBase), 0)"
        _out &= " FROM  istCashRegister, istCurrency, istInvoice, istCashReceipt"
        _out &= " LEFT OUTER JOIN istTokenType ON tokentype_UniId=cashrec_tokentype_techId"
        _out &= " WHERE cashrec_inv_UniId=inv_UniId AND cashrec_storno=0 AND cashrec_cashreg_UniId=cashreg_UniId AND cashrec_curr_UniId=curr_UniId AND (cashrec_inv_UniId=" & MyID.ToString & " OR inv_inv_UniId_Advance=" & MyID.ToString & ")"
        _out &= "    AND cashreg_InOut=0"
    End Sub

    ' Az objektum adatainak feltöltése
    Public Overrides Sub RefreshFromDatabase()
        ' Loads the invoice row by MyID; an unknown id leaves an empty table.
        MyDataTable = Globals.ExecuteReader("SELECT * FROM istInvoice WHERE inv_UniId=" & MyID.ToString, SqlConn)

        ' With an empty invoice table, Rows(0) throws IndexOutOfRangeException, which is
        ' swallowed, leaving the type table and reservation as they were.
        Try
            _InvoiceTypeTable = Globals.ExecuteReader("SELECT * FROM istInvoiceType WHERE invtype_UniId=" & MyDataTable.Rows(0)("inv_invtype_UniId").ToString, SqlConn)
            ' The reservation is created from inv_res_TechId, not from a reservation UniId.
            _Reservation = New ReservationClass(MyDataTable.Rows(0)("inv_res_TechId"), SqlConn)
        Catch ex As IndexOutOfRangeException

        End Try
    End Sub

    ' Függvények

    Public Function HasReservation() As Boolean
        ' A reservation object that exists but is not NotEmpty also counts as no reservation.
        If IsNothing(_Reservation) OrElse (Not _Reservation.NotEmpty) Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' CorrectionTable must contain invdet_UniId, invdet_stock_UniId, invdet_realserv_UniId,
    ''' invdet_vat_UniId, invdet_Amount, invdet_NetPrice, invdet_GrossPrice_Corrected and
    ''' invdet_Name. SqlConn must be closed on entry because it is opened here, and it is closed
    ''' again in Finally. Returns True only after the commit; on any error it rolls back, logs the
    ''' SQL it was running and rethrows.
    ''' </summary>
    Public Function Correction(ByVal CorrectionTable As DataTable) As Boolean
        Dim sql As String
        Dim tr As System.Data.SqlClient.SqlTransaction
        Dim Result As Boolean = False
        Try
            Dim CurrencyRate As Double
            Dim NewInvoiceUniId As Integer
            Dim CorrCaption As String
            Dim inv_price_orig As Double
            Dim cmd As System.Data.SqlClient.SqlCommand

            ' Kapcsolat megnyitása
            SqlConn.Open()
            ' Parancs objektum létrehozása
            cmd = SqlConn.CreateCommand
            ' Tranzakció kezdése
            tr = SqlConn.BeginTransaction
            cmd.Connection = SqlConn
            ' Every command below shares this transaction, so the header copy, the detail lines
            ' and the price update are committed or rolled back together.
            cmd.Transaction = tr

            ' The caption names the kind of document being corrected; for a type other than 1 to
            ' 4, CorrCaption keeps no value.
            Select Case InvTypeUniId
                Case Is = 1
                    CorrCaption = "Helyesbített számla sorszáma: " & Number
                Case Is = 2
                    CorrCaption = "Helyesbített előlegszámla sorszáma: " & Number
                Case Is = 3
                    CorrCaption = "Helyesbített fizetésbekérő sorszáma: " & Number
                Case Is = 4
                    CorrCaption = "Helyesbített átterhelő számla sorszáma: " & Number
            End Select


            ' Az aktuális számla duplikálása (fejléc rész)
            sql = "EXEC [dbo].[istInvoiceSP_Duplicate] " & MyID.ToString & ", '"
            ' The second argument is a single quoted string of column assignments that the
            ' procedure applies to the copy. The new invoice gets a fresh number for the same type
            ' and currency, today's date with the time cut off, and a zero price, which is set at
            ' the end.
            sql &= "inv_Number=[dbo].[GenerateInvoiceNumber] (" & InvTypeUniId.ToString & ",  GETDATE(), " & CurrencyUniId.ToString & "),"
            sql &= "inv_MakeOutDate=cast(convert(nvarchar,GETDATE(),102) as datetime),"
            sql &= "inv_FulFilmentDate=cast(convert(nvarchar,GETDATE(),102) as datetime),"
            ' The copy points back to the corrected invoice, and the UPDATE below makes the
            ' original point forward to the copy.
            sql &= "inv_inv_UniId_Correction=" & MyID.ToString & ","
            sql &= "inv_Price=0,"
            sql &= "inv_PriceHUF=0,"
            sql &= "inv_CommentHeader='''',"
            ' The caption sits inside a literal that is itself inside the quoted argument, so each
            ' apostrophe is doubled twice (one becomes four).
            sql &= "inv_CommentFooter=''" & Strings.Replace(CorrCaption, "'", "''''") & "'',"
            sql &= "inv_Printed=0,"
            sql &= "inv_PrintCount=0,"
            sql &= "inv_StornoDate=NULL,"
            sql &= "inv_Delivered=0,"
            sql &= "inv_DeliveredDate=NULL,"
            sql &= "inv_Generated=1,"
            sql &= "inv_user_UniId=" & UserUniId.ToString & ","
            sql &= "inv_office_UniId=" & OfficeUniId.ToString & ","
            sql &= "inv_center_UniId=" & CenterUniId.ToString & ","
            sql &= "inv_Report=NULL"
            sql &= "'"
            cmd.CommandText = sql
            ' ExecuteScalar is expected to return the new invoice's inv_UniId, which every later
            ' statement uses.
            NewInvoiceUniId = cmd.ExecuteScalar

            ' Az aktuális számlát ellátjuk egy hivatkozással, hogy az melyik másikat helyesbítette
            sql = "UPDATE istInvoice SET inv_inv_UniId_Correction=" & NewInvoiceUniId.ToString & " WHERE inv_UniId=" & MyID.ToString
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()


            ' A kiállított számla összes tételének duplikálása (tételsorok rész)
            ' Az új, része lesz a különbségnek

            ' Azon jogcímek kizárása, amelyeket rögzítésük alapján kizártunk mindetektől
            Dim WhereStr As String = " "
            Dim counter As Integer
            Dim dr As DataRow
            ' Builds an extra condition from the CorrectionTable ids, for example ids 5 and 9 give
            ' " AND (invdet_UniId=5 OR invdet_UniId=9)"; an empty table leaves a single space and
            ' no parentheses.
            For counter = 0 To CorrectionTable.Rows.Count - 1
                dr = CorrectionTable.Rows(counter)
                WhereStr &= IIf(counter = 0, " AND (", " OR ") & "invdet_UniId=" & dr("invdet_UniId").ToString
            Next
            If CorrectionTable.Rows.Count > 0 Then WhereStr &= ")"

            ' Copies this invoice's detail lines into the new invoice, with WhereStr passed as the
            ' filter text.
            sql = "EXEC [dbo].[istInvoiceDetailSP_Duplicate] " & MyID.ToString & ", " & NewInvoiceUniId.ToString & ", '" & WhereStr & "'"
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()

            ' Az előzmény számla tételeinek változása:
            ' Az első tétel kapja meg a számla fejlécének kiírását - ezzel megyösszegzettnek látható a számla összege
            sql = "UPDATE istInvoiceDetail SET invdet_Name='Eredeti tételek:'+CHAR(13)+invdet_Name WHERE invdet_UniId IN (SELECT TOP 1 invdet_UniId FROM istInvoiceDetail WHERE invdet_inv_UniId=" & NewInvoiceUniId.ToString & ")"
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()

            ' Aktuális számla árának számítása - ezt módosítjuk a korrekció miatt, tételsorok beírásával együtt
            sql = "SELECT ISNULL(SUM(invdet_GrossPrice),0) FROM istInvoiceDetail WHERE invdet_inv_UniId=" & NewInvoiceUniId.ToString
            cmd.CommandText = sql
            inv_price_orig = cmd.ExecuteScalar

            ' Aktuális pénznemének árfolyamának lekérése
            sql = "SELECT currrate_Rate/currrate_Amount FROM istCurrencyRate WHERE currrate_SysActive=1 AND currrate_curr_UniId=" & CurrencyUniId.ToString
            cmd.CommandText = sql
            CurrencyRate = cmd.ExecuteScalar

            ' Korrekciós tételsorok beírása az új számla tételeiként
            Dim gross_price_corr_sum As Double = 0
            ' Adds one new line per CorrectionTable row, priced at invdet_GrossPrice_Corrected,
            ' and records its VAT in a separate row.
            For counter = 0 To CorrectionTable.Rows.Count - 1
                dr = CorrectionTable.Rows(counter)
                sql = "EXEC [dbo].[istInvoiceDetailSP_Insert] "
                sql &= " @invdet_inv_UniId=" & NewInvoiceUniId.ToString & ","
                sql &= " @invdet_stock_UniId=" & dr("invdet_stock_UniId").ToString & ","
                sql &= " @invdet_realserv_UniId=" & dr("invdet_realserv_UniId").ToString & ","
                sql &= " @invdet_vat_UniId=" & dr("invdet_vat_UniId").ToString & ","
                sql &= " @invdet_Amount=" & dr("invdet_Amount").ToString & ","
                ' Replace turns a comma decimal separator into the point that SQL numeric literals
                ' need.
                sql &= " @invdet_NetPrice=" & dr("invdet_NetPrice").ToString.Replace(",", ".") & ","
                sql &= " @invdet_NetPriceHUF=" & (dr("invdet_NetPrice") * CurrencyRate).ToString.Replace(",", ".") & ","
                sql &= " @invdet_GrossPrice=" & dr("invdet_GrossPrice_Corrected").ToString.Replace(",", ".") & ","
                sql &= " @invdet_GrossPriceHUF=" & (dr("invdet_GrossPrice_Corrected") * CurrencyRate).ToString.Replace(",", ".") & ","
                sql &= " @invdet_Name='"
                ' Only the first correction line gets the "Helyes tételek:" heading, which matches
                ' the heading on the copied lines.
                If counter = 0 Then sql &= "Helyes tételek:" & vbCr
                sql &= dr("invdet_Name").ToString.Replace("'", "''") & "',"
                sql &= " @invdet_ft_UniId=0"
                cmd.CommandText = sql
                cmd.ExecuteNonQuery()


                ' Aktulis számla vivata check-om
                sql = "EXEC [dbo].[istInvoiceVATCheckFromSP_Insert] "
                sql &= " @invvat_inv_UniId=" & NewInvoiceUniId.ToString & ","
                sql &= " @invvat_vat_UniId=" & dr("invdet_vat_UniId").ToString & ","
                sql &= " @invvat_NetPrice=" & dr("invdet_NetPrice").ToString.Replace(",", ".") & ","
                ' VAT is the corrected gross minus the net, for example 1270 - 1000 = 270.
                sql &= " @invvat_VATPrice=" & (dr("invdet_GrossPrice_Corrected") - dr("invdet_NetPrice")).ToString.Replace(",", ".")
                cmd.CommandText = sql
                cmd.ExecuteNonQuery()

                gross_price_corr_sum += dr("invdet_GrossPrice_Corrected")
            Next
            ' The price of the new invoice is the corrected total minus the copied total, for
            ' example 800 - 1000 = -200, and in HUF -200 times the rate.
            inv_price_orig = gross_price_corr_sum - inv_price_orig
            ' Aktuális számla árának beállítása
            sql = "UPDATE istInvoice SET inv_Price=" & inv_price_orig.ToString.Replace(",", ".") & ",inv_PriceHUF=" & (inv_price_orig * CurrencyRate).ToString.Replace(",", ".") & " WHERE inv_UniId=" & NewInvoiceUniId.ToString
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()

            ' Tranzakció lezárása
            tr.Commit()
            Result = True
        Catch ex As Exception
            ' The transaction can still be Nothing if opening the connection or creating the
            ' command failed.
            If Not IsNothing(tr) Then tr.Rollback()
            Globals.Log(ex, "Hiba történt a számla helyesbítése során.", "daldelorInvoice", sql)
            Throw ex
        Finally
            ' Kapcsolat bontása
            If SqlConn.State <> ConnectionState.Closed Then SqlConn.Close()
        End Try
        ' The value is never False, because every failure rethrows instead of reaching this line.
        Return Result
    End Function

End Class
#End Region ' InvoiceClass 

#Region " InsuranceInvoiceClass "
Public Class InsuranceInvoiceClass
    Inherits AbstractDataClass

    Public ReadOnly Property Price() As Decimal
        Get
            Return MyDataTable.Rows(0)("insinv_Price")
        End Get
    End Property

    Public ReadOnly Property ClientName() As String
        Get
            Return MyDataTable.Rows(0)("insinv_Name")
        End Get
    End Property

    Public ReadOnly Property Number() As String
        Get
            Return MyDataTable.Rows(0)("insinv_Number")
        End Get
    End Property

    Public ReadOnly Property UniId() As Integer
        Get
            Return MyID
        End Get
    End Property

    Public ReadOnly Property ResTechId() As Integer
        Get
            Return MyDataTable.Rows(0)("insinv_res_TechId")
        End Get
    End Property

    Public ReadOnly Property ResPositionNumber() As String
        Get
            ' Only a positive ResTechId triggers a lookup, and only active reservations
            ' (res_SysActive=1) are searched; otherwise the result is an empty string.
            If ResTechId > 0 Then
                Return Globals.ExecuteScalar("SELECT res_PositionNumber FROM istReservation WHERE res_SysActive=1 AND res_TechId=" & ResTechId.ToString, SqlConn)
            End If
            Return ""
        End Get
    End Property

    Public ReadOnly Property PaymentMode() As Integer
        Get
            Return MyDataTable.Rows(0)("insinv_payment_UniId")
        End Get
    End Property

    Public Sub New(ByVal id As Integer, ByVal sql_conn As SqlClient.SqlConnection)
        MyBase.New(id, sql_conn)
    End Sub

    Public Overrides Sub RefreshFromDatabase()
        ' Unlike InvoiceClass, this does not pass SqlConn to ExecuteReader.
        MyDataTable = Globals.ExecuteReader("SELECT * FROM istInsuranceInvoice WHERE insinv_UniId=" & MyID.ToString)
    End Sub

    Public Overrides Sub GetPayedSumInOutSql(ByRef _in As String, ByRef _out As String)
        ' Counts only active receipts that have not been cancelled and are linked through
        ' cashrec_insinv_UniId, so advance invoices play no part here; inbound and outbound are
        ' split by cashreg_InOut 1 and 0, and an empty sum gives 0.
        _in = "SELECT ISNULL(SUM(cashrec_PriceBase), 0) FROM istCashReceipt, istCashRegister WHERE cashrec_SysActive=1 AND cashreg_InOut=1 AND cashrec_cashreg_UniId=cashreg_UniId AND cashrec_Storno=0 AND cashrec_insinv_UniId=" & MyID.ToString
        _out = "SELECT ISNULL(SUM(cashrec_PriceBase), 0) FROM istCashReceipt, istCashRegister WHERE cashrec_SysActive=1 AND cashreg_InOut=0 AND cashrec_cashreg_UniId=cashreg_UniId AND cashrec_Storno=0 AND cashrec_insinv_UniId=" & MyID.ToString
    End Sub

End Class
#End Region ' InsuranceInvoiceClass

Public Class InputErrorException
    Inherits Exception

    ''' <summary>
    ''' The control whose input was rejected, available to the handler that catches this exception.
    ''' </summary>
    Public ctrl As Windows.Forms.Control
    Public msg As String

    Public Sub New(ByVal c As Windows.Forms.Control, ByVal m As String)
        ctrl = c
        ' The message goes only into this field and not to the Exception base, so
        ' Exception.Message keeps its default text.
        msg = m
    End Sub

End Class
