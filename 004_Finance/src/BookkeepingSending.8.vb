' Collects insurance invoices, and the insurance items on a reservation, into the shared
' bookkeeping output fields. It then closes the delivered elements by writing a delivered or
' credited date back to the database, and works out item amounts in foreign currency and in
' forints. SaveInsuranceInvoiceDS and SaveInsurance reset the fields with InitFields, fill them
' from a row, then run CheckErrors, AfterSaving and DeliverElement. Each close method filters the
' DeliveredElements table by de_TableName, runs one update per row inside the shared Transaction
' and deletes that row. Progress goes out through NotifyAll as Hashtables: one InitSaving or
' InitClosing with a Count, then PerformStep per item.
Option Strict Off
Option Explicit On 

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports System.Web.HttpUtility
Imports CaltaVik

Partial Public MustInherit Class BookkeepingSending
    Inherits AbstractModel


    ''' <summary>
    ''' Returns True only when at least one row from CheckBeforeSending was processed. If
    ''' CheckBeforeSending returns Nothing, no notification, error summary or LogSending happens and
    ''' the result is False.
    ''' </summary>
    Private Function SaveInsuranceInvoiceDS(ByVal Type As Integer) As Boolean
        Dim row As DataRow
        Dim params As New Collections.Hashtable
        Dim arr() As DataRow
        Dim ret As Boolean = False

        ' The prefix that SetInvoiceType returns is not used here, unlike in InvoiceClose and
        ' SupplierClose.
        SetInvoiceType((Type))


        ' Clearing before Fill makes the table hold only the rows read now, not rows left over
        ' from an earlier run.
        CType(DS, BookkeepingDS).isvBookkeeping_InsuranceInvoice.Clear()
        InsuranceInvoiceDA.Fill(CType(DS, BookkeepingDS).isvBookkeeping_InsuranceInvoice)
        Dim bookkeepingCustomer As Boolean = False
        arr = CheckBeforeSending(Type)
        ClosedElementsNumber((Type)) = 0
        ' GetDetailOsszeg and GetDetailOsszegHUF branch on Me.type, so it must be set before any
        ' amount is computed for these rows.
        Me.type = Type
        Me.actualRow = Nothing
        If arr Is Nothing = False Then
            StatusText &= " kigyűjtése folyamatban..."
            ' Count tells listeners how many PerformStep messages will follow, one per row.
            params.Add("Cmd", "InitSaving")
            params.Add("StatusText", StatusText)
            params.Add("Count", arr.Length)
            NotifyAll(params)
            actualId = 0
            old_Id = 0
            checkSum = 0
            ' isFirstItem is True only for the first CheckErrors call inside the loop.
            isFirstItem = True
            For Each row In arr
                actualId = CType(row("insinv_UniId"), Integer)
                ' Runs with actualId already set to the current row, while the fields still hold
                ' the previous row's values, because InitFields only comes after it.
                CheckErrors((Type), False)
                isFirstItem = False
                ' Every assignment below is guarded by IsDBNull and skipped on null, so a null
                ' column keeps whatever InitFields left in the field.
                InitFields()
                BeforeSaving((Type))
                If IsDBNull(row("insinv_Name")) = False Then elvhelynev = RemoveEnterAndTab(CType(row("insinv_Name"), System.String))
                ' The insurer prefix comes from insco_TechId, or 0 when that is null, and is
                ' joined to the invoice number: prefix "AB" and number 45 give "AB45".
                bizonylatszam = CType(GetInscoPrefix(CType(IIf(IsDBNull(row("insco_TechId")) = False, row("insco_TechId"), 0), Integer)) & row("insinv_Number"), System.String)
                If IsDBNull(row("res_TechId")) = False Then foglalasszam = CType(row("res_Number"), System.String)
                If IsDBNull(row("insinv_Price")) = False Then bsp_netosszeg = CType(row("insinv_Price"), Decimal)
                If IsDBNull(row("insinv_FulFilmentDateFrom")) = False Then
                    ' ToShortDateString drops the time part, so the field gets the date at
                    ' midnight; IIf evaluates both arguments before choosing.
                    teljesitesidatumtol = CType(IIf(row("insinv_FulFilmentDateFrom").ToShortDateString <> "", row("insinv_FulFilmentDateFrom").ToShortDateString, row("insinv_MakeOutDate")), Date)
                Else
                    ' With no fulfilment start date, the make-out date is used. That column is
                    ' cast without a null check.
                    teljesitesidatumtol = CType(row("insinv_MakeOutDate"), Date)
                End If
                If IsDBNull(row("insinv_MakeOutDate")) = False Then bizonylatkeszites = CType(row("insinv_MakeOutDate").ToShortDateString, Date)
                If IsDBNull(row("insinv_PostCode")) = False Then ugyfelirszam = CType(row("insinv_PostCode"), System.String)
                If IsDBNull(row("insinv_City")) = False Then ugyfelvaros = CType(row("insinv_City"), System.String)
                If IsDBNull(row("insinv_Address")) = False Then ugyfelcim = CType(row("insinv_Address"), System.String)
                If IsDBNull(row("insinv_insco_TechId")) = False Then
                    ' When the insurer has no config row, both ledger-number fields keep their
                    ' InitFields values.
                    Dim r As DataRow = GetBookkeepingConfigInsurance(CType(row("insinv_insco_TechId"), Integer))
                    If r Is Nothing = False Then
                        bizonylatsorszamtomb = CType(r("bookcfgins_LedgerNum_T"), System.String)
                        vevobizonylatszam = CType(r("bookcfgins_LedgerNum_K"), System.String)
                    End If
                End If
                If IsDBNull(row("insinv_payment_UniId")) = False Then
                    ' Payment id 1 maps to "KP" and any other id to "EGYEB"; a null payment id
                    ' leaves bizonylattipus unchanged.
                    Select Case row("insinv_payment_UniId")
                        Case 1 'készpénz
                            bizonylattipus = CType("KP", System.String)
                        Case Else 'egyéb
                            bizonylattipus = CType("EGYEB", System.String)
                    End Select
                End If
                ' insinvdet_SumPrice feeds both nettobiztositas and netosszeg, and insinv_Price
                ' feeds bsp_netosszeg, attetnetosszeg and bookkeeping_customer_price.
                If IsDBNull(row("insinvdet_SumPrice")) = False Then nettobiztositas = CType(row("insinvdet_SumPrice"), Decimal)
                If IsDBNull(row("insinv_Price")) = False Then attetnetosszeg = CType(row("insinv_Price"), Decimal)
                ' curr_Name is cast with no DBNull check.
                penznem = CType(row("curr_Name"), System.String)
                If IsDBNull(row("currrate_Rate")) = False Then dev_szorzo = CType(row("currrate_Rate"), Decimal)
                If IsDBNull(row("insinvdet_Name")) = False Then tetelnev = RemoveEnterAndTab(CType(row("insinvdet_Name"), System.String))
                If IsDBNull(row("insinv_Comment")) = False Then kiegeszites = RemoveEnterAndTab(CType(row("insinv_Comment"), System.String))
                If IsDBNull(row("insinvdet_SumPrice")) = False Then netosszeg = CType(row("insinvdet_SumPrice"), Decimal)
                ' kod keeps the invoice id as a Decimal; it is turned back into old_Id at the end
                ' of the iteration.
                kod = CType(row("insinv_UniId"), Decimal)
                If IsDBNull(row("insinv_Price")) = False Then bookkeeping_customer_price = CType(row("insinv_Price"), Decimal)
                If IsDBNull(row("insinvdet_Amount")) = False Then teteldarab = CType(row("insinvdet_Amount"), Decimal)
                If IsDBNull(row("insinv_DeadlineDate")) = False Then eseddat = CType(row("insinv_DeadlineDate").ToShortDateString, Date)
                If IsDBNull(row("insinv_insco_TechId")) = False Then
                    ' GetRegisterBook receives the insurer id as a string, while insco_TechId
                    ' stores it as an Integer.
                    iktatokonyv = GetRegisterBook(CType(row("insinv_insco_TechId"), System.String))
                    insco_TechId = CType(row("insinv_insco_TechId"), Integer)
                End If
                feltolto = CType("TA", System.String)
                ' Because penzugylogo is 0, the non-detailed branch of GetDetailOsszeg for types
                ' 2, 3, 13 and 14 returns just nettobiztositas. For example, a SumPrice of 10000
                ' yields 10000.
                penzugylogo = CType(0, Decimal)
                ret = True
                ' Order is fixed: the errors for the filled row are checked, then AfterSaving
                ' runs, and only then is the row delivered under its insinv_UniId.
                CheckErrors()
                AfterSaving(Type)
                DeliverElement(CType(row("insinv_UniId"), Integer), Type)
                params.Clear()
                params.Add("Cmd", "PerformStep")
                NotifyAll(params)
                ' old_Id lets the next iteration see which invoice was processed just before it.
                old_Id = Convert.ToInt32(kod)
            Next
            ' The final True asks CheckErrors for the error summary, shown only when rows were
            ' processed.
            If ret = True Then CheckErrors(Type, True) 'hiba összefoglaló megjelenítése
        End If
        If ret = True Then LogSending(Type)
        Return ret
    End Function


    ''' <summary>
    ''' Loads the insurance items of one reservation and delivers each item that is still open as
    ''' element type 16, reusing the caller's document number and payment type. kod is saved at
    ''' entry and restored at exit, so the caller's current kod is unchanged after the call.
    ''' </summary>
    Private Sub SaveInsurance(ByVal res_TechId As Integer, ByVal currencyRate As Decimal)
        Dim sql As String
        sql = SqlGetInsurance
        ' The reservation id is put into the SQL text by string replacement, not by a command
        ' parameter.
        sql = sql.Replace("@res_TechId", res_TechId)
        Dim dt As DataTable = CaltaVik.Globals.ExecuteReader(sql, Connection, Nothing, False, Nothing, -1)
        'iktatószámot egyben tartjuk a bsp_md-vel
        Dim bsp_md_local As Integer = Convert.ToInt32(kod)
        Dim x As Integer = 1



        ' For bsp_md or bsp_storno_md every amount is negated: a resdet_PriceSum of 5000 becomes
        ' -5000 in all five amount fields.
        If bsp_md = True Or bsp_storno_md = True Then
            x = -1
        End If

        For Each row As DataRow In dt.Rows
            sql = SqlClosedInsurance
            sql = sql.Replace("@resdet_UniId", row("resdet_UniId"))

            ' An item is delivered only when the closed-insurance query returns 0 and its id is
            ' not already in ClosedInsuranceElements.
            If ExecuteScalar(sql, Connection, False) = 0 Then
                If ClosedInsuranceElements.Contains(row("resdet_UniId")) = False Then
                    ' bizonylatszam and bizonylattipus are kept across InitFields, so every item
                    ' carries the document number and payment type of the caller's current row.
                    Dim insco As String = Me.bizonylatszam
                    Dim payment As String = Me.bizonylattipus
                    InitFields()
                    kod = CType(row("resdet_UniId"), Decimal)
                    Me.bizonylatszam = insco
                    Me.bizonylattipus = payment

                    If IsDBNull(row("res_Number")) = False Then foglalasszam = CType(row("res_Number"), System.String) 'Visszajelzés, foglalásszám, 
                    If IsDBNull(row("respass_Name")) = False Then elvhelynev = row("respass_Name") 'Az utas neve, 

                    If IsDBNull(row("resdet_PriceSum")) = False Then
                        bsp_netosszeg = CType(row("resdet_PriceSum") * x, Decimal)
                        bookkeeping_customer_price = CType(row("resdet_PriceSum") * x, Decimal)
                        nettobiztositas = CType(row("resdet_PriceSum") * x, Decimal)
                        netosszeg = CType(row("resdet_PriceSum") * x, Decimal)
                        attetnetosszeg = CType(row("resdet_PriceSum") * x, Decimal)
                    End If


                    If IsDBNull(row("res_PositionNumber")) = False Then rendelesszam = CType(row("res_PositionNumber"), System.String)
                    ' res_DateTo supplies the fulfilment date, the issue date and the due date
                    ' alike.
                    If IsDBNull(row("res_DateTo")) = False Then teljesitesidatumtol = CType(row("res_DateTo"), Date) : bizonylatkeszites = CType(row("res_DateTo"), Date) : eseddat = CType(row("res_DateTo"), Date)
                    If IsDBNull(row("resdet_Name")) = False Then kiegeszites = CType(row("resdet_Name"), System.String) : emeltszamlaszoveg = CType(row("resdet_Name"), System.String)

                    ' Ledger number and register book are fixed here, not read from the insurer
                    ' config as in SaveInsuranceInvoiceDS.
                    bizonylatsorszamtomb = CType("311101", System.String)
                    iktatokonyv = CType("VH", System.String)
                    If IsDBNull(row("curr_Name")) = False Then penznem = CType(row("curr_Name"), System.String)
                    ' The currency rate comes from the caller, not from the row.
                    dev_szorzo = currencyRate

                    elungedelmezett = CType("", System.String)
                    penzugylogo = CType(0, Decimal)
                    feltolto = CType("TA", System.String)

                    If IsDBNull(row("pretence_Name")) = False Then tetelnev = CType(row("pretence_Name"), System.String)
                    bank_nev = CType("", System.String)
                    If IsDBNull(row("pretence_LedgerNumInterior")) = False Then vevobizonylatszam = CType(CType(row("pretence_LedgerNumInterior"), System.String), System.String)
                    ' Delivered with element type 16, while AfterSaving still receives the
                    ' caller's Me.type.
                    DeliverElement(CType(row("resdet_UniId"), Integer), 16)
                    CheckErrors()
                    AfterSaving(Me.type)
                    ' actualId is swapped to the item id only for the type-12 summary check, then
                    ' restored so the caller's loop keeps its own current id.
                    Dim old As Integer = actualId
                    actualId = CType(row("resdet_UniId"), Integer)
                    CheckErrors(12, True)
                    actualId = old
                End If
            End If
        Next
        kod = CType(bsp_md_local, Decimal)
    End Sub

    ''' <summary>
    ''' Closes the invoices delivered in this run whose element number begins with the prefix for
    ''' this type, stamping each one's delivered date in the database.
    ''' </summary>
    Private Sub InvoiceClose(ByVal Type As Integer)
        Dim ret As Boolean = False
        Dim prefix As String = SetInvoiceType((Type))
        'lekérdezzü a kigyűjtött foglalásszámokat amiket le kell zárni
        Dim params As New Collections.Hashtable
        Dim SQL As New System.Data.SqlClient.SqlCommand(SqlInvoiceClose, Connection)
        SQL.Transaction = Transaction
        SQL.Parameters.Add("@inv_UniId", System.Data.SqlDbType.BigInt)
        SQL.Parameters.Add("@inv_DeliveredDate", System.Data.SqlDbType.DateTime)

        Dim dv As New DataView(DeliveredElements)

        ' The prefix is concatenated into the RowFilter, so prefix "V" matches element numbers
        ' such as "V123" but not "AV123".
        dv.RowFilter = "de_TableName='istInvoice' AND ElementNumber LIKE '" & prefix & "%'"
        params.Add("Cmd", "InitClosing")
        params.Add("StatusText", StatusText & " lezárása folyamatban...")
        ' Count is taken before the loop, because each processed row leaves the view.
        params.Add("Count", dv.Count)
        NotifyAll(params)

        While dv.Count > 0
            ' Always reading item 0 works because row.Delete removes the row from a view that
            ' shows current rows. Without the Delete, Count would never drop and the loop would
            ' not end.
            Dim row As BookkeepingDS.istDeliveredElementsRow = CType(dv.Item(0).Row, BookkeepingDS.istDeliveredElementsRow)
            SQL.Parameters("@inv_UniId").Value = row.de_Element_UniId
            SQL.Parameters("@inv_DeliveredDate").Value = row.de_DeliveredDate
            SQL.ExecuteNonQuery()
            row.Delete()
            ret = True
            params.Clear()
            params.Add("Cmd", "PerformStep")
            NotifyAll(params)
        End While
        If ret = True Then LogClosing(Type)
    End Sub

    ''' <summary>
    ''' Same loop pattern for credited advance invoices, writing the credited date. No prefix filter
    ''' is applied, the Type argument is not read, and no LogClosing follows.
    ''' </summary>
    Private Sub AdvanceInvoiceCredit(ByVal Type As Integer)
        Dim ret As Boolean = False 'logoláshoz kell
        'lekérdezzü a kigyűjtött foglalásszámokat amiket le kell zárni
        Dim params As New Collections.Hashtable
        Dim SQL As New System.Data.SqlClient.SqlCommand(SqlAdvanceInvoiceCredit, Connection)
        SQL.Transaction = Transaction
        SQL.Parameters.Add("@inv_UniId", System.Data.SqlDbType.BigInt)
        SQL.Parameters.Add("@inv_CreditedDate", System.Data.SqlDbType.DateTime)

        Dim dv As New DataView(DeliveredElements)

        dv.RowFilter = "de_TableName='CreditedAdvance'"
        params.Add("Cmd", "InitClosing")
        params.Add("StatusText", "Előlegszámla jóváírások lezárása folyamatban...")
        params.Add("Count", dv.Count)
        NotifyAll(params)

        While dv.Count > 0
            Dim row As BookkeepingDS.istDeliveredElementsRow = CType(dv.Item(0).Row, BookkeepingDS.istDeliveredElementsRow)
            SQL.Parameters("@inv_UniId").Value = row.de_Element_UniId
            SQL.Parameters("@inv_CreditedDate").Value = row.de_DeliveredDate
            SQL.ExecuteNonQuery()
            ret = True
            row.Delete()
            params.Clear()
            params.Add("Cmd", "PerformStep")
            NotifyAll(params)
        End While
    End Sub

    ''' <summary>
    ''' Before closing each delivered insurance item, SQL2 checks whether it is already closed; only
    ''' a result of 0 runs the close command.
    ''' </summary>
    Private Sub InsuranceClose(ByVal Type As Integer)
        Dim ret As Boolean = False
        Dim params As New Collections.Hashtable
        Dim SQL As New System.Data.SqlClient.SqlCommand(SqlInsuranceClose, Connection)
        SQL.Transaction = Transaction
        SQL.Parameters.Add("@resdet_UniId", System.Data.SqlDbType.BigInt)
        SQL.Parameters.Add("@closedins_Date", System.Data.SqlDbType.DateTime)
        Dim SQL2 As New System.Data.SqlClient.SqlCommand(SqlClosedInsurance, Connection)
        SQL2.Transaction = Transaction
        SQL2.Parameters.Add("@resdet_UniId", System.Data.SqlDbType.Int)

        Dim dv As New DataView(DeliveredElements)
        dv.RowFilter = "de_TableName='Insurance'"
        params.Add("Cmd", "InitClosing")
        params.Add("StatusText", "Foglaláson szereplő biztosítások lezárása folyamatban...")
        params.Add("Count", dv.Count)
        NotifyAll(params)

        ' The row is deleted whether or not it was closed, so the loop always ends. PerformStep is
        ' sent only for rows actually closed, so progress can stop short of Count.
        While dv.Count > 0
            Dim row As BookkeepingDS.istDeliveredElementsRow = CType(dv.Item(0).Row, BookkeepingDS.istDeliveredElementsRow)
            SQL2.Parameters("@resdet_UniId").Value = row.de_Element_UniId
            If SQL2.ExecuteScalar() = 0 Then
                SQL.Parameters("@resdet_UniId").Value = row.de_Element_UniId
                SQL.Parameters("@closedins_Date").Value = row.de_DeliveredDate
                SQL.ExecuteNonQuery()
                ret = True
                params.Clear()
                params.Add("Cmd", "PerformStep")
                NotifyAll(params)
            End If
            row.Delete()
        End While
    End Sub


    ''' <summary>
    ''' Same pattern as InvoiceClose, applied to delivered supplier invoices and filtered by the
    ''' type's prefix.
    ''' </summary>
    Private Sub SupplierClose(ByVal Type As Integer)
        Dim ret As Boolean = False
        Dim prefix As String = SetInvoiceType((Type))
        'lekérdezzü a kigyűjtött foglalásszámokat amiket le kell zárni
        Dim params As New Collections.Hashtable
        Dim SQL As New System.Data.SqlClient.SqlCommand(SqlSupplierClose, Connection)
        SQL.Transaction = Transaction
        SQL.Parameters.Add("@supp_UniId", System.Data.SqlDbType.BigInt)
        SQL.Parameters.Add("@supp_DeliveredDate", System.Data.SqlDbType.DateTime)

        Dim dv As New DataView(DeliveredElements)
        dv.RowFilter = "de_TableName='istSupplier' AND ElementNumber LIKE '" & prefix & "%'"
        params.Add("Cmd", "InitClosing")
        params.Add("StatusText", StatusText & " lezárása folyamatban...")
        params.Add("Count", dv.Count)
        NotifyAll(params)

        While dv.Count > 0
            Dim row As BookkeepingDS.istDeliveredElementsRow = CType(dv.Item(0).Row, BookkeepingDS.istDeliveredElementsRow)
            SQL.Parameters("@supp_UniId").Value = row.de_Element_UniId
            SQL.Parameters("@supp_DeliveredDate").Value = row.de_DeliveredDate
            SQL.ExecuteNonQuery()
            ret = True
            row.Delete()
            params.Clear()
            params.Add("Cmd", "PerformStep")
            NotifyAll(params)
        End While
        If ret = True Then LogClosing(Type)
    End Sub

    ''' <summary>
    ''' Closes every delivered cash receipt; there is no prefix filter, so all istCashReceipt rows
    ''' are processed in one call.
    ''' </summary>
    Private Sub CashReceiptClose(ByVal Type As Integer)
        Dim ret As Boolean = False
        'lekérdezzü a kigyűjtött foglalásszámokat amiket le kell zárni
        Dim params As New Collections.Hashtable
        Dim SQL As New System.Data.SqlClient.SqlCommand(SqlCashReceiptClose, Connection)
        SQL.Transaction = Transaction
        SQL.Parameters.Add("@cashrec_UniId", System.Data.SqlDbType.BigInt)
        SQL.Parameters.Add("@cashrec_DeliveredDate", System.Data.SqlDbType.DateTime)

        Dim dv As New DataView(DeliveredElements)
        dv.RowFilter = "de_TableName='istCashReceipt'"
        params.Add("Cmd", "InitClosing")
        params.Add("StatusText", "Bizonylatok lezárása folyamatban...")
        params.Add("Count", dv.Count)
        NotifyAll(params)

        While dv.Count > 0
            Dim row As BookkeepingDS.istDeliveredElementsRow = CType(dv.Item(0).Row, BookkeepingDS.istDeliveredElementsRow)
            SQL.Parameters("@cashrec_UniId").Value = row.de_Element_UniId
            SQL.Parameters("@cashrec_DeliveredDate").Value = row.de_DeliveredDate
            SQL.ExecuteNonQuery()
            ret = True
            row.Delete()
            params.Clear()
            params.Add("Cmd", "PerformStep")
            NotifyAll(params)
        End While
        If ret = True Then LogClosing(Type)
    End Sub

    ''' <summary>
    ''' Closes every delivered insurance invoice. StatusText is extended with the closing suffix and
    ''' then sent as the progress text.
    ''' </summary>
    Private Sub InsuranceInvoiceClose(ByVal Type As Integer)
        Dim ret As Boolean = False
        SetInvoiceType((Type))

        'lekérdezzü a kigyűjtött foglalásszámokat amiket le kell zárni
        Dim params As New Collections.Hashtable
        Dim SQL As New System.Data.SqlClient.SqlCommand(SqlInsuranceInvoiceClose, Connection)
        SQL.Transaction = Transaction
        SQL.Parameters.Add("@insinv_UniId", System.Data.SqlDbType.BigInt)
        SQL.Parameters.Add("@insinv_DeliveredDate", System.Data.SqlDbType.DateTime)
        StatusText &= " lezárása folyamatban..."
        Dim dv As New DataView(DeliveredElements)
        dv.RowFilter = "de_TableName='istInsuranceInvoice'"
        params.Add("Cmd", "InitClosing")
        params.Add("StatusText", StatusText)
        params.Add("Count", dv.Count)
        NotifyAll(params)

        While dv.Count > 0
            Dim row As BookkeepingDS.istDeliveredElementsRow = CType(dv.Item(0).Row, BookkeepingDS.istDeliveredElementsRow)
            SQL.Parameters("@insinv_UniId").Value = row.de_Element_UniId
            SQL.Parameters("@insinv_DeliveredDate").Value = row.de_DeliveredDate
            SQL.ExecuteNonQuery()
            ret = True
            row.Delete()
            params.Clear()
            params.Add("Cmd", "PerformStep")
            NotifyAll(params)
        End While
        If ret = True Then LogClosing(Type)
    End Sub


    ''' <summary>
    ''' Kiszámolja egy tétel összegét forintban.
    ''' </summary>
    ''' <param name="isHaveVat">Van-e hozzáadott ÁFA a teljesítési értékhez.</param>
    ''' <returns>Egy forint érték /tétel</returns>
    Protected Function GetDetailOsszegHUF(ByVal isHaveVat As Boolean) As Decimal
        ' Converts to forints by multiplying by dev_szorzo and rounding with Math.Round's default
        ' to-even rule: 12.25 at rate 2 gives 24.5, which rounds to 24. Types not listed fall
        ' through and return 0.
        Select Case Me.type
            Case 0, 1, 4, 5
                If isHaveVat = False Then
                    Return Math.Round(netosszeg * dev_szorzo)
                Else

                    Dim FordafoldiUtalas As Integer
                    ' The deduction is used only when nemetfizetett_netosszeg is non-zero and the
                    ' service country type is EU; every other case converts netosszeg unchanged.
                    If nemetfizetett_netosszeg <> 0 AndAlso nemetfizetett_netosszeg <> 0 AndAlso RealservCountryType = RealizeServiceCountryType.EU Then
                        FordafoldiUtalas = 0
                    Else
                        FordafoldiUtalas = 1
                    End If
                    ' Deduction example: netosszeg 1000, nemetfizetett 200, discount 50 at rate
                    ' 400 gives (1000-200-50)*400 = 300000.
                    Return CType(IIf(FordafoldiUtalas <> 0, Math.Round(netosszeg * dev_szorzo), Math.Round((netosszeg - nemetfizetett_netosszeg - ossz_kedvezmeny_egysegarban) * dev_szorzo)), Decimal)
                End If
            Case 2, 3, 13, 14
                ' For these types the amount is the base fee plus the handling cost, minus
                ' GetBspTax, all converted at dev_szorzo.
                Return Math.Round((netto_alapdij_devizaban + netto_ugy_kezelesi_koltseg - GetBspTax()) * dev_szorzo)
        End Select
    End Function

    ''' <summary>
    ''' The parameterless overload treats the item as carrying VAT.
    ''' </summary>
    Protected Function GetDetailOsszegHUF() As Decimal
        Return GetDetailOsszegHUF(True)
    End Function

    ''' <summary>
    ''' Visszatér egy konkrét számlázási réteg összegével abban az esetben ha Van-e ÁFA benne, vagy nincs. Alapból van.
    ''' </summary>
    Protected Function GetDetailOsszeg(ByVal isHaveVat As Boolean) As Decimal
        ' Returns the amount in the document currency without rounding. Type 15 is handled here
        ' but not in GetDetailOsszegHUF, and any unlisted type returns 0.
        Select Case Me.type
            Case 0, 1, 4, 5, 15
                If isHaveVat = False Then
                    Return netosszeg + Tax + Szerviz
                Else
                    Dim FordafoldiUtalas As Integer
                    If nemetfizetett_netosszeg <> 0 AndAlso nemetfizetett_netosszeg <> 0 AndAlso RealservCountryType = RealizeServiceCountryType.EU Then
                        FordafoldiUtalas = 0
                    Else
                        FordafoldiUtalas = 1
                    End If
                    ' Example: netosszeg 1000, Tax 100 and Szerviz 20, in an EU case with
                    ' nemetfizetett 200 and discount 50, gives 1120 - 200 - 50 = 870.
                    Return CType(IIf(FordafoldiUtalas <> 0, netosszeg + Tax + Szerviz, netosszeg + Tax + Szerviz - nemetfizetett_netosszeg - ossz_kedvezmeny_egysegarban), Decimal)
                End If

            Case 2, 3, 13, 14
                ' Detailed chooses between the base fee plus handling cost and the insurance net
                ' plus penzugylogo.
                If Me.Detailed = True Then
                    Return netto_alapdij_devizaban + netto_ugy_kezelesi_koltseg
                Else
                    Return nettobiztositas + penzugylogo
                End If
            ' For these types isHaveVat has no effect; the stored net is returned as is, and it is
            ' already negative when SaveInsurance handled a storno.
            Case 6, 7, 8, 9, 10, 11
                Return bsp_netosszeg
            Case 12
                Return netosszeg
        End Select
    End Function

    ''' <summary>
    ''' Visszatér egy konkrét számlázási réteg összegével, alapértelmezetten van ÁFA benne.
    ''' </summary>
    Protected Function GetDetailOsszeg() As Decimal
        Return GetDetailOsszeg(True)
    End Function


    ''' <summary>
    ''' Discount handle on salv functions. 
    ''' </summary>
    ''' <param name="isLastItem">Is last salved item</param>
    Private Sub HandleDiscount(ByVal type As Integer, ByVal isLastItem As Boolean)
    End Sub

    ''' <summary>
    ''' Empty in this class; as an Overridable member, a derived class can supply a discount
    ''' adjustment for the given type.
    ''' </summary>
    Protected Overridable Sub AddDiscountToDetailPrice(ByVal type As Integer)
    End Sub
    
End Class
