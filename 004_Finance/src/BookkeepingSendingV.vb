' Decides per bookkeeping type whether sending is switched on, picks which loaded rows go out,
' supplies the date used for each type, and writes the matching send or close event to the log.
' Everything works on the shared DS, cast to BookkeepingDS, and on the shared Connection.
' InitDataAdapters must run first: it clears DS and fills istBookKeepingConfig and
' istCashRegister, which IsBookkeeping and CheckBeforeSending read through Rows(0) and Select. It
' also sets up the other adapters and stamps DateFrom and DateTo into them. FillDeliveredElements
' reloads the delivered-elements table through the adapter built by InitDeliveredElementsDA and
' then tells listeners how many rows it holds.
Imports CaltaVik
Imports C1.Win.C1Input
Imports System.Data.SqlClient


Partial Public MustInherit Class BookkeepingSending
    Inherits AbstractModel

#Region "Sending event log"
    ''' <summary>
    ''' Type arrives as a string and is matched against the decimal text of each BookkeepingType
    ''' value, so callers must pass the enum's integer rendered with ToString. For example, a value
    ''' of 3 must arrive as "3", and " 3" or "03" matches nothing. A string that matches no Case
    ''' writes no log entry and raises no error. Each match writes exactly one event, tagged with
    ''' FormName.
    ''' </summary>
    Private Sub LogSending(ByVal Type As String)
        Select Case Type
            ' The enum is converted to Int32 and then to text because the Select compares strings.
            ' This keeps the comparison textual rather than numeric.
            Case Convert.ToInt32(BookkeepingType.Customer_Interior).ToString
                WriteToLog(EventTypeId_VevoiBelfoldi_Feladas, FormName)
            Case Convert.ToInt32(BookkeepingType.Customer_Exterior).ToString
                WriteToLog(EventTypeId_VevoiKulfoldi_Feladas, FormName)

            Case Convert.ToInt32(BookkeepingType.Advance_Interior).ToString
                WriteToLog(EventTypeId_ElolegBelfoldi_Feladas, FormName)
            Case Convert.ToInt32(BookkeepingType.Advance_Exterior).ToString
                WriteToLog(EventTypeId_ElolegKulfoldi_Feladas, FormName)

            Case Convert.ToInt32(BookkeepingType.Supplier_Interior).ToString
                WriteToLog(EventTypeId_SzallitoiBelfoldi_Feladas, FormName)
            Case Convert.ToInt32(BookkeepingType.Supplier_Exterior).ToString
                WriteToLog(EventTypeId_SzallitoiKulfoldi_Feladas, FormName)

            Case Convert.ToInt32(BookkeepingType.CashReceipt_Incomes).ToString
                WriteToLog(EventTypeId_PenztarbizonylatBeveteli_Feladas, FormName)
            Case Convert.ToInt32(BookkeepingType.CashReceipt_Outgoing).ToString
                WriteToLog(EventTypeId_PenztarbizonylatKiadási_Feladas, FormName)

            Case Convert.ToInt32(BookkeepingType.CashReceipt_Bank).ToString
                WriteToLog(EventTypeId_Bankibizonylat_Feladas, FormName)
            Case Convert.ToInt32(BookkeepingType.CashReceipt_Credit).ToString
                WriteToLog(EventTypeId_Hitelkartyasbizonylat_Feladas, FormName)
            Case Convert.ToInt32(BookkeepingType.CashReceipt_QUALARACredit).ToString
                WriteToLog(EventTypeId_HitelkartyasCRSbizonylat_Feladas, FormName)
            Case Convert.ToInt32(BookkeepingType.CashReceipt_FAPCredit).ToString
                WriteToLog(EventTypeId_HitelkartyasFapadbizonylat_Feladas, FormName)

            Case Convert.ToInt32(BookkeepingType.InsuranceInvoice).ToString
                WriteToLog(EventTypeId_BiztositasSzamla_Feladas, FormName)

            Case Convert.ToInt32(BookkeepingType.SettlementInterior).ToString
                WriteToLog(EventTypeId_PenzugyiElszamolasBelfoldi_Feladas, FormName)
            Case Convert.ToInt32(BookkeepingType.SettlementExterior).ToString
                WriteToLog(EventTypeId_PenzugyiElszamolasKulfoldi_Feladas, FormName)
        End Select
    End Sub

    ''' <summary>
    ''' Mirrors LogSending case for case but writes the _Lezaras event IDs. When a BookkeepingType
    ''' is added, both lists need the new case, or one of the two actions goes unlogged without any
    ''' error.
    ''' </summary>
    Private Sub LogClosing(ByVal Type As String)
        Select Case Type
            Case Convert.ToInt32(BookkeepingType.Customer_Interior).ToString
                WriteToLog(EventTypeId_VevoiBelfoldi_Lezaras, FormName)
            Case Convert.ToInt32(BookkeepingType.Customer_Exterior).ToString
                WriteToLog(EventTypeId_VevoiKulfoldi_Lezaras, FormName)

            Case Convert.ToInt32(BookkeepingType.Advance_Interior).ToString
                WriteToLog(EventTypeId_ElolegBelfoldi_Lezaras, FormName)
            Case Convert.ToInt32(BookkeepingType.Advance_Exterior).ToString
                WriteToLog(EventTypeId_ElolegKulfoldi_Lezaras, FormName)

            Case Convert.ToInt32(BookkeepingType.Supplier_Interior).ToString
                WriteToLog(EventTypeId_SzallitoiBelfoldi_Lezaras, FormName)
            Case Convert.ToInt32(BookkeepingType.Supplier_Exterior).ToString
                WriteToLog(EventTypeId_SzallitoiKulfoldi_Lezaras, FormName)

            Case Convert.ToInt32(BookkeepingType.CashReceipt_Incomes).ToString
                WriteToLog(EventTypeId_PenztarbizonylatBeveteli_Lezaras, FormName)
            Case Convert.ToInt32(BookkeepingType.CashReceipt_Outgoing).ToString
                WriteToLog(EventTypeId_PenztarbizonylatKiadási_Lezaras, FormName)

            Case Convert.ToInt32(BookkeepingType.CashReceipt_Bank).ToString
                WriteToLog(EventTypeId_Bankibizonylat_Lezaras, FormName)
            Case Convert.ToInt32(BookkeepingType.CashReceipt_Credit).ToString
                WriteToLog(EventTypeId_Hitelkartyasbizonylat_Lezaras, FormName)
            Case Convert.ToInt32(BookkeepingType.CashReceipt_QUALARACredit).ToString
                WriteToLog(EventTypeId_HitelkartyasCRSbizonylat_Lezaras, FormName)
            Case Convert.ToInt32(BookkeepingType.CashReceipt_FAPCredit).ToString
                WriteToLog(EventTypeId_HitelkartyasFapadbizonylat_Lezaras, FormName)

            Case Convert.ToInt32(BookkeepingType.InsuranceInvoice).ToString
                WriteToLog(EventTypeId_BiztositasSzamla_Lezaras, FormName)

            Case Convert.ToInt32(BookkeepingType.SettlementInterior).ToString
                WriteToLog(EventTypeId_PenzugyiElszamolasBelfoldi_Lezaras, FormName)
            Case Convert.ToInt32(BookkeepingType.SettlementExterior).ToString
                WriteToLog(EventTypeId_PenzugyiElszamolasKulfoldi_Lezaras, FormName)
        End Select
    End Sub
#End Region

#Region "Functions"

    ''' <summary>
    ''' The result comes from one of two places. Invoice, advance, supplier and settlement types
    ''' read a flag from the first row of istBookKeepingConfig, so that table must already be filled
    ''' and hold at least one row, or Rows(0) throws. CType to Boolean also throws if the stored
    ''' flag is DBNull. Cash receipt types read a flag from istCashRegister instead.
    ''' </summary>
    Private Function IsBookkeeping(ByVal Type As Integer) As Boolean
        With DirectCast(DS, BookkeepingDS)

            Select Case Type
                Case BookkeepingType.Customer_Interior
                    Return CType(.istBookKeepingConfig.Rows(0).Item("bookcfg_Customer"), Boolean)

                Case BookkeepingType.Customer_Exterior
                    Return CType(.istBookKeepingConfig.Rows(0).Item("bookcfg_ExternalCustomer"), Boolean)

                Case BookkeepingType.Advance_Interior
                    Return CType(.istBookKeepingConfig.Rows(0).Item("bookcfg_Advance"), Boolean)

                Case BookkeepingType.Advance_Exterior
                    Return CType(.istBookKeepingConfig.Rows(0).Item("bookcfg_ExternalAdvance"), Boolean)

                Case BookkeepingType.Supplier_Interior
                    Return CType(.istBookKeepingConfig.Rows(0).Item("bookcfg_Supplier"), Boolean)

                Case BookkeepingType.Supplier_Exterior
                    Return CType(.istBookKeepingConfig.Rows(0).Item("bookcfg_ExternalSupplier"), Boolean)

                    '*** minden, ami ezutan van levalogatva penztard szerint...
                Case BookkeepingType.CashReceipt_Incomes
                    ' Cash receipt types look up istCashRegister by cashreg_cashregtype_UniId. The
                    ' income and outgoing cases also filter on cashreg_InOut. Only the first
                    ' matching row's cashreg_Bookkeeping flag counts, so if several registers
                    ' share a code, row order decides the answer.
                    Dim dRows() As DataRow = .istCashRegister.Select("cashreg_cashregtype_UniId=1 AND cashreg_InOut=1")

                    ' A missing register row is read as "not enabled" rather than as an error. The
                    ' same guard repeats in every cash register case.
                    If dRows.Length = 0 Then Return False
                    Return CType(dRows(0).Item("cashreg_Bookkeeping"), Boolean)

                Case BookkeepingType.CashReceipt_Outgoing
                    Dim dRows() As DataRow = .istCashRegister.Select("cashreg_cashregtype_UniId=1 AND cashreg_InOut=0")

                    If dRows.Length = 0 Then Return False
                    Return CType(dRows(0).Item("cashreg_Bookkeeping"), Boolean)

                Case BookkeepingType.CashReceipt_Bank
                    Dim dRows() As DataRow = .istCashRegister.Select("cashreg_cashregtype_UniId=2")

                    If dRows.Length = 0 Then Return False
                    Return CType(dRows(0).Item("cashreg_Bookkeeping"), Boolean)

                Case BookkeepingType.CashReceipt_Credit
                    Dim dRows() As DataRow = .istCashRegister.Select("cashreg_cashregtype_UniId=4")

                    If dRows.Length = 0 Then Return False
                    Return CType(dRows(0).Item("cashreg_Bookkeeping"), Boolean)

                Case BookkeepingType.CashReceipt_QUALARACredit
                    Dim dRows() As DataRow = .istCashRegister.Select("cashreg_cashregtype_UniId=5")

                    If dRows.Length = 0 Then Return False
                    Return CType(dRows(0).Item("cashreg_Bookkeeping"), Boolean)

                Case BookkeepingType.CashReceipt_FAPCredit
                    Dim dRows() As DataRow = .istCashRegister.Select("cashreg_cashregtype_UniId=9")

                    If dRows.Length = 0 Then Return False
                    Return CType(dRows(0).Item("cashreg_Bookkeeping"), Boolean)

                Case BookkeepingType.SettlementInterior
                    Return CType(.istBookKeepingConfig.Rows(0).Item("bookcfg_SettlementInterior"), Boolean)

                Case BookkeepingType.SettlementExterior
                    Return CType(.istBookKeepingConfig.Rows(0).Item("bookcfg_SettlementExterior"), Boolean)
            End Select

        End With

        ' Reached for any type without a Case, which includes InsuranceInvoice and unknown values.
        ' Such types are always reported as disabled.
        Return False
    End Function

    ''' <summary>
    ''' Passing 0 as res_TechId makes the invoice-like types read the plain invoice view rather than
    ''' the credited one.
    ''' </summary>
    Private Function CheckBeforeSending(ByVal Type As Integer) As DataRow()
        Return CheckBeforeSending(Type, 0)
    End Function

    ''' <summary>
    ''' Returns the rows to send, sorted by the sort expression that belongs to the view used. When
    ''' bookcfg_CheckBefore is False, every loaded row of the view is returned through an empty
    ''' filter. When it is True, a filter drops rows whose ledger coding is incomplete. Types
    ''' without a Case return Nothing.
    ''' </summary>
    Private Function CheckBeforeSending(ByVal Type As Integer, ByVal res_TechId As Integer) As DataRow()
        With DirectCast(DS, BookkeepingDS)
            Select Case Type
                Case BookkeepingType.Customer_Interior, _
                     BookkeepingType.Advance_Interior, _
                     BookkeepingType.Customer_Exterior, _
                     BookkeepingType.Advance_Exterior

                    ' Comparing the untyped Item value to False uses late-bound comparison. The
                    ' ElseIf below reads the same config value again with an explicit cast. Every
                    ' bookcfg_CheckBefore test in this method follows this pattern.
                    If .istBookKeepingConfig.Rows(0).Item("bookcfg_CheckBefore") = False Then
                        ' res_TechId only acts as a switch here. Any nonzero value selects
                        ' isvBookkeeping_InvoiceCredited, and the value itself is not part of the
                        ' filter.
                        If (res_TechId <> 0) Then
                            Return .isvBookkeeping_InvoiceCredited.Select("", SortExprInvoice)
                        Else
                            Return .isvBookkeeping_Invoice.Select("", SortExprInvoice)
                        End If
                    ElseIf CType(.istBookKeepingConfig.Rows(0).Item("bookcfg_CheckBefore"), Boolean) Then
                        'az bármilyen sorkódjú pretence csak üres azt jelentené h törlésre került , h a pretence volt csak nem lett
                        'bekódolva azért az üresnek kell lenni , teljesen törlésre kell kerüljön  rekord
                        ' DE AZT IS MONDTÁK EGYÉB MÓDOSÍTÁSAIK MIATT , h folyószámla kiertékelésnél csak a vevőre/klub családra kihjat figyelmebe venni.
                        If (res_TechId <> 0) Then
                            ' A row passes only if its pretence id is non-null and nonzero, and
                            ' the ledger number matching one of its set scope flags is non-empty.
                            ' For example, a row with realserv_EU=1 and an empty
                            ' pretence_LedgerNumEU is dropped even if pretence_LedgerNumInterior
                            ' is filled. The three flags are tested with OR, so a row with two
                            ' flags set passes if either matching ledger number is present.
                            Return .isvBookkeeping_InvoiceCredited.Select("realserv_pretence_TechId IS NOT NULL AND realserv_pretence_TechId<>0 AND ((realserv_Interior=1 AND pretence_LedgerNumInterior<>'') OR (realserv_EU=1 AND pretence_LedgerNumEU<>'') OR (realserv_NonEU=1 AND pretence_LedgerNumNonEU<>'')) ", SortExprInvoice)
                        Else
                            Return .isvBookkeeping_Invoice.Select("realserv_pretence_TechId IS NOT NULL AND realserv_pretence_TechId<>0 AND ((realserv_Interior=1 AND pretence_LedgerNumInterior<>'') OR (realserv_EU=1 AND pretence_LedgerNumEU<>'') OR (realserv_NonEU=1 AND pretence_LedgerNumNonEU<>'')) ", SortExprInvoice)
                        End If

                    End If

                ' Settlement types share the supplier view and its filters, so settlement sending
                ' works on isvBookkeeping_Supplier rows.
                Case BookkeepingType.Supplier_Interior, _
                     BookkeepingType.Supplier_Exterior, _
                     BookkeepingType.SettlementInterior, _
                     BookkeepingType.SettlementExterior

                    If .istBookKeepingConfig.Rows(0).Item("bookcfg_CheckBefore") = False Then
                        Return .isvBookkeeping_Supplier.Select("", SortExprSupplier)

                    ElseIf CType(.istBookKeepingConfig.Rows(0).Item("bookcfg_CheckBefore"), Boolean) Then

                        'az bármilyen sorkódjú pretence csak üres azt jelentené h törlésre került , h a pretence volt csak nem lett
                        'bekódolva azért az üresnek kell lenni , teljesen törlésre kell kerüljön  rekord
                        If GetPaySupplierAfterConfirmed(Connection) Then
                            ' The required ledger column follows the country columns.
                            ' country_IsHungary=1 needs the interior number. country_IsHungary=0
                            ' with country_EU=1 needs the EU number. Both 0 needs the non-EU
                            ' number.
                            Return .isvBookkeeping_Supplier.Select("supp_pretence_UniId IS NOT NULL AND supp_pretence_UniId<>0 AND ((country_IsHungary=1 AND pretence_LedgerNumInterior<>'') OR (country_IsHungary=0 AND country_EU=1 AND pretence_LedgerNumEU<>'') OR (country_IsHungary=0 AND country_EU=0 AND pretence_LedgerNumNonEU<>'')) AND (supp_paymode_UniId<>2 OR (supp_paymode_UniId=2 AND supp_Confirmed_User_TechId>0))", SortExprSupplier)
                        Else
                            Return .isvBookkeeping_Supplier.Select("supp_pretence_UniId IS NOT NULL AND supp_pretence_UniId<>0 AND ((country_IsHungary=1 AND pretence_LedgerNumInterior<>'') OR (country_IsHungary=0 AND country_EU=1 AND pretence_LedgerNumEU<>'') OR (country_IsHungary=0 AND country_EU=0 AND pretence_LedgerNumNonEU<>''))", SortExprSupplier)
                        End If

                    End If

                    'bármelyik lefüggeszkedő penztári bizonylat
                Case BookkeepingType.CashReceipt_Incomes, _
                     BookkeepingType.CashReceipt_Bank, _
                     BookkeepingType.CashReceipt_Credit, _
                     BookkeepingType.CashReceipt_FAPCredit, _
                     BookkeepingType.CashReceipt_QUALARACredit

                    ' With the check off, every loaded cash receipt row goes out whatever its link
                    ' columns hold.
                    If .istBookKeepingConfig.Rows(0).Item("bookcfg_CheckBefore") = False Then
                        Return .isvBookkeeping_CashReceipt.Select("", SortExprCashReceipt)

                    ElseIf CType(.istBookKeepingConfig.Rows(0).Item("bookcfg_CheckBefore"), Boolean) Then
                        ' A receipt passes if any of its res, inv or supp links is nonzero.
                        ' Failing that, it needs a nonzero pretence with a filled interior ledger
                        ' number, and unlike invoices only the interior column is ever consulted.
                        ' Example: all three links 0, pretence 5, empty pretence_LedgerNumInterior
                        ' gives a dropped row.
                        Return .isvBookkeeping_CashReceipt.Select("cashrec_res_TechId<>0 OR cashrec_inv_UniId<>0 OR cashrec_supp_UniId<>0 OR (cashrec_pretence_UniId<>0 AND pretence_LedgerNumInterior<>'')", SortExprCashReceipt)
                    End If

                    'kiadási penztárbizonylat
                Case BookkeepingType.CashReceipt_Outgoing

                    ' The outgoing type uses the same view, filter and sort as the income group
                    ' above.
                    If .istBookKeepingConfig.Rows(0).Item("bookcfg_CheckBefore") = False Then
                        Return .isvBookkeeping_CashReceipt.Select("", SortExprCashReceipt)

                    ElseIf CType(.istBookKeepingConfig.Rows(0).Item("bookcfg_CheckBefore"), Boolean) Then
                        Return .isvBookkeeping_CashReceipt.Select("cashrec_res_TechId<>0 OR cashrec_inv_UniId<>0 OR cashrec_supp_UniId<>0 OR (cashrec_pretence_UniId<>0 AND pretence_LedgerNumInterior<>'')", SortExprCashReceipt)
                    End If

                Case BookkeepingType.InsuranceInvoice
                    ' Insurance invoices ignore bookcfg_CheckBefore and always return the whole
                    ' view.
                    Return .isvBookkeeping_InsuranceInvoice.Select("", SortExprInsuranceInvoice)
            End Select
        End With

        ' Callers get Nothing, not an empty array, for unhandled types and must test for it before
        ' using the result.
        Return Nothing
    End Function

    ''' <summary>
    ''' Supplier and bank types take advdate, while the cash receipt types other than bank take
    ''' invdate. SettlementInterior, SettlementExterior and InsuranceInvoice have no Case. For those
    ''' the function ends without a Return and yields Date's default value.
    ''' </summary>
    Protected Function GetDate(ByVal Type As Integer) As Date
        Select Case Type
            Case BookkeepingType.Customer_Interior, BookkeepingType.Customer_Exterior
                Return invdate

            Case BookkeepingType.Advance_Interior, BookkeepingType.Advance_Exterior
                Return advdate

            Case BookkeepingType.Supplier_Interior, BookkeepingType.Supplier_Exterior
                Return advdate

            Case BookkeepingType.CashReceipt_Incomes, BookkeepingType.CashReceipt_Outgoing, _
                BookkeepingType.CashReceipt_QUALARACredit, BookkeepingType.CashReceipt_FAPCredit, _
                BookkeepingType.CashReceipt_Credit
                Return invdate

            Case BookkeepingType.CashReceipt_Bank
                Return advdate
        End Select
    End Function

    ''' <summary>
    ''' Every adapter here shares the one Connection. Parameters are added and valued before
    ''' anything is filled, and only the config and cash register tables are filled here.
    ''' IsBookkeeping and CheckBeforeSending depend on those two fills.
    ''' </summary>
    Private Sub InitDataAdapters()
        BookkeepingCfgDA = New SqlDataAdapter(SqlBookkeepingCfg, Connection)

        InvoiceDA = New SqlDataAdapter(SqlVevoiSzamla, Connection)
        ' This supplier query is inline rather than a shared SQL constant. It takes only
        ' undelivered rows whose fulfilment date lies in the range and whose supp_Number is LIKE
        ' @Type. It excludes rows whose storno id equals Int32.MaxValue and lists the highest
        ' numbers first.
        SupplierDA = New SqlDataAdapter("SELECT isvBookkeeping_Supplier.* FROM isvBookkeeping_Supplier WHERE supp_Delivered=0 AND (@DateFrom <= supp_FulFilmentDate) AND (@DateTo >= supp_FulFilmentDate) AND (supp_Number LIKE @Type) /*AND supp_supp_UniId_Storno=0*/ AND supp_supp_UniId_Storno<2147483647 /*AND ((supp_StornoDate IS NULL OR supp_MakeOutDate IS NULL) OR supp_StornoDate<>supp_MakeOutDate)*/ ORDER BY supp_Number DESC", Connection)
        CashReceiptDA = New SqlDataAdapter(SqlPenztar, Connection)
        CashRegisterDA = New SqlDataAdapter(SqlCashRegister, Connection)
        InsuranceInvoiceDA = New SqlDataAdapter(SqlBiztositas, Connection)
        InvoiceCreditedDA = New SqlDataAdapter(SqlElolegszamlaJovairas, Connection)

        InitDeliveredElementsDA()

        ' @Type is VarChar for invoices and suppliers, where the supplier query uses it with LIKE,
        ' but Int for cash receipts. Whoever sets these values must match each type. The insurance
        ' adapter takes only dates, and the credited-invoice adapter takes only @res_TechId.
        InvoiceDA.SelectCommand.Parameters.Add("@DateFrom", SqlDbType.DateTime)
        InvoiceDA.SelectCommand.Parameters.Add("@DateTo", SqlDbType.DateTime)
        InvoiceDA.SelectCommand.Parameters.Add("@Type", SqlDbType.VarChar)

        SupplierDA.SelectCommand.Parameters.Add("@DateFrom", SqlDbType.DateTime)
        SupplierDA.SelectCommand.Parameters.Add("@DateTo", SqlDbType.DateTime)
        SupplierDA.SelectCommand.Parameters.Add("@Type", SqlDbType.VarChar)

        CashReceiptDA.SelectCommand.Parameters.Add("@DateFrom", SqlDbType.DateTime)
        CashReceiptDA.SelectCommand.Parameters.Add("@DateTo", SqlDbType.DateTime)
        CashReceiptDA.SelectCommand.Parameters.Add("@Type", SqlDbType.Int)

        InsuranceInvoiceDA.SelectCommand.Parameters.Add("@DateFrom", SqlDbType.DateTime)
        InsuranceInvoiceDA.SelectCommand.Parameters.Add("@DateTo", SqlDbType.DateTime)

        InvoiceCreditedDA.SelectCommand.Parameters.Add("@res_TechId", SqlDbType.Int)

        ' The current DateFrom and DateTo values are copied into the parameters now. Changing
        ' those fields later has no effect until this method runs again or the parameters are
        ' reassigned.
        InvoiceDA.SelectCommand.Parameters("@DateFrom").Value = DateFrom
        InvoiceDA.SelectCommand.Parameters("@DateTo").Value = DateTo

        SupplierDA.SelectCommand.Parameters("@DateFrom").Value = DateFrom
        SupplierDA.SelectCommand.Parameters("@DateTo").Value = DateTo

        CashReceiptDA.SelectCommand.Parameters("@DateFrom").Value = DateFrom
        CashReceiptDA.SelectCommand.Parameters("@DateTo").Value = DateTo

        InsuranceInvoiceDA.SelectCommand.Parameters("@DateFrom").Value = DateFrom
        InsuranceInvoiceDA.SelectCommand.Parameters("@DateTo").Value = DateTo

        ' Clearing DS empties every table in it, including views filled earlier, so earlier
        ' selections are discarded before the config reloads.
        DirectCast(DS, BookkeepingDS).Clear()
        BookkeepingCfgDA.Fill(DirectCast(DS, BookkeepingDS).istBookKeepingConfig)
        CashRegisterDA.Fill(DirectCast(DS, BookkeepingDS).istCashRegister)

        ' FillCenter runs only after the config and cash register tables hold fresh data.
        FillCenter()

        ' A CommandTimeout of 0 lets these selects run with no time limit. The config and cash
        ' register fills above ran before this line, so they used the default 30-second timeout.
        ' BookkeepingCfgDA and DeliveredElementsDA are never changed and keep that default.
        InvoiceDA.SelectCommand.CommandTimeout = 0
        SupplierDA.SelectCommand.CommandTimeout = 0
        CashReceiptDA.SelectCommand.CommandTimeout = 0
        CashRegisterDA.SelectCommand.CommandTimeout = 0
        InsuranceInvoiceDA.SelectCommand.CommandTimeout = 0
        InvoiceCreditedDA.SelectCommand.CommandTimeout = 0
    End Sub
    ''' <summary>
    ''' Hand-wires one adapter over four stored procedures, each with its own command on the shared
    ''' Connection. The table mapping maps each column to the same name under the
    ''' istDeliveredElementsSP_Select table name.
    ''' </summary>
    Private Sub InitDeliveredElementsDA()
        Dim SP_Name As String
        DeliveredElementsDA = New SqlDataAdapter

        DeliveredElementsDA.DeleteCommand = Connection.CreateCommand
        DeliveredElementsDA.InsertCommand = Connection.CreateCommand
        DeliveredElementsDA.SelectCommand = Connection.CreateCommand
        DeliveredElementsDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istDeliveredElementsSP_Select", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("de_UniId", "de_UniId"), New System.Data.Common.DataColumnMapping("de_Element_UniId", "de_Element_UniId"), New System.Data.Common.DataColumnMapping("de_TableName", "de_TableName"), New System.Data.Common.DataColumnMapping("de_DeliveredDate", "de_DeliveredDate")})})
        DeliveredElementsDA.UpdateCommand = Connection.CreateCommand

        ' The handler runs after each row that Update sends through the insert, update or delete
        ' procedures.
        AddHandler DeliveredElementsDA.RowUpdated, AddressOf OnDeliveredElementsRowUpdated

        SP_Name = "[istDeliveredElementsSP_Select]"
        DeliveredElementsDA.SelectCommand.CommandText = SP_Name
        DeliveredElementsDA.SelectCommand.CommandType = System.Data.CommandType.StoredProcedure
        DeliveredElementsDA.SelectCommand.Connection = Connection

        ' The select procedure takes no input parameters; only its return value is captured.
        DeliveredElementsDA.SelectCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))

        SP_Name = "[istDeliveredElementsSP_Insert]"
        DeliveredElementsDA.InsertCommand.CommandText = SP_Name
        DeliveredElementsDA.InsertCommand.CommandType = System.Data.CommandType.StoredProcedure
        DeliveredElementsDA.InsertCommand.Connection = Connection

        DeliveredElementsDA.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        ' These parameters read de_Element_UniId, de_TableName and de_DeliveredDate from each
        ' row's current version when Update runs.
        DeliveredElementsDA.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@de_Element_UniId", System.Data.SqlDbType.Int, 4, "de_Element_UniId"))
        DeliveredElementsDA.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@de_TableName", System.Data.SqlDbType.NVarChar, 50, "de_TableName"))
        DeliveredElementsDA.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@de_DeliveredDate", System.Data.SqlDbType.DateTime, 4, "de_DeliveredDate"))


        SP_Name = "[istDeliveredElementsSP_Update]"
        DeliveredElementsDA.UpdateCommand.CommandText = SP_Name
        DeliveredElementsDA.UpdateCommand.CommandType = System.Data.CommandType.StoredProcedure
        DeliveredElementsDA.UpdateCommand.Connection = Connection
        DeliveredElementsDA.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        DeliveredElementsDA.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@de_Element_UniId", System.Data.SqlDbType.Int, 4, "de_Element_UniId"))
        DeliveredElementsDA.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@de_TableName", System.Data.SqlDbType.NVarChar, 50, "de_TableName"))
        DeliveredElementsDA.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@de_DeliveredDate", System.Data.SqlDbType.DateTime, 4, "de_DeliveredDate"))
        ' Both id parameters bind to de_UniId with the default Current version, so during an
        ' update they carry the same value.
        DeliveredElementsDA.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_de_UniId", System.Data.SqlDbType.Int, 4, "de_UniId"))
        DeliveredElementsDA.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@de_UniId", System.Data.SqlDbType.Int, 4, "de_UniId"))

        SP_Name = "[istDeliveredElementsSP_Delete]"
        DeliveredElementsDA.DeleteCommand.CommandText = SP_Name
        DeliveredElementsDA.DeleteCommand.CommandType = System.Data.CommandType.StoredProcedure
        DeliveredElementsDA.DeleteCommand.Connection = Connection
        DeliveredElementsDA.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        ' The delete command reads the Original version of de_UniId because a deleted row has no
        ' Current version to read.
        DeliveredElementsDA.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_de_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "de_UniId", System.Data.DataRowVersion.Original, Nothing))
    End Sub

    ''' <summary>
    ''' Reloads the delivered elements and then broadcasts a Hashtable to listeners through
    ''' NotifyAll. The Hashtable carries Cmd "DeliveredElementsFilled" and ElementsCount, the number
    ''' of rows the DataView shows.
    ''' </summary>
    Private Sub FillDeliveredElements()
        Dim h As Hashtable
        Dim DV As DataView

        ' Clearing first makes the table hold only this read. Without it, Fill would add to the
        ' earlier rows, and without a primary key it would leave duplicates.
        DeliveredElements.Rows.Clear()

        DeliveredElementsDA.Fill(DeliveredElements)
        ' A new DataView shows current rows by default, so after a fresh fill its Count equals the
        ' number of loaded rows.
        DV = New DataView(DeliveredElements)


        h = New Hashtable
        h.Add("Cmd", "DeliveredElementsFilled")
        h.Add("ElementsCount", DV.Count)

        NotifyAll(h)
    End Sub

    ''' <summary>
    ''' The base version returns False for every exception without inspecting it. Derived classes
    ''' may override it to return another answer.
    ''' </summary>
    Protected Overridable Function OnException(ByVal ex As Exception) As Boolean
        Return False
    End Function
#End Region

End Class
