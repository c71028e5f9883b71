Partial Public Class CenterDS
    Inherits DataSet

    Partial Public Class istCenterDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column references for the settings table, one per named column. Each field is bound by
        ''' name in InitVars and stays Nothing until that runs. To add a column, declare its field
        ''' here and add a matching line to InitVars. A field with no binding line compiles but is
        ''' Nothing on every instance, including clones.
        ''' </summary>
        Private columncenter_UniId As DataColumn
        ''' <summary>
        ''' Counting the field above, the list holds 190 column fields, and InitVars has one binding
        ''' line for each, in the same order. Keeping both lists in step lets a field without a
        ''' binding be found by walking them side by side; the order has no effect at run time.
        ''' </summary>
        Private columncenter_TechId As DataColumn
        Private columncenter_SysActive As DataColumn
        ''' <summary>
        ''' Names keep the mixed case they have in the schema, such as MiteNia and trag; the string
        ''' passed in InitVars has to carry the same spelling after the center_ prefix.
        ''' </summary>
        Private columncenter_MiteNia_UniId As DataColumn
        Private columncenter_trag_UniId As DataColumn
        ''' <summary>
        ''' Each field holds a DataColumn, not a value. A value is read as row(field) on a row of
        ''' this table, so the field has to belong to this same table for the read to succeed.
        ''' </summary>
        Private columncenter_Name As DataColumn
        Private columncenter_ShortName As DataColumn
        Private columncenter_PostCode As DataColumn
        Private columncenter_City As DataColumn
        Private columncenter_Address As DataColumn
        Private columncenter_Country As DataColumn
        ''' <summary>
        ''' The three Bill columns are separate from the PostCode, City and Address columns above,
        ''' each with its own field and its own binding line; writing one group leaves the other
        ''' unchanged.
        ''' </summary>
        Private columncenter_BillPostCode As DataColumn
        Private columncenter_BillCity As DataColumn
        Private columncenter_BillAddress As DataColumn
        Private columncenter_Telephone As DataColumn
        Private columncenter_Fax As DataColumn
        Private columncenter_Email As DataColumn
        Private columncenter_Web As DataColumn
        Private columncenter_TaxNumber As DataColumn
        Private columncenter_EUTaxNumber As DataColumn
        Private columncenter_Licence As DataColumn
        ''' <summary>
        ''' The field name columncenter_Date is the six letters of column followed by center_Date,
        ''' so InitVars looks up center_Date; the same rule turns every field name here into its
        ''' column name.
        ''' </summary>
        Private columncenter_Date As DataColumn
        Private columncenter_InvoiceCopy As DataColumn
        Private columncenter_InvoiceDeadLine As DataColumn
        Private columncenter_GeneralProfit As DataColumn
        Private columncenter_ModifyFee As DataColumn
        Private columncenter_CancelFee As DataColumn
        ''' <summary>
        ''' The Storno fields from here to StornoDateFrom are five separate columns. StornoAddReq,
        ''' StornoDays and StornoMustPrint, declared further down, are further columns of the same
        ''' table and are not grouped with these.
        ''' </summary>
        Private columncenter_StornoFee As DataColumn
        Private columncenter_StornoNone As DataColumn
        Private columncenter_StornoInc As DataColumn
        Private columncenter_StornoAdd As DataColumn
        Private columncenter_StornoDateFrom As DataColumn
        Private columncenter_CurrencyEnabled As DataColumn
        Private columncenter_ReceiptRequired As DataColumn
        Private columncenter_DetailedInvoice As DataColumn
        Private columncenter_ShowPaymentInvoice As DataColumn
        Private columncenter_ShowMite As DataColumn
        ''' <summary>
        ''' defaultcurrency keeps its lower-case spelling in both the field and the lookup string,
        ''' while the later DefaultSupplierCurrency field is upper case; the two names follow
        ''' different casing, and each binding string copies its own.
        ''' </summary>
        Private columncenter_defaultcurrency_UniId As DataColumn
        Private columncenter_bookkeeper_UniId As DataColumn
        Private columncenter_QUALARAFilePath As DataColumn
        ''' <summary>
        ''' NUraIP, NALogin and NAPassword are used as the names stand. Like every field here they
        ''' hold only the column reference, never the setting's value.
        ''' </summary>
        Private columncenter_NUraIP As DataColumn
        Private columncenter_NALogin As DataColumn
        Private columncenter_NAPassword As DataColumn
        Private columncenter_FinancialClose As DataColumn
        Private columncenter_CompanyLogo As DataColumn
        Private columncenter_Lock As DataColumn
        ''' <summary>
        ''' The major, minor and build parts are three fields in that order, matching the order of
        ''' their three binding lines in InitVars.
        ''' </summary>
        Private columncenter_VersionMajor As DataColumn
        Private columncenter_VersionMinor As DataColumn
        Private columncenter_VersionBuild As DataColumn
        Private columncenter_PdfFilesPath As DataColumn
        Private columncenter_BookKeepingMarkDelivered As DataColumn
        Private columncenter_UsePartnerBookingCode As DataColumn
        Private columncenter_InvoiceAdvance As DataColumn
        Private columncenter_InvoicePaymentrequest As DataColumn
        Private columncenter_InvoiceOppress As DataColumn
        Private columncenter_InvoiceNumberYearly As DataColumn
        Private columncenter_CashReceiptNumberYearly As DataColumn
        ''' <summary>
        ''' FinancialCloseDate is a separate column from FinancialClose declared earlier; the two
        ''' fields are bound independently, so code that needs both reads two cells of the same row.
        ''' </summary>
        Private columncenter_FinancialCloseDate As DataColumn
        Private columncenter_InvoiceMargin As DataColumn
        Private columncenter_ClientCodeIsNumber As DataColumn
        Private columncenter_InvoiceCheckFulFilment As DataColumn
        Private columncenter_GenerateInvoice As DataColumn
        Private columncenter_GenerateDays As DataColumn
        ''' <summary>
        ''' Ticket and Voucher are single-word names. VoucherDouble and UniqueVoucher, declared
        ''' elsewhere in the list, are different columns even though they share the word Voucher.
        ''' </summary>
        Private columncenter_Ticket As DataColumn
        Private columncenter_Voucher As DataColumn
        Private columncenter_InvoiceWithoutInsurance As DataColumn
        Private columncenter_DetailedAdvanceInvoice As DataColumn
        Private columncenter_InvoiceRequired As DataColumn
        Private columncenter_UniqueOrder As DataColumn
        Private columncenter_UniqueOrderForm As DataColumn
        Private columncenter_UniqueVoucher As DataColumn
        Private columncenter_UniqueConfirmation As DataColumn
        Private columncenter_UniqueRequest As DataColumn
        Private columncenter_DefaultSupplierCurrency_UniId As DataColumn
        Private columncenter_ReservationDeadline As DataColumn
        Private columncenter_ReservationConditional As DataColumn
        Private columncenter_ReservationMaxLength As DataColumn
        ''' <summary>
        ''' CashReceiptandInvoice and InvoiceandCashReceipt are two distinct columns whose names
        ''' differ only in word order.
        ''' </summary>
        Private columncenter_CashReceiptandInvoice As DataColumn
        Private columncenter_InvoiceandCashReceipt As DataColumn
        Private columncenter_ManualCashRegister As DataColumn
        Private columncenter_CheckonInvoice As DataColumn
        Private columncenter_PackageWithGeneralProfit As DataColumn
        Private columncenter_NonPackageWithGeneralProfit As DataColumn
        Private columncenter_PackageDiscount As DataColumn
        Private columncenter_PaySupplierAfterConfirmed As DataColumn
        Private columncenter_CurrencyRateImport As DataColumn
        Private columncenter_ReservationStornoInvoiceAdvance As DataColumn
        Private columncenter_ReservationStornoInvoice As DataColumn
        Private columncenter_GenerateAdvanceInvoice As DataColumn
        ''' <summary>
        ''' A field declaration carries no data type or default of its own; the type of each column
        ''' is the DataColumn.DataType that the schema gave it, and the field only points at that
        ''' column.
        ''' </summary>
        Private columncenter_ModulesCode As DataColumn
        Private columncenter_EventLogMonth As DataColumn
        Private columncenter_tokeninvtype_UniId As DataColumn
        Private columncenter_StornoAddReq As DataColumn
        Private columncenter_DutyNumber As DataColumn
        Private columncenter_Collateral As DataColumn
        ''' <summary>
        ''' Proxy host, port, login and password are four adjacent fields, and InitVars binds them
        ''' in the same order under one shared comment.
        ''' </summary>
        Private columncenter_ProxyHost As DataColumn
        Private columncenter_ProxyPort As DataColumn
        Private columncenter_ProxyLogin As DataColumn
        Private columncenter_ProxyPassword As DataColumn
        Private columncenter_FlightTicketImport As DataColumn
        ''' <summary>
        ''' UpdateDir, like PdfFilesPath and ColombusFolder, holds a column reference only; nothing
        ''' in these declarations opens, creates or checks a path.
        ''' </summary>
        Private columncenter_UpdateDir As DataColumn
        Private columncenter_TokenCode As DataColumn
        Private columncenter_IndividualCatalogCode As DataColumn
        Private columncenter_ReservationRetro As DataColumn
        Private columncenter_InvoiceClientTransfer As DataColumn
        Private columncenter_StornoInvoiceOnResMod As DataColumn
        Private columncenter_PaymentDeadlineText As DataColumn
        Private columncenter_MediaOnReports As DataColumn
        Private columncenter_InsuranceInvoiceCopy As DataColumn
        Private columncenter_FlightTicketInvoicing As DataColumn
        Private columncenter_StornoDays As DataColumn
        Private columncenter_PaqReqUseContractPrice As DataColumn
        Private columncenter_StornoMustPrint As DataColumn
        ''' <summary>
        ''' The four margin fields are declared top, bottom, left, right, and InitVars keeps that
        ''' order.
        ''' </summary>
        Private columncenter_TopMargin As DataColumn
        Private columncenter_BottomMargin As DataColumn
        Private columncenter_LeftMargin As DataColumn
        Private columncenter_RightMargin As DataColumn
        Private columncenter_VoucherDouble As DataColumn
        Private columncenter_TransDayDiff As DataColumn
        Private columncenter_FTinvoiceNumber As DataColumn
        Private columncenter_FTinvoicePassanger As DataColumn
        Private columncenter_FTinvoiceRealizeService As DataColumn
        Private columncenter_FTinvoicePretence As DataColumn
        Private columncenter_FTinvoiceAsk As DataColumn
        Private columncenter_FTRegFeeToPrice As DataColumn
        Private columncenter_FTRegFeeToTAX As DataColumn
        Private columncenter_FTRegFeeSeparate As DataColumn
        ''' <summary>
        ''' These four fields start with lower-case ft, unlike the FT fields just above. The names
        ''' differ in case only in that prefix, and the string in InitVars follows each field's
        ''' spelling.
        ''' </summary>
        Private columncenter_ftpricerealserv_TechId As DataColumn
        Private columncenter_fttaxrealserv_TechId As DataColumn
        Private columncenter_ftregfeerealserv_TechId As DataColumn
        Private columncenter_fthandlingfeerealserv_TechId As DataColumn
        Private columncenter_InvoiceInHeader As DataColumn
        Private columncenter_ServiceCommentOnContract As DataColumn
        Private columncenter_CheckSupplierNumber As DataColumn
        Private columncenter_Accompic_Url As DataColumn
        Private columncenter_PaypromptTextOnReservation As DataColumn
        Private columncenter_inv_PriceIsZero As DataColumn
        Private columncenter_GenerateInvoiceWithBrokerage As DataColumn
        ''' <summary>
        ''' The two tokenstat fields differ only in their last part, OnInvoice and OnReceipt, and
        ''' point at two separate columns.
        ''' </summary>
        Private columncenter_tokenstat_UniId_OnInvoice As DataColumn
        Private columncenter_tokenstat_UniId_OnReceipt As DataColumn
        Private columncenter_FTInvoiceRoute As DataColumn
        Private columncenter_FTInvoiceComment As DataColumn
        Private columncenter_ftdiscountrealserv_TechId As DataColumn
        Private columncenter_FTDiscountToPrice As DataColumn
        Private columncenter_FTDiscountSeparate As DataColumn
        Private columncenter_UseCorrectionInvoice As DataColumn
        Private columncenter_Default_realserv_TechId As DataColumn
        Private columncenter_DefaultFT_office_TechId As DataColumn
        Private columncenter_ReservationMustInsured As DataColumn
        Private columncenter_fprealserv_TechId As DataColumn
        Private columncenter_DefaultBSPPretence_UniId As DataColumn
        ''' <summary>
        ''' The SMTP host, port, user and password are four adjacent fields, kept apart from the
        ''' proxy group declared earlier.
        ''' </summary>
        Private columncenter_SMTPHost As DataColumn
        Private columncenter_SMTPPort As DataColumn
        Private columncenter_SMTPUser As DataColumn
        Private columncenter_SMTPPassword As DataColumn
        ''' <summary>
        ''' The Atlas fields are not contiguous: InsuranceSending sits between AtlasSubject and
        ''' AtlasFrom, and InitVars keeps that same order.
        ''' </summary>
        Private columncenter_AtlasDaily As DataColumn
        Private columncenter_AtlasMonthly As DataColumn
        Private columncenter_AtlasEmail As DataColumn
        Private columncenter_AtlasSubject As DataColumn
        Private columncenter_InsuranceSending As DataColumn
        Private columncenter_AtlasFrom As DataColumn
        ''' <summary>
        ''' The Colombus group has two id columns, a folder column and a column named only
        ''' center_Colombus; each of the four has its own field and binding.
        ''' </summary>
        Private columncenter_user_TechId_Colombus As DataColumn
        Private columncenter_office_TechId_Colombus As DataColumn
        Private columncenter_ColombusFolder As DataColumn
        Private columncenter_Colombus As DataColumn
        Private columncenter_InsuranceInvoicePassengerName As DataColumn
        ''' <summary>
        ''' The FP invoice fields share several endings with the FT invoice fields (RealizeService,
        ''' Number, Passanger, Route, Ask) but are distinct columns; setting a cell in one group
        ''' leaves the other group's cells unchanged.
        ''' </summary>
        Private columncenter_FPinvoiceRealizeService As DataColumn
        Private columncenter_FPinvoiceNumber As DataColumn
        Private columncenter_FPinvoicePassanger As DataColumn
        Private columncenter_FPinvoiceAirline As DataColumn
        Private columncenter_FPinvoiceRoute As DataColumn
        Private columncenter_FPinvoiceAsk As DataColumn
        Private columncenter_DefaultBSPWithPositionNumberPretence_UniId As DataColumn
        Private columncenter_InvoiceMustPrint As DataColumn
        Private columncenter_FTInvoiceAirline As DataColumn
        ''' <summary>
        ''' These eight fields form four Interior and Exterior pairs, for Customer, Advance,
        ''' Paymentrequest and Oppress, with Interior first in each pair.
        ''' </summary>
        Private columncenter_CustomerInteriorBegin As DataColumn
        Private columncenter_CustomerExteriorBegin As DataColumn
        Private columncenter_AdvanceInteriorBegin As DataColumn
        Private columncenter_AdvanceExteriorBegin As DataColumn
        Private columncenter_PaymentrequestInteriorBegin As DataColumn
        Private columncenter_PaymentrequestExteriorBegin As DataColumn
        Private columncenter_OppressInteriorBegin As DataColumn
        Private columncenter_OppressExteriorBegin As DataColumn
        Private columncenter_IsResdetDateOnVoucher As DataColumn
        Private columncenter_XAirplusTextOnInvoice As DataColumn
        Private columncenter_RouteToComment As DataColumn
        ''' <summary>
        ''' The Norrivik fields list From first, then Email and Subject, while the Atlas group puts
        ''' its From field last.
        ''' </summary>
        Private columncenter_NorrivikFrom As DataColumn
        Private columncenter_NorrivikEmail As DataColumn
        Private columncenter_NorrivikSubject As DataColumn
        ''' <summary>
        ''' VATDetailVisible is the last field declared and the last one bound in InitVars. A new
        ''' field added after it needs its binding line added after that one to keep the two lists
        ''' in step.
        ''' </summary>
        Private columncenter_VATDetailVisible As DataColumn

        ''' <summary>
        ''' Returns a copy with the same columns and constraints but none of the rows.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' DataTable.Clone builds the new table through CreateInstance, so the cast holds only
            ' while that override returns this type. If CreateInstance returned a plain DataTable,
            ' this CType would throw InvalidCastException.
            Dim cln As istCenterDataTable = CType(MyBase.Clone, istCenterDataTable)
            ' The base clone copies the schema into new DataColumn objects that belong to the
            ' copy. The copy's own fields must be rebound to those columns by name. A field still
            ' holding a column from another table fails when a row of this table is read through
            ' it, because a DataRow rejects a column from a different table with an
            ' ArgumentException.
            cln.InitVars()
            ' The clone holds no rows: a source with 3 rows gives a returned table whose
            ' Rows.Count is 0, while its columns match the source one for one. The source table's
            ' own fields are untouched and still point at the source's columns. Copy, not Clone,
            ' is the DataTable call that carries rows.
            Return cln
        End Function

        ''' <summary>
        ''' DataTable.Clone and Copy call this to get an empty table of the derived type. Without
        ''' the override they would produce a plain DataTable, and Clone above would fail at its
        ''' cast.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            ' This returns only a new empty instance. The columns are added by the base clone
            ' afterwards, which is why Clone calls InitVars after the base call and not before.
            Return New istCenterDataTable
        End Function

        ''' <summary>
        ''' Points every column field at the column of the same name in this table's Columns
        ''' collection. This must run again whenever the table gets a new set of columns, as after
        ''' Clone. Each line is independent, so the order of the lines does not matter. Running it
        ''' twice gives the same result.
        ''' </summary>
        Friend Sub InitVars()
            ' A name that is not in the collection makes the string indexer return Nothing, not
            ' throw. A misspelt or missing column therefore shows up only later, as a
            ' NullReferenceException or a failed row access where that field is used. Each string
            ' must match the ColumnName exactly as the schema defines it, which is the field name
            ' without its "column" prefix.
            Me.columncenter_UniId = MyBase.Columns("center_UniId")
            ' If InitVars runs while the Columns collection is still empty, every one of the 190
            ' lookups returns Nothing. Calling it again once the columns exist replaces each
            ' Nothing with the real column, since every line simply overwrites its field.
            Me.columncenter_TechId = MyBase.Columns("center_TechId")
            Me.columncenter_SysActive = MyBase.Columns("center_SysActive")
            Me.columncenter_MiteNia_UniId = MyBase.Columns("center_MiteNia_UniId")
            Me.columncenter_trag_UniId = MyBase.Columns("center_trag_UniId")
            ' Worked example of the naming rule: columncenter_Name is 17 characters long; dropping
            ' the 6-character prefix column leaves center_Name, 11 characters, which is the string
            ' looked up here.
            Me.columncenter_Name = MyBase.Columns("center_Name")
            Me.columncenter_ShortName = MyBase.Columns("center_ShortName")
            Me.columncenter_PostCode = MyBase.Columns("center_PostCode")
            Me.columncenter_City = MyBase.Columns("center_City")
            Me.columncenter_Address = MyBase.Columns("center_Address")
            Me.columncenter_Country = MyBase.Columns("center_Country")
            Me.columncenter_BillPostCode = MyBase.Columns("center_BillPostCode")
            Me.columncenter_BillCity = MyBase.Columns("center_BillCity")
            Me.columncenter_BillAddress = MyBase.Columns("center_BillAddress")
            ' If the schema had no center_Telephone column, only columncenter_Telephone would come
            ' out Nothing; the other 189 fields would still be bound, since no line reads another
            ' line's result.
            Me.columncenter_Telephone = MyBase.Columns("center_Telephone")
            Me.columncenter_Fax = MyBase.Columns("center_Fax")
            Me.columncenter_Email = MyBase.Columns("center_Email")
            Me.columncenter_Web = MyBase.Columns("center_Web")
            Me.columncenter_TaxNumber = MyBase.Columns("center_TaxNumber")
            Me.columncenter_EUTaxNumber = MyBase.Columns("center_EUTaxNumber")
            Me.columncenter_Licence = MyBase.Columns("center_Licence")
            Me.columncenter_Date = MyBase.Columns("center_Date")
            Me.columncenter_InvoiceCopy = MyBase.Columns("center_InvoiceCopy")
            Me.columncenter_InvoiceDeadLine = MyBase.Columns("center_InvoiceDeadLine")
            Me.columncenter_GeneralProfit = MyBase.Columns("center_GeneralProfit")
            Me.columncenter_ModifyFee = MyBase.Columns("center_ModifyFee")
            Me.columncenter_CancelFee = MyBase.Columns("center_CancelFee")
            Me.columncenter_StornoFee = MyBase.Columns("center_StornoFee")
            Me.columncenter_StornoNone = MyBase.Columns("center_StornoNone")
            Me.columncenter_StornoInc = MyBase.Columns("center_StornoInc")
            Me.columncenter_StornoAdd = MyBase.Columns("center_StornoAdd")
            Me.columncenter_StornoDateFrom = MyBase.Columns("center_StornoDateFrom")
            Me.columncenter_CurrencyEnabled = MyBase.Columns("center_CurrencyEnabled")
            Me.columncenter_ReceiptRequired = MyBase.Columns("center_ReceiptRequired")
            Me.columncenter_DetailedInvoice = MyBase.Columns("center_DetailedInvoice")
            Me.columncenter_ShowPaymentInvoice = MyBase.Columns("center_ShowPaymentInvoice")
            Me.columncenter_ShowMite = MyBase.Columns("center_ShowMite")
            ' The lower-case defaultcurrency here and the upper-case DefaultSupplierCurrency
            ' further down are two different columns; each string keeps the case its field shows.
            Me.columncenter_defaultcurrency_UniId = MyBase.Columns("center_defaultcurrency_UniId")
            Me.columncenter_bookkeeper_UniId = MyBase.Columns("center_bookkeeper_UniId")
            Me.columncenter_QUALARAFilePath = MyBase.Columns("center_QUALARAFilePath")
            Me.columncenter_NUraIP = MyBase.Columns("center_NUraIP")
            Me.columncenter_NALogin = MyBase.Columns("center_NALogin")
            ' The login and password values are bound like every other column. This table applies
            ' no masking or special handling to them.
            Me.columncenter_NAPassword = MyBase.Columns("center_NAPassword")
            Me.columncenter_FinancialClose = MyBase.Columns("center_FinancialClose")
            Me.columncenter_CompanyLogo = MyBase.Columns("center_CompanyLogo")
            Me.columncenter_Lock = MyBase.Columns("center_Lock")
            ' The three version parts are bound as separate columns. Any code that compares or
            ' builds a version from them has to read all three from the same row.
            Me.columncenter_VersionMajor = MyBase.Columns("center_VersionMajor")
            ' Both center_VersionMinor and center_VersionBuild exist, so swapping their two
            ' strings would bind without any error, and each field would then read the other
            ' part's cell.
            Me.columncenter_VersionMinor = MyBase.Columns("center_VersionMinor")
            Me.columncenter_VersionBuild = MyBase.Columns("center_VersionBuild")
            Me.columncenter_PdfFilesPath = MyBase.Columns("center_PdfFilesPath")
            Me.columncenter_BookKeepingMarkDelivered = MyBase.Columns("center_BookKeepingMarkDelivered")
            Me.columncenter_UsePartnerBookingCode = MyBase.Columns("center_UsePartnerBookingCode")
            Me.columncenter_InvoiceAdvance = MyBase.Columns("center_InvoiceAdvance")
            Me.columncenter_InvoicePaymentrequest = MyBase.Columns("center_InvoicePaymentrequest")
            Me.columncenter_InvoiceOppress = MyBase.Columns("center_InvoiceOppress")
            Me.columncenter_InvoiceNumberYearly = MyBase.Columns("center_InvoiceNumberYearly")
            Me.columncenter_CashReceiptNumberYearly = MyBase.Columns("center_CashReceiptNumberYearly")
            Me.columncenter_FinancialCloseDate = MyBase.Columns("center_FinancialCloseDate")
            Me.columncenter_InvoiceMargin = MyBase.Columns("center_InvoiceMargin")
            Me.columncenter_ClientCodeIsNumber = MyBase.Columns("center_ClientCodeIsNumber")
            Me.columncenter_InvoiceCheckFulFilment = MyBase.Columns("center_InvoiceCheckFulFilment")
            Me.columncenter_GenerateInvoice = MyBase.Columns("center_GenerateInvoice")
            Me.columncenter_GenerateDays = MyBase.Columns("center_GenerateDays")
            Me.columncenter_Ticket = MyBase.Columns("center_Ticket")
            Me.columncenter_Voucher = MyBase.Columns("center_Voucher")
            Me.columncenter_InvoiceWithoutInsurance = MyBase.Columns("center_InvoiceWithoutInsurance")
            Me.columncenter_DetailedAdvanceInvoice = MyBase.Columns("center_DetailedAdvanceInvoice")
            Me.columncenter_InvoiceRequired = MyBase.Columns("center_InvoiceRequired")
            ' UniqueOrder and UniqueOrderForm share a prefix. A string for the OrderForm field cut
            ' short at center_UniqueOrder would still find a column, so the field would be bound
            ' to the wrong column with no error raised.
            Me.columncenter_UniqueOrder = MyBase.Columns("center_UniqueOrder")
            Me.columncenter_UniqueOrderForm = MyBase.Columns("center_UniqueOrderForm")
            Me.columncenter_UniqueVoucher = MyBase.Columns("center_UniqueVoucher")
            Me.columncenter_UniqueConfirmation = MyBase.Columns("center_UniqueConfirmation")
            Me.columncenter_UniqueRequest = MyBase.Columns("center_UniqueRequest")
            Me.columncenter_DefaultSupplierCurrency_UniId = MyBase.Columns("center_DefaultSupplierCurrency_UniId")
            Me.columncenter_ReservationDeadline = MyBase.Columns("center_ReservationDeadline")
            Me.columncenter_ReservationConditional = MyBase.Columns("center_ReservationConditional")
            Me.columncenter_ReservationMaxLength = MyBase.Columns("center_ReservationMaxLength")
            ' These two lines bind the two word-order twins. Each string has to stay on the line
            ' of its own field: both names exist, so a swap raises nothing and silently crosses
            ' the two settings.
            Me.columncenter_CashReceiptandInvoice = MyBase.Columns("center_CashReceiptandInvoice")
            Me.columncenter_InvoiceandCashReceipt = MyBase.Columns("center_InvoiceandCashReceipt")
            Me.columncenter_ManualCashRegister = MyBase.Columns("center_ManualCashRegister")
            Me.columncenter_CheckonInvoice = MyBase.Columns("center_CheckonInvoice")
            Me.columncenter_PackageWithGeneralProfit = MyBase.Columns("center_PackageWithGeneralProfit")
            Me.columncenter_NonPackageWithGeneralProfit = MyBase.Columns("center_NonPackageWithGeneralProfit")
            Me.columncenter_PackageDiscount = MyBase.Columns("center_PackageDiscount")
            Me.columncenter_PaySupplierAfterConfirmed = MyBase.Columns("center_PaySupplierAfterConfirmed")
            Me.columncenter_CurrencyRateImport = MyBase.Columns("center_CurrencyRateImport")
            Me.columncenter_ReservationStornoInvoiceAdvance = MyBase.Columns("center_ReservationStornoInvoiceAdvance")
            Me.columncenter_ReservationStornoInvoice = MyBase.Columns("center_ReservationStornoInvoice")
            Me.columncenter_GenerateAdvanceInvoice = MyBase.Columns("center_GenerateAdvanceInvoice")
            Me.columncenter_ModulesCode = MyBase.Columns("center_ModulesCode")
            Me.columncenter_EventLogMonth = MyBase.Columns("center_EventLogMonth")
            Me.columncenter_tokeninvtype_UniId = MyBase.Columns("center_tokeninvtype_UniId")
            Me.columncenter_StornoAddReq = MyBase.Columns("center_StornoAddReq")
            Me.columncenter_DutyNumber = MyBase.Columns("center_DutyNumber")
            Me.columncenter_Collateral = MyBase.Columns("center_Collateral")
            ' The proxy host, port, login and password are bound as four separate columns. Each
            ' can be null on its own, so callers have to check each one separately.
            Me.columncenter_ProxyHost = MyBase.Columns("center_ProxyHost")
            Me.columncenter_ProxyPort = MyBase.Columns("center_ProxyPort")
            Me.columncenter_ProxyLogin = MyBase.Columns("center_ProxyLogin")
            Me.columncenter_ProxyPassword = MyBase.Columns("center_ProxyPassword")
            Me.columncenter_FlightTicketImport = MyBase.Columns("center_FlightTicketImport")
            Me.columncenter_UpdateDir = MyBase.Columns("center_UpdateDir")
            ' InitVars only assigns column references and reads no cell values, so it behaves the
            ' same whether the table holds 0 rows or many, and it changes no row.
            Me.columncenter_TokenCode = MyBase.Columns("center_TokenCode")
            Me.columncenter_IndividualCatalogCode = MyBase.Columns("center_IndividualCatalogCode")
            Me.columncenter_ReservationRetro = MyBase.Columns("center_ReservationRetro")
            Me.columncenter_InvoiceClientTransfer = MyBase.Columns("center_InvoiceClientTransfer")
            Me.columncenter_StornoInvoiceOnResMod = MyBase.Columns("center_StornoInvoiceOnResMod")
            Me.columncenter_PaymentDeadlineText = MyBase.Columns("center_PaymentDeadlineText")
            Me.columncenter_MediaOnReports = MyBase.Columns("center_MediaOnReports")
            Me.columncenter_InsuranceInvoiceCopy = MyBase.Columns("center_InsuranceInvoiceCopy")
            Me.columncenter_FlightTicketInvoicing = MyBase.Columns("center_FlightTicketInvoicing")
            Me.columncenter_StornoDays = MyBase.Columns("center_StornoDays")
            Me.columncenter_PaqReqUseContractPrice = MyBase.Columns("center_PaqReqUseContractPrice")
            Me.columncenter_StornoMustPrint = MyBase.Columns("center_StornoMustPrint")
            ' The four margin columns are bound independently. No relation between them is
            ' enforced here.
            Me.columncenter_TopMargin = MyBase.Columns("center_TopMargin")
            Me.columncenter_BottomMargin = MyBase.Columns("center_BottomMargin")
            Me.columncenter_LeftMargin = MyBase.Columns("center_LeftMargin")
            Me.columncenter_RightMargin = MyBase.Columns("center_RightMargin")
            Me.columncenter_VoucherDouble = MyBase.Columns("center_VoucherDouble")
            Me.columncenter_TransDayDiff = MyBase.Columns("center_TransDayDiff")
            ' The FTinvoice lines use a lower-case i after FT, while FTInvoiceRoute,
            ' FTInvoiceComment and FTInvoiceAirline further down use an upper-case I; each string
            ' copies the case of its own field.
            Me.columncenter_FTinvoiceNumber = MyBase.Columns("center_FTinvoiceNumber")
            Me.columncenter_FTinvoicePassanger = MyBase.Columns("center_FTinvoicePassanger")
            Me.columncenter_FTinvoiceRealizeService = MyBase.Columns("center_FTinvoiceRealizeService")
            Me.columncenter_FTinvoicePretence = MyBase.Columns("center_FTinvoicePretence")
            Me.columncenter_FTinvoiceAsk = MyBase.Columns("center_FTinvoiceAsk")
            Me.columncenter_FTRegFeeToPrice = MyBase.Columns("center_FTRegFeeToPrice")
            Me.columncenter_FTRegFeeToTAX = MyBase.Columns("center_FTRegFeeToTAX")
            Me.columncenter_FTRegFeeSeparate = MyBase.Columns("center_FTRegFeeSeparate")
            ' These id columns and the settings around them are plain bindings. Nothing in this
            ' table checks that the values refer to existing records.
            Me.columncenter_ftpricerealserv_TechId = MyBase.Columns("center_ftpricerealserv_TechId")
            Me.columncenter_fttaxrealserv_TechId = MyBase.Columns("center_fttaxrealserv_TechId")
            Me.columncenter_ftregfeerealserv_TechId = MyBase.Columns("center_ftregfeerealserv_TechId")
            Me.columncenter_fthandlingfeerealserv_TechId = MyBase.Columns("center_fthandlingfeerealserv_TechId")
            Me.columncenter_InvoiceInHeader = MyBase.Columns("center_InvoiceInHeader")
            Me.columncenter_ServiceCommentOnContract = MyBase.Columns("center_ServiceCommentOnContract")
            Me.columncenter_CheckSupplierNumber = MyBase.Columns("center_CheckSupplierNumber")
            Me.columncenter_Accompic_Url = MyBase.Columns("center_Accompic_Url")
            Me.columncenter_PaypromptTextOnReservation = MyBase.Columns("center_PaypromptTextOnReservation")
            Me.columncenter_inv_PriceIsZero = MyBase.Columns("center_inv_PriceIsZero")
            Me.columncenter_GenerateInvoiceWithBrokerage = MyBase.Columns("center_GenerateInvoiceWithBrokerage")
            ' The tokenstat pair differs only in its suffix; the OnInvoice field is bound to
            ' center_tokenstat_UniId_OnInvoice and the OnReceipt field to its own column on the
            ' next line.
            Me.columncenter_tokenstat_UniId_OnInvoice = MyBase.Columns("center_tokenstat_UniId_OnInvoice")
            Me.columncenter_tokenstat_UniId_OnReceipt = MyBase.Columns("center_tokenstat_UniId_OnReceipt")
            Me.columncenter_FTInvoiceRoute = MyBase.Columns("center_FTInvoiceRoute")
            Me.columncenter_FTInvoiceComment = MyBase.Columns("center_FTInvoiceComment")
            Me.columncenter_ftdiscountrealserv_TechId = MyBase.Columns("center_ftdiscountrealserv_TechId")
            Me.columncenter_FTDiscountToPrice = MyBase.Columns("center_FTDiscountToPrice")
            Me.columncenter_FTDiscountSeparate = MyBase.Columns("center_FTDiscountSeparate")
            Me.columncenter_UseCorrectionInvoice = MyBase.Columns("center_UseCorrectionInvoice")
            Me.columncenter_Default_realserv_TechId = MyBase.Columns("center_Default_realserv_TechId")
            Me.columncenter_DefaultFT_office_TechId = MyBase.Columns("center_DefaultFT_office_TechId")
            Me.columncenter_ReservationMustInsured = MyBase.Columns("center_ReservationMustInsured")
            Me.columncenter_fprealserv_TechId = MyBase.Columns("center_fprealserv_TechId")
            Me.columncenter_DefaultBSPPretence_UniId = MyBase.Columns("center_DefaultBSPPretence_UniId")
            ' The mail server host, port, user and password are bound like the proxy columns, with
            ' no link between the two groups.
            Me.columncenter_SMTPHost = MyBase.Columns("center_SMTPHost")
            Me.columncenter_SMTPPort = MyBase.Columns("center_SMTPPort")
            Me.columncenter_SMTPUser = MyBase.Columns("center_SMTPUser")
            Me.columncenter_SMTPPassword = MyBase.Columns("center_SMTPPassword")
            Me.columncenter_AtlasDaily = MyBase.Columns("center_AtlasDaily")
            Me.columncenter_AtlasMonthly = MyBase.Columns("center_AtlasMonthly")
            Me.columncenter_AtlasEmail = MyBase.Columns("center_AtlasEmail")
            Me.columncenter_AtlasSubject = MyBase.Columns("center_AtlasSubject")
            Me.columncenter_InsuranceSending = MyBase.Columns("center_InsuranceSending")
            Me.columncenter_AtlasFrom = MyBase.Columns("center_AtlasFrom")
            ' Both Colombus id columns put the Colombus part after the _TechId suffix, not before
            ' it as the other id columns in this table do; the strings keep that order.
            Me.columncenter_user_TechId_Colombus = MyBase.Columns("center_user_TechId_Colombus")
            Me.columncenter_office_TechId_Colombus = MyBase.Columns("center_office_TechId_Colombus")
            Me.columncenter_ColombusFolder = MyBase.Columns("center_ColombusFolder")
            Me.columncenter_Colombus = MyBase.Columns("center_Colombus")
            Me.columncenter_InsuranceInvoicePassengerName = MyBase.Columns("center_InsuranceInvoicePassengerName")
            ' The FP invoice lines run RealizeService, Number, Passanger, Airline, Route, Ask, an
            ' order unlike the FT invoice lines above, so lining the two groups up by position
            ' would pair the wrong names.
            Me.columncenter_FPinvoiceRealizeService = MyBase.Columns("center_FPinvoiceRealizeService")
            Me.columncenter_FPinvoiceNumber = MyBase.Columns("center_FPinvoiceNumber")
            Me.columncenter_FPinvoicePassanger = MyBase.Columns("center_FPinvoicePassanger")
            Me.columncenter_FPinvoiceAirline = MyBase.Columns("center_FPinvoiceAirline")
            Me.columncenter_FPinvoiceRoute = MyBase.Columns("center_FPinvoiceRoute")
            Me.columncenter_FPinvoiceAsk = MyBase.Columns("center_FPinvoiceAsk")
            ' This is the longest column name in the table. A lookup typo here leaves the field
            ' Nothing, the same as for any other name.
            Me.columncenter_DefaultBSPWithPositionNumberPretence_UniId = MyBase.Columns("center_DefaultBSPWithPositionNumberPretence_UniId")
            Me.columncenter_InvoiceMustPrint = MyBase.Columns("center_InvoiceMustPrint")
            Me.columncenter_FTInvoiceAirline = MyBase.Columns("center_FTInvoiceAirline")
            ' The eight Begin lines bind four Interior and Exterior pairs in the order the fields
            ' are declared; every one of the eight strings names a different column.
            Me.columncenter_CustomerInteriorBegin = MyBase.Columns("center_CustomerInteriorBegin")
            Me.columncenter_CustomerExteriorBegin = MyBase.Columns("center_CustomerExteriorBegin")
            Me.columncenter_AdvanceInteriorBegin = MyBase.Columns("center_AdvanceInteriorBegin")
            Me.columncenter_AdvanceExteriorBegin = MyBase.Columns("center_AdvanceExteriorBegin")
            Me.columncenter_PaymentrequestInteriorBegin = MyBase.Columns("center_PaymentrequestInteriorBegin")
            Me.columncenter_PaymentrequestExteriorBegin = MyBase.Columns("center_PaymentrequestExteriorBegin")
            Me.columncenter_OppressInteriorBegin = MyBase.Columns("center_OppressInteriorBegin")
            Me.columncenter_OppressExteriorBegin = MyBase.Columns("center_OppressExteriorBegin")
            Me.columncenter_IsResdetDateOnVoucher = MyBase.Columns("center_IsResdetDateOnVoucher")
            Me.columncenter_XAirplusTextOnInvoice = MyBase.Columns("center_XAirplusTextOnInvoice")
            Me.columncenter_RouteToComment = MyBase.Columns("center_RouteToComment")
            ' Within the Norrivik group the order of the three lines does not matter, as with
            ' every binding here, but each string must name its own field's column.
            Me.columncenter_NorrivikFrom = MyBase.Columns("center_NorrivikFrom")
            Me.columncenter_NorrivikEmail = MyBase.Columns("center_NorrivikEmail")
            Me.columncenter_NorrivikSubject = MyBase.Columns("center_NorrivikSubject")
            ' This is the last binding. A column added to the schema but left out of this method
            ' can still be read through the Columns collection by name, but its field stays
            ' Nothing.
            Me.columncenter_VATDetailVisible = MyBase.Columns("center_VATDetailVisible")
        End Sub

    End Class

End Class
