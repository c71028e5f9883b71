' Collects unsent customer, advance and supplier invoices and cash, bank and card receipts for the
' base class's DateFrom–DateTo range into the shared BookkeepingDS, flattens each document into
' the protected fields, and calls overridable hooks for every record, detail line and VAT row so a
' derived class can act on them. DoCommand routes "DoBookkeepingSending" through InitDataAdapters
' and SendAll, which handles each document type the configuration enables in a fixed order. Each
' record sent is added to ClosedElements. "DoClosing" later replays that list through CloseAll and
' sets the delivered flags in one transaction. The Save* helpers mostly open and close the shared
' Connection themselves, so they expect it closed on entry; during closing it stays open for the
' transaction.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Math
Imports CaltaVik.Globals

''' <summary>
''' State must live on one instance between the two commands: DoClosing reads ClosedElements,
''' ClosedElementsNumber and the configuration rows that the earlier DoBookkeepingSending left
''' behind, and it reloads none of them.
''' </summary>
Public MustInherit Class BookkeepingSending2
  Inherits BookkeepingSending

  ''' <summary>
  ''' Compared with a document's paymode id. When they match, SaveClientData fills the partner bank
  ''' and identifier fields with "KP" and does not overwrite them from the client row.
  ''' </summary>
  Private Const Paymode_KP As Integer = 1

  'Főkönyvi könyveléshez:
#Region "Constants"
  ' Naplózáshoz konstansok:
  Private Const FormName As String = "daldelorBookkeepingSending"
  ''' <summary>
  ''' Event type ids for WriteToLog. LogSending uses these _Feladas ids, one per document type, and
  ''' only when that type actually sent at least one record.
  ''' </summary>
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

  ''' <summary>
  ''' The matching _Lezaras ids, written by LogClosing only when the closing pass updated at least
  ''' one record of that type.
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


#End Region

#Region "SQL statements"

  ' SQL összeállítás
  Private Const SqlCenter As String = _
  "SELECT istCenter.* " & _
  "FROM istCenter " & _
  "WHERE (center_SysActive = 1)"

  ''' <summary>
  ''' One configuration row is expected. IsCloseAfterSend, IsBookkeeping, CheckBeforeSending and
  ''' several Save* helpers all read Rows(0), so an empty istBookKeepingConfig table makes them
  ''' throw.
  ''' </summary>
  Private Const SqlBookkeepingCfg As String = _
  "SELECT istBookKeepingConfig.* " & _
  "FROM istBookKeepingConfig"

  ''' <summary>
  ''' Loaded once into istCashRegister by InitDataAdapters. IsBookkeeping filters these rows by
  ''' register type and direction to decide whether a cash receipt type is sent at all.
  ''' </summary>
  Private Const SqlCashRegister As String = _
    "SELECT cashreg_cashregtype_UniId, cashreg_InOut, cashreg_BookKeeping " & _
    "FROM istCashRegister " & _
    "WHERE (cashreg_SysActive = 1)"

  ''' <summary>
  ''' Both joins are LEFT OUTER, so a client without a billing address (avail_Invoice=1,
  ''' avail_AvailType=0) or without an active country still comes back, with DBNull address and
  ''' country columns. SaveClientData checks each of those columns before copying it. If several
  ''' address rows match, only the first one read is used.
  ''' </summary>
  Private Const SqlClient As String = _
    "SELECT * " & _
    "FROM istClient  " & _
    " LEFT OUTER JOIN objAvail " & _
    "  ON avail_ForeignTable = 'istClient'" & _
    "  AND avail_ForeignId = client_TechId" & _
    "  AND avail_Invoice = 1" & _
    "  AND avail_AvailType = 0" & _
    " LEFT OUTER JOIN istCountry " & _
    "  ON country_UniId=avail_Country" & _
    "  AND country_SysActive=1" & _
    " WHERE client_UniId=@client_UniId"

  Private Const SqlInvoiceVat As String = _
    "SELECT * " & _
    "FROM istInvoiceVAT " & _
    "LEFT JOIN istVAT " & _
    "ON invvat_vat_UniId=vat_UniId " & _
    "WHERE invvat_inv_UniId=@inv_UniId"

  ''' <summary>
  ''' Looks up the rate that the given VAT rate was changed into before the invoice's make-out date.
  ''' SaveInvoiceVat fills both placeholders by text replacement and uses the new rate's vat_Name
  ''' when a row comes back.
  ''' </summary>
  Private Const SqlVatChange As String = _
    "SELECT * " & _
    "FROM istVATChange " & _
    "INNER JOIN istVAT " & _
    "ON vatchange_vat_TechId_To=vat_TechId " & _
    "WHERE vatchange_vat_TechId_From=@vat_TechId " & _
    "AND '@inv_MakeoutDate'>vatchange_Date "

  Private Const SqlInvoice As String = _
      "SELECT * FROM istInvoice " & _
      "WHERE (inv_Delivered = 0) AND (inv_MakeOutDate >= @DateFrom) AND (inv_MakeOutDate <= @DateTo) AND " & _
      " (inv_Number LIKE @Type) " & _
      "ORDER BY inv_Number ASC"

  ''' <summary>
  ''' Advance invoices are picked by fulfilment date instead of make-out date. SetInvoiceType swaps
  ''' this text into InvoiceDA for the two advance types, and the parameter names stay the same.
  ''' </summary>
  Private Const SqlInvoiceAdvance As String = _
    "SELECT * " & _
    "FROM istInvoice " & _
    "WHERE (inv_Delivered = 0) AND (inv_FulFilmentDate >= @DateFrom) AND (inv_FulFilmentDate <= @DateTo) AND (inv_Number LIKE @Type) " & _
    "ORDER BY inv_Number ASC"

  ''' <summary>
  ''' Filled through InvoiceDetailDA for one invoice at a time. SaveInvoiceDetail clears the table
  ''' first, so it never holds more than one invoice's lines.
  ''' </summary>
  Private Const SqlInvoiceDetail As String = _
      "SELECT * FROM istInvoiceDetail " & _
      "WHERE invdet_inv_UniId=@inv_UniId"

  ''' <summary>
  ''' Only active realize services are returned. When the service is inactive, the detail line gets
  ''' no ledger fields from SaveRealizeService.
  ''' </summary>
  Private Const SqlRealizeService As String = _
      "SELECT * FROM istRealizeService " & _
      "WHERE realserv_SysActive=1 AND realserv_UniId=@realserv_UniId"

  ''' <summary>
  ''' Two pretence lookups: by TechId for the realize service link on customer invoice lines, and by
  ''' UniId for supplier invoices and cash receipts. Both accept only active rows.
  ''' </summary>
  Private Const SqlPretenceByTechId As String = _
      "SELECT * FROM istPretence " & _
      "WHERE pretence_SysActive=1 AND pretence_TechId=@pretence_TechId"

  Private Const SqlPretenceByUniId As String = _
    "SELECT * FROM istPretence " & _
    "WHERE pretence_SysActive=1 AND pretence_UniId=@pretence_UniId"

  Private Const SqlVat As String = _
      "SELECT * " & _
      "FROM istVAT " & _
      "WHERE vat_UniId=@vat_UniId"

  ''' <summary>
  ''' Returns how many lines of an undelivered invoice point, through an active realize service, to
  ''' an active named pretence that has a ledger number for the line's interior, EU or non-EU flag.
  ''' One such line is enough. FilterInvoiceRows drops the invoice when the count is zero.
  ''' </summary>
  Private Const SqlInvoiceCheck As String = _
      "SELECT COUNT(inv_UniId) " & _
      "FROM istInvoice " & _
      " INNER JOIN istInvoiceDetail" & _
      "  ON invdet_inv_UniId=inv_UniId" & _
      " INNER JOIN istRealizeService" & _
      "  ON invdet_realserv_UniId=realserv_UniId" & _
      " INNER JOIN istPretence" & _
      "  ON realserv_pretence_TechId=pretence_TechId" & _
      " WHERE inv_Delivered=0" & _
      "  AND realserv_SysActive=1" & _
      "  AND pretence_SysActive=1" & _
      "  AND inv_UniId=@inv_UniId" & _
      "  AND pretence_Name<>''" & _
      "  AND ((realserv_Interior=1 AND pretence_LedgerNumInterior<>'')" & _
      "  OR (realserv_EU=1 AND pretence_LedgerNumEU<>'')" & _
      "  OR (realserv_NonEU=1 AND pretence_LedgerNumNonEU<>''))"

  Private Const SqlInvoiceVatWithoutDetail As String = _
    "SELECT * " & _
    "FROM istInvoiceVAT" & _
    " INNER JOIN istVAT ON invvat_vat_UniId=vat_UniId" & _
    " WHERE invvat_inv_UniId=@inv_UniId" & _
    " AND vat_SysActive=1" & _
    " AND (SELECT COUNT(invdet_UniId) FROM istInvoiceDetail" & _
    " WHERE invdet_inv_UniId=@inv_UniId" & _
    " AND invdet_vat_UniId=vat_UniId)=0"

  Private Const SqlSupplier As String = _
      "SELECT * FROM istSupplier " & _
      "WHERE supp_Delivered=0 AND (@DateFrom <= supp_FulFilmentDate) AND (@DateTo >= supp_FulFilmentDate) AND (supp_Number LIKE @Type) " & _
      "ORDER BY supp_Number ASC"

  Private Const SqlReservation As String = _
      "SELECT * " & _
      "FROM istReservation" & _
      " WHERE res_SysActive=1 AND res_TechId=@res_TechId"

  Private Const SqlCountry As String = _
  "SELECT * " & _
  "FROM istCountry" & _
  " WHERE country_SysActive=1 AND country_UniId=@country_UniId"

  Private Const SqlCurrency As String = _
  "SELECT * " & _
  "FROM istCurrency" & _
  " WHERE curr_SysActive=1 AND curr_UniId=@curr_UniId"

  Private Const SqlCurrencyRate As String = _
    "SELECT * " & _
    "FROM istCurrencyRate" & _
    " WHERE currrate_SysActive=1 AND currrate_curr_UniId=@curr_UniId"

  Private Const SqlSupplierDetail As String = _
      "SELECT * " & _
      "FROM istSupplierDetail " & _
      "WHERE suppdet_supp_UniId=@supp_UniId"

  ''' <summary>
  ''' The supplier passes the pre-send check only if its pretence is active, named and has an
  ''' interior ledger number. No EU or non-EU alternative is accepted here, unlike the invoice
  ''' check.
  ''' </summary>
  Private Const SqlSupplierCheck As String = _
  "SELECT COUNT(supp_UniId)" & _
  " FROM istSupplier " & _
  "INNER JOIN istPretence" & _
  " ON supp_Pretence_UniId=pretence_UniId" & _
  " AND pretence_SysActive=1" & _
  " WHERE supp_UniId=@supp_UniId" & _
  " AND pretence_Name<>''" & _
  " AND pretence_LedgerNumInterior<>''"

  ''' <summary>
  ''' FilterSupplierRows appends this when GetPaySupplierAfterConfirmed returns nonzero, so only
  ''' suppliers with a positive confirming user id remain.
  ''' </summary>
  Private Const SqlSupplierConfirmedCondition As String = _
  " AND supp_confirmed_user_TechId>0"

  Private Const SqlCashReceiptCashRegister As String = _
      "SELECT * " & _
      "FROM istCashreceipt " & _
      "WHERE " & _
      " (SELECT cashreg_InOut " & _
      "  FROM istCashRegister" & _
      "  WHERE cashreg_UniId=cashrec_cashreg_UniId) = @InOut " & _
      " AND dbo.GetDateOnly(cashrec_Date) >= @DateFrom" & _
      " AND dbo.GetDateOnly(cashrec_Date) <= @DateTo" & _
      " AND (SELECT cashreg_cashregtype_UniId" & _
      "  FROM istCashRegister" & _
      "  WHERE cashreg_UniId=cashrec_cashreg_UniId) = @Type" & _
      " ORDER BY cashrec_Number ASC"

  ''' <summary>
  ''' SaveCashRegister fills istCashRegister with this single row. That is why SaveCashReceiptDS
  ''' reloads the full register list when its loop ends.
  ''' </summary>
  Private Const SqlCashRegisterById As String = _
      "SELECT * FROM istCashRegister " & _
      "WHERE cashreg_SysActive=1 AND cashreg_UniId=@cashreg_UniId"

  ''' <summary>
  ''' Used only from the cash receipt pass to fetch the invoice a receipt refers to. It overwrites
  ''' istInvoice, which the invoice pass has already finished with by then.
  ''' </summary>
  Private Const SqlInvoiceById As String = _
      "SELECT * FROM istInvoice " & _
      "WHERE inv_UniId=@inv_UniId"

  Private Const SqlSupplierById As String = _
      "SELECT * FROM istSupplier " & _
      "WHERE supp_UniId=@supp_UniId"

  ''' <summary>
  ''' SetClientDelivered runs this for every client read by SaveClientData, during sending and
  ''' outside any transaction.
  ''' </summary>
  Private Const SqlSetClientDelivered As String = _
                                      "UPDATE istClient SET" & _
                                      " client_Delivered=@client_Delivered" & _
                                      " WHERE client_TechId=@client_TechId"


  'ellenőrzés adott bizonylatra
  Private Const SqlCashReceiptCheck As String = _
  "SELECT COUNT(cashrec_UniId)" & _
  " FROM istCashReceipt" & _
  " LEFT OUTER JOIN istReservation" & _
  " ON cashrec_res_TechId=res_TechId" & _
  " LEFT OUTER JOIN istSupplier" & _
  " ON cashrec_supp_UniId=supp_UniId" & _
  " LEFT OUTER JOIN istPretence" & _
  " ON cashrec_pretence_UniId=pretence_UniId" & _
  " LEFT OUTER JOIN istCashRegister" & _
  " ON cashrec_cashreg_UniId=cashreg_UniId" & _
  " WHERE (res_Number<>''" & _
  " OR supp_Number<>''" & _
  " OR (pretence_LedgerNumInterior<>''" & _
  " AND cashreg_Number_K<>''))" & _
  " AND cashrec_UniId=@cashrec_UniId"

  ''' <summary>
  ''' Bank receipts are picked by cashrec_BankReceiptDate compared directly with the range, not by
  ''' cashrec_Date as the cash and card queries do.
  ''' </summary>
  Private Const SqlBank As String = _
      "SELECT * " & _
      "FROM istCashReceipt " & _
      "WHERE " & _
      " (SELECT cashreg_cashregtype_UniId " & _
      "  FROM istCashRegister" & _
      "  WHERE cashreg_UniId=cashrec_cashreg_UniId) = @Type" & _
      " AND (cashrec_BankReceiptDate >= @DateFrom)" & _
      " AND (cashrec_BankReceiptDate <= @DateTo) " & _
      " ORDER BY cashrec_Number ASC"

  ''' <summary>
  ''' Card receipts of one register type. SetCashReceiptType chooses the type value (4, 5 or 9) to
  ''' match the register filters in IsBookkeeping.
  ''' </summary>
  Private Const SqlCreditCard As String = _
    "SELECT * " & _
    "FROM istCashReceipt " & _
    "WHERE " & _
    " (SELECT cashreg_cashregtype_UniId " & _
    "  FROM istCashRegister" & _
    "  WHERE cashreg_UniId=cashrec_cashreg_UniId) = @Type" & _
    " AND dbo.GetDateOnly(cashrec_Date) >= @DateFrom" & _
    " AND dbo.GetDateOnly(cashrec_Date) <= @DateTo" & _
    " ORDER BY cashrec_Number ASC"

  ''' <summary>
  ''' GetFlightTicket puts the ticket id into the text with string replacement and reads the first
  ''' row returned.
  ''' </summary>
  Private Const SqlFlightTicket As String = _
  "SELECT * FROM istFlightTicket" & _
  " WHERE ft_UniId=@ft_UniId"

  ''' <summary>
  ''' GetArlineCode runs this through ExecuteScalar and uses the result as a prefix on the detail
  ''' text when it is not empty.
  ''' </summary>
  Private Const SqlAirline As String = _
  "SELECT airline_BSPCode FROM istAirline" & _
  " WHERE airline_SysActive=1" & _
  " AND airline_UniId=@airline_UniId"

#End Region

#Region "Fields"
  ''' <summary>
  ''' Flattened view of the current document that the hooks read. InitFields resets the header
  ''' fields before each record, and the Save* helpers refill them in the order of the Save*DS
  ''' loops.
  ''' </summary>
  Protected Nev As String
  Protected Sorszam As String
  Protected Osszeg As Decimal
  Protected Foglalasszam As String
  Protected Pozicioszam As String
  Protected TeljesitesDatuma As Date
  Protected KiallitasDatuma As Date

  Protected NettoOsszeg As Decimal
  Protected Fokonyviszam As String
  Protected AFAFokonyviszam As String
  Protected AFA As Decimal
  Protected AFAKulcs As Decimal
  Protected Szamlaosszeg As Decimal
  Protected Valutanem As String
  Protected Arfolyam As Decimal
  Protected MitSzamlazunk As String
  Protected PartnerAzonosito As String
  Protected Uzemkod As String
  Protected EredetiSzamlaszam As String 'Pl. sztornózáshoz!
  Protected Megjegyzes As String
  Protected Penztartkod As String
  Protected Fokonyviszam2 As String

  ''' <summary>
  ''' Filled from cashrec_Item1..3 of a cash receipt. Invoice and supplier records leave these
  ''' empty.
  ''' </summary>
  Protected Tetel1 As String
  Protected Tetel2 As String
  Protected Tetel3 As String
  Protected FokonyviSzamT As String
  Protected FokonyviSzamK As String
  Protected PartnerNev As String
  Protected AFADatum As String
  Protected AFAAzon As String
  Protected Megnevezes As String 'Meghatározás
  Protected BruttoOsszeg As Decimal
  ''' <summary>
  ''' Per-line values that SaveSupplierDetail sets for each supplier detail row. InitFields does not
  ''' reset them, so they keep the last line's values until the next detailed supplier overwrites
  ''' them.
  ''' </summary>
  Protected EPozicioSzam As String
  Protected ENettoOsszeg As Decimal
  Protected EAFAKulcs As Decimal
  Protected EAFA As Decimal
  Protected EBruttoOsszeg As Decimal
  Protected EFogalasszam As String
  Protected EMegjegyzes As String
  Protected PartnerBankszamlaszam As String
  Protected Bizonylatszam As String
  Protected BeerkezesDatuma As Date
  Protected KesedelmiKamatszamitasDatuma As Date
  Protected PartnerIranyitoszam As String
  Protected PartnerUtca As String
  Protected PartnerVaros As String
  Protected PartnerOrszagkod As String
  Protected AdoAlap As Decimal
  Protected Szoveg As String
  Protected Mennyiseg As Decimal
  Protected Esedekesseg As Date
  Protected AfaKulcsNev As String
  Protected VevoiSzamlaSorszama As String
  Protected SzallitoiSzamlaSorszama As String
  Protected SzamlaStorno As Boolean
  Protected SzamlaStornozva As Boolean
  ''' <summary>
  ''' Holds the document's paymode id, copied from inv_paymode_UniId or supp_paymode_UniId.
  ''' </summary>
  Protected FizetesiMod As Decimal
  Protected OsszegHUF As Decimal
  Protected Id As Decimal
  Protected EId As Decimal
  Protected AdoOsszeg As Decimal
  ''' <summary>
  ''' Set by SaveRealizeService from the current center's tax and registration-fee realize service
  ''' ids. InitFields does not reset them, so they keep their value until the next realize service
  ''' is read.
  ''' </summary>
  Protected IsTax As Boolean
  Protected IsRegFee As Boolean

  ''' <summary>
  ''' Set from the flight ticket linked to an invoice detail line by GetFlightTicket.
  ''' </summary>
  Protected FlightTicketNumber As String
  Protected AitlineCode As String

  ''' <summary>
  ''' Nothing throughout sending and set only inside CloseAll. GetServerDate enlists its command in
  ''' it and keeps the connection open while it is set.
  ''' </summary>
  Dim Transaction As SqlTransaction
  ''' <summary>
  ''' One ClosedElementType (record id, document type) for every record sent. DoBookkeepingSending
  ''' clears it, and the three close methods update exactly these ids.
  ''' </summary>
  Dim ClosedElements As New ArrayList
  ''' <summary>
  ''' Indexed by the Type value: 0–5 are InvoiceType and 6–11 are CashReceiptType, so the 12 slots
  ''' cover both enums. Each slot holds the number of records sent for that type and is the progress
  ''' total during closing.
  ''' </summary>
  Dim ClosedElementsNumber(11) As Integer
  ''' <summary>
  ''' Progress text for NotifyAll. SetInvoiceType or SetCashReceiptType sets it, and the Save and
  ''' Close methods append a suffix.
  ''' </summary>
  Dim StatusText As String

  Dim BookkeepingCfgDA As SqlDataAdapter
  Dim InvoiceDA As SqlDataAdapter
  Dim SupplierDA As SqlDataAdapter
  Dim CashReceiptDA As SqlDataAdapter

  Dim CashRegisterDA As SqlDataAdapter

  Dim InvoiceDetailDA As SqlDataAdapter
  Dim RealizeServiceDA As SqlDataAdapter
  Dim PretenceDA As SqlDataAdapter
  Dim InvoiceVatDA As SqlDataAdapter

#End Region

  ''' <summary>
  ''' Values start at 6 so that one Integer Type can name any document kind without clashing with
  ''' InvoiceType 0–5. The same Select Case blocks then handle both enums, and the value doubles as
  ''' the ClosedElementsNumber index.
  ''' </summary>
  Public Enum CashReceiptType As Integer
    PenztarbizonylatBeveteli = 6
    PenztarbizonylatKiadasi = 7
    Bankibizonylat = 8
    Hitelkartyasbizonylat = 9
    HitelkartyasCRSbizonylat = 10
    HitelkartyasFapadbizonylat = 11
  End Enum

  ''' <summary>
  ''' The values double as ClosedElementsNumber indexes. SetInvoiceType maps each to a two-letter
  ''' inv_Number or supp_Number prefix.
  ''' </summary>
  Public Enum InvoiceType As Integer
    ElolegBelfoldi = 0
    ElolegKulfoldi = 1
    SzallitoiBelfoldi = 2
    SzallitoiKulfoldi = 3
    VevoiBelfoldi = 4
    VevoiKulfoldi = 5
  End Enum

  ''' <summary>
  ''' Mapped from the first center's boolean columns by RegFeeHandling.
  ''' </summary>
  Private Enum RegFeeHandlingType
    FTRegFeeToPrice = 0
    FTRegFeeToTAX = 1
    FTRegFeeSeparate = 2
  End Enum

  ''' <summary>
  ''' Reads the configuration row loaded by InitDataAdapters, so it throws before a sending run has
  ''' filled istBookKeepingConfig.
  ''' </summary>
  Public ReadOnly Property IsCloseAfterSend() As Boolean
    Get
      Return CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0).Item("bookcfg_CloseAfter")
    End Get
  End Property

  ''' <summary>
  ''' Returns the first active center's tax realize service id. Without a center row the getter
  ''' falls through and returns 0.
  ''' </summary>
  Public ReadOnly Property Center_fttaxrealserv_TechId() As Integer
    Get
      If CType(DS, BookkeepingDS).istCenter.Count > 0 Then
        Return CType(DS, BookkeepingDS).istCenter.Rows(0).Item("center_fttaxrealserv_TechId")
      End If
    End Get
  End Property

  ''' <summary>
  ''' Same as the tax id but for the registration-fee realize service. It is 0 when no active center
  ''' is loaded.
  ''' </summary>
  Public ReadOnly Property Center_ftregfeerealserv_TechId() As Integer
    Get
      If CType(DS, BookkeepingDS).istCenter.Count > 0 Then
        Return CType(DS, BookkeepingDS).istCenter.Rows(0).Item("center_ftregfeerealserv_TechId")
      End If
    End Get
  End Property

  ''' <summary>
  ''' Flags are tested in order, so price wins over tax and tax wins over separate. For example, a
  ''' center with both center_FTRegFeeToTAX and center_FTRegFeeSeparate set yields FTRegFeeToTAX
  ''' (1). With a center row and no flag set, the getter falls through to 0, which equals
  ''' FTRegFeeToPrice.
  ''' </summary>
  Public ReadOnly Property RegFeeHandling() As Integer
    Get
      If CType(DS, BookkeepingDS).istCenter.Count > 0 Then
        If CType(DS, BookkeepingDS).istCenter.Rows(0).Item("center_FTRegFeeToPrice") Then
          Return RegFeeHandlingType.FTRegFeeToPrice
        ElseIf CType(DS, BookkeepingDS).istCenter.Rows(0).Item("center_FTRegFeeToTAX") Then
          Return RegFeeHandlingType.FTRegFeeToTAX
        ElseIf CType(DS, BookkeepingDS).istCenter.Rows(0).Item("center_FTRegFeeSeparate") Then
          Return RegFeeHandlingType.FTRegFeeSeparate
        End If
      Else
        Return RegFeeHandlingType.FTRegFeeToPrice
      End If
    End Get
  End Property

  ''' <summary>
  ''' Passes everything to the base class, which holds the connection, dataset and date range used
  ''' by the queries here.
  ''' </summary>
  Sub New(ByVal DirName As String, ByRef Connection As SqlConnection, ByRef DS As BookkeepingDS, ByVal DateFrom As Date, ByVal DateTo As Date)
    MyBase.New(DirName, Connection, DS, DateFrom, DateTo)
  End Sub

  ''' <summary>
  ''' "DoBookkeepingSending" returns the boxed Boolean from the sending run. "DoClosing" and any
  ''' other command return Nothing. Closing only works after a sending run on the same instance,
  ''' because it relies on the loaded configuration and the collected ClosedElements.
  ''' </summary>
  Public Overrides Function DoCommand(ByVal Sender As Object, ByVal Args As System.Collections.Hashtable) As Object
    If Args.Contains("Cmd") Then
      Dim Cmd As String
      Cmd = Args.Item("Cmd")
      If Cmd = "DoBookkeepingSending" Then
        Return DoBookkeepingSending()
      ElseIf Cmd = "DoClosing" Then
        DoClosing()
      End If
    End If
  End Function

  ''' <summary>
  ''' Identifies the line that carries the ticket tax by comparing its TechId with the center's
  ''' configured id.
  ''' </summary>
  Private Function IsRealizeServiceTax(ByVal realserv_TechId As Integer) As Boolean
    Return Center_fttaxrealserv_TechId = realserv_TechId
  End Function

  ''' <summary>
  ''' Identifies the registration-fee line the same way, using the center's fee realize service id.
  ''' </summary>
  Private Function IsRealizeServiceRegFee(ByVal realserv_TechId As Integer) As Boolean
    Return Center_ftregfeerealserv_TechId = realserv_TechId
  End Function

#Region "Filling Datasets"

  ''' <summary>
  ''' Replaces istCenter with all active centers. The Center_* properties and RegFeeHandling read
  ''' only the first row.
  ''' </summary>
  Private Sub FillCenter()
    Dim da As New SqlDataAdapter(SqlCenter, Connection)
    CType(DS, BookkeepingDS).istCenter.Clear()
    da.Fill(CType(DS, BookkeepingDS).istCenter)
  End Sub

#End Region

#Region "Utilities"

  ''' <summary>
  ''' Compares the storno link with the row's own id. A link to a higher id marks this row as
  ''' cancelled later (SzamlaStornozva). A link to a lower id marks it as the cancelling document
  ''' (SzamlaStorno). Example: invoice 100 linked to 105 gets SzamlaStornozva, and invoice 105
  ''' linked to 100 gets SzamlaStorno. Neither flag is cleared here, so InitFields must run first.
  ''' Cases 6–8 read both inv_ and supp_ columns, so the row must contain both.
  ''' </summary>
  Private Sub SetStorno(ByVal dr As DataRow, ByVal type As Integer)
    Select Case type
      Case 0, 1, 4, 5
        If Not IsDBNull(dr("inv_inv_UniId_Storno")) AndAlso _
        dr("inv_inv_UniId_Storno") > 0 AndAlso _
        dr("inv_inv_UniId_Storno") > dr("inv_UniId") Then
          SzamlaStornozva = True
        ElseIf Not IsDBNull(dr("inv_inv_UniId_Storno")) AndAlso _
        dr("inv_inv_UniId_Storno") > 0 AndAlso _
        dr("inv_inv_UniId_Storno") < dr("inv_UniId") Then
          SzamlaStorno = True
        End If
      Case 2, 3
        If Not IsDBNull(dr("supp_supp_UniId_Storno")) AndAlso _
        dr("supp_supp_UniId_Storno") > 0 AndAlso _
        dr("supp_supp_UniId_Storno") > dr("supp_UniId") Then
          SzamlaStornozva = True
        ElseIf Not IsDBNull(dr("supp_supp_UniId_Storno")) AndAlso _
        dr("supp_supp_UniId_Storno") > 0 AndAlso _
        dr("supp_supp_UniId_Storno") < dr("supp_UniId") Then
          SzamlaStorno = True
        End If
      Case 6, 7, 8
        If Not IsDBNull(dr("inv_inv_UniId_Storno")) AndAlso _
        dr("inv_inv_UniId_Storno") > 0 AndAlso _
        dr("inv_inv_UniId_Storno") > dr("inv_UniId") Then
          SzamlaStornozva = True
        ElseIf Not IsDBNull(dr("inv_inv_UniId_Storno")) AndAlso _
        dr("inv_inv_UniId_Storno") > 0 AndAlso _
        dr("inv_inv_UniId_Storno") < dr("inv_UniId") Then
          SzamlaStorno = True
        End If
        If Not IsDBNull(dr("supp_supp_UniId_Storno")) AndAlso _
        dr("supp_supp_UniId_Storno") > 0 AndAlso _
        dr("supp_supp_UniId_Storno") > dr("supp_UniId") Then
          SzamlaStornozva = True
        ElseIf Not IsDBNull(dr("supp_supp_UniId_Storno")) AndAlso _
        dr("supp_supp_UniId_Storno") > 0 AndAlso _
        dr("supp_supp_UniId_Storno") < dr("supp_UniId") Then
          SzamlaStorno = True
        End If

    End Select
  End Sub

  ''' <summary>
  ''' A TechId of 0 means SaveClientData found no client row, so nothing is updated. It opens and
  ''' closes Connection itself, so the connection must be closed when this is called.
  ''' </summary>
  Private Sub SetClientDelivered(ByVal client_TechId As Integer)
    If client_TechId <> 0 Then
      Dim cmd As New SqlCommand(SqlSetClientDelivered, Connection)
      cmd.Parameters.Add("@client_TechId", client_TechId)
      cmd.Parameters.Add("@client_Delivered", True)

      Connection.Open()
      cmd.ExecuteNonQuery()
      Connection.Close()
    End If
  End Sub

  ''' <summary>
  ''' Fills the partner address, country, bank and client code fields from the client's invoicing
  ''' address. For paymode 1 the bank and identifier fields are fixed to "KP", and the client row
  ''' cannot replace them.
  ''' </summary>
  Private Sub SaveClientData(ByVal client_UniId As Integer, ByVal paymode_UniId As Integer)
    If paymode_UniId = Paymode_KP Then
      PartnerBankszamszam = "KP"
      PartnerAzonosito = "KP"
    End If

    If Not IsDBNull(client_UniId) Then
      ' SQL statement fird ki, hogy milyen kliensek kellenek
      Dim client_TechId As Integer = 0
      ' Only the first row of the reader is used, even if the joins return several.
      Dim cmd_client_SELECT As New SqlCommand(SqlClient, Connection)

      'Parancs paraméterei
      cmd_client_SELECT.Parameters.Add("@client_UniId", client_UniId)

      'A kiemelt kliensek adatainak lekérdedése
      Connection.Open()
      Dim dr_client_SELECT As SqlDataReader
      dr_client_SELECT = cmd_client_SELECT.ExecuteReader()
      If dr_client_SELECT.HasRows Then
        dr_client_SELECT.Read()
        If Not IsDBNull(dr_client_SELECT("client_Bankname")) AndAlso _
          paymode_UniId <> Paymode_KP Then
          PartnerBankszamszam = dr_client_SELECT("client_Bankname")
        End If
        If Not IsDBNull(dr_client_SELECT("avail_PostCode")) Then PartnerIranyitoszam = dr_client_SELECT("avail_PostCode")
        If Not IsDBNull(dr_client_SELECT("avail_Address")) Then PartnerUtca = dr_client_SELECT("avail_Address")
        If Not IsDBNull(dr_client_SELECT("avail_City")) Then PartnerVaros = dr_client_SELECT("avail_City")
        If Not IsDBNull(dr_client_SELECT("country_Code")) Then PartnerOrszagkod = dr_client_SELECT("country_Code")
        If Not IsDBNull(dr_client_SELECT("client_KeepBookingClientCode")) AndAlso _
          paymode_UniId <> Paymode_KP Then
          PartnerAzonosito = dr_client_SELECT("client_KeepBookingClientCode")
        End If
        If Not IsDBNull(dr_client_SELECT("client_TechId")) Then
          client_TechId = dr_client_SELECT("client_TechId")
        End If
      End If
      ' The reader's connection must be closed here because SetClientDelivered opens the same
      ' connection again.
      Connection.Close()

      SetClientDelivered(client_TechId)
    End If
  End Sub

  ''' <summary>
  ''' Called at the start of every record so no header value leaks from the previous document.
  ''' Assigning Nothing gives 0 for Decimal, Date.MinValue for Date and False for Boolean.
  ''' </summary>
  Private Sub InitFields()
    Nev = Nothing : Sorszam = Nothing : Osszeg = Nothing : Foglalasszam = Nothing : Pozicioszam = Nothing
    TeljesitesDatuma = Nothing : KiallitasDatuma = Nothing : NettoOsszeg = Nothing
    Fokonyviszam = Nothing : AFAFokonyviszam = Nothing : AFA = Nothing : AFAKulcs = Nothing
    Szamlaosszeg = Nothing : Valutanem = Nothing : Arfolyam = Nothing : MitSzamlazunk = Nothing
    PartnerAzonosito = Nothing : Uzemkod = Nothing : EredetiSzamlaszam = Nothing : Megjegyzes = Nothing
    Penztartkod = Nothing : Fokonyviszam2 = Nothing
    Tetel1 = Nothing : Tetel2 = Nothing : Tetel3 = Nothing

    PartnerNev = Nothing : AFADatum = Nothing : AFAAzon = Nothing

    Megnevezes = Nothing
    PartnerBankszamszam = Nothing : Bizonylatszam = Nothing
    BeerkezesDatuma = Nothing : KesedelmiKamatszamitasDatuma = Nothing
    PartnerIranyitoszam = Nothing : PartnerUtca = Nothing : PartnerVaros = Nothing : PartnerOrszagkod = Nothing
    AdoAlap = Nothing
    Szoveg = Nothing : Mennyiseg = Nothing : Esedekesseg = Nothing
    AfaKulcsNev = Nothing : VevoiSzamlaSorszama = Nothing : SzallitoiSzamlaSorszama = Nothing
    SzamlaStorno = Nothing : SzamlaStornozva = Nothing : FizetesiMod = Nothing
    OsszegHUF = Nothing
    Id = Nothing
  End Sub

  ''' <summary>
  ''' Runs before each invoice detail line. Only the line-level amounts, text, quantity and EId are
  ''' reset.
  ''' </summary>
  Private Sub InitDetailFields()
    NettoOsszeg = Nothing
    BruttoOsszeg = Nothing
    Szoveg = Nothing
    Mennyiseg = Nothing
    EId = Nothing
  End Sub

  ''' <summary>
  ''' Runs before each realize service row so that ledger numbers not set for this service stay
  ''' empty.
  ''' </summary>
  Private Sub InitRealizeServiceFields()
    Fokonyviszam = Nothing
    Fokonyviszam2 = Nothing
    AFAFokonyviszam = Nothing
  End Sub

  ''' <summary>
  ''' Runs before each invoice VAT row so that one row's rate name and amounts do not carry into the
  ''' next.
  ''' </summary>
  Private Sub InitVatFields()
    AfaKulcsNev = Nothing
    AdoAlap = Nothing
    AdoOsszeg = Nothing

  End Sub

  ''' <summary>
  ''' Opens the connection only if it is closed, and closes it again only when no transaction is
  ''' active. During CloseAll the connection therefore stays open. The command must carry
  ''' Transaction, because SqlClient rejects commands without it on a connection that has a pending
  ''' transaction.
  ''' </summary>
  Protected Function GetServerDate() As Date
    If Connection.State = ConnectionState.Closed Then
      Connection.Open()
    End If
    Dim cmd As SqlCommand = Connection.CreateCommand
    cmd.Transaction = Transaction
    cmd.CommandText = "SELECT GETDATE()"
    Dim Res As Date = cmd.ExecuteScalar
    If Connection.State = ConnectionState.Open And Transaction Is Nothing Then
      Connection.Close()
    End If
    Return Res
  End Function

  Private Sub SetInvoiceType(ByVal Type As Integer)
    Dim InvoiceType As String
    Select Case Type
      Case BookkeepingSending2.InvoiceType.ElolegBelfoldi
        InvoiceType = "EB"
        StatusText = "Belföldi előleg számlák"
        InvoiceDA.SelectCommand.CommandText = SqlInvoiceAdvance
      Case BookkeepingSending2.InvoiceType.ElolegKulfoldi
        InvoiceType = "EK"
        InvoiceDA.SelectCommand.CommandText = SqlInvoiceAdvance
        StatusText = "Külföldi előleg számlák"
      Case BookkeepingSending2.InvoiceType.VevoiBelfoldi
        InvoiceType = "VB"
        InvoiceDA.SelectCommand.CommandText = SqlInvoice
        StatusText = "Belföldi vevői számlák"
      Case BookkeepingSending2.InvoiceType.VevoiKulfoldi
        InvoiceType = "VK"
        InvoiceDA.SelectCommand.CommandText = SqlInvoice
        StatusText = "Külföldi vevői számlák"
      Case BookkeepingSending2.InvoiceType.SzallitoiBelfoldi
        InvoiceType = "SB"
        SupplierDA.SelectCommand.CommandText = SqlSupplier
        StatusText = "Belföldi szállítói számlák"
      Case BookkeepingSending2.InvoiceType.SzallitoiKulfoldi
        InvoiceType = "SK"
        SupplierDA.SelectCommand.CommandText = SqlSupplier
        StatusText = "Külföldi szállítói számlák"
    End Select
    InvoiceDA.SelectCommand.Parameters("@Type").Value = InvoiceType & "%"
    SupplierDA.SelectCommand.Parameters("@Type").Value = InvoiceType & "%"

  End Sub

  Private Sub SetCashReceiptType(ByVal Type As Integer)
    Dim CashReceiptType As String

    If CashReceiptDA.SelectCommand.Parameters.IndexOf("@InOut") > -1 Then
      CashReceiptDA.SelectCommand.Parameters.RemoveAt("@InOut")
    End If

    Select Case Type
      Case BookkeepingSending2.CashReceiptType.PenztarbizonylatBeveteli
        StatusText = "Bevételi pénztárbizonylatok"
        CashReceiptDA.SelectCommand.CommandText = SqlCashReceiptCashRegister
        CashReceiptDA.SelectCommand.Parameters("@Type").Value = 1
        CashReceiptDA.SelectCommand.Parameters.Add("@InOut", SqlDbType.Bit)
        CashReceiptDA.SelectCommand.Parameters("@InOut").Value = CaltaVik.Constants.InOut.Bevétel
      Case BookkeepingSending2.CashReceiptType.PenztarbizonylatKiadasi
        StatusText = "Kiadási pénztárbizonylatok"
        CashReceiptDA.SelectCommand.CommandText = SqlCashReceiptCashRegister
        CashReceiptDA.SelectCommand.Parameters("@Type").Value = 1
        CashReceiptDA.SelectCommand.Parameters.Add("@InOut", SqlDbType.Bit)
        CashReceiptDA.SelectCommand.Parameters("@InOut").Value = CaltaVik.Constants.InOut.Kiadás
      Case BookkeepingSending2.CashReceiptType.Bankibizonylat
        StatusText = "Bankibizonylatok"
        CashReceiptDA.SelectCommand.CommandText = SqlBank
        CashReceiptDA.SelectCommand.Parameters("@Type").Value = 2
      Case BookkeepingSending2.CashReceiptType.Hitelkartyasbizonylat
        StatusText = "Hitelkártyás bizonylatok"
        CashReceiptDA.SelectCommand.CommandText = SqlCreditCard
        CashReceiptDA.SelectCommand.Parameters("@Type").Value = 4
      Case BookkeepingSending2.CashReceiptType.HitelkartyasCRSbizonylat
        StatusText = "Hitelkártyás QUALARA bizonylatok"
        CashReceiptDA.SelectCommand.CommandText = SqlCreditCard
        CashReceiptDA.SelectCommand.Parameters("@Type").Value = 5
      Case BookkeepingSending2.CashReceiptType.HitelkartyasFapadbizonylat
        StatusText = "Hitelkártyás fapad bizonylatok"
        CashReceiptDA.SelectCommand.CommandText = SqlCreditCard
        CashReceiptDA.SelectCommand.Parameters("@Type").Value = 9
    End Select

  End Sub

  ''' <summary>
  ''' Each enum value is matched against its _Feladas event id. The caller passes an Integer that VB
  ''' converts for the comparison.
  ''' </summary>
  Private Sub LogSending(ByVal Type As String)
    Select Case Type
      Case BookkeepingSending2.InvoiceType.VevoiBelfoldi
        WriteToLog(EventTypeId_VevoiBelfoldi_Feladas, FormName, "", "", "", "", Nothing)
      Case BookkeepingSending2.InvoiceType.VevoiKulfoldi
        WriteToLog(EventTypeId_VevoiKulfoldi_Feladas, FormName, "", "", "", "", Nothing)
      Case BookkeepingSending2.InvoiceType.ElolegBelfoldi
        WriteToLog(EventTypeId_ElolegBelfoldi_Feladas, FormName, "", "", "", "", Nothing)
      Case BookkeepingSending2.InvoiceType.ElolegKulfoldi
        WriteToLog(EventTypeId_ElolegKulfoldi_Feladas, FormName, "", "", "", "", Nothing)
      Case BookkeepingSending2.InvoiceType.SzallitoiBelfoldi
        WriteToLog(EventTypeId_SzallitoiBelfoldi_Feladas, FormName, "", "", "", "", Nothing)
      Case BookkeepingSending2.InvoiceType.SzallitoiKulfoldi
        WriteToLog(EventTypeId_SzallitoiKulfoldi_Feladas, FormName, "", "", "", "", Nothing)
      Case BookkeepingSending2.CashReceiptType.PenztarbizonylatBeveteli
        WriteToLog(EventTypeId_PenztarbizonylatBeveteli_Feladas, FormName, "", "", "", "", Nothing)
      Case BookkeepingSending2.CashReceiptType.PenztarbizonylatKiadasi
        WriteToLog(EventTypeId_PenztarbizonylatKiadási_Feladas, FormName, "", "", "", "", Nothing)
      Case BookkeepingSending2.CashReceiptType.Bankibizonylat
        WriteToLog(EventTypeId_Bankibizonylat_Feladas, FormName, "", "", "", "", Nothing)
      Case BookkeepingSending2.CashReceiptType.Hitelkartyasbizonylat
        WriteToLog(EventTypeId_Hitelkartyasbizonylat_Feladas, FormName, "", "", "", "", Nothing)
      Case BookkeepingSending2.CashReceiptType.HitelkartyasCRSbizonylat
        WriteToLog(EventTypeId_HitelkartyasCRSbizonylat_Feladas, FormName, "", "", "", "", Nothing)
      Case BookkeepingSending2.CashReceiptType.HitelkartyasFapadbizonylat
        WriteToLog(EventTypeId_HitelkartyasFapadbizonylat_Feladas, FormName, "", "", "", "", Nothing)
    End Select
  End Sub

  ''' <summary>
  ''' Same mapping as LogSending, but writes the _Lezaras event ids after closing.
  ''' </summary>
  Private Sub LogClosing(ByVal Type As String)
    Select Case Type
      Case BookkeepingSending2.InvoiceType.VevoiBelfoldi
        WriteToLog(EventTypeId_VevoiBelfoldi_Lezaras, FormName, "", "", "", "", Nothing)
      Case BookkeepingSending2.InvoiceType.VevoiKulfoldi
        WriteToLog(EventTypeId_VevoiKulfoldi_Lezaras, FormName, "", "", "", "", Nothing)
      Case BookkeepingSending2.InvoiceType.ElolegBelfoldi
        WriteToLog(EventTypeId_ElolegBelfoldi_Lezaras, FormName, "", "", "", "", Nothing)
      Case BookkeepingSending2.InvoiceType.ElolegKulfoldi
        WriteToLog(EventTypeId_ElolegKulfoldi_Lezaras, FormName, "", "", "", "", Nothing)
      Case BookkeepingSending2.InvoiceType.SzallitoiBelfoldi
        WriteToLog(EventTypeId_SzallitoiBelfoldi_Lezaras, FormName, "", "", "", "", Nothing)
      Case BookkeepingSending2.InvoiceType.SzallitoiKulfoldi
        WriteToLog(EventTypeId_SzallitoiKulfoldi_Lezaras, FormName, "", "", "", "", Nothing)
      Case BookkeepingSending2.CashReceiptType.PenztarbizonylatBeveteli
        WriteToLog(EventTypeId_PenztarbizonylatBeveteli_Lezaras, FormName, "", "", "", "", Nothing)
      Case BookkeepingSending2.CashReceiptType.PenztarbizonylatKiadasi
        WriteToLog(EventTypeId_PenztarbizonylatKiadási_Lezaras, FormName, "", "", "", "", Nothing)
      Case BookkeepingSending2.CashReceiptType.Bankibizonylat
        WriteToLog(EventTypeId_Bankibizonylat_Lezaras, FormName, "", "", "", "", Nothing)
      Case BookkeepingSending2.CashReceiptType.Hitelkartyasbizonylat
        WriteToLog(EventTypeId_Hitelkartyasbizonylat_Lezaras, FormName, "", "", "", "", Nothing)
      Case BookkeepingSending2.CashReceiptType.HitelkartyasCRSbizonylat
        WriteToLog(EventTypeId_HitelkartyasCRSbizonylat_Lezaras, FormName, "", "", "", "", Nothing)
      Case BookkeepingSending2.CashReceiptType.HitelkartyasFapadbizonylat
        WriteToLog(EventTypeId_HitelkartyasFapadbizonylat_Lezaras, FormName, "", "", "", "", Nothing)
    End Select
  End Sub

#End Region

#Region "Functions"

  ''' <summary>
  ''' Invoice and supplier types read their flag from the configuration row. Cash receipt types read
  ''' cashreg_Bookkeeping from the first loaded register of the matching type (and direction for
  ''' cash registers), and return False when no such register is loaded. It depends on
  ''' istCashRegister holding all active registers, which SaveCashReceiptDS restores at the end. An
  ''' unknown type returns False.
  ''' </summary>
  Private Function IsBookkeeping(ByVal Type As Integer) As Boolean
    With CType(DS, BookkeepingDS)
      Select Case Type
        Case BookkeepingSending2.InvoiceType.VevoiBelfoldi
          Return .istBookKeepingConfig.Rows(0).Item("bookcfg_Customer")
        Case BookkeepingSending2.InvoiceType.VevoiKulfoldi
          Return .istBookKeepingConfig.Rows(0).Item("bookcfg_ExternalCustomer")
        Case BookkeepingSending2.InvoiceType.ElolegBelfoldi
          Return .istBookKeepingConfig.Rows(0).Item("bookcfg_Advance")
        Case BookkeepingSending2.InvoiceType.ElolegKulfoldi
          Return .istBookKeepingConfig.Rows(0).Item("bookcfg_ExternalAdvance")
        Case BookkeepingSending2.InvoiceType.SzallitoiBelfoldi
          Return .istBookKeepingConfig.Rows(0).Item("bookcfg_Supplier")
        Case BookkeepingSending2.InvoiceType.SzallitoiKulfoldi
          Return .istBookKeepingConfig.Rows(0).Item("bookcfg_ExternalSupplier")
        Case BookkeepingSending2.CashReceiptType.PenztarbizonylatBeveteli
          Dim cash() As DataRow = .istCashRegister.Select("cashreg_cashregtype_UniId=1 AND cashreg_InOut=" & CaltaVik.Constants.InOut.Bevétel)
          If cash.Length = 0 Then Return False
          Return cash(0).Item("cashreg_Bookkeeping")
        Case BookkeepingSending2.CashReceiptType.PenztarbizonylatKiadasi
          Dim cash() As DataRow = .istCashRegister.Select("cashreg_cashregtype_UniId=1 AND cashreg_InOut=" & CaltaVik.Constants.InOut.Kiadás)
          If cash.Length = 0 Then Return False
          Return cash(0).Item("cashreg_Bookkeeping")
        Case BookkeepingSending2.CashReceiptType.Bankibizonylat
          Dim cash() As DataRow = .istCashRegister.Select("cashreg_cashregtype_UniId=2")
          If cash.Length = 0 Then Return False
          Return cash(0).Item("cashreg_Bookkeeping")
        Case BookkeepingSending2.CashReceiptType.Hitelkartyasbizonylat
          Dim cash() As DataRow = .istCashRegister.Select("cashreg_cashregtype_UniId=4")
          If cash.Length = 0 Then Return False
          Return cash(0).Item("cashreg_Bookkeeping")
        Case BookkeepingSending2.CashReceiptType.HitelkartyasCRSbizonylat
          Dim cash() As DataRow = .istCashRegister.Select("cashreg_cashregtype_UniId=5") 'Jellemzően a 7-es a Hitelkártyás QUALARA, de mivel ott inout=0, így lehet nem lett volna beállítva, ezért az azonostó megváltozik
          If cash.Length = 0 Then Return False
          Return cash(0).Item("cashreg_Bookkeeping")
        Case BookkeepingSending2.CashReceiptType.HitelkartyasFapadbizonylat
          Dim cash() As DataRow = .istCashRegister.Select("cashreg_cashregtype_UniId=9") 'Jellemzően a 11-es a Hitelkártyás fapad, de mivel ott inout=0, így lehet nem lett volna beállítva, ezért az azonostó megváltozik
          If cash.Length = 0 Then Return False
          Return cash(0).Item("cashreg_Bookkeeping")
      End Select
    End With
  End Function

  ''' <summary>
  ''' Runs SqlInvoiceCheck once per loaded invoice, opening and closing the connection each time.
  ''' Rows that fail are collected first and removed after the loop, because removing rows inside
  ''' For Each would break the enumeration. It returns the same, now shorter, istInvoice collection.
  ''' </summary>
  Private Function FilterInvoiceRows() As DataRowCollection
    With CType(DS, BookkeepingDS)
      ' Csak összefüggő számlák
      Dim RowsToDelete As New ArrayList
      For Each dr As DataRow In .istInvoice.Rows
        'Ha összefüggő, akkor mehet a f.könyvbe, egyébként nem!
        Dim cmd As New SqlCommand(SqlInvoiceCheck, Connection)
        cmd.Parameters.Add("@inv_UniId", dr.Item("inv_UniId"))

        Connection.Open()

        If cmd.ExecuteScalar <= 0 Then
          RowsToDelete.Add(dr)
        End If

        Connection.Close()
      Next
      While RowsToDelete.Count > 0
        .istInvoice.Rows.Remove(RowsToDelete(0))
        RowsToDelete.RemoveAt(0)
      End While
      Return .istInvoice.Rows
    End With
  End Function

  ''' <summary>
  ''' Same pattern as FilterInvoiceRows for istSupplier. The query text is rebuilt for every row so
  ''' the confirmed condition is appended once per command.
  ''' </summary>
  Private Function FilterSupplierRows(ByVal checkConfirmed As Boolean) As DataRowCollection
    With CType(DS, BookkeepingDS)
      ' Csak összefüggő számlák
      Dim RowsToDelete As New ArrayList
      For Each dr As DataRow In .istSupplier.Rows
        Dim query As String = SqlSupplierCheck
        If (checkConfirmed) Then
          query = query & SqlSupplierConfirmedCondition
        End If

        'Ha összefüggő, akkor mehet a f.könyvbe, egyébként nem!
        Dim cmd As New SqlCommand(query, Connection)
        cmd.Parameters.Add("@supp_UniId", dr.Item("supp_UniId"))

        Connection.Open()

        If cmd.ExecuteScalar <= 0 Then
          RowsToDelete.Add(dr)
        End If

        Connection.Close()
      Next
      While RowsToDelete.Count > 0
        .istSupplier.Rows.Remove(RowsToDelete(0))
        RowsToDelete.RemoveAt(0)
      End While
      Return .istSupplier.Rows
    End With
  End Function

  ''' <summary>
  ''' Same pattern for istCashReceipt using SqlCashReceiptCheck. A receipt stays only if it has a
  ''' reservation number or a supplier number, or both an interior pretence ledger number and a
  ''' cashreg_Number_K.
  ''' </summary>
  Private Function FilterCashReceiptRows() As DataRowCollection
    With CType(DS, BookkeepingDS)
      ' Csak összefüggő számlák
      Dim RowsToDelete As New ArrayList

      For Each dr As DataRow In .istCashReceipt.Rows
        'Ha összefüggő, akkor mehet a f.könyvbe, egyébként nem!
        Dim cmd As New SqlCommand(SqlCashReceiptCheck, Connection)
        cmd.Parameters.Add("@cashrec_UniId", dr.Item("cashrec_UniId"))

        Connection.Open()

        If cmd.ExecuteScalar <= 0 Then
          RowsToDelete.Add(dr)
        End If

        Connection.Close()
      Next
      While RowsToDelete.Count > 0
        .istCashReceipt.Rows.Remove(RowsToDelete(0))
        RowsToDelete.RemoveAt(0)
      End While
      Return .istCashReceipt.Rows
    End With
  End Function

  ''' <summary>
  ''' With bookcfg_CheckBefore off, the loaded rows come back unfiltered, possibly as an empty
  ''' collection. With it on, the type's filter runs and an empty result becomes Nothing. Callers
  ''' test only for Nothing, and an empty collection just loops zero times. An unknown type returns
  ''' Nothing.
  ''' </summary>
  Private Function CheckBeforeSending(ByVal Type As Integer) As DataRowCollection
    With CType(DS, BookkeepingDS)
      Select Case Type
        Case BookkeepingSending2.InvoiceType.ElolegBelfoldi, _
             BookkeepingSending2.InvoiceType.ElolegKulfoldi, _
             BookkeepingSending2.InvoiceType.VevoiBelfoldi, _
             BookkeepingSending2.InvoiceType.VevoiKulfoldi
          If .istBookKeepingConfig.Rows(0).Item("bookcfg_CheckBefore") = False Then
            Return .istInvoice.Rows
          ElseIf .istBookKeepingConfig.Rows(0).Item("bookcfg_CheckBefore") Then
            Dim rowsc As DataRowCollection = FilterInvoiceRows()
            If rowsc.Count = 0 Then
              Return Nothing
            Else
              Return rowsc
            End If
          End If
        Case BookkeepingSending2.InvoiceType.SzallitoiBelfoldi, _
             BookkeepingSending2.InvoiceType.SzallitoiKulfoldi
          If .istBookKeepingConfig.Rows(0).Item("bookcfg_CheckBefore") = False Then
            Return .istSupplier.Rows
          ElseIf .istBookKeepingConfig.Rows(0).Item("bookcfg_CheckBefore") Then
            Dim rowsc As DataRowCollection = FilterSupplierRows(GetPaySupplierAfterConfirmed(Connection) <> 0)
            If rowsc.Count = 0 Then
              Return Nothing
            Else
              Return rowsc
            End If
          End If
        Case BookkeepingSending2.CashReceiptType.PenztarbizonylatBeveteli, _
             BookkeepingSending2.CashReceiptType.PenztarbizonylatKiadasi, _
             BookkeepingSending2.CashReceiptType.Bankibizonylat, _
             BookkeepingSending2.CashReceiptType.Hitelkartyasbizonylat, _
             BookkeepingSending2.CashReceiptType.HitelkartyasCRSbizonylat, _
             BookkeepingSending2.CashReceiptType.HitelkartyasFapadbizonylat
          If .istBookKeepingConfig.Rows(0).Item("bookcfg_CheckBefore") = False Then
            Return .istCashReceipt.Rows
          ElseIf .istBookKeepingConfig.Rows(0).Item("bookcfg_CheckBefore") Then
            Dim rowsc As DataRowCollection = FilterCashReceiptRows()
            If rowsc.Count = 0 Then
              Return Nothing
            Else
              Return rowsc
            End If
          End If

      End Select
    End With
    Return Nothing
  End Function

  ''' <summary>
  ''' Picks the field that serves as the document date for each type: make-out date for customer
  ''' invoices, cash and card receipts, and fulfilment date for advance, supplier and bank
  ''' documents. It reads the current record's fields, so it is meaningful only between BeforeSaving
  ''' and AfterSaving. An unknown type returns Date.MinValue.
  ''' </summary>
  Protected Function GetDate(ByVal Type As Integer) As Date

    With CType(DS, BookkeepingDS)

      Select Case Type
        Case BookkeepingSending2.InvoiceType.VevoiBelfoldi, _
             BookkeepingSending2.InvoiceType.VevoiKulfoldi
          Return KiallitasDatuma
        Case BookkeepingSending2.InvoiceType.ElolegBelfoldi, _
             BookkeepingSending2.InvoiceType.ElolegKulfoldi
          Return TeljesitesDatuma
        Case BookkeepingSending2.InvoiceType.SzallitoiBelfoldi, _
             BookkeepingSending2.InvoiceType.SzallitoiKulfoldi
          Return TeljesitesDatuma
        Case BookkeepingSending2.CashReceiptType.PenztarbizonylatBeveteli, _
             BookkeepingSending2.CashReceiptType.PenztarbizonylatKiadasi, _
             BookkeepingSending2.CashReceiptType.Hitelkartyasbizonylat, _
             BookkeepingSending2.CashReceiptType.HitelkartyasCRSbizonylat, _
             BookkeepingSending2.CashReceiptType.HitelkartyasFapadbizonylat
          Return KiallitasDatuma
        Case BookkeepingSending2.CashReceiptType.Bankibizonylat
          Return TeljesitesDatuma
      End Select

    End With
  End Function
#End Region

#Region "Load Datasets"
  ''' <summary>
  ''' Must run before SendAll. It builds the adapters and their parameters, copies the base class's
  ''' date range into every range query, and reloads configuration, cash registers and centers.
  ''' PretenceDA is not created here.
  ''' </summary>
  Private Sub InitDataAdapters()
    BookkeepingCfgDA = New SqlDataAdapter(SqlBookkeepingCfg, Connection)
    InvoiceDA = New SqlDataAdapter(SqlInvoice, Connection)
    SupplierDA = New SqlDataAdapter(SqlSupplier, Connection)
    CashReceiptDA = New SqlDataAdapter(SqlCashReceiptCashRegister, Connection)
    CashRegisterDA = New SqlDataAdapter(SqlCashRegister, Connection)
    InvoiceDetailDA = New SqlDataAdapter(SqlInvoiceDetail, Connection)
    RealizeServiceDA = New SqlDataAdapter(SqlRealizeService, Connection)
    InvoiceVatDA = New SqlDataAdapter(SqlInvoiceVat, Connection)

    InvoiceDA.SelectCommand.Parameters.Add("@DateFrom", SqlDbType.DateTime)
    InvoiceDA.SelectCommand.Parameters.Add("@DateTo", SqlDbType.DateTime)
    InvoiceDA.SelectCommand.Parameters.Add("@Type", SqlDbType.VarChar)

    SupplierDA.SelectCommand.Parameters.Add("@DateFrom", SqlDbType.DateTime)
    SupplierDA.SelectCommand.Parameters.Add("@DateTo", SqlDbType.DateTime)
    SupplierDA.SelectCommand.Parameters.Add("@Type", SqlDbType.VarChar)

    CashReceiptDA.SelectCommand.Parameters.Add("@DateFrom", SqlDbType.DateTime)
    CashReceiptDA.SelectCommand.Parameters.Add("@DateTo", SqlDbType.DateTime)
    CashReceiptDA.SelectCommand.Parameters.Add("@Type", SqlDbType.Int)

    InvoiceDetailDA.SelectCommand.Parameters.Add("@inv_UniId", SqlDbType.Int)

    RealizeServiceDA.SelectCommand.Parameters.Add("@realserv_UniId", SqlDbType.Int)

    InvoiceVatDA.SelectCommand.Parameters.Add("@inv_UniId", SqlDbType.Int)

    InvoiceDA.SelectCommand.Parameters("@DateFrom").Value = DateFrom
    InvoiceDA.SelectCommand.Parameters("@DateTo").Value = DateTo

    SupplierDA.SelectCommand.Parameters("@DateFrom").Value = DateFrom
    SupplierDA.SelectCommand.Parameters("@DateTo").Value = DateTo

    CashReceiptDA.SelectCommand.Parameters("@DateFrom").Value = DateFrom
    CashReceiptDA.SelectCommand.Parameters("@DateTo").Value = DateTo

    ' Clearing the whole dataset keeps a repeated run from mixing in rows from an earlier run.
    CType(DS, BookkeepingDS).Clear()
    BookkeepingCfgDA.Fill(CType(DS, BookkeepingDS).istBookKeepingConfig)
    CashRegisterDA.Fill(CType(DS, BookkeepingDS).istCashRegister)
    FillCenter()
  End Sub

#End Region

  ''' <summary>
  ''' Transaction is reset so that GetServerDate and the Save* helpers close the connection after
  ''' each use. Returns True when at least one record of any type was collected. Closing is a
  ''' separate command that uses the ClosedElements gathered here.
  ''' </summary>
  Private Function DoBookkeepingSending() As Boolean
    Dim SentAnything As Boolean = False

    ClosedElements.Clear()

    Transaction = Nothing

    ' Két hand-ben csináljuk
    InitDataAdapters()
    BeforeSending()
    SentAnything = SendAll()
    AfterSending()

    Return SentAnything

  End Function

  ''' <summary>
  ''' Does not reload configuration or rebuild ClosedElements, so it closes exactly the records of
  ''' the last sending run on this instance.
  ''' </summary>
  Private Sub DoClosing()
    BeforeClosing()
    CloseAll()
    AfterClosing()
  End Sub

#Region "Sending"
  ''' <summary>
  ''' Or is used rather than OrElse, so every enabled type is still collected after an earlier type
  ''' has already returned True. The order fixes the sequence of records the hooks receive:
  ''' customer, advance, supplier, then the receipt types.
  ''' </summary>
  Private Function SendAll() As Boolean
    Dim SentAnything As Boolean = False
    'Főkönyvi köyvelés
    If IsBookkeeping(BookkeepingSending2.InvoiceType.VevoiBelfoldi) Then
      SentAnything = SentAnything Or SaveInvoiceDS(BookkeepingSending2.InvoiceType.VevoiBelfoldi)
    End If

    If IsBookkeeping(BookkeepingSending2.InvoiceType.VevoiKulfoldi) Then
      SentAnything = SentAnything Or SaveInvoiceDS(BookkeepingSending2.InvoiceType.VevoiKulfoldi)
    End If

    If IsBookkeeping(BookkeepingSending2.InvoiceType.ElolegBelfoldi) Then
      SentAnything = SentAnything Or SaveInvoiceDS(BookkeepingSending2.InvoiceType.ElolegBelfoldi)
    End If

    If IsBookkeeping(BookkeepingSending2.InvoiceType.ElolegKulfoldi) Then
      SentAnything = SentAnything Or SaveInvoiceDS(BookkeepingSending2.InvoiceType.ElolegKulfoldi)
    End If

    If IsBookkeeping(BookkeepingSending2.InvoiceType.SzallitoiBelfoldi) Then
      SentAnything = SentAnything Or SaveSupplierDS(BookkeepingSending2.InvoiceType.SzallitoiBelfoldi)
    End If

    If IsBookkeeping(BookkeepingSending2.InvoiceType.SzallitoiKulfoldi) Then
      SentAnything = SentAnything Or SaveSupplierDS(BookkeepingSending2.InvoiceType.SzallitoiKulfoldi)
    End If

    If IsBookkeeping(BookkeepingSending2.CashReceiptType.PenztarbizonylatBeveteli) Then
      SentAnything = SentAnything Or SaveCashReceiptDS(BookkeepingSending2.CashReceiptType.PenztarbizonylatBeveteli)
    End If

    If IsBookkeeping(BookkeepingSending2.CashReceiptType.PenztarbizonylatKiadasi) Then
      SentAnything = SentAnything Or SaveCashReceiptDS(BookkeepingSending2.CashReceiptType.PenztarbizonylatKiadasi)
    End If

    If IsBookkeeping(BookkeepingSending2.CashReceiptType.Bankibizonylat) Then
      SentAnything = SentAnything Or SaveCashReceiptDS(BookkeepingSending2.CashReceiptType.Bankibizonylat)
    End If

    If IsBookkeeping(BookkeepingSending2.CashReceiptType.Hitelkartyasbizonylat) Then
      SentAnything = SentAnything Or SaveCashReceiptDS(BookkeepingSending2.CashReceiptType.Hitelkartyasbizonylat)
    End If

    If IsBookkeeping(BookkeepingSending2.CashReceiptType.HitelkartyasCRSbizonylat) Then
      SentAnything = SentAnything Or SaveCashReceiptDS(BookkeepingSending2.CashReceiptType.HitelkartyasCRSbizonylat)
    End If

    If IsBookkeeping(BookkeepingSending2.CashReceiptType.HitelkartyasFapadbizonylat) Then
      SentAnything = SentAnything Or SaveCashReceiptDS(BookkeepingSending2.CashReceiptType.HitelkartyasFapadbizonylat)
    End If

    Return SentAnything
  End Function

  ''' <summary>
  ''' All delivered-flag updates run in one RepeatableRead transaction and are committed together.
  ''' An SqlException rolls everything back and is rethrown. Other exceptions skip the explicit
  ''' rollback, but Finally still closes the connection. Nothing called inside may open the
  ''' connection again, since it is already open.
  ''' </summary>
  Private Sub CloseAll()
    Connection.Open()
    Transaction = Connection.BeginTransaction(IsolationLevel.RepeatableRead, "BookkeepingSending Close")

    Dim nh As New Hashtable
    nh.Add("Cmd", "ShowStatusText")
    nh.Add("StatusText", "Adatok lezárása folyamatban...")
    NotifyAll(nh)

    Try
      If IsBookkeeping(BookkeepingSending2.InvoiceType.VevoiBelfoldi) Then
        InvoiceClose(BookkeepingSending2.InvoiceType.VevoiBelfoldi)
      End If

      If IsBookkeeping(BookkeepingSending2.InvoiceType.VevoiKulfoldi) Then
        InvoiceClose(BookkeepingSending2.InvoiceType.VevoiKulfoldi)
      End If

      If IsBookkeeping(BookkeepingSending2.InvoiceType.ElolegBelfoldi) Then
        InvoiceClose(BookkeepingSending2.InvoiceType.ElolegBelfoldi)
      End If

      If IsBookkeeping(BookkeepingSending2.InvoiceType.ElolegKulfoldi) Then
        InvoiceClose(BookkeepingSending2.InvoiceType.ElolegKulfoldi)
      End If

      If IsBookkeeping(BookkeepingSending2.InvoiceType.SzallitoiBelfoldi) Then
        SupplierClose(BookkeepingSending2.InvoiceType.SzallitoiBelfoldi)
      End If

      If IsBookkeeping(BookkeepingSending2.InvoiceType.SzallitoiKulfoldi) Then
        SupplierClose(BookkeepingSending2.InvoiceType.SzallitoiKulfoldi)
      End If

      If IsBookkeeping(BookkeepingSending2.CashReceiptType.PenztarbizonylatBeveteli) Then
        CashReceiptClose(BookkeepingSending2.CashReceiptType.PenztarbizonylatBeveteli)
      End If

      If IsBookkeeping(BookkeepingSending2.CashReceiptType.PenztarbizonylatKiadasi) Then
        CashReceiptClose(BookkeepingSending2.CashReceiptType.PenztarbizonylatKiadasi)
      End If

      If IsBookkeeping(BookkeepingSending2.CashReceiptType.Bankibizonylat) Then
        CashReceiptClose(BookkeepingSending2.CashReceiptType.Bankibizonylat)
      End If

      If IsBookkeeping(BookkeepingSending2.CashReceiptType.Hitelkartyasbizonylat) Then
        CashReceiptClose(BookkeepingSending2.CashReceiptType.Hitelkartyasbizonylat)
      End If

      If IsBookkeeping(BookkeepingSending2.CashReceiptType.HitelkartyasCRSbizonylat) Then
        CashReceiptClose(BookkeepingSending2.CashReceiptType.HitelkartyasCRSbizonylat)
      End If

      If IsBookkeeping(BookkeepingSending2.CashReceiptType.HitelkartyasFapadbizonylat) Then
        CashReceiptClose(BookkeepingSending2.CashReceiptType.HitelkartyasFapadbizonylat)
      End If

      Transaction.Commit()

    Catch ex As SqlException
      Transaction.Rollback()
      Throw ex
    Finally
      If Connection.State = ConnectionState.Open Then
        Connection.Close()
      End If
    End Try
  End Sub

#Region "Datarowok felvitele adatpufferbe"

  ''' <summary>
  ''' Replaces istReservation with the active reservation of that TechId and copies res_Number into
  ''' Foglalasszam. When several rows are returned, the last one wins. The adapter opens and closes
  ''' the connection itself.
  ''' </summary>
  Private Sub SaveReservation(ByVal res_TechId As Integer)
    If Not IsDBNull(res_TechId) Then
      Dim da As New SqlDataAdapter(SqlReservation, Connection)
      da.SelectCommand.Parameters.Add("@res_TechId", res_TechId)

      CType(DS, BookkeepingDS).istReservation.Clear()
      da.Fill(CType(DS, BookkeepingDS).istReservation)

      For Each dr As DataRow In CType(DS, BookkeepingDS).istReservation
        If Not IsDBNull(dr("res_Number")) Then Foglalasszam = dr("res_Number")
      Next
    End If
  End Sub

  ''' <summary>
  ''' Replaces istCountry with the single active country. SaveSupplierDS reads Rows(0) only when the
  ''' table is not empty.
  ''' </summary>
  Private Sub SaveCountry(ByVal country_UniId As Integer)

    If Not IsDBNull(country_UniId) Then
      'Csak egy országot kell beolvasással kigyűjteni, mivel ez főtábla
      Dim da As New SqlDataAdapter(SqlCountry, Connection)
      da.SelectCommand.Parameters.Add("@country_UniId", country_UniId)

      CType(DS, BookkeepingDS).istCountry.Clear()
      da.Fill(CType(DS, BookkeepingDS).istCountry)
    End If
  End Sub

  ''' <summary>
  ''' Loads the active currency and then all of its active rates. Callers read Rows(0) of both
  ''' tables, so a missing currency or rate makes them throw.
  ''' </summary>
  Private Sub SaveCurrency(ByVal curr_UniId As Integer)
    If Not IsDBNull(curr_UniId) Then
      'Csak egy partnert kell beolvasással kigyűjteni, mivel ez főtábla
      Dim da As New SqlDataAdapter(SqlCurrency, Connection)
      da.SelectCommand.Parameters.Add("@curr_UniId", curr_UniId)

      CType(DS, BookkeepingDS).istCurrency.Clear()
      da.Fill(CType(DS, BookkeepingDS).istCurrency)
      SaveCurrencyRate(curr_UniId)
    End If
  End Sub

  ''' <summary>
  ''' The query has no ORDER BY, so Rows(0) used by callers is whichever rate row the server returns
  ''' first.
  ''' </summary>
  Private Sub SaveCurrencyRate(ByVal curr_UniId As Integer)
    If Not IsDBNull(curr_UniId) Then
      'Csak egy árfolyamot kell beolvasással kigyűjteni, mivel ez főtábla
      Dim da As New SqlDataAdapter(SqlCurrencyRate, Connection)
      da.SelectCommand.Parameters.Add("@curr_UniId", curr_UniId)

      CType(DS, BookkeepingDS).istCurrencyRate.Clear()
      da.Fill(CType(DS, BookkeepingDS).istCurrencyRate)
    End If
  End Sub

  ''' <summary>
  ''' Sets the rate name and converts the multiplier to a percentage (0.27 × 100 = 27).
  ''' AfterVatSaving then runs while the reader and connection are still open, so a hook must not
  ''' open the connection or run another reader on it.
  ''' </summary>
  Private Sub SaveVat(ByVal type As Integer, ByVal vat_UniId As Integer)
    If Not IsDBNull(vat_UniId) Then
      Dim cmd As New SqlCommand(SqlVat, Connection)
      cmd.Parameters.Add("@vat_UniId", vat_UniId)
      Connection.Open()
      Dim dr As SqlDataReader
      dr = cmd.ExecuteReader()
      If dr.Read() Then
        If Not IsDBNull(dr("vat_Name")) Then AfaKulcsNev = dr("vat_Name")
        If Not IsDBNull(dr("vat_Multiply")) Then AFAKulcs = dr("vat_Multiply") * 100
        AfterVatSaving(type)
      End If
      Connection.Close()
    End If
  End Sub

  ''' <summary>
  ''' For each detail row, the per-line fields and tax base and amount are set first and
  ''' AfterDetailSaving runs. Only afterwards does SaveVat set that line's rate and call
  ''' AfterVatSaving. AfterDetailSaving therefore sees the previous line's AfaKulcsNev and AFAKulcs.
  ''' </summary>
  Private Sub SaveSupplierDetail(ByVal type As Integer, ByVal supp_UniId As Integer)
    If Not IsDBNull(supp_UniId) Then
      Dim da As New SqlDataAdapter(SqlSupplierDetail, Connection)
      da.SelectCommand.Parameters.Add("@supp_UniId", supp_UniId)

      CType(DS, BookkeepingDS).istSupplierDetail.Clear()
      da.Fill(CType(DS, BookkeepingDS).istSupplierDetail)

      For Each dr As DataRow In CType(DS, BookkeepingDS).istSupplierDetail.Rows
        If Not IsDBNull(dr("suppdet_PositionNumber")) Then EPozicioSzam = dr("suppdet_PositionNumber")
        If Not IsDBNull(dr("suppdet_NetPrice")) Then AdoAlap = dr("suppdet_NetPrice")
        If Not IsDBNull(dr("suppdet_VATPrice")) Then AdoOsszeg = dr("suppdet_VATPrice")
        If Not IsDBNull(dr("suppdet_ReservationNumber")) Then EFogalasszam = dr("suppdet_ReservationNumber")
        If Not IsDBNull(dr("suppdet_Comment")) Then Szoveg = dr("suppdet_Comment")
        AfterDetailSaving(type)
        SaveVat(type, CType(dr("suppdet_vat_UniId"), Integer))
      Next
    End If
  End Sub

  ''' <summary>
  ''' Loads the supplier invoices of one type, filters them, and fills the fields for each row from
  ''' its reservation, country, pretence, currency and client before calling the hooks. Paymode 2
  ''' rows with a deadline get the late-interest date one day after the deadline. Each row sent is
  ''' counted and queued for SupplierClose, and the type is logged once when anything was sent.
  ''' </summary>
  Private Function SaveSupplierDS(ByVal Type As Integer) As Boolean
    SetInvoiceType(Type)
    Dim nh As New Hashtable
    Dim SentAnything As Boolean = False

    With CType(DS, BookkeepingDS)
      .istSupplier.Clear()
      SupplierDA.Fill(CType(DS, BookkeepingDS).istSupplier)
    End With

    Dim rowsc As DataRowCollection = CheckBeforeSending(Type)
    ClosedElementsNumber(Type) = 0

    If Not rowsc Is Nothing Then
      StatusText += " kigyűjtése folyamatban..."

      nh.Add("Cmd", "InitSaving")
      nh.Add("StatusText", StatusText)
      nh.Add("Count", rowsc.Count)

      NotifyAll(nh)

      For Each dr As DataRow In rowsc
        InitFields()
        BeforeSaving(Type)

        Nev = dr("supp_Name")
        Sorszam = dr("supp_Number")
        Osszeg = dr("supp_Price")

        SaveReservation(dr("supp_res_TechId"))
        SaveCountry(dr("supp_country_UniId"))
        SavePretenceByUniId(dr("supp_pretence_UniId"))

        SaveCurrency(dr("supp_curr_UniId"))
        SaveClientData(dr("supp_client_UniId"), dr("supp_paymode_UniId"))

        ' Both tables were just filled by SaveCurrency. An inactive currency or one without an
        ' active rate makes Rows(0) throw and stops the whole run.
        Dim cur As DataRow = CType(DS, BookkeepingDS).istCurrency.Rows(0)
        Dim currrate As DataRow = CType(DS, BookkeepingDS).istCurrencyRate.Rows(0)

        Valutanem = cur("curr_Name")
        Arfolyam = currrate("currrate_Rate")

        Pozicioszam = dr("supp_PositionNumber")
        TeljesitesDatuma = dr("supp_FulFilmentDate")

        KiallitasDatuma = dr("supp_OriginalMakeOutDate")
        NettoOsszeg = dr("supp_NetPrice")
        Dim pretencerow As DataRow = Nothing
        ' The ledger account follows the country: a Hungarian country takes the interior number, a
        ' non-Hungarian EU country takes the EU number, and any other country takes the non-EU
        ' number. A DBNull flag at either level leaves Fokonyviszam empty.
        If CType(DS, BookkeepingDS).istCountry.Rows.Count > 0 AndAlso CType(DS, BookkeepingDS).istPretence.Rows.Count > 0 Then
          Dim Coutry As DataRow = CType(DS, BookkeepingDS).istCountry.Rows(0)
          pretencerow = CType(DS, BookkeepingDS).istPretence.Rows(0)

          ' Belfőldi?
          If Not IsDBNull(Coutry("country_IsHungary")) AndAlso Coutry("country_IsHungary") Then
            If Not IsDBNull(pretencerow("pretence_LedgerNumInterior")) Then Fokonyviszam = pretencerow("pretence_LedgerNumInterior")

          ElseIf Not IsDBNull(Coutry("country_IsHungary")) Then
            If Not IsDBNull(Coutry("country_EU")) AndAlso Coutry("country_EU") Then
              If Not IsDBNull(pretencerow("pretence_LedgerNumEU")) Then Fokonyviszam = pretencerow("pretence_LedgerNumEU")
            ElseIf Not IsDBNull(Coutry("country_EU")) Then
              If Not IsDBNull(pretencerow("pretence_LedgerNumNonEU")) Then Fokonyviszam = pretencerow("pretence_LedgerNumNonEU")
            End If
          End If
        End If

        If Not pretencerow Is Nothing Then

          If Not IsDBNull(pretencerow("pretence_LedgerNumVAT")) Then AFAFokonyviszam = pretencerow("pretence_LedgerNumVAT")
          If Not IsDBNull(pretencerow("pretence_PlantCode")) Then Uzemkod = pretencerow("pretence_PlantCode")
        End If

        'Detailed
        If dr("supp_Detailed") = True Then
          SaveSupplierDetail(Type, CType(dr("supp_UniId"), Integer))
        Else
          If Not IsDBNull(dr("supp_NetPrice")) Then AdoAlap = dr("supp_NetPrice")
          If Not IsDBNull(dr("supp_VATPrice")) Then AdoOsszeg = dr("supp_VATPrice")
          If Not IsDBNull(dr("supp_VATPrice")) Then AFA = dr("supp_VATPrice")
          AfterDetailSaving(Type)
          SaveVat(Type, CType(dr("supp_vat_UniId"), Integer))
        End If
        Szamlaosszeg = dr("supp_Price")
        If Not IsDBNull(dr("supp_Name")) Then PartnerNev = dr("supp_Name")

        If Not IsDBNull(dr("supp_OriginalNumber")) Then EredetiSzamlaszam = dr("supp_OriginalNumber")
        If Not IsDBNull(dr("supp_CommentHeader")) Then Megjegyzes = dr("supp_CommentHeader")
        ' Részletezés
        Fokonyviszam2 = CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0).Item("bookcfg_Supplier_T")
        If Not IsDBNull(dr("supp_VATDate")) Then AFADatum = dr("supp_VATDate")
        If Not IsDBNull(dr("supp_DeadlineDate")) Then Esedekesseg = dr("supp_DeadlineDate")

        Id = dr.Item("supp_UniId")

        If Not IsDBNull(dr("supp_PriceHUF")) Then OsszegHUF = dr("supp_PriceHUF")

        FizetesiMod = dr("supp_paymode_UniId")

        ' Bizonylatszam and Szoveg repeat the original number and header comment already placed in
        ' EredetiSzamlaszam and Megjegyzes.
        If Not IsDBNull(dr("supp_OriginalNumber")) Then Bizonylatszam = dr("supp_OriginalNumber")
        If Not IsDBNull(dr("supp_CommentHeader")) Then Szoveg = dr("supp_CommentHeader")

        ' Dátum
        If Not IsDBNull(dr("supp_MakeOutDate")) Then BeerkezesDatuma = dr("supp_MakeOutDate")

        ' Kamatfizetés mikortól? Ha esedékesség meg van adva, akkor a következő napon azonnal!
        If Not IsDBNull(dr("supp_DeadLineDate")) And dr("supp_paymode_UniId") = 2 Then KesedelmiKamatszamitasDatuma = dr("supp_DeadLineDate").AddDays(1)

        ' Runs last so the storno flags describe this row only. InitFields has cleared them for
        ' each record.
        SetStorno(dr, Type)
        SentAnything = True

        AfterSaving(Type)
        ' The count and the ClosedElements entry are what SupplierClose later uses for its
        ' progress total and its UPDATEs.
        ClosedElementsNumber(Type) += 1
        ClosedElements.Add(New ClosedElementType(dr("supp_UniId"), Type))

        nh.Clear()
        nh.Add("Cmd", "PerformStep")
        NotifyAll(nh)
      Next
    End If

    If SentAnything Then
      LogSending(Type)
    End If

    Return SentAnything
  End Function

  ''' <summary>
  ''' Looks for the row in the current batch whose storno link equals the given id and returns its
  ''' inv_Number. Only rows that passed the date range and the pre-send filter are searched, so a
  ''' partner outside the batch gives "".
  ''' </summary>
  Private Function FindInv_Number(ByVal dataRows As DataRowCollection, ByVal inv_UniId As Integer) As String
    For Each dr As DataRow In dataRows
      If Not IsDBNull(dr("inv_inv_UniId_Storno")) AndAlso dr("inv_inv_UniId_Storno") = inv_UniId Then
        If Not IsDBNull(dr("inv_Number")) Then
          Return dr("inv_Number")
        End If
      End If
    Next
    Return ""
  End Function

  ''' <summary>
  ''' The id is put into the query text by string replacement and run through the base
  ''' ExecuteScalar.
  ''' </summary>
  Private Function GetArlineCode(ByVal airline_UniId As Integer) As String
    Dim query As String = SqlAirline
    query = query.Replace("@airline_UniId", airline_UniId)
    Return ExecuteScalar(query, Connection, False)
  End Function

  ''' <summary>
  ''' Only names of at least 10 characters are used; their first 10 characters become ft_Number.
  ''' When the ticket lookup returns a row and the airline code is not empty, the code and a slash
  ''' are put in front of Szoveg.
  ''' </summary>
  Private Sub SaveFlightTicket(ByVal inv_UniId As Integer, ByVal invdet_Name As String)
    If invdet_Name.Length >= 10 Then
      Dim ft_Number As String = invdet_Name.Substring(0, 10)
      Dim query As String = SqlFlightTicket
      query = query.Replace("@inv_UniId", inv_UniId)
      query = query.Replace("@ft_Number", ft_Number)
      Dim dt As DataTable = ExecuteReader(query, Me.Connection, Nothing, False, Nothing, -1)

      If dt.Rows.Count > 0 Then
        Dim airlineCode As String = GetArlineCode(dt.Rows(0)("ft_airlines_UniId"))
        If airlineCode <> "" Then
          Me.Szoveg = airlineCode & "/" & Szoveg
        End If
      End If
    End If
  End Sub

  ''' <summary>
  ''' Sets AirlineCode and FlightTicketNumber as side effects and returns the first ticket row, or
  ''' Nothing when no row matches.
  ''' </summary>
  Private Function GetFlightTicket(ByVal ft_UniId As Integer) As DataRow
    Dim query As String = SqlFlightTicket
    query = query.Replace("@ft_UniId", ft_UniId)
    Dim dt As DataTable = ExecuteReader(query, Connection, Nothing, False, Nothing, -1)

    If dt.Rows.Count > 0 Then
      If Not IsDBNull(dt.Rows(0)("ft_airlines_UniId")) Then Me.AirlineCode = GetArlineCode(dt.Rows(0)("ft_airlines_UniId"))
      If dt.Rows.Count > 0 Then
        FlightTicketNumber = dt.Rows(0)("ft_Number")
        Return dt.Rows(0)
      End If
    End If
    Return Nothing
  End Function

  ''' <summary>
  ''' Replaces istPretence with the active pretence of that TechId. When it is inactive or missing
  ''' the table stays empty, and SaveRealizeService's Rows(0) then throws.
  ''' </summary>
  Public Sub SavePretenceByTechId(ByVal pretence_TechId As Integer)
    If Not IsDBNull(pretence_TechId) Then

      CType(DS, BookkeepingDS).istPretence.Clear()
      Dim da As New SqlDataAdapter(SqlPretenceByTechId, Connection)
      da.SelectCommand.Parameters.Add("@pretence_TechId", pretence_TechId)

      CType(DS, BookkeepingDS).istPretence.Clear()
      da.Fill(CType(DS, BookkeepingDS).istPretence)
    End If
  End Sub

  ''' <summary>
  ''' Replaces istPretence by UniId. The supplier and cash receipt passes check the row count before
  ''' reading it.
  ''' </summary>
  Public Sub SavePretenceByUniId(ByVal pretence_UniId As Integer)
    If Not IsDBNull(pretence_UniId) Then

      CType(DS, BookkeepingDS).istPretence.Clear()
      Dim da As New SqlDataAdapter(SqlPretenceByUniId, Connection)
      da.SelectCommand.Parameters.Add("@pretence_UniId", pretence_UniId)

      CType(DS, BookkeepingDS).istPretence.Clear()
      da.Fill(CType(DS, BookkeepingDS).istPretence)
    End If
  End Sub

  ''' <summary>
  ''' Fires AfterVatSaving once for each VAT row of the invoice. If the rate was changed into
  ''' another one before the make-out date, the new rate's name is used, while the tax base and
  ''' amount still come from the invoice VAT row. Rows whose vat_TechId is DBNull are skipped
  ''' without a hook call.
  ''' </summary>
  Private Sub SaveInvoiceVat(ByVal type As Integer, _
                             ByVal inv_UniId As Integer, _
                             ByVal inv_MakeoutDate As Date, _
                             ByVal invdet_vat_UniId As Integer)
    Dim query As String
    query = SqlInvoiceVat
    query = query.Replace("@inv_UniId", inv_UniId)
    Dim dt As DataTable = ExecuteReader(query, Connection, Nothing, False, Nothing, -1)
    For Each dr As DataRow In dt.Rows
      InitVatFields()
      query = SqlVatChange
      If Not IsDBNull(dr("vat_TechId")) Then
        query = query.Replace("@vat_TechId", dr("vat_TechId"))
        query = query.Replace("@inv_MakeoutDate", DateToSqlDateString(inv_MakeoutDate))
        Dim dtvatchange As DataTable = ExecuteReader(query, Connection, Nothing, False, Nothing, -1)
        If dtvatchange.Rows.Count > 0 Then
          If Not IsDBNull(dr("vat_Name")) Then AfaKulcsNev = dtvatchange.Rows(0)("vat_Name")
        Else
          If Not IsDBNull(dr("vat_Name")) Then AfaKulcsNev = dr("vat_Name")
        End If
        'Datumra az AFA már nem számit, de jó az ár
        If Not IsDBNull(dr("invvat_NetPrice")) Then AdoAlap = dr("invvat_NetPrice")
        If Not IsDBNull(dr("invvat_VATPrice")) Then AdoOsszeg = dr("invvat_VATPrice")
        AfterVatSaving(type)
      End If
    Next
  End Sub

  ''' <summary>
  ''' Customer invoice lines choose the pretence ledger number by the realize service's interior, EU
  ''' or non-EU flag, in that order of preference, and take the counter account from
  ''' bookcfg_Customer_T. Advance invoices take all three accounts from configuration. The tax and
  ''' fee flags are set for every type.
  ''' </summary>
  Private Sub SaveRealizeService(ByVal type As Integer, _
                                 ByVal realserv_UniId As Integer, _
                                 ByVal inv_UniId As Integer, _
                                 ByVal inv_MakeoutDate As Date)
    CType(DS, BookkeepingDS).istRealizeService.Clear()

    RealizeServiceDA.SelectCommand.Parameters("@realserv_UniId").Value = realserv_UniId
    RealizeServiceDA.Fill(CType(DS, BookkeepingDS).istRealizeService)

    For Each dr As DataRow In CType(DS, BookkeepingDS).istRealizeService.Rows
      InitRealizeServiceFields()

      If type = BookkeepingSending2.InvoiceType.VevoiBelfoldi Or _
         type = BookkeepingSending2.InvoiceType.VevoiKulfoldi Then

        Dim Pretencetechid As Integer = CType(dr("realserv_pretence_TechId"), Integer)
        If Not IsDBNull(Pretencetechid) Then
          SavePretenceByTechId(Pretencetechid)
          Dim drpretence As DataRow = CType(DS, BookkeepingDS).istPretence.Rows(0)

          If ((type = BookkeepingSending2.InvoiceType.VevoiBelfoldi Or _
          type = BookkeepingSending2.InvoiceType.VevoiKulfoldi)) Then

            If Not IsDBNull(dr("realserv_Interior")) AndAlso dr("realserv_Interior") = True Then
              Fokonyviszam = drpretence("pretence_LedgerNumInterior")

            ElseIf Not IsDBNull(dr("realserv_EU")) AndAlso dr("realserv_EU") = True Then

              Fokonyviszam = drpretence("pretence_LedgerNumEU")

            ElseIf Not IsDBNull(dr("realserv_NonEU")) AndAlso dr("realserv_NonEU") = True Then
              Fokonyviszam = drpretence("pretence_LedgerNumNonEU")

            End If
            If Not IsDBNull(drpretence("pretence_LedgerNumVAT")) Then AFAFokonyviszam = drpretence("pretence_LedgerNumVAT")
            Fokonyviszam2 = CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0).Item("bookcfg_Customer_T")
          End If
        End If
      ElseIf type = BookkeepingSending2.InvoiceType.ElolegBelfoldi Or _
      type = BookkeepingSending2.InvoiceType.ElolegKulfoldi Then

        AFAFokonyviszam = CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0).Item("bookcfg_Advance_AFA")
        Fokonyviszam = CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0).Item("bookcfg_Advance_T")
        Fokonyviszam2 = CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0).Item("bookcfg_Advance_K")
      End If

      IsTax = IsRealizeServiceTax(dr("realserv_TechId"))
      IsRegFee = IsRealizeServiceRegFee(dr("realserv_TechId"))

    Next
  End Sub

  ''' <summary>
  ''' Fires AfterDetailSaving once for each invoice line, after the realize service has set the
  ''' ledger fields. Example: unit net 1000 × amount 3 gives NettoOsszeg 3000. With gross 3810 the
  ''' VAT is 3810 − 3000 = 810, rounded to 2 decimals for all four invoice types. A linked flight
  ''' ticket replaces Szoveg with "code/number", or just the number when no code is found.
  ''' </summary>
  Private Sub SaveInvoiceDetail(ByVal Type As Integer, _
                                ByVal inv_UniId As Integer, _
                                ByVal inv_MakeOutDate As Date)
    CType(DS, BookkeepingDS).istInvoiceDetail.Clear()

    InvoiceDetailDA.SelectCommand.Parameters("@inv_UniId").Value = inv_UniId
    InvoiceDetailDA.Fill(CType(DS, BookkeepingDS).istInvoiceDetail)

    For Each dr As DataRow In CType(DS, BookkeepingDS).istInvoiceDetail.Rows
      InitDetailFields()
      If Not IsDBNull(dr("invdet_NetPrice")) Then
        NettoOsszeg = (dr("invdet_NetPrice") * dr("invdet_Amount")) ' ^There are cases, when details are incorrect, and not made up by the amount of the invoices!See: 3735
      End If
      If Not IsDBNull(dr("invdet_GrossPrice")) Then BruttoOsszeg = dr("invdet_GrossPrice")
      If Not IsDBNull(dr("invdet_Name")) Then Szoveg = dr("invdet_Name")
      If Not IsDBNull(dr("invdet_Amount")) Then Mennyiseg = dr("invdet_Amount")
      If Not IsDBNull(dr("invdet_realserv_UniId")) Then
        SaveRealizeService(Type, dr("invdet_realserv_UniId"), inv_UniId, inv_MakeOutDate)
      End If

      Dim nettoar As Decimal = 0
      Dim bruttoar As Decimal = 0
      If Not IsDBNull(dr("invdet_GrossPrice")) Then bruttoar = dr("invdet_GrossPrice")
      If Not IsDBNull(dr("invdet_NetPrice")) Then nettoar = dr("invdet_NetPrice")
      If Not IsDBNull(dr("invdet_Amount")) Then AFA = bruttoar - (nettoar * dr("invdet_Amount"))

      Select Case Type
        Case BookkeepingSending2.InvoiceType.ElolegBelfoldi, _
             BookkeepingSending2.InvoiceType.VevoiBelfoldi
          AFA = Round(AFA, 2)
        Case BookkeepingSending2.InvoiceType.ElolegKulfoldi, _
             BookkeepingSending2.InvoiceType.VevoiKulfoldi
          AFA = Round(AFA, 2)

      End Select

      Dim ft As DataRow = Nothing
      If Not IsDBNull(dr("invdet_ft_UniId")) Then
        ft = GetFlightTicket(dr("invdet_ft_UniId"))
      End If

      If Not ft Is Nothing Then
        'BSPCode-t ki kell szednem
        AirlineCode = GetArlineCode(ft("ft_airlines_UniId"))
        If AirlineCode <> "" Then
          Szoveg = AirlineCode & "/" & ft("ft_Number")
        Else
          Szoveg = ft("ft_Number")
        End If
      End If

      AfterDetailSaving(Type)
    Next
  End Sub

  ''' <summary>
  ''' Loads one invoice type, filters it, fills the header fields, then fires detail and VAT hooks
  ''' before AfterSaving. Each invoice is queued for InvoiceClose. Advance invoices get their ledger
  ''' accounts from configuration at header level. Customer invoices get them per line in
  ''' SaveRealizeService.
  ''' </summary>
  Private Function SaveInvoiceDS(ByVal Type As Integer) As Boolean
    SetInvoiceType(Type)
    Dim nh As New Hashtable
    Dim SentAnything As Boolean = False

    CType(DS, BookkeepingDS).istInvoice.Clear()
    InvoiceDA.Fill(CType(DS, BookkeepingDS).istInvoice)

    Dim Voltjo As Boolean = False

    Dim rowsc As DataRowCollection = CheckBeforeSending(Type)
    ClosedElementsNumber(Type) = 0

    If Not rowsc Is Nothing Then
      StatusText += " kigyűjtése folyamatban..."

      nh.Add("Cmd", "InitSaving")
      nh.Add("StatusText", StatusText)
      nh.Add("Count", rowsc.Count)

      NotifyAll(nh)

      ' Feltöltjük a DataSet-et
      For Each dr As DataRow In rowsc
        InitFields()
        ' Induló, folyamat kiírás
        BeforeSaving(Type)

        If Not IsDBNull(dr("inv_Name")) Then Nev = dr("inv_Name")
        Sorszam = dr("inv_Number")
        If Not IsDBNull(dr("inv_Price")) Then Osszeg = dr("inv_Price")
        If Not IsDBNull(dr("inv_ReservationNumber")) Then Foglalasszam = dr("inv_ReservationNumber")
        If Not IsDBNull(dr("inv_PositionNumber")) Then Pozicioszam = dr("inv_PositionNumber")
        TeljesitesDatuma = dr("inv_FulFilmentDate")
        KiallitasDatuma = dr("inv_MakeOutDate")

        If (Type = BookkeepingSending2.InvoiceType.ElolegBelfoldi Or _
        Type = BookkeepingSending2.InvoiceType.ElolegKulfoldi) Then
          Fokonyviszam = CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0).Item("bookcfg_Advance_T")
          AFAFokonyviszam = CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0).Item("bookcfg_Advance_AFA")
        End If

        If Not IsDBNull(dr("inv_CommentFooter")) Then Megjegyzes = dr("inv_CommentFooter")

        If Not IsDBNull(dr("inv_VATDate")) Then AFADatum = dr("inv_VATDate")

        Id = dr("inv_UniId")

        If Not IsDBNull(dr("inv_PriceHUF")) Then OsszegHUF = dr("inv_PriceHUF")

        FizetesiMod = dr("inv_paymode_UniId")

        If Not IsDBNull(dr("inv_client_UniId")) Then
          SaveClientData(dr("inv_client_UniId"), dr("inv_paymode_UniId"))
        End If

        ' The make-out date is converted with VB's default Date-to-string rules, so the text after
        ' the slash follows the current culture's short date format.
        Bizonylatszam = dr("inv_Number") & "/" & CType(dr("inv_MakeOutDate"), Date).Date

        If Not IsDBNull(dr.Item("inv_DeadlineDate")) Then Esedekesseg = dr.Item("inv_DeadlineDate")

        ' Only VevoiBelfoldi (4) invoices with paymode 2 and a deadline get a late-interest date,
        ' set 30 days after the deadline.
        If (Not IsDBNull(dr.Item("inv_DeadLineDate")) AndAlso (Type = 4 Or Type = 4)) And dr("inv_paymode_UniId") = 2 Then
          KesedelmiKamatszamitasDatuma = dr.Item("inv_DeadLineDate").AddDays(30)
        End If

        SetStorno(dr, Type)

        ' Részletezők feltöltése
        SaveInvoiceDetail(Type, dr.Item("inv_UniId"), dr("inv_MakeoutDate"))
        SaveInvoiceVat(Type, dr.Item("inv_UniId"), dr("inv_MakeoutDate"), 0)

        ' Storno számla esetén Sorszam hozzárendelése EredetiSzamlaszam-hoz, azaz a sztornózott számla számához:
        If SzamlaStorno Then
          ' For a cancelling invoice, this finds the row in the batch that links back to it and
          ' uses that row's number as the original invoice number.
          EredetiSzamlaszam = FindInv_Number(rowsc, dr("inv_UniId"))
        End If

        SentAnything = True

        AfterSaving(Type)

        ClosedElements.Add(New ClosedElementType(dr.Item("inv_UniId"), Type))
        ClosedElementsNumber(Type) += 1

        nh.Clear()
        nh.Add("Cmd", "PerformStep")
        NotifyAll(nh)
      Next
    End If

    If SentAnything Then
      LogSending(Type)
    End If

    Return SentAnything

  End Function

  ''' <summary>
  ''' Leaves istCashRegister holding only this register, which is why SaveCashReceiptDS reloads the
  ''' full list when its loop ends.
  ''' </summary>
  Private Sub SaveCashRegister(ByVal type As Integer, ByVal cashreg_UniId As Integer)
    Dim da As New SqlDataAdapter(SqlCashRegisterById, Connection)
    da.SelectCommand.Parameters.Add("@cashreg_UniId", cashreg_UniId)
    CType(DS, BookkeepingDS).istCashRegister.Clear()
    da.Fill(CType(DS, BookkeepingDS).istCashRegister)
  End Sub

  ''' <summary>
  ''' Overwrites the istInvoice batch table with one invoice. Only the cash receipt pass calls it,
  ''' after all invoice types have been collected.
  ''' </summary>
  Private Sub SaveInvoice(ByVal inv_UniId As Integer)
    Dim da As New SqlDataAdapter(SqlInvoiceById, Connection)
    da.SelectCommand.Parameters.Add("@inv_UniId", inv_UniId)
    CType(DS, BookkeepingDS).istInvoice.Clear()
    da.Fill(CType(DS, BookkeepingDS).istInvoice)
  End Sub

  ''' <summary>
  ''' Overwrites istSupplier with the one supplier invoice a receipt refers to.
  ''' </summary>
  Private Sub SaveSupplier(ByVal supp_UniId)
    Dim da As New SqlDataAdapter(SqlSupplierById, Connection)
    da.SelectCommand.Parameters.Add("@supp_UniId", supp_UniId)
    CType(DS, BookkeepingDS).istSupplier.Clear()
    da.Fill(CType(DS, BookkeepingDS).istSupplier)
  End Sub

  ''' <summary>
  ''' Loads one receipt type and filters it. For each receipt whose register has bookkeeping
  ''' enabled, it fills the fields from the register, reservation, currency, pretence, linked
  ''' invoice and supplier, then calls the hooks. Receipts on registers without bookkeeping are
  ''' neither sent, counted nor queued for closing.
  ''' </summary>
  Private Function SaveCashReceiptDS(ByVal Type As Integer) As Boolean
    SetCashReceiptType(Type)

    Dim nh As New Hashtable
    Dim SentAnything As Boolean = False

    CType(DS, BookkeepingDS).istCashReceipt.Clear()
    CashReceiptDA.Fill(CType(DS, BookkeepingDS).istCashReceipt)

    Dim rowsc As DataRowCollection = CheckBeforeSending(Type)
    ClosedElementsNumber(Type) = 0

    If Not rowsc Is Nothing Then
      StatusText += " kigyűjtése folyamatban..."

      nh.Add("Cmd", "InitSaving")
      nh.Add("StatusText", StatusText)
      nh.Add("Count", rowsc.Count)

      NotifyAll(nh)

      For Each dr As DataRow In rowsc
        InitFields()
        BeforeSaving(Type)
        SaveCashRegister(Type, dr("cashrec_cashreg_UniId"))
        Dim cashreg As DataRow = CType(DS, BookkeepingDS).istCashRegister.Rows(0)

        ' This check is made per receipt on its own register. IsBookkeeping decided earlier only
        ' for the first register of the type.
        If cashreg("cashreg_BookKeeping") Then
          Nev = dr("cashrec_Name")
          Sorszam = dr("cashrec_Number")

          ' Cash register receipts use cashrec_PriceSum in either direction. Bank and card
          ' receipts use cashrec_Price1.
          If Type = BookkeepingSending2.CashReceiptType.PenztarbizonylatBeveteli Or _
              Type = BookkeepingSending2.CashReceiptType.PenztarbizonylatKiadasi Then
            If cashreg("cashreg_InOut") Then
              Osszeg = dr("cashrec_PriceSum")
            Else
              Osszeg = dr("cashrec_PriceSum")
            End If
          Else
            Osszeg = dr("cashrec_Price1")
          End If

          If Not IsDBNull(dr("cashrec_res_TechId")) Then
            SaveReservation(dr("cashrec_res_TechId"))
          End If

          If CType(DS, BookkeepingDS).istReservation.Rows.Count > 0 Then
            Dim res As DataRow
            res = CType(DS, BookkeepingDS).istReservation.Rows(0)
            If Not IsDBNull(res("res_Number")) Then Foglalasszam = res("res_Number")
          End If

          Pozicioszam = dr("cashrec_PositionNumber")

          If Not IsDBNull(dr("cashrec_BankReceiptDate")) Then TeljesitesDatuma = dr("cashrec_BankReceiptDate")
          KiallitasDatuma = dr("cashrec_Date")

          ' The register's direction chooses its _T or _K number as the counter account.
          If cashreg("cashreg_InOut") Then
            Fokonyviszam2 = cashreg("cashreg_Number_T") 'Rajta van
          ElseIf cashreg("cashreg_InOut") = False Then
            Fokonyviszam2 = cashreg("cashreg_Number_K") 'Nincs rajta
          End If

          SaveCurrency(dr("cashrec_curr_UniId"))
          Dim cur As DataRow = CType(DS, BookkeepingDS).istCurrency.Rows(0)
          Dim currrate As DataRow = CType(DS, BookkeepingDS).istCurrencyRate.Rows(0)

          Valutanem = cur("curr_Name")
          Arfolyam = currrate("currrate_Rate")

          SavePretenceByUniId(dr("cashrec_pretence_UniId"))

          ' Számla lekérdezése
          Dim inv As DataRow = Nothing
          If Not IsDBNull(dr("cashrec_inv_UniId")) Then
            SaveInvoice(dr("cashrec_inv_UniId"))
            If CType(DS, BookkeepingDS).istInvoice.Rows.Count > 0 Then
              inv = CType(DS, BookkeepingDS).istInvoice.Rows(0)
            End If
          End If

          ' Szállítói számla lekérdezése
          Dim supp As DataRow = Nothing
          If Not IsDBNull(dr("cashrec_supp_UniId")) Then
            SaveSupplier(dr("cashrec_supp_UniId"))
            If CType(DS, BookkeepingDS).istSupplier.Rows.Count > 0 Then
              supp = CType(DS, BookkeepingDS).istSupplier.Rows(0)
            End If
          End If

          ' Expense cash and bank receipts start from the pretence's interior ledger number. If
          ' the receipt links to an invoice and is not an expense, the invoice number's first
          ' letter overrides that. For example, an inv_Number starting with "S" takes
          ' bookcfg_Supplier_T.
          If CType(DS, BookkeepingDS).istPretence.Rows.Count > 0 Then
            Dim pr As DataRow = CType(DS, BookkeepingDS).istPretence.Rows(0)
            If Not IsDBNull(pr("pretence_PlantCode")) Then Uzemkod = pr("pretence_PlantCode")

            ' Ha kiadás, akkor a fokönyvi szám az előttartás fökönyvi száma
            If Type = BookkeepingSending2.CashReceiptType.PenztarbizonylatKiadasi Or _
              Type = BookkeepingSending2.CashReceiptType.Bankibizonylat Then
              If Not IsDBNull(pr("pretence_LedgerNumInterior")) Then Fokonyviszam = pr("pretence_LedgerNumInterior")
            End If

            ' Ha szállítói számla kell, akkor a szállítói számla száma alapján a fő. számot kell a bookcfg_-ból
            If (Not inv Is Nothing AndAlso Not IsDBNull(inv("inv_Number"))) And Type <> BookkeepingSending2.CashReceiptType.PenztarbizonylatKiadasi Then
              With CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)
                Select Case inv("inv_Number").ToString.Substring(0, 1)
                  Case "V" ' Vevői számla
                    Fokonyviszam = .Item("bookcfg_Customer_T")
                  Case "S" ' Szállítói számla
                    Fokonyviszam = .Item("bookcfg_Supplier_T")
                  Case "E" ' Előlegszámla
                    Fokonyviszam = .Item("bookcfg_Advance_T")
                End Select
              End With
            End If

          End If

          Megjegyzes = dr("cashrec_Comment")

          Penztartkod = cashreg("cashreg_Prefix")
          If Not IsDBNull(dr("cashrec_Item1")) Then Tetel1 = dr("cashrec_Item1")
          If Not IsDBNull(dr("cashrec_Item2")) Then Tetel2 = dr("cashrec_Item2")
          If Not IsDBNull(dr("cashrec_Item3")) Then Tetel3 = dr("cashrec_Item3")
          Megnevezes = dr("cashrec_Item1")

          PartnerNev = dr("cashrec_Name")

          ' Receipts on register type 1 always get "KP" as the partner identifier.
          If cashreg("cashreg_cashregtype_UniId") = 1 Then
            PartnerAzonosito = "KP"

          End If

          ' The document number is the register prefix followed by the receipt number. It is set
          ' only when both are present.
          If Not IsDBNull(cashreg("cashreg_Prefix")) AndAlso Not IsDBNull(dr("cashrec_Number")) Then
            Bizonylatszam = cashreg("cashreg_Prefix") & dr("cashrec_Number")
          End If
          If Not IsDBNull(dr("cashrec_Item1")) Then Szoveg = dr("cashrec_Item1")
          ' Buta módon a fejben lévő vevői számlaszám
          If Not inv Is Nothing AndAlso Not IsDBNull(inv("inv_Number")) Then VevoiSzamlaSorszama = inv("inv_Number")

          If Not supp Is Nothing AndAlso Not IsDBNull(supp("supp_Number")) Then SzallitoiSzamlaSorszama = supp("supp_Number")

          Select Case Type
            Case BookkeepingSending2.InvoiceType.VevoiBelfoldi, _
                 BookkeepingSending2.InvoiceType.VevoiKulfoldi, _
                 BookkeepingSending2.InvoiceType.ElolegBelfoldi, _
                 BookkeepingSending2.InvoiceType.ElolegKulfoldi
              SetStorno(inv, Type)
            Case BookkeepingSending2.InvoiceType.SzallitoiBelfoldi, _
                 BookkeepingSending2.InvoiceType.SzallitoiKulfoldi
              SetStorno(supp, Type)
          End Select
          SentAnything = True
          AfterSaving(Type)
          ClosedElementsNumber(Type) += 1
          ClosedElements.Add(New ClosedElementType(dr.Item("cashrec_UniId"), Type))

          nh.Clear()
          nh.Add("Cmd", "PerformStep")
          NotifyAll(nh)
        End If
      Next
      ' SaveCashRegister left a single register in the table. Reloading all registers keeps the
      ' IsBookkeeping checks for the later receipt types, and in CloseAll, correct.
      CType(DS, BookkeepingDS).istCashRegister.Clear()
      CashRegisterDA.Fill(CType(DS, BookkeepingDS).istCashRegister)
    End If

    If SentAnything Then
      LogSending(Type)
    End If

    Return SentAnything

  End Function

#End Region

#Region "Closing"
  ''' <summary>
  ''' One queued record: its UniId and the Type it was sent under. The close methods update only the
  ''' entries whose Type matches.
  ''' </summary>
  Private Structure ClosedElementType
    Dim Id As Integer
    Dim Type As Integer
    Sub New(ByVal Id As Integer, ByVal Type As Integer)
      Me.Id = Id
      Me.Type = Type
    End Sub
  End Structure

  ''' <summary>
  ''' Must run inside CloseAll, with the connection open and Transaction set, because the UPDATE
  ''' joins the transaction and GetServerDate keeps the connection open. Each queued invoice of this
  ''' type is marked delivered with the server time at the moment of its update. SetInvoiceType is
  ''' called here only to set StatusText.
  ''' </summary>
  Private Sub InvoiceClose(ByVal Type As Integer)
    Dim DoSomething As Boolean = False

    SetInvoiceType(Type)

    Dim nh As New Hashtable
    Dim cmd As New SqlCommand("UPDATE istInvoice SET inv_Delivered=1, inv_DeliveredDate=@inv_DeliveredDate WHERE inv_UniId=@inv_UniId", Connection)
    cmd.Transaction = Transaction
    cmd.Parameters.Add("@inv_UniId", SqlDbType.BigInt)
    cmd.Parameters.Add("@inv_DeliveredDate", SqlDbType.DateTime)

    StatusText += " lezárása folyamatban..."

    nh.Add("Cmd", "InitClosing")
    nh.Add("StatusText", StatusText)
    nh.Add("Count", ClosedElementsNumber(Type))
    NotifyAll(nh)

    For Each dr As ClosedElementType In ClosedElements
      If dr.Type = Type Then
        cmd.Parameters("@inv_UniId").Value = dr.Id
        cmd.Parameters("@inv_DeliveredDate").Value = GetServerDate()
        cmd.ExecuteNonQuery()
        DoSomething = True
        nh.Clear()
        nh.Add("Cmd", "PerformStep")
        NotifyAll(nh)
      End If
    Next

    If DoSomething Then
      LogClosing(Type)
    End If
  End Sub

  ''' <summary>
  ''' Same as InvoiceClose for istSupplier, but the status text from SetInvoiceType is sent without
  ''' the closing suffix.
  ''' </summary>
  Private Sub SupplierClose(ByVal Type As Integer)
    Dim DoSomething As Boolean = False

    Dim nh As New Hashtable

    SetInvoiceType(Type)

    Dim cmd As New SqlCommand("UPDATE istSupplier SET supp_Delivered=1, supp_DeliveredDate=@supp_DeliveredDate WHERE supp_UniId=@supp_UniId", Connection)
    cmd.Transaction = Transaction
    cmd.Parameters.Add("@supp_UniId", SqlDbType.BigInt)
    cmd.Parameters.Add("@supp_DeliveredDate", SqlDbType.DateTime)

    nh.Add("Cmd", "InitClosing")
    nh.Add("StatusText", StatusText)
    nh.Add("Count", ClosedElementsNumber(Type))
    NotifyAll(nh)

    For Each dr As ClosedElementType In ClosedElements
      If dr.Type = Type Then
        cmd.Parameters("@supp_UniId").Value = dr.Id
        cmd.Parameters("@supp_DeliveredDate").Value = GetServerDate()
        cmd.ExecuteNonQuery()
        DoSomething = True
        nh.Clear()
        nh.Add("Cmd", "PerformStep")
        NotifyAll(nh)
      End If
    Next

    If DoSomething Then
      LogClosing(Type)
    End If
  End Sub

  ''' <summary>
  ''' Same pattern for istCashReceipt. SetCashReceiptType is used here for StatusText and also
  ''' adjusts CashReceiptDA's parameters.
  ''' </summary>
  Private Sub CashReceiptClose(ByVal Type As Integer)
    Dim DoSomething As Boolean = False
    Dim nh As New Hashtable

    SetCashReceiptType(Type)

    Dim cmd As New SqlCommand("UPDATE istCashReceipt SET cashrec_Delivered=1, cashrec_DeliveredDate=@cashrec_DeliveredDate WHERE cashrec_UniId=@cashrec_UniId", Connection)
    cmd.Transaction = Transaction
    cmd.Parameters.Add("@cashrec_UniId", SqlDbType.BigInt)
    cmd.Parameters.Add("@cashrec_DeliveredDate", SqlDbType.DateTime)

    nh.Add("Cmd", "InitClosing")
    nh.Add("StatusText", StatusText)
    nh.Add("Count", ClosedElementsNumber(Type))
    NotifyAll(nh)

    For Each dr As ClosedElementType In ClosedElements
      If dr.Type = Type Then
        cmd.Parameters("@cashrec_UniId").Value = dr.Id
        cmd.Parameters("@cashrec_DeliveredDate").Value = GetServerDate()
        cmd.ExecuteNonQuery()
        DoSomething = True
        nh.Clear()
        nh.Add("Cmd", "PerformStep")
        NotifyAll(nh)
      End If
    Next

    If DoSomething Then
      LogClosing(Type)
    End If
  End Sub


#End Region

#End Region

  ''' <summary>
  ''' Runs once after data adapters and configuration are loaded and before any type is collected.
  ''' </summary>
  Protected Overrides Sub BeforeSending()
  End Sub

  ''' <summary>
  ''' Runs once after every enabled type has been collected.
  ''' </summary>
  Protected Overrides Sub AfterSending()
  End Sub

  ''' <summary>
  ''' Runs before CloseAll opens the connection and starts the transaction.
  ''' </summary>
  Protected Overrides Sub BeforeClosing()
  End Sub

  ''' <summary>
  ''' Runs after CloseAll has committed, or is skipped when CloseAll rethrows.
  ''' </summary>
  Protected Overrides Sub AfterClosing()
  End Sub

  ''' <summary>
  ''' Runs for each record right after InitFields, before any field of that record is filled.
  ''' </summary>
  Protected Overrides Sub BeforeSaving(ByVal Type As Integer)
  End Sub

  ''' <summary>
  ''' Runs for each record after all its fields, detail lines and VAT rows are set. At that point
  ''' the record is counted and queued for closing.
  ''' </summary>
  Protected Overrides Sub AfterSaving(ByVal Type As Integer)
  End Sub

  ''' <summary>
  ''' Called once for each VAT rate set. When it comes from SaveVat, a data reader is still open on
  ''' the shared connection.
  ''' </summary>
  Protected Overrides Sub AfterVatSaving(ByVal Type As Integer)
  End Sub

  ''' <summary>
  ''' Called once for each invoice or supplier detail line, or once for a non-detailed supplier,
  ''' with the line's amounts and ledger fields already set.
  ''' </summary>
  Protected Overridable Sub AfterDetailSaving(ByVal type As Integer)
  End Sub

End Class
