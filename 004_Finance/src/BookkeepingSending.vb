' Holds the SQL text, configuration lookups and shared per-record state for a bookkeeping export
' that selects undelivered invoices, supplier bills, cash and bank receipts and insurance invoices
' within the DateFrom–DateTo window and can then flag them as delivered. DoCommand is the entry
' point: it takes a command name from the argument table and routes it to the matching routine.
' DeliverElement queues each handled record as a row in the dataset's istDeliveredElements table,
' tagged with the source table chosen from a numeric type code. The many Protected fields carry
' the values of the record being processed between methods and subclasses instead of being passed
' as parameters, and CheckErrors validates them by throwing one exception that lists every empty
' field. Because the class is MustInherit and partial, concrete subclasses and the other parts
' supply the remaining members these routines use.
Imports System.Data.SqlClient
Imports System.IO

Partial Public MustInherit Class BookkeepingSending
    Inherits CaltaVik.AbstractModel

#Region "Constants"

    ''' <summary>
    ''' Each paymode is a distinct power of two (1, 2, 4, 8), so modes can be combined in one
    ''' integer and tested with bitwise And.
    ''' </summary>
    Protected Const Paymode_KP As Integer = 1
    Protected Const Paymode_BA As Integer = 2
    Protected Const Paymode_HK As Integer = 4
    Protected Const Paymode_PR As Integer = 8
    ''' <summary>
    ''' This is 1 + 4, the bits of KP and HK together, so a bitwise test for KP or HK also matches a
    ''' QUALARA paymode.
    ''' </summary>
    Protected Const Paymode_QUALARA As Integer = 5

    Private Const FormName As String = "daldelorBookkeepingSending"

    'Zárás-nyitás funkció EventTypeId-jai
    Private Const EventTypeId_VevoiBelfoldi_Feladas As Integer = 61
    Private Const EventTypeId_VevoiKulfoldi_Feladas As Integer = 62
    Private Const EventTypeId_ElolegBelfoldi_Feladas As Integer = 63
    Private Const EventTypeId_ElolegKulfoldi_Feladas As Integer = 64
    Private Const EventTypeId_SzallitoiBelfoldi_Feladas As Integer = 65
    Private Const EventTypeId_SzallitoiKulfoldi_Feladas As Integer = 66
    Private Const EventTypeId_PenztarbizonylatBeveteli_Feladas As Integer = 67
    Private Const EventTypeId_PenztarbizonylatKiadási_Feladas As Integer = 68
    Private Const EventTypeId_Bankibizonylat_Feladas As Integer = 77
    Private Const EventTypeId_Hitelkartyasbizonylat_Feladas As Integer = 78
    Private Const EventTypeId_HitelkartyasCRSbizonylat_Feladas As Integer = 81
    Private Const EventTypeId_HitelkartyasFapadbizonylat_Feladas As Integer = 82
    Private Const EventTypeId_BiztositasSzamla_Feladas As Integer = 110
    Private Const EventTypeId_PenzugyiElszamolasBelfoldi_Feladas As Integer = 114
    Private Const EventTypeId_PenzugyiElszamolasKulfoldi_Feladas As Integer = 115

    ''' <summary>
    ''' Each _Lezaras constant pairs with a _Feladas constant of the same middle name, 15 pairs in
    ''' all. The numbers are not contiguous, so a range check cannot stand in for naming the
    ''' constant.
    ''' </summary>
    Private Const EventTypeId_VevoiBelfoldi_Lezaras As Integer = 69
    Private Const EventTypeId_VevoiKulfoldi_Lezaras As Integer = 70
    Private Const EventTypeId_ElolegBelfoldi_Lezaras As Integer = 71
    Private Const EventTypeId_ElolegKulfoldi_Lezaras As Integer = 72
    Private Const EventTypeId_SzallitoiBelfoldi_Lezaras As Integer = 73
    Private Const EventTypeId_SzallitoiKulfoldi_Lezaras As Integer = 74
    Private Const EventTypeId_PenztarbizonylatBeveteli_Lezaras As Integer = 75
    Private Const EventTypeId_PenztarbizonylatKiadási_Lezaras As Integer = 76
    Private Const EventTypeId_Bankibizonylat_Lezaras As Integer = 79
    Private Const EventTypeId_Hitelkartyasbizonylat_Lezaras As Integer = 80
    Private Const EventTypeId_HitelkartyasCRSbizonylat_Lezaras As Integer = 83
    Private Const EventTypeId_HitelkartyasFapadbizonylat_Lezaras As Integer = 84
    Private Const EventTypeId_BiztositasSzamla_Lezaras As Integer = 111
    Private Const EventTypeId_PenzugyiElszamolasBelfoldi_Lezaras As Integer = 116
    Private Const EventTypeId_PenzugyiElszamolasKulfoldi_Lezaras As Integer = 117

    Private Const SqlVevoiSzamla As String = "SELECT isvBookkeeping_Invoice.* " & _
                                                "FROM isvBookkeeping_Invoice " & _
                                                "WHERE (inv_Delivered = 0) " & _
                                                "AND (inv_MakeoutDate >= @DateFrom) " & _
                                                "AND (inv_MakeoutDate <= @DateTo) " & _
                                                "AND (inv_Number LIKE @Type) " & _
                                                "/*AND (inv_inv_UniId_Storno=0)*/ " & _
                                                "ORDER BY inv_Number DESC"

    ''' <summary>
    ''' Same view and filters as SqlVevoiSzamla, except the date window is tested against the
    ''' fulfilment date rather than the makeout date.
    ''' </summary>
    Private Const SqlElolegSzamla As String = "SELECT isvBookkeeping_Invoice.* " & _
                                                "FROM isvBookkeeping_Invoice " & _
                                                "WHERE (inv_Delivered = 0) " & _
                                                "AND (inv_FulFilmentDate >= @DateFrom) " & _
                                                "AND (inv_FulFilmentDate <= @DateTo) " & _
                                                "AND (inv_Number LIKE @Type) " & _
                                                "/*AND (inv_inv_UniId_Storno=0)*/ " & _
                                                "ORDER BY inv_Number DESC"

    ''' <summary>
    ''' Undelivered supplier bills in the inclusive fulfilment-date window. Rows whose storno link
    ''' equals Int32.MaxValue (2147483647) are excluded; every other value, zero included, passes.
    ''' </summary>
    Private Const SqlSzallitoiSzamla As String = "SELECT isvBookkeeping_Supplier.* " & _
                                                    "FROM isvBookkeeping_Supplier " & _
                                                    "WHERE supp_Delivered=0 " & _
                                                    "AND (@DateFrom <= supp_FulFilmentDate) " & _
                                                    "AND (@DateTo >= supp_FulFilmentDate) " & _
                                                    "AND (supp_Number LIKE @Type) " & _
                                                    "/*AND supp_supp_UniId_Storno=0*/ " & _
                                                    "AND supp_supp_UniId_Storno<2147483647 " & _
                                                    "/*AND ((supp_StornoDate IS NULL OR supp_MakeOutDate IS NULL) OR supp_StornoDate<>supp_MakeOutDate)*/ " & _
                                                    "ORDER BY supp_Number DESC"

    Private Const SqlPenzugyiElszamolas As String = "SELECT isvBookkeeping_Supplier.* " & _
                                                    "FROM isvBookkeeping_Supplier " & _
                                                    "WHERE supp_Delivered=0 " & _
                                                    "AND (@DateFrom <= supp_FulFilmentDate) " & _
                                                    "AND (@DateTo >= supp_FulFilmentDate) " & _
                                                    "AND (supp_Number LIKE @Type) " & _
                                                    "/*AND supp_supp_UniId_Storno=0*/ " & _
                                                    "AND supp_supp_UniId_Storno<2147483647 " & _
                                                    "/*AND ((supp_StornoDate IS NULL OR supp_MakeOutDate IS NULL) OR supp_StornoDate<>supp_MakeOutDate)*/ " & _
                                                    "ORDER BY supp_Number DESC"

    Private Const SqlPenztar As String = "SELECT isvBookkeeping_CashReceipt.* " & _
                                            "FROM isvBookkeeping_CashReceipt " & _
                                            "WHERE cashrec_Delivered=0 " & _
                                                "AND (cashreg_InOut = @InOut) " & _
                                                "AND (cashrec_Date_Only >= @DateFrom) " & _
                                                "AND (cashrec_Date_Only <= @DateTo) " & _
                                                "AND (cashreg_cashregtype_UniId = @Type) " & _
                                                "/*AND cashrec_Storno=0*/ " & _
                                            "ORDER BY cashrec_Number DESC"

    ''' <summary>
    ''' Bank receipts are windowed on cashrec_BankReceiptDate, not on the receipt date used by
    ''' SqlPenztar and SqlHitelkartyas.
    ''' </summary>
    Private Const SqlBank As String = "SELECT isvBookkeeping_CashReceipt.* " & _
                                           "FROM isvBookkeeping_CashReceipt " & _
                                           "WHERE cashrec_Delivered=0 " & _
                                           "AND (cashrec_BankReceiptDate >= @DateFrom) " & _
                                           "AND (cashrec_BankReceiptDate <= @DateTo) " & _
                                           "AND (cashreg_cashregtype_UniId = @Type) ORDER BY cashrec_Number DESC"

    ''' <summary>
    ''' Identical to SqlBank except that the window uses cashrec_Date_Only. There is no InOut filter
    ''' here.
    ''' </summary>
    Private Const SqlHitelkartyas As String = "SELECT isvBookkeeping_CashReceipt.* " & _
                                                "FROM isvBookkeeping_CashReceipt " & _
                                                "WHERE cashrec_Delivered=0 " & _
                                                "AND (cashrec_Date_Only >= @DateFrom) " & _
                                                "AND (cashrec_Date_Only <= @DateTo) " & _
                                                "AND (cashreg_cashregtype_UniId = @Type) ORDER BY cashrec_Number DESC"

    Private Const SqlBiztositas As String = "SELECT * " & _
                                                "FROM isvBookkeeping_InsuranceInvoice " & _
                                                "WHERE insinv_Delivered=0 " & _
                                                    "AND dbo.GetDateOnly(insinv_MakeOutDate)>=@DateFrom " & _
                                                    "AND dbo.GetDateOnly(insinv_MakeOutDate)<=@DateTo " & _
                                                    "/*AND insinv_Storno=0 " & _
                                                    "AND insinv_StornoDate IS NULL*/"

    ''' <summary>
    ''' Only active centers are read. The Center_* properties and RegFeeHandling look at Rows(0)
    ''' alone, so with several active centers the first returned row decides.
    ''' </summary>
    Private Const SqlCenter As String = "SELECT istCenter.* " & _
                                        "FROM istCenter " & _
                                        "WHERE (center_SysActive = 1)"

    ''' <summary>
    ''' Read without a filter. IsCloseAfterSend and OnlyRegFeeOnQUALARA expect at least one row and
    ''' use only the first.
    ''' </summary>
    Private Const SqlBookkeepingCfg As String = "SELECT istBookKeepingConfig.* " & _
                                                "FROM istBookKeepingConfig"

    ''' <summary>
    ''' Only three columns of active registers are loaded, enough to map a register type and
    ''' direction to its bookkeeping setting.
    ''' </summary>
    Private Const SqlCashRegister As String = "SELECT cashreg_cashregtype_UniId, cashreg_InOut, cashreg_BookKeeping " & _
                                            "FROM istCashRegister " & _
                                            "WHERE (cashreg_SysActive = 1)"


    ''' <summary>
    ''' The four close statements each flag one record, keyed by UniId, as delivered and stamp the
    ''' supplied date. They change nothing else.
    ''' </summary>
    Private Const SqlInvoiceClose As String = "UPDATE istInvoice " & _
                                                "SET inv_Delivered=1, " & _
                                                    "inv_DeliveredDate=@inv_DeliveredDate " & _
                                                "WHERE inv_UniId=@inv_UniId"

    Private Const SqlSupplierClose As String = "UPDATE istSupplier " & _
                                                  "SET supp_Delivered=1, " & _
                                                      "supp_DeliveredDate=@supp_DeliveredDate " & _
                                                  "WHERE supp_UniId=@supp_UniId"

    Private Const SqlCashReceiptClose As String = "UPDATE istCashReceipt " & _
                                                    "SET cashrec_Delivered=1, " & _
                                                        "cashrec_DeliveredDate=@cashrec_DeliveredDate " & _
                                                    "WHERE cashrec_UniId=@cashrec_UniId"

    Private Const SqlInsuranceInvoiceClose As String = "UPDATE istInsuranceInvoice " & _
                                                        "SET insinv_Delivered=1, " & _
                                                            "insinv_DeliveredDate=@insinv_DeliveredDate " & _
                                                        "WHERE insinv_UniId=@insinv_UniId"

    ''' <summary>
    ''' Finds advance invoices (invtype 2) of one reservation that are undelivered, not cancelled
    ''' (storno link 0) and not yet credited.
    ''' </summary>
    Private Const SqlElolegszamlaJovairas As String = "SELECT isvBookkeeping_Invoice.* " & _
                                                        "FROM isvBookkeeping_Invoice " & _
                                                        "WHERE inv_Delivered = 0 " & _
                                                            "AND inv_invtype_UniId=2 " & _
                                                            "AND inv_inv_UniId_Storno=0 " & _
                                                            "AND inv_res_TechId=@res_TechId " & _
                                                            "AND inv_CreditedDate IS NULL " & _
                                                        "ORDER BY inv_Number DESC"

    ''' <summary>
    ''' Setting inv_CreditedDate makes the row fail the "inv_CreditedDate IS NULL" test in
    ''' SqlElolegszamlaJovairas, so an advance invoice is picked up for crediting at most once by
    ''' that pair.
    ''' </summary>
    Private Const SqlAdvanceInvoiceCredit As String = "UPDATE istInvoice " & _
                                                        "SET inv_CreditedDate=@inv_CreditedDate " & _
                                                        "WHERE inv_UniId=@inv_UniId"

    ''' <summary>
    ''' The rows inserted here are what SqlClosedInsurance counts, so a reservation detail counts as
    ''' closed once its count is above zero.
    ''' </summary>
    Private Const SqlInsuranceClose As String = "INSERT INTO istClosedInsurance (closedins_resdet_UniId, closedins_Date) " & _
                                                "VALUES (@resdet_UniId, @closedins_Date)"

    ''' <summary>
    ''' The LEFT OUTER JOINs keep the client row even without an invoice-type address or an active
    ''' country; the address and country columns then come back NULL and need DBNull checks.
    ''' </summary>
    Private Const SqlClient As String = "SELECT * FROM istClient " & _
                                        "LEFT OUTER JOIN objAvail " & _
                                            "ON avail_ForeignTable = 'istClient' AND avail_ForeignId = client_TechId AND avail_Invoice = 1 AND avail_AvailType = 0 " & _
                                        "LEFT OUTER JOIN istCountry " & _
                                            "ON country_UniId=avail_Country AND country_SysActive=1 " & _
                                        "WHERE client_SysActive = 1 AND client_TechId=@client_TechId"
    ''' <summary>
    ''' TOP 1 without ORDER BY returns one arbitrary TechId if several client rows share the UniId.
    ''' </summary>
    Private Const SqlGetClientTechId As String = "SELECT TOP 1 client_TechId FROM istClient WHERE client_UniId=@client_UniId"

    ''' <summary>
    ''' Lines with zero VAT amount or zero net amount are dropped, so a record made only of such
    ''' lines yields no VAT rows.
    ''' </summary>
    Private Const SqlInvoiceVat As String = "SELECT * FROM istInvoiceVAT INNER JOIN istVAT ON vat_UniId=dbo.GetVatUniId(invvat_vat_UniId, @inv_FulFilmentDate) WHERE invvat_inv_UniId=@inv_UniId AND invvat_VatPrice<>0 AND invvat_NetPrice<>0"
    Private Const SqlVatChange As String = "SELECT * FROM istVATChange " & _
                                           "INNER JOIN istVAT ON vatchange_vat_TechId_To=vat_TechId " & _
                                           "WHERE vatchange_vat_TechId_From=@vat_TechId " & _
                                           "AND '@inv_MakeoutDate'>vatchange_Date "

    ''' <summary>
    ''' DISTINCT collapses duplicate active rows for the same UniId, but several distinct TechIds
    ''' can still be returned.
    ''' </summary>
    Private Const SqlGetVatTechId As String = "SELECT DISTINCT vat_TechId FROM istVAT WHERE vat_UniId=@vat_UniId AND vat_SysActive=1"

    Private Const SqlFlightTicket As String = "SELECT * FROM istFlightTicket WHERE ft_UniId=@ft_UniId"
    Private Const SqlAirline As String = "SELECT airline_BSPCode FROM istAirline WHERE airline_SysActive=1 AND airline_UniId=@airline_UniId"

    ''' <summary>
    ''' SUM over no rows gives NULL rather than 0, so an invoice without detail lines returns DBNull
    ''' from a scalar read.
    ''' </summary>
    Private Const SqlSumOfVat As String = "SELECT SUM(invdet_GrossPrice-invdet_NetPrice) FROM istInvoiceDetail WHERE invdet_inv_UniId=@inv_UniId"
    ''' <summary>
    ''' The three ledger columns line up by name with the Interior, EU and NonEU values
    ''' GetRealservCountryType returns.
    ''' </summary>
    Private Const SqlPretenceLedgerNum As String = "SELECT pretence_LedgerNumInterior, pretence_LedgerNumEU, pretence_LedgerNumNonEU FROM istPretence WHERE pretence_UniId=@pretence_UniId"

    Private Const SqlFlightTicketByInv_UniId As String = "SELECT ft_Number, ft_Airlines_UniId FROM istFlightTicket WHERE ft_inv_UniId=@inv_UniId"

    ''' <summary>
    ''' The delivered value is a parameter rather than a constant, so the same statement can set or
    ''' clear the client's flag.
    ''' </summary>
    Private Const SqlSetClientDelivered As String = "UPDATE istClient SET client_Delivered=@client_Delivered WHERE client_TechId=@client_TechId"

    ''' <summary>
    ''' ISNULL turns a missing code into an empty string. An inactive or unknown office returns no
    ''' row at all.
    ''' </summary>
    Private Const SqlGetOfficeBookkeepingCode As String = "SELECT ISNULL(office_BookkeepingCode,'') FROM istOffice WHERE office_SysActive=1 AND office_TechId=@office_TechId"

    Private Const SqlGetBSPTax As String = "SELECT bsp_Tax FROM istBSP WHERE bsp_supp_UniId=@bsp_supp_UniId"

    Private Const SqlGetBookkeepingConfigInsurance As String = "SELECT * FROM istBookkeepingConfigInsurance WHERE bookcfgins_insco_TechId=@bookcfgins_insco_TechId"

    ''' <summary>
    ''' Returns reservation details whose name matches either LIKE pattern, with the main passenger,
    ''' service, ledger numbers and currency rate. The client join is outer, so
    ''' client_KeepBookingClientCode may be NULL, while the currency-rate join is inner and yields
    ''' one row per active rate; DISTINCT collapses only identical rows.
    ''' </summary>
    Private Const SqlGetInsurance As String = _
        "SELECT DISTINCT res_Number, res_PositionNumber, res_DateTo, resdet_UniId, resdet_Name, resdet_PriceSum, " & _
            "respass_Name, realserv_Name,    " & _
            "pretence_Name, pretence_LedgerNumInterior, pretence_LedgerNumEU, pretence_LedgerNumNonEU,    " & _
            "client_KeepBookingClientCode, curr_Name, currrate_Rate " & _
        "FROM istReservation " & _
        "INNER JOIN istReservationDetail ON resdet_res_TechId=res_TechId AND resdet_SysActive=1 " & _
        "INNER JOIN istRealizeService ON resdet_realizeservice_TechId=realserv_TechId AND realserv_SysActive=1 " & _
        "INNER JOIN istPretence ON realserv_pretence_TechId=pretence_TechId AND pretence_SysActive=1 " & _
        "INNER JOIN istReservationPassenger ON respass_res_TechId=res_TechId AND respass_Main=1 AND respass_SysActive=1 " & _
        "LEFT OUTER JOIN istClient ON res_client_TechId=client_TechId AND client_SysActive=1 " & _
        "INNER JOIN istCurrency ON res_curr_UniId=curr_UniId AND curr_SysActive=1 " & _
        "INNER JOIN istCurrencyRate ON currrate_curr_UniId=curr_UniId AND currrate_SysActive=1 " & _
        "WHERE res_SysActive=1 AND (resdet_Name LIKE '%BBP%' OR resdet_Name LIKE '%útlemondási biztosítás%') AND res_TechId=@res_TechId"

    Private Const SqlClosedInsurance As String = "SELECT COUNT(*) FROM istClosedInsurance WHERE closedins_resdet_UniId=@resdet_UniId"

    Private Const SqlInvoiceByFlightTicketNumber As String = "SELECT * FROM isvBookkeeping_Invoice, istFlightTicket WHERE invdet_ft_UniId=ft_UniId AND ft_Number=SUBSTRING('@ft_Number',4,LEN('@ft_Number'))"

    ''' <summary>
    ''' Returns one row per active rate of the currency. GetCurrency keeps only the first.
    ''' </summary>
    Private Const SqlGetCurrency As String = _
        "SELECT curr_Name, currrate_Rate " & _
        "FROM istCurrency, istCurrencyRate " & _
        "WHERE currrate_curr_UniId=curr_UniId AND curr_SysActive=1 AND currrate_Sysactive=1 " & _
            "AND curr_UniId=@curr_UniId"

    ''' <summary>
    ''' A count above zero means the supplier bill has BSP rows.
    ''' </summary>
    Private Const SqlIsSupplierGeneratedFromBSP As String = "SELECT COUNT(*) FROM istBSP WHERE bsp_supp_UniId=@supp_UniId"
    Private Const SqlIsInvoiceFromFlightTicket As String = "SELECT ISNULL(COUNT(*),0) FROM istFlightTicket WHERE ft_inv_UniId=@inv_UniId"
    Private Const SqlGetInvoiceNumber As String = "SELECT inv_Number FROM istInvoice WHERE inv_UniId=@inv_UniId"
    Private Const SqlGetInvoiceMakeOutDate As String = "SELECT inv_MakeOutDate FROM istInvoice WHERE inv_UniId=@inv_UniId"
    Private Const SqlGetSupplierNumber As String = "SELECT supp_Number FROM istSupplier WHERE supp_UniId=@supp_UniId"
    ''' <summary>
    ''' Ordering by inv_UniId ascending returns the earliest-created invoice of the reservation.
    ''' </summary>
    Private Const SqlGetInvoiceOnReservation As String = "SELECT TOP 1 * FROM isvBookkeeping_Invoice WHERE inv_res_TechId=@res_TechId ORDER BY inv_UniId ASC"

    Private Const SqlGetAgentClientCode As String = "SELECT client_Code FROM istClient WHERE client_UniId=@client_UniId"

    ''' <summary>
    ''' These sort expressions are ascending, the reverse of the DESC order the select queries
    ''' return.
    ''' </summary>
    Private Const SortExprInvoice As String = "inv_Number ASC"
    Private Const SortExprSupplier As String = "supp_Number ASC"
    Private Const SortExprCashReceipt As String = "cashrec_Number ASC"
    Private Const SortExprInsuranceInvoice As String = "insinv_Number ASC"

    ''' <summary>
    ''' Ledger numbers are kept as strings and are Protected, so subclasses write them into the
    ''' output unchanged.
    ''' </summary>
    Protected Const LN_Malev_Zrt As String = "311110"
    Protected Const LN_Malev_Malev_Repjegy As String = "92114102"
    Protected Const LN_Malev_Malev_Tax As String = "92114112"
    Protected Const LN_Malev_Malev_Szerviz As String = "92114122"
    Protected Const LN_Malev_Egyeb_Repjegy As String = "92114103"
    Protected Const LN_Malev_Egyeb_Tax As String = "92114113"
    Protected Const LN_Malev_Egyeb_Szerviz As String = "92114123"
    Protected Const LN_Egyeb_Malev_Repjegy As String = "92114100"
    Protected Const LN_Egyeb_Malev_Tax As String = "92114101"
    Protected Const LN_Egyeb_Malev_Szerviz As String = "92114111"
    Protected Const LN_Egyeb_Egyeb_Repjegy As String = "92114200"
    Protected Const LN_Egyeb_Egyeb_Tax As String = "92114201"
    Protected Const LN_Egyeb_Egyeb_Szerviz As String = "92114202"
    Protected Const LN_Malev_Szallitok As String = "442110"

    Protected Const LN_Supp_Malev_Repjegy As String = "81511100"
    Protected Const LN_Supp_Malev_Tax As String = "81511101"
    Protected Const LN_Supp_Egyeb_Repjegy As String = "81511200"
    Protected Const LN_Supp_Egyeb_Tax As String = "81511252"

    Protected Const LN_Supp_Kiut_Malev_Repjegy As String = "81511151"
    Protected Const LN_Supp_Kiut_Malev_Tax As String = "81511152"
    Protected Const LN_Supp_Kiut_Egyeb_Repjegy As String = "81511251"
    Protected Const LN_Supp_Kiut_Egyeb_Tax As String = "81511257"

    Protected Const LN_WINTERTHUR_T As String = "311101"
    Protected Const LN_WINTERTHUR_K As String = "475322"

    Protected Const LN_ATLASZ_T As String = "311101"
    Protected Const LN_ATLASZ_K As String = "475326"

    ''' <summary>
    ''' These two constants match against a client's bookkeeping code and an airline BSP code, both
    ''' read as text from the database.
    ''' </summary>
    Protected Const KeepBookkingClientCode_MALEV As String = "MALEV RT"
    Protected Const AirlineCode_MALEV As String = "182"

    Private Const REGISTERBOOK_MALEV_VEVO As String = "VC"
    Private Const REGISTERBOOK_MALEV_SZALLITO As String = "SC"

    ''' <summary>
    ''' Kept as a string in the "yyyy.MM.dd" shape, not as a Date.
    ''' </summary>
    Protected Const EmptyDate As String = "1900.01.01"

    ''' <summary>
    ''' GetInscoPrefix maps these three insurer TechIds to prefix letters; any other TechId gets an
    ''' empty prefix.
    ''' </summary>
    Private Const INSCO_TECHID_ATLASZ As Integer = 9
    Private Const INSCO_TECHID_AXA As Integer = 10
    Private Const INSCO_TECHID_NORRIVIK As Integer = 11

    Private VatHandlingDateFrom As Date

#End Region

#Region "Properties"

    ''' <summary>
    ''' Reads the first config row only. If istBookKeepingConfig has no rows, Rows(0) throws instead
    ''' of returning False.
    ''' </summary>
    Public ReadOnly Property IsCloseAfterSend() As Boolean
        Get
            Return CType(CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0).Item("bookcfg_CloseAfter"), Boolean)
        End Get
    End Property

    ''' <summary>
    ''' The three Center_* properties return 0 when istCenter is empty, so callers cannot tell "no
    ''' center loaded" from a stored 0.
    ''' </summary>
    Public ReadOnly Property Center_fttaxrealserv_TechId() As Integer
        Get
            If CType(DS, BookkeepingDS).istCenter.Count > 0 Then
                Return CType(CType(DS, BookkeepingDS).istCenter.Rows(0).Item("center_fttaxrealserv_TechId"), Integer)
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property Center_ftregfeerealserv_TechId() As Integer
        Get
            If CType(DS, BookkeepingDS).istCenter.Count > 0 Then
                Return CType(CType(DS, BookkeepingDS).istCenter.Rows(0).Item("center_ftregfeerealserv_TechId"), Integer)
            Else
                Return 0
            End If
        End Get
    End Property

    Public ReadOnly Property Center_ftpricerealserv_TechId() As Integer
        Get
            If CType(DS, BookkeepingDS).istCenter.Count > 0 Then
                Return CType(CType(DS, BookkeepingDS).istCenter.Rows(0).Item("center_ftpricerealserv_TechId"), Integer)
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' The flags are checked in a fixed priority: price gives 0, TAX gives 1, separate gives 2. If
    ''' none is set, the Get ends without a Return and yields the Integer default 0, the same value
    ''' as "to price" and as "no center row".
    ''' </summary>
    Public ReadOnly Property RegFeeHandling() As Integer
        Get
            If CType(DS, BookkeepingDS).istCenter.Count > 0 Then
                If CType(CType(DS, BookkeepingDS).istCenter.Rows(0).Item("center_FTRegFeeToPrice"), Boolean) Then
                    Return 0
                ElseIf CType(CType(DS, BookkeepingDS).istCenter.Rows(0).Item("center_FTRegFeeToTAX"), Boolean) Then
                    Return 1
                ElseIf CType(CType(DS, BookkeepingDS).istCenter.Rows(0).Item("center_FTRegFeeSeparate"), Boolean) Then
                    Return 2
                End If
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Like IsCloseAfterSend, this reads only the first config row and throws when the table is
    ''' empty.
    ''' </summary>
    Protected ReadOnly Property OnlyRegFeeOnQUALARA() As Boolean
        Get
            Return CType(CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0).Item("bookcfg_OnlyRegFeeOnQUALARA"), Boolean)
        End Get
    End Property

#End Region

#Region "Private variables"

    Private Const DEFAULT_PLANTCODE As String = "505"

    ''' <summary>
    ''' Public, so code outside this class can find the error list written under the export
    ''' directory.
    ''' </summary>
    Public Const ERRORLIST_FILE_NAME As String = "hibalista.txt"

#End Region

#Region "Fields"

    ''' <summary>
    ''' File and FileName are Protected so subclasses write the export through the same
    ''' StreamWriter.
    ''' </summary>
    Protected FileName As String
    Protected File As StreamWriter
    Protected Props As CaltaVik.Properties
    Private Transaction As SqlTransaction

    Private ClosedElements As ArrayList
    ''' <summary>
    ''' Sized in the constructor to 17 slots, indices 0 to 16, the same range as the type codes
    ''' DeliverElement handles.
    ''' </summary>
    Private ClosedElementsNumber() As Integer
    Private StatusText As String

    Protected DateFrom As Date
    Protected DateTo As Date
    Protected CreditedElements As ArrayList
    Protected ClosedInsuranceElements As ArrayList

    ''' <summary>
    ''' Points at the istDeliveredElements table of the dataset passed to the constructor, so rows
    ''' added by DeliverElement land in that caller's dataset.
    ''' </summary>
    Private DeliveredElements As BookkeepingDS.istDeliveredElementsDataTable
    Private BookkeepingCfgDA As SqlDataAdapter
    Private InvoiceDA As SqlDataAdapter
    Private SupplierDA As SqlDataAdapter
    Private CashReceiptDA As SqlDataAdapter
    Private CashRegisterDA As SqlDataAdapter
    Private InsuranceInvoiceDA As SqlDataAdapter
    Private InvoiceCreditedDA As SqlDataAdapter
    Private DeliveredElementsDA As SqlDataAdapter

    ''' <summary>
    ''' The fields from here on hold the values of the record being exported. They are overwritten
    ''' record by record, so a value left from the previous record remains unless it is reassigned.
    ''' </summary>
    Protected Megjegyzes, Afakulcsnev As String
    Protected Datum As DateTime
    Protected NettoErtek As Decimal
    Protected AFAAzon As String
    Protected AfaErtek, BruttoErtek, OsszegHUF As Decimal
    Protected Kulcsszo, Partnerirsz, Partnervaros, Partnerutca, Penztarkod As String
    Protected Partneradoszam, Partneradoszam2, AdoszamEU, AdoszamHU, Partnercim, Megnevezes1, Megnevezes2, Partnerume, Mennyiseg As String
    Protected Egysegar As Decimal
    Protected AFAFokonyviszam As String
    Protected AfaSzazalek, BizonylatOsszeg, CheckOkSld As Decimal
    Protected ModositoOkirat, Partnerbanknev, PartnerBankszamszam, Korrresz As String
    Protected Icp_keletkezes, Icp_Meghatalmazas As DateTime
    Protected Malevfoko, BejegyzesDatuma, Telefon, Postacim As String
    Protected Kerekites As Decimal
    Protected Fizetesimod As String
    Protected AfaAlap As Decimal
    Protected Esedekesseg As DateTime
    Protected MasodikIktatokonyv, EredetiSorszam2, Projektkod, BiztositasSzamlaSorszama As String
    ''' <summary>
    ''' Per-record flags about the record's source; they must be reset for each record like the
    ''' other state.
    ''' </summary>
    Protected bSupplierGeneratedFromBSP, bIsInvoiceFromFlightTicket As Boolean
    Protected OsszegDeviza, Osszeg1, ElemAzonosito, Egyenleg, Ellenorzo As Decimal
    Protected Osszeg2, Osszeg3 As Decimal
    Protected Detailed As Boolean
    Protected bookkeep_UniId As Integer

    Protected Tax, Szerviz As Decimal
    Protected IsRealservTax, IsCollective, bIsInscoPrefix As Boolean
    Protected AirlineCode As String
    Protected InOut As Boolean

    Protected EredetiSorszam As String
    Protected type As Integer
    Protected old_Id, AfaKulcs2 As Integer
    Protected FizetesiModKod As String
    Protected client_KeepBookingClientCode, EAFAAzon As String
    Private client_ClientBookingCode As String
    Protected iktatokonyv As String
    Protected actualRow As DataRow

    Protected insco_TechId As Integer
    Protected AfaKulcsNev2, AFAAzon2, AfaFokonyviszam2 As String

    Protected FizetesiModNev As String
    Protected RealservCountryType As RealizeServiceCountryType

    ''' <summary>
    ''' Running totals across records; they keep growing until code resets them.
    ''' </summary>
    Protected OsszegSum, OsszegHUFSum, checkSum As Decimal

    Protected actualId As Integer
    Protected isFirstItem As Boolean
    Protected kedvezmeny As Decimal
    Protected rowIndex As Integer
    Protected szamlaHelyesbito, szamlaHelyesbitve As Boolean

    Private MalevClientCodes() As String
    Private swErrorList As StreamWriter
    Private dirName As String

#End Region

#Region "Constructors"

    ''' <summary>
    ''' Delegates to the full constructor with bookkeep_UniId 0.
    ''' </summary>
    Public Sub New(ByVal DirName As String, ByRef Connection As SqlConnection, ByRef DS As BookkeepingDS, ByVal DateFrom As Date, ByVal DateTo As Date)
        Me.New(DirName, Connection, DS, DateFrom, DateTo, 0)
    End Sub

    ''' <summary>
    ''' Every list and the counter array are created here, so later methods can add to them without
    ''' null checks. DS arrives ByRef, but only its reference is stored.
    ''' </summary>
    Public Sub New(ByVal DirName As String, ByRef Connection As SqlConnection, ByRef DS As BookkeepingDS, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal bookkeep_UniId As Integer)
        MyBase.New(Connection)
        Me.DS = DS
        Me.dirName = DirName
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.bookkeep_UniId = bookkeep_UniId
        ClosedElements = New ArrayList
        CreditedElements = New ArrayList
        ClosedInsuranceElements = New ArrayList
        ClosedElementsNumber = New Integer(16) {}
        ' Taken after Me.DS is set; the table reference is shared with the caller's dataset, not
        ' copied.
        DeliveredElements = DS.istDeliveredElements
    End Sub

#End Region

#Region "Methods"

    ''' <summary>
    ''' Only "DoBookkeepingSending" returns a value. The other commands, an unknown command or a
    ''' missing "Cmd" key all fall through and return Nothing.
    ''' </summary>
    Public Overrides Function DoCommand(ByVal Sender As Object, ByVal Args As Hashtable) As Object
        If Args.Contains("Cmd") Then
            Select Case CStr(Args("Cmd"))
                Case "DoBookkeepingSending"
                    Return DoBookkeepingSending()
                Case "DoClosing"
                    DoClosing()
                Case "DoDeliver"
                    DeliverAll()
                Case "StartBookkeepingSending"
                    ' The adapter is initialised before the fill, and this order must be kept.
                    InitDeliveredElementsDA()
                    FillDeliveredElements()
            End Select
        End If
    End Function

    ''' <summary>
    ''' Adds one pending row to istDeliveredElements; nothing is written to the database here. The
    ''' type code decides the table name: for example, type 7 (a cash receipt kind) gives
    ''' "istCashReceipt", and 16 gives "Insurance".
    ''' </summary>
    Private Sub DeliverElement(ByVal id As Integer, ByVal type As Integer)
        Dim row As BookkeepingDS.istDeliveredElementsRow
        Dim TableName As String

        ' Codes 0 to 16 are all covered. Any other code leaves TableName as Nothing when it is
        ' stored.
        Select Case type
            Case 0, 1, 4, 5
                TableName = "istInvoice"
            Case 12
                TableName = "istInsuranceInvoice"
            Case 2, 3, 13, 14
                TableName = "istSupplier"
            Case 6, 7, 8, 9, 10, 11
                TableName = "istCashReceipt"
            Case 15
                TableName = "CreditedAdvance"
            Case 16
                TableName = "Insurance"
        End Select

        row = DeliveredElements.NewistDeliveredElementsRow()
        row.de_Element_UniId = id
        row.de_TableName = TableName
        ' Rounding through ToShortDateString drops the time part, so the stored delivered date is
        ' midnight of the server's day; parsing uses the current culture's short date format.
        row.de_DeliveredDate = CDate(GetServerDate().ToShortDateString())
        DeliveredElements.AddistDeliveredElementsRow(row)
    End Sub

    ''' <summary>
    ''' Checks the Interior, EU and NonEU flags in that order, and the first True one wins; DBNull
    ''' counts as False. If no flag is set, the function ends without a Return and gives the enum's
    ''' zero value.
    ''' </summary>
    Private Function GetRealservCountryType(ByVal dr As DataRow) As RealizeServiceCountryType
        If Not IsDBNull(dr("realserv_Interior")) AndAlso CBool(dr("realserv_Interior")) Then
            Return RealizeServiceCountryType.Interior
        End If
        If Not IsDBNull(dr("realserv_EU")) AndAlso CBool(dr("realserv_EU")) Then
            Return RealizeServiceCountryType.EU
        End If
        If Not IsDBNull(dr("realserv_NonEU")) AndAlso CBool(dr("realserv_NonEU")) Then
            Return RealizeServiceCountryType.NonEU
        End If
    End Function

    ''' <summary>
    ''' For example, insco_TechId 10 returns "W". Callers get "" for unmapped insurers, never
    ''' Nothing.
    ''' </summary>
    Private Function GetInscoPrefix(ByVal insco_TechId As Integer) As String
        Select Case insco_TechId
            Case INSCO_TECHID_ATLASZ
                Return "A"
            Case INSCO_TECHID_AXA
                Return "W"
            Case INSCO_TECHID_NORRIVIK
                Return "E"
            Case Else
                Return ""
        End Select
    End Function

    Private Function IsInvoiceFromFlightTicket(ByVal inv_UniId As Integer) As Boolean
        Dim Sql As String = SqlIsInvoiceFromFlightTicket
        ' The id is substituted into the SQL text rather than bound as a parameter. An id of 42
        ' gives "WHERE ft_inv_UniId=42".
        Sql = Sql.Replace("@inv_UniId", CStr(inv_UniId))
        Return CInt(CaltaVik.Globals.ExecuteScalar(Sql, Connection, False)) > 0
    End Function

    ''' <summary>
    ''' Gathers the label of every missing value first and throws once, so the exception reports all
    ''' empty fields together. For string fields, Nothing and "" both count as missing.
    ''' </summary>
    Private Sub CheckErrors()
        Dim EmptyFields As New ArrayList

        If Sorszam Is Nothing OrElse Sorszam = "" Then
            EmptyFields.Add("Sorszám")
        End If
        If Partnernev Is Nothing OrElse Partnernev = "" Then
            EmptyFields.Add("Név")
        End If
        If PartnerAzonosito Is Nothing OrElse PartnerAzonosito = "" Then
            EmptyFields.Add("Partner azonosító")
        End If
        If FokonyviSzam Is Nothing OrElse FokonyviSzam = "" Then
            EmptyFields.Add("Főkönyviszám")
        End If
        If FokonyviSzam2 Is Nothing OrElse FokonyviSzam2 = "" Then
            EmptyFields.Add("Főkönyviszám2")
        End If
        If IsNothing(Datum) Then
            EmptyFields.Add("Kiállítás dátuma")
        End If
        If IsNothing(Teljesites) Then
            EmptyFields.Add("Teljesítés dátuma")
        End If
        If IsNothing(Esedekesseg) Then
            EmptyFields.Add("Esedékesség dátuma")
        End If
        If Valutanem Is Nothing OrElse Valutanem = "" Then
            EmptyFields.Add("Valutanem")
        End If
        ' A rate of exactly 0 is treated as missing, so a zero rate is never accepted.
        If Arfolyam = 0 Then
            EmptyFields.Add("Árfolyam")
        End If

        If EmptyFields.Count > 0 Then
            ' ElemAzonosito is a Decimal, and CInt rounds it to the nearest integer (ties to even)
            ' for the exception.
            Throw New BKSEmptyFieldException(type, CInt(ElemAzonosito), EmptyFields)
        End If
    End Sub

    ''' <summary>
    ''' Returns Nothing when the currency has no active rate, so callers must test the result before
    ''' reading columns. With several active rates, the first row the server returns is used.
    ''' </summary>
    Private Function GetCurrency(ByVal curr_UniId As Integer) As DataRow
        Dim dt As DataTable
        Dim Sql As String = SqlGetCurrency
        Sql = Sql.Replace("@curr_UniId", CStr(curr_UniId))
        dt = CaltaVik.Globals.ExecuteReader(Sql, Connection, Nothing, False, Nothing, -1)
        If dt.Rows.Count > 0 Then
            Return dt.Rows(0)
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Reformats a supplier number around its "/". The part before it keeps its first two letters,
    ''' and the rest is read as an integer and passed to FillRemainders with width 5 and fill '0'.
    ''' After the slash, two characters are skipped and the rest is kept. If the input is empty or
    ''' has no "/", the function returns Nothing.
    ''' </summary>
    Protected Function TruncateSupplierNumber(ByVal supp_Number As String) As String
        If supp_Number <> "" AndAlso supp_Number.IndexOf("/") >= 0 Then
            Dim Number As Integer
            Dim Prefix As String = supp_Number.Substring(0, supp_Number.IndexOf("/"))
            Dim Letters, Digits As String
            ' Starts three characters past the slash, so the two characters after "/" are dropped.
            ' For "AB123/XY7" the suffix is "7", and for "AB123/XY" it is "".
            Dim Suffix As String = supp_Number.Substring(supp_Number.IndexOf("/") + 3, supp_Number.Length - (supp_Number.IndexOf("/") + 3))
            Letters = Prefix.Substring(0, 2)
            ' CInt needs a numeric remainder and drops leading zeros: "AB007" gives 7. A prefix
            ' shorter than two characters makes Substring throw.
            Number = CInt(Prefix.Substring(2, Prefix.Length - 2))
            Digits = CaltaVik.Globals.FillRemainders(Number.ToString(), 5, CaltaVik.Enums.AlignmentType.Right, "0"c, True)
            ' For "AB123/XY7" the result is "AB", then FillRemainders applied to "123", then "/7".
            Return Letters & Digits & "/" & Suffix
        End If
    End Function

#End Region

End Class
