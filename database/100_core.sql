-- 100_core.sql: the program's own core tables (BRADENO main program and the CaltaVik framework).
-- Columns follow the code's own use: typed DataSets, DataAdapter parameters and TableMappings, SQL text.
-- Keys: x_UniId identity; x_TechId is the stable id of a versioned entity; x_SysActive marks the live row.

CREATE TABLE dbo.istCenter (
    center_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    center_TechId int,
    center_SysActive bit NOT NULL DEFAULT (1),
    center_MiteNia_UniId int,
    center_Name nvarchar(200),
    center_ShortName nvarchar(50),
    center_PostCode nvarchar(5),
    center_City nvarchar(50),
    center_Address nvarchar(200),
    center_Country nvarchar(50),
    center_BillPostCode nvarchar(5),
    center_BillCity nvarchar(50),
    center_BillAddress nvarchar(200),
    center_Telephone nvarchar(30),
    center_Fax nvarchar(30),
    center_Email nvarchar(100),
    center_Web nvarchar(50),
    center_TaxNumber nvarchar(20),
    center_EUTaxNumber nvarchar(20),
    center_Licence nvarchar(20),
    center_Date datetime,
    center_InvoiceCopy int,
    center_InvoiceDeadLine int,
    center_GeneralProfit decimal(5,2),
    center_ModifyFee decimal(12,2),
    center_CancelFee decimal(12,2),
    center_StornoFee decimal(5,2),
    center_StornoNone bit NOT NULL DEFAULT (0),
    center_StornoInc bit NOT NULL DEFAULT (0),
    center_StornoAdd bit NOT NULL DEFAULT (0),
    center_StornoDateFrom datetime,
    center_Proforma bit NOT NULL DEFAULT (0),
    center_CurrencyEnabled bit NOT NULL DEFAULT (0),
    center_ReceiptRequired bit NOT NULL DEFAULT (0),
    center_DetailedInvoice bit NOT NULL DEFAULT (0),
    center_ShowPaymentInvoice bit NOT NULL DEFAULT (0),
    center_ShowMite bit NOT NULL DEFAULT (0),
    center_StornoFullFillToday bit NOT NULL DEFAULT (0),
    center_defaultcurrency_UniId int,
    center_bookkeeper_UniId int,
    center_QUALARAFilePath nvarchar(200),
    center_NUraIP nvarchar(200),
    center_NALogin varbinary(50),
    center_NAPassword varbinary(50),
    center_MiteNiaSQLLogin varbinary(50),
    center_MiteNiaSQLPassword varbinary(50),
    center_FinancialClose bit NOT NULL DEFAULT (0),
    center_CompanyLogo image,
    center_Lock bit NOT NULL DEFAULT (0),
    center_VersionMajor tinyint,
    center_VersionMinor tinyint,
    center_VersionBuild tinyint,
    center_PdfFilesPath nvarchar(200),
    center_BookKeepingMarkDelivered bit NOT NULL DEFAULT (0),
    center_UsePartnerBookingCode bit NOT NULL DEFAULT (0),
    center_trag_UniId int,
    center_InvoiceAdvance bit NOT NULL DEFAULT (0),
    center_InvoicePaymentrequest bit NOT NULL DEFAULT (0),
    center_InvoiceOppress bit NOT NULL DEFAULT (0),
    center_InvoiceNumberYearly bit NOT NULL DEFAULT (0),
    center_CashReceiptNumberYearly bit NOT NULL DEFAULT (0),
    center_FinancialCloseDate datetime,
    center_InvoiceMargin bit NOT NULL DEFAULT (0),
    center_ClientCodeIsNumber bit NOT NULL DEFAULT (0),
    center_DefaultSupplierCurrency_UniId int,
    center_ReservationDeadline int,
    center_ReservationConditional int,
    center_ReservationMaxLength int,
    center_InvoiceCheckFulFilment bit NOT NULL DEFAULT (0),
    center_GenerateInvoice bit NOT NULL DEFAULT (0),
    center_GenerateDays tinyint,
    center_Ticket bit NOT NULL DEFAULT (0),
    center_Voucher bit NOT NULL DEFAULT (0),
    center_InvoiceWithoutInsurance bit NOT NULL DEFAULT (0),
    center_DetailedAdvanceInvoice bit NOT NULL DEFAULT (0),
    center_InvoiceRequired bit NOT NULL DEFAULT (0),
    center_UniqueOrder bit NOT NULL DEFAULT (0),
    center_UniqueOrderForm bit NOT NULL DEFAULT (0),
    center_UniqueVoucher bit NOT NULL DEFAULT (0),
    center_UniqueConfirmation bit NOT NULL DEFAULT (0),
    center_UniqueRequest bit NOT NULL DEFAULT (0),
    center_CashReceiptandInvoice bit NOT NULL DEFAULT (0),
    center_InvoiceandCashReceipt bit NOT NULL DEFAULT (0),
    center_ManualCashRegister bit NOT NULL DEFAULT (0),
    center_CheckonInvoice bit NOT NULL DEFAULT (0),
    center_PackageWithGeneralProfit bit NOT NULL DEFAULT (0),
    center_NonPackageWithGeneralProfit bit NOT NULL DEFAULT (0),
    center_PackageDiscount tinyint,
    center_PaySupplierAfterConfirmed bit NOT NULL DEFAULT (0),
    center_CurrencyRateImport bit NOT NULL DEFAULT (0),
    center_ReservationStornoInvoiceAdvance bit NOT NULL DEFAULT (0),
    center_ReservationStornoInvoice bit NOT NULL DEFAULT (0),
    center_GenerateAdvanceInvoice bit NOT NULL DEFAULT (0),
    center_ModulesCode int,
    center_EventLogMonth tinyint,
    center_tokeninvtype_UniId tinyint,
    center_StornoAddReq bit NOT NULL DEFAULT (0),
    center_DutyNumber nvarchar(50),
    center_Collateral nvarchar(50),
    center_ProxyHost nvarchar(50),
    center_ProxyPort int,
    center_ProxyLogin nvarchar(50),
    center_ProxyPassword nvarchar(50),
    center_FlightTicketImport bit NOT NULL DEFAULT (0),
    center_UpdateDir nvarchar(200),
    center_TokenCode bit NOT NULL DEFAULT (0),
    center_IndividualCatalogCode nvarchar(10),
    center_ReservationRetro bit NOT NULL DEFAULT (0),
    center_InvoiceClientTransfer bit NOT NULL DEFAULT (0),
    center_StornoInvoiceOnResMod bit NOT NULL DEFAULT (0),
    center_PaymentDeadlineText nvarchar(500),
    center_InsuranceInvoiceCopy int,
    center_MediaOnReports bit NOT NULL DEFAULT (0),
    center_FlightTicketInvoicing bit NOT NULL DEFAULT (0),
    center_StornoDays tinyint,
    center_PaqReqUseContractPrice bit NOT NULL DEFAULT (0),
    center_StornoMustPrint bit NOT NULL DEFAULT (0),
    center_TopMargin int,
    center_BottomMargin int,
    center_LeftMargin int,
    center_RightMargin int,
    center_VoucherDouble bit NOT NULL DEFAULT (0),
    center_InvoiceInHeader bit NOT NULL DEFAULT (0),
    center_inv_PriceIsZero bit NOT NULL DEFAULT (0),
    center_XAirplusTextOnInvoice ntext,
    center_VATDetailVisible bit NOT NULL DEFAULT (0),
    center_TransDayDiff int,
    center_FTinvoiceNumber bit NOT NULL DEFAULT (0),
    center_FTinvoicePassanger bit NOT NULL DEFAULT (0),
    center_FTinvoiceRealizeService bit NOT NULL DEFAULT (0),
    center_FTinvoicePretence bit NOT NULL DEFAULT (0),
    center_FTinvoiceAsk bit NOT NULL DEFAULT (0),
    center_FTRegFeeToPrice bit NOT NULL DEFAULT (0),
    center_FTRegFeeToTAX bit NOT NULL DEFAULT (0),
    center_FTRegFeeSeparate bit NOT NULL DEFAULT (0),
    center_ftpricerealserv_TechId int,
    center_fttaxrealserv_TechId int,
    center_ftregfeerealserv_TechId int,
    center_fthandlingfeerealserv_TechId int,
    center_ServiceCommentOnContract bit NOT NULL DEFAULT (0),
    center_CheckSupplierNumber bit NOT NULL DEFAULT (0),
    center_Accompic_Url nvarchar(500),
    center_PaypromptTextOnReservation bit NOT NULL DEFAULT (0),
    center_GenerateInvoiceWithBrokerage bit NOT NULL DEFAULT (0),
    center_tokenstat_UniId_OnInvoice int,
    center_tokenstat_UniId_OnReceipt int,
    center_FTInvoiceRoute bit NOT NULL DEFAULT (0),
    center_FTInvoiceComment bit NOT NULL DEFAULT (0),
    center_ftdiscountrealserv_TechId int,
    center_FTDiscountToPrice bit NOT NULL DEFAULT (0),
    center_FTDiscountSeparate bit NOT NULL DEFAULT (0),
    center_UseCorrectionInvoice bit NOT NULL DEFAULT (0),
    center_Default_realserv_TechId int,
    center_DefaultFT_office_TechId int,
    center_ReservationMustInsured bit NOT NULL DEFAULT (0),
    center_fprealserv_TechId int,
    center_DefaultBSPPretence_UniId int,
    center_SMTPHost nvarchar(50),
    center_SMTPPort int,
    center_SMTPUser nvarchar(20),
    center_SMTPPassword nvarchar(20),
    center_AtlasDaily bit NOT NULL DEFAULT (0),
    center_AtlasMonthly bit NOT NULL DEFAULT (0),
    center_AtlasEmail nvarchar(50),
    center_AtlasSubject nvarchar(200),
    center_InsuranceSending bit NOT NULL DEFAULT (0),
    center_AtlasFrom nvarchar(50),
    center_user_TechId_Colombus int,
    center_office_TechId_Colombus int,
    center_ColombusFolder nvarchar(250),
    center_Colombus bit NOT NULL DEFAULT (0),
    center_InsuranceInvoicePassengerName bit NOT NULL DEFAULT (0),
    center_FPinvoiceRealizeService bit NOT NULL DEFAULT (0),
    center_FPinvoiceNumber bit NOT NULL DEFAULT (0),
    center_FPinvoicePassanger bit NOT NULL DEFAULT (0),
    center_FPinvoiceAirline bit NOT NULL DEFAULT (0),
    center_FPinvoiceRoute bit NOT NULL DEFAULT (0),
    center_FPinvoiceAsk bit NOT NULL DEFAULT (0),
    center_DefaultBSPWithPositionNumberPretence_UniId int,
    center_InvoiceMustPrint bit NOT NULL DEFAULT (0),
    center_FTInvoiceAirline bit NOT NULL DEFAULT (0),
    center_CustomerInteriorBegin int,
    center_CustomerExteriorBegin int,
    center_AdvanceInteriorBegin int,
    center_AdvanceExteriorBegin int,
    center_PaymentrequestInteriorBegin int,
    center_PaymentrequestExteriorBegin int,
    center_OppressInteriorBegin int,
    center_OppressExteriorBegin int,
    center_IsResdetDateOnVoucher bit NOT NULL DEFAULT (0),
    center_RouteToComment bit NOT NULL DEFAULT (0),
    center_NorrivikFrom nvarchar(50),
    center_NorrivikEmail nvarchar(50),
    center_NorrivikSubject nvarchar(200),
    center_Logo image,
    center_DetailedPaymentrequest bit NOT NULL DEFAULT (0)
)
GO

CREATE TABLE dbo.istCenterConfig (
    centerconf_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    centerconf_ModuleCode int
)
GO

CREATE TABLE dbo.istOffice (
    office_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    office_TechId int,
    office_SysActive bit NOT NULL DEFAULT (1),
    office_Name varchar(50),
    office_center_TechId int,
    office_PostCode varchar(5),
    office_City varchar(50),
    office_Address varchar(200),
    office_Telephone varchar(30),
    office_Fax varchar(30),
    office_Email varchar(100),
    office_Contact varchar(100),
    office_NUCode varchar(5),
    office_IATA varchar(10),
    office_Active bit NOT NULL DEFAULT (0),
    office_QUALARA_UniId int,
    office_trag_UniId int,
    office_PCC varchar(10),
    office_FilterFlightTickets bit NOT NULL DEFAULT (0),
    office_DefaultDiscountPercent int,
    office_DiscountModifiable bit NOT NULL DEFAULT (0),
    office_SmtpHost varchar(50),
    office_SmtpPort int,
    office_SmtpLogin varchar(50),
    office_SmtpPassword varchar(50),
    office_SmtpSubject varchar(200),
    office_SmtpTo varchar(100),
    office_DefaultPrinterName varchar(100),
    office_DefaultPrinterTray varchar(100),
    office_BookkeepingCode varchar(5),
    office_CanInsuranceFromReservation bit NOT NULL DEFAULT (0),
    office_CanCancellationInsurance bit NOT NULL DEFAULT (0),
    office_AtlasCode varchar(20),
    office_NorrivikCode varchar(5),
    office_Amadeus bit NOT NULL DEFAULT (0),
    office_Galileo bit NOT NULL DEFAULT (0),
    office_Worldspan bit NOT NULL DEFAULT (0)
)
GO

CREATE TABLE dbo.istUser (
    user_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    user_TechId int,
    user_SysActive bit NOT NULL DEFAULT (1),
    user_office_TechId int,
    user_changeoffice_TechId int,
    user_ChangeDateTo datetime,
    user_ChangeDateFrom datetime,
    user_Login varbinary(50),
    user_Password varbinary(50),
    user_Name nvarchar(100),
    user_Nick nvarchar(50),
    user_Active bit NOT NULL DEFAULT (0),
    user_Code nvarchar(5),
    user_Activity nvarchar(50),
    user_DateOfBirth datetime,
    user_BirthPlace nvarchar(50),
    user_MotherName nvarchar(50),
    user_MaidenName nvarchar(50),
    user_IDCardNumber nvarchar(30),
    user_TAJNumber nvarchar(30),
    user_TaxNumber nvarchar(30),
    user_PensionOrg nvarchar(50),
    user_PensionNumber nvarchar(30),
    user_DateOfJoin datetime,
    user_DateOfLeave datetime,
    user_Holidays tinyint,
    user_Locale nvarchar(20),
    user_Organizer bit NOT NULL DEFAULT (0),
    user_Division nvarchar(50),
    user_RelnotesTimestamp datetime,
    user_AllOffice bit NOT NULL DEFAULT (0),
    user_WorkTimeOnly bit NOT NULL DEFAULT (0)
)
GO

CREATE TABLE dbo.istLocale (
    locale_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    locale_Name nvarchar(20),
    locale_Desc nvarchar(50)
)
GO

CREATE TABLE dbo.istGroup (
    group_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    group_Name nvarchar(100)
)
GO

CREATE TABLE dbo.istUserGroup (
    usergroup_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    usergroup_user_TechId int,
    usergroup_group_UniId int
)
GO

CREATE TABLE dbo.istRuleCategory (
    rulecat_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    rulecat_SysActive bit NOT NULL DEFAULT (1),
    rulecat_Name nvarchar(100)
)
GO

CREATE TABLE dbo.istRule (
    rule_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    rule_rulecat_UniId int,
    rule_Name nvarchar(100)
)
GO

CREATE TABLE dbo.istGroupRule (
    grouprule_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    grouprule_group_UniId int,
    grouprule_rule_UniId int
)
GO

CREATE TABLE dbo.istMessage (
    mess_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    mess_Form nvarchar(100),
    mess_NameHUN nvarchar(1000),
    mess_NameENG nvarchar(1000),
    mess_NameGER nvarchar(1000)
)
GO

CREATE TABLE dbo.istEventType (
    eventtype_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    eventtype_Name nvarchar(100)
)
GO

CREATE TABLE dbo.istEventLog (
    eventlog_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    eventlog_Date datetime NOT NULL DEFAULT (GETDATE()),
    eventlog_eventtype_UniId int,
    eventlog_office_TechId int,
    eventlog_user_TechId int,
    eventlog_Form nvarchar(100),
    eventlog_Param1 nvarchar(500),
    eventlog_Param2 nvarchar(500),
    eventlog_Param3 nvarchar(500),
    eventlog_Param4 nvarchar(500)
)
GO

CREATE TABLE dbo.istListForm (
    listform_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    listform_Name nvarchar(100),
    listform_Table nvarchar(100),
    listform_Query nvarchar(max),
    listform_DefaultQuery nvarchar(max) NOT NULL DEFAULT (''),
    listform_DefaultCaption nvarchar(200) NOT NULL DEFAULT (''),
    listform_rule_UniId int NOT NULL DEFAULT (0),
    listform_AssemblyName nvarchar(200) NOT NULL DEFAULT (''),
    listform_FormName nvarchar(200) NOT NULL DEFAULT ('')
)
GO

CREATE TABLE dbo.istListFormColumn (
    listformcolumn_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    listformcolumn_listform_UniId int,
    listformcolumn_Name nvarchar(100),
    listformcolumn_MappingName nvarchar(100),
    listformcolumn_Format nvarchar(50) NOT NULL DEFAULT (''),
    listformcolumn_Alignment int NOT NULL DEFAULT (1),
    listformcolumn_Order int NOT NULL DEFAULT (0),
    listformcolumn_Visible bit NOT NULL DEFAULT (0),
    listformcolumn_KeyField bit NOT NULL DEFAULT (0),
    listformcolumn_Boolean bit NOT NULL DEFAULT (0)
)
GO

CREATE TABLE dbo.istListFormFilter (
    listformfilter_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    listformfilter_listform_UniId int,
    listformfilter_Name nvarchar(100),
    listformfilter_DatabaseField nvarchar(100),
    listformfilter_ControlType int,
    listformfilter_Type int NOT NULL DEFAULT (1),
    listformfilter_Order int NOT NULL DEFAULT (0),
    listformfilter_Required bit NOT NULL DEFAULT (0),
    listformfilter_Relation bit NOT NULL DEFAULT (0),
    listformfilter_DropDown bit NOT NULL DEFAULT (0),
    listformfilter_IsInterval bit NOT NULL DEFAULT (0),
    listformfilter_DateFormat int NOT NULL DEFAULT (0),
    listformfilter_MinValue int NOT NULL DEFAULT (0),
    listformfilter_MaxValue int NOT NULL DEFAULT (0),
    listformfilter_QueryForCombobox nvarchar(max) NOT NULL DEFAULT (''),
    listformfilter_DisplayMember nvarchar(100) NOT NULL DEFAULT (''),
    listformfilter_ValueMember nvarchar(100) NOT NULL DEFAULT ('')
)
GO

CREATE TABLE dbo.istTemplateText (
    templtext_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    templtext_Name nvarchar(100),
    templtext_Value nvarchar(max),
    templtext_Length int
)
GO

CREATE TABLE dbo.objAvail (
    avail_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    avail_AvailType tinyint,
    avail_ForeignTable varchar(50),
    avail_ForeignId int,
    avail_PostCode nvarchar(10),
    avail_City nvarchar(50),
    avail_Address nvarchar(200),
    avail_Country_BackUp nvarchar(50),
    avail_Country int,
    avail_Prefix nvarchar(10),
    avail_Number nvarchar(50),
    avail_Internet nvarchar(100),
    avail_Contact nvarchar(100),
    avail_Spam bit NOT NULL DEFAULT (0),
    avail_Home bit NOT NULL DEFAULT (0),
    avail_Work bit NOT NULL DEFAULT (0),
    avail_Invoice bit NOT NULL DEFAULT (0),
    avail_Post bit NOT NULL DEFAULT (0),
    avail_Mobile bit NOT NULL DEFAULT (0),
    avail_Fax bit NOT NULL DEFAULT (0),
    avail_WebPage bit NOT NULL DEFAULT (0),
    avail_Mail bit NOT NULL DEFAULT (0)
)
GO

CREATE TABLE dbo.istQUALARA (
    qualara_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    qualara_Name nvarchar(50)
)
GO

CREATE TABLE dbo.istWorkStatus (
    workstatus_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    workstatus_SysActive bit NOT NULL DEFAULT (1),
    workstatus_Name nvarchar(50)
)
GO

CREATE TABLE dbo.istTimeTable (
    timetab_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    timetab_SysActive bit NOT NULL DEFAULT (1),
    timetab_user_TechId int,
    timetab_WeekOfYear int,
    timetab_Date datetime,
    timetab_StartTime1 datetime,
    timetab_StartTime2 datetime,
    timetab_StartTime3 datetime,
    timetab_StartTime4 datetime,
    timetab_StartTime5 datetime,
    timetab_StartTime6 datetime,
    timetab_StartTime7 datetime,
    timetab_EndTime1 datetime,
    timetab_EndTime2 datetime,
    timetab_EndTime3 datetime,
    timetab_EndTime4 datetime,
    timetab_EndTime5 datetime,
    timetab_EndTime6 datetime,
    timetab_EndTime7 datetime,
    timetab_workstatus_UniId1 int,
    timetab_workstatus_UniId2 int,
    timetab_workstatus_UniId3 int,
    timetab_workstatus_UniId4 int,
    timetab_workstatus_UniId5 int,
    timetab_workstatus_UniId6 int,
    timetab_workstatus_UniId7 int,
    timetab_PrePost bit NOT NULL DEFAULT (0),
    timetab_RegDate datetime
)
GO

CREATE TABLE dbo.istBankAccount (
    bankacc_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    bankacc_TechId int,
    bankacc_SysActive bit NOT NULL DEFAULT (1),
    bankacc_AccountNumber nvarchar(50),
    bankacc_BankName nvarchar(50),
    bankacc_curr_UniId int,
    bankacc_DateFrom datetime,
    bankacc_DateTo datetime,
    bankacc_user_TechId int,
    bankacc_office_TechId int,
    bankacc_center_TechId int,
    bankacc_SWIFT nvarchar(20),
    bankacc_EUAccountNumber nvarchar(50),
    bankacc_Default bit NOT NULL DEFAULT (0)
)
GO

CREATE TABLE dbo.istCurrency (
    curr_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    curr_TechId int,
    curr_SysActive bit NOT NULL DEFAULT (1),
    curr_LongName nvarchar(200),
    curr_Name nvarchar(200),
    curr_Cent nvarchar(200)
)
GO

CREATE TABLE dbo.istTravelAgency (
    trag_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    trag_SysActive bit NOT NULL DEFAULT (1),
    trag_Name nvarchar(200),
    trag_trag_UniId int,
    trag_UID nvarchar(200),
    trag_Active bit NOT NULL DEFAULT (0),
    trag_BankName nvarchar(200),
    trag_Country_UniId int,
    trag_ForeignId nvarchar(200),
    trag_LicenceNumber nvarchar(200),
    trag_MITENIA bit NOT NULL DEFAULT (0),
    trag_Organizer bit NOT NULL DEFAULT (0),
    trag_PCC nvarchar(200),
    trag_Reseller bit NOT NULL DEFAULT (0),
    trag_Selectable bit NOT NULL DEFAULT (0),
    trag_TAXNumber nvarchar(200),
    trag_UniId_TO int,
    trag_center_UniId int,
    trag_cprogtype_UniId int
)
GO

CREATE TABLE dbo.istBookKeeper (
    bookkeep_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    bookkeep_SysActive bit NOT NULL DEFAULT (1),
    bookkeep_Name nvarchar(50)
)
GO

CREATE TABLE dbo.istInvoiceType (
    invtype_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    invtype_SysActive bit NOT NULL DEFAULT (1),
    invtype_Name nvarchar(50)
)
GO

CREATE TABLE dbo.istTokenType (
    tokentype_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    tokentype_SysActive bit NOT NULL DEFAULT (1),
    tokentype_client_TechId int,
    tokentype_Name nvarchar(50),
    tokentype_Invoice bit NOT NULL DEFAULT (0),
    tokentype_Active bit NOT NULL DEFAULT (0),
    tokentype_Own bit NOT NULL DEFAULT (0)
)
GO

CREATE TABLE dbo.istTokenStatus (
    tokenstat_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    tokenstat_Name nvarchar(50)
)
GO


-- Tables of the modules that the main window, the framework and the system screens read.
-- Each module adds its own procedures and views over them when it joins.

CREATE TABLE dbo.istCurrencyRate (
    currrate_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    currrate_SysActive bit NOT NULL DEFAULT (1),
    currrate_curr_UniId int,
    currrate_Date datetime,
    currrate_Rate decimal(12,4),
    currrate_Amount int
)
GO

CREATE TABLE dbo.istPaymentMode (
    paymode_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    paymode_SysActive bit NOT NULL DEFAULT (1),
    paymode_NameHun nvarchar(200),
    paymode_NameEng nvarchar(200),
    paymode_NameGer nvarchar(200),
    paymode_NameFr nvarchar(200),
    paymode_Name nvarchar(200)
)
GO

CREATE TABLE dbo.istCashRegister (
    cashreg_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    cashreg_SysActive bit NOT NULL DEFAULT (1),
    cashreg_center_TechId int,
    cashreg_office_TechId int,
    cashreg_user_TechId int,
    cashreg_curr_UniId int,
    cashreg_cashregtype_UniId int,
    cashreg_Name nvarchar(50),
    cashreg_InOut bit NOT NULL DEFAULT (0),
    cashreg_Prefix nvarchar(10),
    cashreg_BookKeeping bit NOT NULL DEFAULT (0),
    cashreg_T bit NOT NULL DEFAULT (0),
    cashreg_K bit NOT NULL DEFAULT (0),
    cashreg_Number_T nvarchar(20),
    cashreg_Number_K nvarchar(20),
    cashreg_bankacc_UniId int,
    cashreg_in_UniId int,
    cashreg_RegisterBook nvarchar(4),
    cashreg_ReadOnly bit NOT NULL DEFAULT (0),
    cashreg_NumberBegin int,
    cashreg_paymode_UniId int
)
GO

CREATE TABLE dbo.istVAT (
    vat_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    vat_TechId int,
    vat_SysActive bit NOT NULL DEFAULT (1),
    vat_Name nvarchar(200),
    vat_Multiply decimal(5,2)
)
GO

CREATE TABLE dbo.istVATChange (
    vatchange_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    vatchange_Date datetime,
    vatchange_vat_TechId_From int,
    vatchange_vat_TechId_To int
)
GO

CREATE TABLE dbo.istPretenceType (
    pretype_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    pretype_SysActive bit NOT NULL DEFAULT (1),
    pretype_Name nvarchar(50)
)
GO

CREATE TABLE dbo.istPretence (
    pretence_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    pretence_TechId int,
    pretence_SysActive bit NOT NULL DEFAULT (1),
    pretence_pretencetype_UniId int,
    pretence_Name nvarchar(200),
    pretence_LedgerNumInterior nvarchar(10),
    pretence_LedgerNumEU nvarchar(10),
    pretence_LedgerNumNonEU nvarchar(10),
    pretence_LedgerNumVAT nvarchar(10),
    pretence_CenterView bit NOT NULL DEFAULT (0),
    pretence_PlantCode nvarchar(5),
    pretence_Package bit NOT NULL DEFAULT (0)
)
GO

CREATE TABLE dbo.istRealizeService (
    realserv_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    realserv_TechId int,
    realserv_SysActive bit NOT NULL DEFAULT (1),
    realserv_pretence_TechId int,
    realserv_vat_TechId int,
    realserv_Name nvarchar(50),
    realserv_Code nvarchar(20),
    realserv_Sign nvarchar(20),
    realserv_Active bit NOT NULL DEFAULT (0),
    realserv_CenterView bit NOT NULL DEFAULT (0),
    realserv_Margin bit NOT NULL DEFAULT (0),
    realserv_Protected bit NOT NULL DEFAULT (0),
    realserv_Service bit NOT NULL DEFAULT (0),
    realserv_Interior bit NOT NULL DEFAULT (0),
    realserv_EU bit NOT NULL DEFAULT (0),
    realserv_NonEU bit NOT NULL DEFAULT (0),
    realserv_FlightTicket bit NOT NULL DEFAULT (0),
    realserv_Tax bit NOT NULL DEFAULT (0),
    realserv_InvoiceString bit NOT NULL DEFAULT (0),
    realserv_Comment nvarchar(200),
    realserv_ts datetime,
    realserv_orig_TechId int,
    realserv_realservtype_UniId int
)
GO

CREATE TABLE dbo.istClient (
    client_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    client_TechId int,
    client_SysActive bit NOT NULL DEFAULT (1),
    client_Name nvarchar(100),
    client_organizer bit NOT NULL DEFAULT (0),
    client_PostCode nvarchar(200),
    client_City nvarchar(200),
    client_Address nvarchar(200),
    client_Phone nvarchar(200),
    client_Fax nvarchar(200),
    client_LicenseNumber nvarchar(200),
    client_OrganizerAgent bit NOT NULL DEFAULT (0),
    client_OrganizerConsignee bit NOT NULL DEFAULT (0),
    client_trag_UniId int,
    client_Reseller bit NOT NULL DEFAULT (0),
    client_Email nvarchar(200),
    client_ResellerAgent bit NOT NULL DEFAULT (0),
    client_country_UniId int,
    client_contactname nvarchar(200),
    client_contactphone nvarchar(100),
    client_ResellerConsignee bit NOT NULL DEFAULT (0),
    client_Guide nvarchar(100),
    client_ResellerMixed bit NOT NULL DEFAULT (0),
    client_OrganizerMixed bit NOT NULL DEFAULT (0),
    client_office_TechId int,
    client_user_TechId int,
    client_clienttype_UniId int,
    client_CompressedName nvarchar(100),
    client_Code nvarchar(10),
    client_Date datetime,
    client_KeepBookingClientCode nvarchar(20),
    client_Active bit NOT NULL DEFAULT (0),
    client_TAXNumber nvarchar(50),
    client_BankName nvarchar(50),
    client_Client bit NOT NULL DEFAULT (0),
    client_Supplier bit NOT NULL DEFAULT (0),
    client_ClientBookingCode nvarchar(10),
    client_SupplierBookingCode nvarchar(10),
    client_Representation bit NOT NULL DEFAULT (0),
    client_client_TechId int,
    client_Comment nvarchar(1000),
    client_B2C int,
    client_B2B int,
    client_Delivered bit NOT NULL DEFAULT (0),
    client_airline_BSPCode nvarchar(3),
    client_PCC nvarchar(10),
    client_CustomDeadline bit NOT NULL DEFAULT (0),
    client_CustomDeadlineDays int,
    client_airline_UniId int,
    client_TechIdSupplier int,
    client_ClientbookingCodejaval nvarchar(200),
    client_Name_Sales nvarchar(200),
    client_Name_TourOperator nvarchar(200)
)
GO

CREATE TABLE dbo.istCity (
    city_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    city_SysActive bit NOT NULL DEFAULT (1),
    city_Name nvarchar(200),
    city_Hungarian bit NOT NULL DEFAULT (0),
    city_IATA nvarchar(200),
    city_PostCode nvarchar(200),
    city_county_UniId int,
    city_region_UniId int
)
GO

CREATE TABLE dbo.istFlightTicket (
    ft_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ft_SysActive bit NOT NULL DEFAULT (1),
    ft_Type varchar(1),
    ft_airlines_UniId int,
    ft_inv_UniId int,
    ft_user_TechId int,
    ft_office_TechId int,
    ft_MakeOutDate datetime,
    ft_Number nvarchar(10),
    ft_Price decimal(12,2),
    ft_Discount decimal(12,2),
    ft_DiscountPercent decimal(12,2),
    ft_TAX decimal(12,2),
    ft_TAXExtra decimal(12,2),
    ft_PassangerName nvarchar(100),
    ft_PassangerType varchar(1),
    ft_Route nvarchar(200),
    ft_destcountry_UniId int,
    ft_Distance int,
    ft_Comment nvarchar(1000),
    ft_ExtraPrice int,
    ft_cashrecdet_TechId int,
    ft_Segments int,
    ft_ImportFile nvarchar(50) DEFAULT (N''),
    ft_ImportDate datetime,
    ft_curr_UniId int,
    ft_qualara_UniId int,
    ft_paymode_UniId int,
    ft_NotInvoice bit NOT NULL DEFAULT (0),
    ft_ExchangeType varchar(1),
    ft_RegistrationFee decimal(12,2),
    ft_class_UniId int,
    ft_DepartureDate datetime,
    ft_RecordLocator nvarchar(10),
    ft_TransactionNumber int,
    ft_TourCode nvarchar(20),
    ft_ElectronicTicket bit NOT NULL DEFAULT (0),
    ft_ConnectingNumber nvarchar(5),
    ft_Discount2 decimal(12,2),
    ft_Discount2Percent decimal(12,2),
    ft_ManualPricing bit NOT NULL DEFAULT (0),
    ft_GlobalFares bit NOT NULL DEFAULT (0),
    ft_STP bit NOT NULL DEFAULT (0),
    ft_ExchangeNumber nvarchar(10) DEFAULT (N''),
    ft_bookinguser_TechId int,
    ft_bookingoffice_TechId int,
    ft_PriceExtra decimal(12,2),
    ft_HandlingFee decimal(12,2),
    ft_FreeText ntext,
    ft_GroupName nvarchar(50),
    ft_PriceHUF decimal(12,2),
    ft_client_TechId int,
    ft_PositionNumber nvarchar(30),
    ft_MISRC nvarchar(30),
    ft_SellPrice decimal(12,2),
    ft_ComissionPercent decimal(12,2),
    ft_curr_Name nvarchar(200),
    ft_Class nvarchar(200),
    ft_Regfee nvarchar(200)
)
GO

CREATE TABLE dbo.istInsuranceCompany (
    insco_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    insco_TechId int,
    insco_SysActive bit NOT NULL DEFAULT (1),
    insco_Name nvarchar(200),
    insco_CompanyName nvarchar(200),
    insco_PostCode nvarchar(200),
    insco_city_UniId int,
    insco_Address nvarchar(200),
    insco_Email nvarchar(200),
    insco_Fax nvarchar(200),
    insco_Telephone nvarchar(200),
    insco_Active bit NOT NULL DEFAULT (0),
    insco_InvoiceEnabled bit NOT NULL DEFAULT (0),
    insco_InvoiceStorno bit NOT NULL DEFAULT (0),
    insco_CenterCode nvarchar(200),
    insco_TAXNumber nvarchar(200)
)
GO

CREATE TABLE dbo.istInsuranceCardRange (
    inscardrange_SysActive bit NOT NULL DEFAULT (1),
    inscardrange_DateFrom datetime,
    inscardrange_DateTo datetime,
    inscardrange_insco_TechId int
)
GO

CREATE TABLE dbo.istToken (
    token_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    token_Name nvarchar(200),
    token_cashrec_UniId int,
    token_inv_UniId int
)
GO

CREATE TABLE dbo.istTokenDetail (
    tokendet_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    tokendet_token_UniId int,
    tokendet_office_TechId int,
    tokendet_Number nvarchar(50),
    tokendet_Code nvarchar(50),
    tokendet_Sheet int,
    tokendet_Validity datetime,
    tokendet_ReservationNumber nvarchar(50),
    tokendet_tokenstat_UniId int,
    tokendet_Comment nvarchar(500),
    tokendet_PayDate datetime,
    tokendet_Price decimal(12,2)
)
GO

CREATE TABLE dbo.istInvoice (
    inv_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    inv_invtype_UniId int,
    inv_paymode_UniId int,
    inv_curr_UniId int,
    inv_office_UniId int,
    inv_center_UniId int,
    inv_user_UniId int,
    inv_client_UniId int,
    inv_res_TechId int,
    inv_inv_UniId_Storno int,
    inv_inv_UniId_Correction int,
    inv_inv_UniId_Advance int,
    inv_country_UniId int,
    inv_Number nvarchar(200),
    inv_Name nvarchar(200),
    inv_PostCode nvarchar(200),
    inv_City nvarchar(200),
    inv_Address nvarchar(200),
    inv_MakeOutDate datetime,
    inv_FulFilmentDate datetime,
    inv_DeadlineDate datetime,
    inv_PaymentDate datetime,
    inv_TripDateFrom datetime,
    inv_TripDateTo datetime,
    inv_Price decimal(12,2),
    inv_PriceHUF decimal(12,2),
    inv_CurrRateFulFill decimal(12,2),
    inv_CurrRatePayment decimal(12,2),
    inv_CommentHeader nvarchar(200),
    inv_CommentFooter nvarchar(200),
    inv_Printed bit NOT NULL DEFAULT (0),
    inv_PrintCount int,
    inv_Package bit NOT NULL DEFAULT (0),
    inv_StornoDate datetime,
    inv_Delivered bit NOT NULL DEFAULT (0),
    inv_DeliveredDate datetime,
    inv_ContractPrice decimal(12,2),
    inv_PositionNumber nvarchar(200),
    inv_Generated bit NOT NULL DEFAULT (0),
    inv_ReportFile nvarchar(200),
    inv_Premium bit NOT NULL DEFAULT (0),
    inv_lang_UniId int,
    inv_client_UniId_Agent int,
    inv_VATClosed bit NOT NULL DEFAULT (0),
    inv_VATDate datetime,
    inv_ReservationNumber nvarchar(200),
    inv_PremiumInvoiceReceived bit NOT NULL DEFAULT (0),
    inv_Report image,
    inv_ts image,
    inv_AdvanceSum decimal(12,2),
    inv_Discount decimal(12,2),
    inv_Exported bit NOT NULL DEFAULT (0),
    inv_bankacc_UniId int,
    inv_Penalty bit NOT NULL DEFAULT (0),
    inv_GrossMargin decimal(12,2),
    inv_CreditedDate datetime,
    inv_Country nvarchar(200),
    inv_res_UniId int
)
GO

CREATE TABLE dbo.istSupplier (
    supp_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    supp_supptype_UniId int,
    supp_paymode_UniId int,
    supp_curr_UniId int,
    supp_office_UniId int,
    supp_user_UniId int,
    supp_client_UniId int,
    supp_res_TechId int,
    supp_supp_UniId_Storno int,
    supp_Number varchar(13),
    supp_OriginalNumber varchar(50),
    supp_Name varchar(100),
    supp_PostCode varchar(5),
    supp_City varchar(50),
    supp_Address varchar(100),
    supp_country_UniId int,
    supp_MakeOutDate datetime,
    supp_OriginalMakeOutDate datetime,
    supp_FulFilmentDate datetime,
    supp_DeadlineDate datetime,
    supp_PaymentDate datetime,
    supp_TripDateFrom datetime,
    supp_TripDateTo datetime,
    supp_Price decimal(12,2),
    supp_PriceHUF decimal(12,2),
    supp_CurrRateFulFill decimal(12,2),
    supp_CurrRatePayment decimal(12,2),
    supp_CommentHeader varchar(200),
    supp_OriginalInvoicePdfFileName varchar(200),
    supp_Package bit NOT NULL DEFAULT (0),
    supp_StornoDate datetime,
    supp_Delivered bit NOT NULL DEFAULT (0),
    supp_DeliveredDate datetime,
    supp_PositionNumber varchar(30),
    supp_Generated bit NOT NULL DEFAULT (0),
    supp_Premium bit NOT NULL DEFAULT (0),
    supp_VATClosed bit NOT NULL DEFAULT (0),
    supp_office_TechId_Cost int,
    supp_Verified bit NOT NULL DEFAULT (0),
    supp_pretence_UniId int,
    supp_Detailed bit NOT NULL DEFAULT (0),
    supp_VAT_UniId int,
    supp_NetPrice decimal(12,2),
    supp_VATPrice decimal(12,2),
    supp_PremiumPrice decimal(12,2),
    supp_confirmed_user_TechId int,
    supp_ConfirmedDate datetime,
    supp_VATDate datetime,
    supp_ContractPrice decimal(12,2),
    supp_MainPassanger varchar(150),
    supp_CustomerName varchar(100),
    supp_CustomerPostCode varchar(5),
    supp_CustomerCity varchar(50),
    supp_CustomerAddress varchar(100),
    supp_CustomerCountry_UniId int,
    supp_Penalty bit NOT NULL DEFAULT (0),
    supp_fp_UniId bit NOT NULL DEFAULT (0),
    supp_center_UniId int
)
GO

CREATE TABLE dbo.istReservation (
    res_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    res_TechId int,
    res_SysActive bit NOT NULL DEFAULT (1),
    res_client_TechId_TourOperator int,
    res_client_TechId_Sales int,
    res_user_TechId int,
    res_office_TechId int,
    res_curr_UniId int,
    res_client_TechId int,
    res_resstat_UniId int,
    res_restype_UniId int,
    res_program_UniId int,
    res_catalog_UniId int,
    res_transtype_UniId int,
    res_Number nvarchar(200),
    res_NumberSales nvarchar(200),
    res_PositionNumber nvarchar(200),
    res_DateFrom datetime,
    res_DateTo datetime,
    res_BookingDate datetime,
    res_ConditionalDate datetime,
    res_DeadlineDate datetime,
    res_Adult tinyint,
    res_Child tinyint,
    res_Infant tinyint,
    res_Comment nvarchar(200),
    res_Price decimal(12,2),
    res_Margin decimal(12,2),
    res_Brokerage decimal(12,2),
    res_Discount decimal(12,2),
    res_ContractPrinted bit NOT NULL DEFAULT (0),
    res_VoucherPrinted bit NOT NULL DEFAULT (0),
    res_OrderFormPrinted bit NOT NULL DEFAULT (0),
    res_TravCondPrinted bit NOT NULL DEFAULT (0),
    res_TravelTicketPrinted bit NOT NULL DEFAULT (0),
    res_ClientName nvarchar(200),
    res_ClientPostCode nvarchar(200),
    res_ClientCity nvarchar(200),
    res_ClientAddress nvarchar(200),
    res_ClientCountry_UniId int,
    res_ClientPhone nvarchar(200),
    res_ClientMobile nvarchar(200),
    res_ClientFax nvarchar(200),
    res_ClientMail nvarchar(200),
    res_Program nvarchar(200),
    res_ConfirmationPrinted bit NOT NULL DEFAULT (0),
    res_SubNumber nvarchar(200),
    res_admin_TechId int,
    res_orgstatus_UniId int,
    res_Several bit NOT NULL DEFAULT (0),
    res_Accomodation nvarchar(200),
    res_ResellerAgent bit NOT NULL DEFAULT (0),
    res_ResellerConsignee bit NOT NULL DEFAULT (0),
    res_media_UniId int,
    res_StornoInsurance bit NOT NULL DEFAULT (0),
    res_OnlyTransport bit NOT NULL DEFAULT (0),
    res_client_TechIdServiceSupplier int,
    res_StornoDate datetime,
    res_RowState int,
    res_region_UniId int,
    res_Client nvarchar(200),
    res_Paid nvarchar(200),
    res_PaidValuta nvarchar(200),
    res_Payable nvarchar(200),
    res_Penalty nvarchar(200),
    res_PenaltyValuta nvarchar(200)
)
GO

CREATE TABLE dbo.istReportCategory (
    repcat_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    repcat_Name nvarchar(100)
)
GO

CREATE TABLE dbo.istReport (
    rep_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    rep_repcat_UniId int,
    rep_rule_UniId int NOT NULL DEFAULT (0),
    rep_Name nvarchar(100),
    rep_Desc nvarchar(500),
    rep_ReportFileName nvarchar(100),
    rep_ReportDSName nvarchar(100)
)
GO

CREATE TABLE dbo.istReportTable (
    reptab_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    reptab_rep_UniId int,
    reptab_TableName nvarchar(100),
    reptab_Query nvarchar(max)
)
GO

CREATE TABLE dbo.istReportTableFilter (
    reptabfil_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    reptabfil_reptab_UniId int,
    reptabfil_Name nvarchar(100),
    reptabfil_DatabaseField nvarchar(100),
    reptabfil_ControlType int,
    reptabfil_Type int NOT NULL DEFAULT (1),
    reptabfil_Sort int NOT NULL DEFAULT (0),
    reptabfil_Required bit NOT NULL DEFAULT (0),
    reptabfil_Relation bit NOT NULL DEFAULT (0),
    reptabfil_DropDown bit NOT NULL DEFAULT (0),
    reptabfil_IsInterval bit NOT NULL DEFAULT (0),
    reptabfil_DateFormat int NOT NULL DEFAULT (0),
    reptabfil_MinValue int NOT NULL DEFAULT (0),
    reptabfil_MaxValue int NOT NULL DEFAULT (0),
    reptabfil_QueryForCombobox nvarchar(max) NOT NULL DEFAULT (''),
    reptabfil_DisplayMember nvarchar(100) NOT NULL DEFAULT (''),
    reptabfil_ValueMember nvarchar(100) NOT NULL DEFAULT ('')
)
GO

CREATE TABLE dbo.istReportParameters (
    repparam_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    repparam_rep_UniId int,
    repparam_Name nvarchar(100),
    repparam_Function nvarchar(max)
)
GO

CREATE TABLE dbo.istReportFunctionParameters (
    repfuncparam_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    repfuncparam_repparam_UniId int,
    repfuncparam_reptabfil_UniId int,
    repfuncparam_Name nvarchar(100)
)
GO

CREATE TABLE dbo.istUserReport (
    userrep_UniId int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    userrep_user_TechId int,
    userrep_rep_UniId int
)
GO
