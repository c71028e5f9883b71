-- 120_procedures.sql: the stored procedures that the main program's DataAdapters call, written as the
-- Visual Studio DataAdapter wizard writes them: Select returns the columns of the adapter's TableMapping
-- (joined ones included), Insert returns the new row, Update/Delete work by the @Original_ key.
-- A versioned table (x_TechId, x_SysActive) keeps its rows: Delete clears x_SysActive; Select shows the live rows.

-- LoginForm: LoginSP <SHA-1 of the login>, <SHA-1 of the password>, <office TechId> (both hashes over the
-- UTF-16LE text). Returns the user's user_UniId; -3 when the user may work only in the hours of the duty
-- roster and now is outside them; 0 when refused. A user logs in at the own office, at the office of a
-- current transfer, or anywhere with user_AllOffice.
CREATE PROCEDURE dbo.LoginSP
(
    @Login varbinary(50),
    @Password varbinary(50),
    @office_TechId int = 0
)
AS
DECLARE @UniId int, @TechId int, @WorkTimeOnly bit, @Now datetime, @OnDuty int
SET @Now = GETDATE()
SELECT TOP 1 @UniId = user_UniId, @TechId = user_TechId, @WorkTimeOnly = user_WorkTimeOnly
FROM istUser
WHERE user_SysActive = 1 AND user_Login = @Login AND user_Password = @Password
  AND (user_AllOffice = 1 OR user_office_TechId = @office_TechId
       OR (user_changeoffice_TechId = @office_TechId
           AND (user_ChangeDateFrom IS NULL OR user_ChangeDateFrom <= @Now)
           AND (user_ChangeDateTo IS NULL OR @Now < DATEADD(day, 1, user_ChangeDateTo))))
ORDER BY user_UniId DESC
IF @UniId IS NULL
BEGIN
    SELECT 0
    RETURN
END
SELECT @OnDuty = COUNT(*) FROM istTimeTable
    WHERE timetab_SysActive = 1 AND timetab_PrePost = 0 AND timetab_user_TechId = @TechId
      AND ((timetab_StartTime1 <= @Now AND @Now <= timetab_EndTime1)
        OR (timetab_StartTime2 <= @Now AND @Now <= timetab_EndTime2)
        OR (timetab_StartTime3 <= @Now AND @Now <= timetab_EndTime3)
        OR (timetab_StartTime4 <= @Now AND @Now <= timetab_EndTime4)
        OR (timetab_StartTime5 <= @Now AND @Now <= timetab_EndTime5)
        OR (timetab_StartTime6 <= @Now AND @Now <= timetab_EndTime6)
        OR (timetab_StartTime7 <= @Now AND @Now <= timetab_EndTime7))
IF @WorkTimeOnly = 1 AND @OnDuty = 0
BEGIN
    SELECT -3
    RETURN
END
SELECT @UniId
GO

CREATE PROCEDURE dbo.istCenterSP_Select
AS
SELECT istCenter.center_UniId, istCenter.center_TechId, istCenter.center_SysActive, istCenter.center_MiteNia_UniId, istCenter.center_Name, istCenter.center_ShortName, istCenter.center_PostCode, istCenter.center_City, istCenter.center_Address, istCenter.center_Country, istCenter.center_BillPostCode, istCenter.center_BillCity, istCenter.center_BillAddress, istCenter.center_Telephone, istCenter.center_Fax, istCenter.center_Email, istCenter.center_Web, istCenter.center_TaxNumber, istCenter.center_EUTaxNumber, istCenter.center_Licence, istCenter.center_Date, istCenter.center_InvoiceCopy, istCenter.center_InvoiceDeadLine, istCenter.center_GeneralProfit, istCenter.center_ModifyFee, istCenter.center_CancelFee, istCenter.center_StornoFee, istCenter.center_StornoNone, istCenter.center_StornoInc, istCenter.center_StornoAdd, istCenter.center_StornoDateFrom, istCenter.center_Proforma, istCenter.center_CurrencyEnabled, istCenter.center_ReceiptRequired, istCenter.center_DetailedInvoice, istCenter.center_ShowPaymentInvoice, istCenter.center_ShowMite, istCenter.center_StornoFullFillToday, istCenter.center_defaultcurrency_UniId, istCenter.center_bookkeeper_UniId, istCenter.center_QUALARAFilePath, istCenter.center_NUraIP, istCenter.center_NALogin, istCenter.center_NAPassword, istCenter.center_MiteNiaSQLLogin, istCenter.center_MiteNiaSQLPassword, istCenter.center_FinancialClose, istCenter.center_CompanyLogo, istCenter.center_Lock, istCenter.center_VersionMajor, istCenter.center_VersionMinor, istCenter.center_VersionBuild, istCenter.center_PdfFilesPath, istCenter.center_BookKeepingMarkDelivered, istCenter.center_UsePartnerBookingCode, istCenter.center_trag_UniId, istCenter.center_InvoiceAdvance, istCenter.center_InvoicePaymentrequest, istCenter.center_InvoiceOppress, istCenter.center_InvoiceNumberYearly, istCenter.center_CashReceiptNumberYearly, istCenter.center_FinancialCloseDate, istCenter.center_InvoiceMargin, istCenter.center_ClientCodeIsNumber, istCenter.center_DefaultSupplierCurrency_UniId, istCenter.center_ReservationDeadline, istCenter.center_ReservationConditional, istCenter.center_ReservationMaxLength, istCenter.center_InvoiceCheckFulFilment, istCenter.center_GenerateInvoice, istCenter.center_GenerateDays, istCenter.center_Ticket, istCenter.center_Voucher, istCenter.center_InvoiceWithoutInsurance, istCenter.center_DetailedAdvanceInvoice, istCenter.center_InvoiceRequired, istCenter.center_UniqueOrder, istCenter.center_UniqueOrderForm, istCenter.center_UniqueVoucher, istCenter.center_UniqueConfirmation, istCenter.center_UniqueRequest, istCenter.center_CashReceiptandInvoice, istCenter.center_InvoiceandCashReceipt, istCenter.center_ManualCashRegister, istCenter.center_CheckonInvoice, istCenter.center_PackageWithGeneralProfit, istCenter.center_NonPackageWithGeneralProfit, istCenter.center_PackageDiscount, istCenter.center_PaySupplierAfterConfirmed, istCenter.center_CurrencyRateImport, istCenter.center_ReservationStornoInvoiceAdvance, istCenter.center_ReservationStornoInvoice, istCenter.center_GenerateAdvanceInvoice, istCenter.center_ModulesCode, istCenter.center_EventLogMonth, istCenter.center_tokeninvtype_UniId, istCenter.center_StornoAddReq, istCenter.center_DutyNumber, istCenter.center_Collateral, istCenter.center_ProxyHost, istCenter.center_ProxyPort, istCenter.center_ProxyLogin, istCenter.center_ProxyPassword, istCenter.center_FlightTicketImport, istCenter.center_UpdateDir, istCenter.center_TokenCode, istCenter.center_IndividualCatalogCode, istCenter.center_ReservationRetro, istCenter.center_InvoiceClientTransfer, istCenter.center_StornoInvoiceOnResMod, istCenter.center_PaymentDeadlineText, istCenter.center_InsuranceInvoiceCopy, istCenter.center_MediaOnReports, istCenter.center_FlightTicketInvoicing, istCenter.center_StornoDays, istCenter.center_PaqReqUseContractPrice, istCenter.center_StornoMustPrint, istCenter.center_TopMargin, istCenter.center_BottomMargin, istCenter.center_LeftMargin, istCenter.center_RightMargin, istCenter.center_VoucherDouble, istCenter.center_InvoiceInHeader, istCenter.center_inv_PriceIsZero, istCenter.center_XAirplusTextOnInvoice, istCenter.center_VATDetailVisible, istCenter.center_TransDayDiff, istCenter.center_FTinvoiceNumber, istCenter.center_FTinvoicePassanger, istCenter.center_FTinvoiceRealizeService, istCenter.center_FTinvoicePretence, istCenter.center_FTinvoiceAsk, istCenter.center_FTRegFeeToPrice, istCenter.center_FTRegFeeToTAX, istCenter.center_FTRegFeeSeparate, istCenter.center_ftpricerealserv_TechId, istCenter.center_fttaxrealserv_TechId, istCenter.center_ftregfeerealserv_TechId, istCenter.center_fthandlingfeerealserv_TechId, istCenter.center_ServiceCommentOnContract, istCenter.center_CheckSupplierNumber, istCenter.center_Accompic_Url, istCenter.center_PaypromptTextOnReservation, istCenter.center_GenerateInvoiceWithBrokerage, istCenter.center_tokenstat_UniId_OnInvoice, istCenter.center_tokenstat_UniId_OnReceipt, istCenter.center_FTInvoiceRoute, istCenter.center_FTInvoiceComment, istCenter.center_ftdiscountrealserv_TechId, istCenter.center_FTDiscountToPrice, istCenter.center_FTDiscountSeparate, istCenter.center_UseCorrectionInvoice, istCenter.center_Default_realserv_TechId, istCenter.center_DefaultFT_office_TechId, istCenter.center_ReservationMustInsured, istCenter.center_fprealserv_TechId, istCenter.center_DefaultBSPPretence_UniId, istCenter.center_SMTPHost, istCenter.center_SMTPPort, istCenter.center_SMTPUser, istCenter.center_SMTPPassword, istCenter.center_AtlasDaily, istCenter.center_AtlasMonthly, istCenter.center_AtlasEmail, istCenter.center_AtlasSubject, istCenter.center_InsuranceSending, istCenter.center_AtlasFrom, istCenter.center_user_TechId_Colombus, istCenter.center_office_TechId_Colombus, istCenter.center_ColombusFolder, istCenter.center_Colombus, istCenter.center_InsuranceInvoicePassengerName, istCenter.center_FPinvoiceRealizeService, istCenter.center_FPinvoiceNumber, istCenter.center_FPinvoicePassanger, istCenter.center_FPinvoiceAirline, istCenter.center_FPinvoiceRoute, istCenter.center_FPinvoiceAsk, istCenter.center_DefaultBSPWithPositionNumberPretence_UniId, istCenter.center_InvoiceMustPrint, istCenter.center_FTInvoiceAirline, istCenter.center_CustomerInteriorBegin, istCenter.center_CustomerExteriorBegin, istCenter.center_AdvanceInteriorBegin, istCenter.center_AdvanceExteriorBegin, istCenter.center_PaymentrequestInteriorBegin, istCenter.center_PaymentrequestExteriorBegin, istCenter.center_OppressInteriorBegin, istCenter.center_OppressExteriorBegin, istCenter.center_IsResdetDateOnVoucher, istCenter.center_RouteToComment, istCenter.center_NorrivikFrom, istCenter.center_NorrivikEmail, istCenter.center_NorrivikSubject, istCenter.center_Logo, istCenter.center_DetailedPaymentrequest
FROM istCenter
WHERE istCenter.center_SysActive = 1
GO

CREATE PROCEDURE dbo.istCenterSP_Update
(
    @center_TechId int,
    @center_SysActive bit,
    @center_MiteNia_UniId int,
    @center_trag_UniId int,
    @center_Name nvarchar(200),
    @center_ShortName nvarchar(50),
    @center_PostCode nvarchar(5),
    @center_City nvarchar(50),
    @center_Address nvarchar(200),
    @center_Country nvarchar(50),
    @center_BillPostCode nvarchar(5),
    @center_BillCity nvarchar(50),
    @center_BillAddress nvarchar(200),
    @center_Telephone nvarchar(30),
    @center_Fax nvarchar(30),
    @center_Email nvarchar(100),
    @center_Web nvarchar(50),
    @center_TaxNumber nvarchar(20),
    @center_EUTaxNumber nvarchar(20),
    @center_Licence nvarchar(20),
    @center_Date datetime,
    @center_InvoiceCopy int,
    @center_InvoiceDeadLine int,
    @center_GeneralProfit decimal(5,2),
    @center_ModifyFee decimal(12,2),
    @center_CancelFee decimal(12,2),
    @center_StornoFee decimal(5,2),
    @center_StornoNone bit,
    @center_StornoInc bit,
    @center_StornoAdd bit,
    @center_StornoDateFrom datetime,
    @center_CurrencyEnabled bit,
    @center_ReceiptRequired bit,
    @center_DetailedInvoice bit,
    @center_ShowPaymentInvoice bit,
    @center_ShowMite bit,
    @center_defaultcurrency_UniId int,
    @center_bookkeeper_UniId int,
    @center_QUALARAFilePath nvarchar(200),
    @center_NUraIP nvarchar(200),
    @center_NALogin varbinary(50),
    @center_NAPassword varbinary(50),
    @center_FinancialClose bit,
    @center_CompanyLogo image,
    @center_Lock bit,
    @center_VersionMajor tinyint,
    @center_VersionMinor tinyint,
    @center_VersionBuild tinyint,
    @center_PdfFilesPath nvarchar(200),
    @center_BookKeepingMarkDelivered bit,
    @center_UsePartnerBookingCode bit,
    @center_InvoiceAdvance bit,
    @center_InvoicePaymentrequest bit,
    @center_InvoiceOppress bit,
    @center_InvoiceNumberYearly bit,
    @center_CashReceiptNumberYearly bit,
    @center_FinancialCloseDate datetime,
    @center_InvoiceMargin bit,
    @center_ClientCodeIsNumber bit,
    @center_InvoiceCheckFulFilment bit,
    @center_GenerateInvoice bit,
    @center_GenerateDays tinyint,
    @center_Ticket bit,
    @center_Voucher bit,
    @center_InvoiceWithoutInsurance bit,
    @center_DetailedAdvanceInvoice bit,
    @center_InvoiceRequired bit,
    @center_UniqueOrder bit,
    @center_UniqueOrderForm bit,
    @center_UniqueVoucher bit,
    @center_UniqueConfirmation bit,
    @center_UniqueRequest bit,
    @center_DefaultSupplierCurrency_UniId int,
    @center_ReservationDeadline int,
    @center_ReservationConditional int,
    @center_ReservationMaxLength int,
    @center_CashReceiptandInvoice bit,
    @center_InvoiceandCashReceipt bit,
    @center_ManualCashRegister bit,
    @center_CheckonInvoice bit,
    @center_PackageWithGeneralProfit bit,
    @center_NonPackageWithGeneralProfit bit,
    @center_PackageDiscount tinyint,
    @center_PaySupplierAfterConfirmed bit,
    @center_CurrencyRateImport bit,
    @center_ReservationStornoInvoiceAdvance bit,
    @center_ReservationStornoInvoice bit,
    @center_GenerateAdvanceInvoice bit,
    @center_ModulesCode int,
    @center_EventLogMonth tinyint,
    @center_tokeninvtype_UniId tinyint,
    @center_StornoAddReq bit,
    @center_DutyNumber nvarchar(50),
    @center_Collateral nvarchar(50),
    @center_ProxyHost nvarchar(50),
    @center_ProxyPort int,
    @center_ProxyLogin nvarchar(50),
    @center_ProxyPassword nvarchar(50),
    @center_FlightTicketImport bit,
    @center_UpdateDir nvarchar(200),
    @center_TokenCode bit,
    @center_IndividualCatalogCode nvarchar(10),
    @center_ReservationRetro bit,
    @center_InvoiceClientTransfer bit,
    @center_StornoInvoiceOnResMod bit,
    @center_PaymentDeadlineText nvarchar(500),
    @center_InsuranceInvoiceCopy int,
    @center_MediaOnReports bit,
    @center_FlightTicketInvoicing bit,
    @center_StornoDays tinyint,
    @center_PaqReqUseContractPrice bit,
    @center_StornoMustPrint bit,
    @center_TopMargin int,
    @center_BottomMargin int,
    @center_LeftMargin int,
    @center_RightMargin int,
    @center_VoucherDouble bit,
    @center_TransDayDiff int,
    @center_FTinvoiceNumber bit,
    @center_FTinvoicePassanger bit,
    @center_FTinvoiceRealizeService bit,
    @center_FTinvoicePretence bit,
    @center_FTinvoiceAsk bit,
    @center_FTRegFeeToPrice bit,
    @center_FTRegFeeToTAX bit,
    @center_FTRegFeeSeparate bit,
    @center_ftpricerealserv_TechId int,
    @center_fttaxrealserv_TechId int,
    @center_ftregfeerealserv_TechId int,
    @center_fthandlingfeerealserv_TechId int,
    @center_InvoiceInHeader bit,
    @center_ServiceCommentOnContract bit,
    @center_CheckSupplierNumber bit,
    @center_Accompic_Url nvarchar(500),
    @center_PaypromptTextOnReservation bit,
    @center_inv_PriceIsZero bit,
    @center_GenerateInvoiceWithBrokerage bit,
    @center_tokenstat_UniId_OnInvoice int,
    @center_tokenstat_UniId_OnReceipt int,
    @center_FTInvoiceRoute bit,
    @center_FTInvoiceComment bit,
    @center_ftdiscountrealserv_TechId int,
    @center_FTDiscountToPrice bit,
    @center_FTDiscountSeparate bit,
    @center_UseCorrectionInvoice bit,
    @center_Default_realserv_TechId int,
    @center_DefaultFT_office_TechId int,
    @center_ReservationMustInsured bit,
    @center_fprealserv_TechId int,
    @center_DefaultBSPPretence_UniId int,
    @center_InsuranceSending bit,
    @center_AtlasDaily bit,
    @center_AtlasMonthly bit,
    @center_AtlasEmail nvarchar(50),
    @center_AtlasSubject nvarchar(200),
    @center_SMTPHost nvarchar(50),
    @center_SMTPPort int,
    @center_SMTPUser nvarchar(20),
    @center_SMTPPassword nvarchar(20),
    @center_AtlasFrom nvarchar(50),
    @center_user_TechId_Colombus int,
    @center_office_TechId_Colombus int,
    @center_ColombusFolder nvarchar(250),
    @center_Colombus bit,
    @center_InsuranceInvoicePassengerName bit,
    @center_FPinvoiceRealizeService bit,
    @center_FPinvoiceNumber bit,
    @center_FPinvoicePassanger bit,
    @center_FPinvoiceAirline bit,
    @center_FPinvoiceRoute bit,
    @center_FPinvoiceAsk bit,
    @center_DefaultBSPWithPositionNumberPretence_UniId int,
    @center_InvoiceMustPrint bit,
    @center_FTInvoiceAirline bit,
    @center_CustomerInteriorBegin int,
    @center_CustomerExteriorBegin int,
    @center_AdvanceInteriorBegin int,
    @center_AdvanceExteriorBegin int,
    @center_PaymentrequestInteriorBegin int,
    @center_PaymentrequestExteriorBegin int,
    @center_OppressInteriorBegin int,
    @center_OppressExteriorBegin int,
    @center_IsResdetDateOnVoucher bit,
    @center_XAirplusTextOnInvoice ntext,
    @center_RouteToComment bit,
    @center_NorrivikFrom nvarchar(50),
    @center_NorrivikEmail nvarchar(50),
    @center_NorrivikSubject nvarchar(200),
    @center_VATDetailVisible bit,
    @Original_center_UniId int,
    @center_UniId int = NULL
)
AS
UPDATE istCenter
SET center_TechId = @center_TechId,
    center_SysActive = ISNULL(@center_SysActive, 1),
    center_MiteNia_UniId = @center_MiteNia_UniId,
    center_trag_UniId = @center_trag_UniId,
    center_Name = @center_Name,
    center_ShortName = @center_ShortName,
    center_PostCode = @center_PostCode,
    center_City = @center_City,
    center_Address = @center_Address,
    center_Country = @center_Country,
    center_BillPostCode = @center_BillPostCode,
    center_BillCity = @center_BillCity,
    center_BillAddress = @center_BillAddress,
    center_Telephone = @center_Telephone,
    center_Fax = @center_Fax,
    center_Email = @center_Email,
    center_Web = @center_Web,
    center_TaxNumber = @center_TaxNumber,
    center_EUTaxNumber = @center_EUTaxNumber,
    center_Licence = @center_Licence,
    center_Date = @center_Date,
    center_InvoiceCopy = @center_InvoiceCopy,
    center_InvoiceDeadLine = @center_InvoiceDeadLine,
    center_GeneralProfit = @center_GeneralProfit,
    center_ModifyFee = @center_ModifyFee,
    center_CancelFee = @center_CancelFee,
    center_StornoFee = @center_StornoFee,
    center_StornoNone = ISNULL(@center_StornoNone, 0),
    center_StornoInc = ISNULL(@center_StornoInc, 0),
    center_StornoAdd = ISNULL(@center_StornoAdd, 0),
    center_StornoDateFrom = @center_StornoDateFrom,
    center_CurrencyEnabled = ISNULL(@center_CurrencyEnabled, 0),
    center_ReceiptRequired = ISNULL(@center_ReceiptRequired, 0),
    center_DetailedInvoice = ISNULL(@center_DetailedInvoice, 0),
    center_ShowPaymentInvoice = ISNULL(@center_ShowPaymentInvoice, 0),
    center_ShowMite = ISNULL(@center_ShowMite, 0),
    center_defaultcurrency_UniId = @center_defaultcurrency_UniId,
    center_bookkeeper_UniId = @center_bookkeeper_UniId,
    center_QUALARAFilePath = @center_QUALARAFilePath,
    center_NUraIP = @center_NUraIP,
    center_NALogin = @center_NALogin,
    center_NAPassword = @center_NAPassword,
    center_FinancialClose = ISNULL(@center_FinancialClose, 0),
    center_CompanyLogo = @center_CompanyLogo,
    center_Lock = ISNULL(@center_Lock, 0),
    center_VersionMajor = @center_VersionMajor,
    center_VersionMinor = @center_VersionMinor,
    center_VersionBuild = @center_VersionBuild,
    center_PdfFilesPath = @center_PdfFilesPath,
    center_BookKeepingMarkDelivered = ISNULL(@center_BookKeepingMarkDelivered, 0),
    center_UsePartnerBookingCode = ISNULL(@center_UsePartnerBookingCode, 0),
    center_InvoiceAdvance = ISNULL(@center_InvoiceAdvance, 0),
    center_InvoicePaymentrequest = ISNULL(@center_InvoicePaymentrequest, 0),
    center_InvoiceOppress = ISNULL(@center_InvoiceOppress, 0),
    center_InvoiceNumberYearly = ISNULL(@center_InvoiceNumberYearly, 0),
    center_CashReceiptNumberYearly = ISNULL(@center_CashReceiptNumberYearly, 0),
    center_FinancialCloseDate = @center_FinancialCloseDate,
    center_InvoiceMargin = ISNULL(@center_InvoiceMargin, 0),
    center_ClientCodeIsNumber = ISNULL(@center_ClientCodeIsNumber, 0),
    center_InvoiceCheckFulFilment = ISNULL(@center_InvoiceCheckFulFilment, 0),
    center_GenerateInvoice = ISNULL(@center_GenerateInvoice, 0),
    center_GenerateDays = @center_GenerateDays,
    center_Ticket = ISNULL(@center_Ticket, 0),
    center_Voucher = ISNULL(@center_Voucher, 0),
    center_InvoiceWithoutInsurance = ISNULL(@center_InvoiceWithoutInsurance, 0),
    center_DetailedAdvanceInvoice = ISNULL(@center_DetailedAdvanceInvoice, 0),
    center_InvoiceRequired = ISNULL(@center_InvoiceRequired, 0),
    center_UniqueOrder = ISNULL(@center_UniqueOrder, 0),
    center_UniqueOrderForm = ISNULL(@center_UniqueOrderForm, 0),
    center_UniqueVoucher = ISNULL(@center_UniqueVoucher, 0),
    center_UniqueConfirmation = ISNULL(@center_UniqueConfirmation, 0),
    center_UniqueRequest = ISNULL(@center_UniqueRequest, 0),
    center_DefaultSupplierCurrency_UniId = @center_DefaultSupplierCurrency_UniId,
    center_ReservationDeadline = @center_ReservationDeadline,
    center_ReservationConditional = @center_ReservationConditional,
    center_ReservationMaxLength = @center_ReservationMaxLength,
    center_CashReceiptandInvoice = ISNULL(@center_CashReceiptandInvoice, 0),
    center_InvoiceandCashReceipt = ISNULL(@center_InvoiceandCashReceipt, 0),
    center_ManualCashRegister = ISNULL(@center_ManualCashRegister, 0),
    center_CheckonInvoice = ISNULL(@center_CheckonInvoice, 0),
    center_PackageWithGeneralProfit = ISNULL(@center_PackageWithGeneralProfit, 0),
    center_NonPackageWithGeneralProfit = ISNULL(@center_NonPackageWithGeneralProfit, 0),
    center_PackageDiscount = @center_PackageDiscount,
    center_PaySupplierAfterConfirmed = ISNULL(@center_PaySupplierAfterConfirmed, 0),
    center_CurrencyRateImport = ISNULL(@center_CurrencyRateImport, 0),
    center_ReservationStornoInvoiceAdvance = ISNULL(@center_ReservationStornoInvoiceAdvance, 0),
    center_ReservationStornoInvoice = ISNULL(@center_ReservationStornoInvoice, 0),
    center_GenerateAdvanceInvoice = ISNULL(@center_GenerateAdvanceInvoice, 0),
    center_ModulesCode = @center_ModulesCode,
    center_EventLogMonth = @center_EventLogMonth,
    center_tokeninvtype_UniId = @center_tokeninvtype_UniId,
    center_StornoAddReq = ISNULL(@center_StornoAddReq, 0),
    center_DutyNumber = @center_DutyNumber,
    center_Collateral = @center_Collateral,
    center_ProxyHost = @center_ProxyHost,
    center_ProxyPort = @center_ProxyPort,
    center_ProxyLogin = @center_ProxyLogin,
    center_ProxyPassword = @center_ProxyPassword,
    center_FlightTicketImport = ISNULL(@center_FlightTicketImport, 0),
    center_UpdateDir = @center_UpdateDir,
    center_TokenCode = ISNULL(@center_TokenCode, 0),
    center_IndividualCatalogCode = @center_IndividualCatalogCode,
    center_ReservationRetro = ISNULL(@center_ReservationRetro, 0),
    center_InvoiceClientTransfer = ISNULL(@center_InvoiceClientTransfer, 0),
    center_StornoInvoiceOnResMod = ISNULL(@center_StornoInvoiceOnResMod, 0),
    center_PaymentDeadlineText = @center_PaymentDeadlineText,
    center_InsuranceInvoiceCopy = @center_InsuranceInvoiceCopy,
    center_MediaOnReports = ISNULL(@center_MediaOnReports, 0),
    center_FlightTicketInvoicing = ISNULL(@center_FlightTicketInvoicing, 0),
    center_StornoDays = @center_StornoDays,
    center_PaqReqUseContractPrice = ISNULL(@center_PaqReqUseContractPrice, 0),
    center_StornoMustPrint = ISNULL(@center_StornoMustPrint, 0),
    center_TopMargin = @center_TopMargin,
    center_BottomMargin = @center_BottomMargin,
    center_LeftMargin = @center_LeftMargin,
    center_RightMargin = @center_RightMargin,
    center_VoucherDouble = ISNULL(@center_VoucherDouble, 0),
    center_TransDayDiff = @center_TransDayDiff,
    center_FTinvoiceNumber = ISNULL(@center_FTinvoiceNumber, 0),
    center_FTinvoicePassanger = ISNULL(@center_FTinvoicePassanger, 0),
    center_FTinvoiceRealizeService = ISNULL(@center_FTinvoiceRealizeService, 0),
    center_FTinvoicePretence = ISNULL(@center_FTinvoicePretence, 0),
    center_FTinvoiceAsk = ISNULL(@center_FTinvoiceAsk, 0),
    center_FTRegFeeToPrice = ISNULL(@center_FTRegFeeToPrice, 0),
    center_FTRegFeeToTAX = ISNULL(@center_FTRegFeeToTAX, 0),
    center_FTRegFeeSeparate = ISNULL(@center_FTRegFeeSeparate, 0),
    center_ftpricerealserv_TechId = @center_ftpricerealserv_TechId,
    center_fttaxrealserv_TechId = @center_fttaxrealserv_TechId,
    center_ftregfeerealserv_TechId = @center_ftregfeerealserv_TechId,
    center_fthandlingfeerealserv_TechId = @center_fthandlingfeerealserv_TechId,
    center_InvoiceInHeader = ISNULL(@center_InvoiceInHeader, 0),
    center_ServiceCommentOnContract = ISNULL(@center_ServiceCommentOnContract, 0),
    center_CheckSupplierNumber = ISNULL(@center_CheckSupplierNumber, 0),
    center_Accompic_Url = @center_Accompic_Url,
    center_PaypromptTextOnReservation = ISNULL(@center_PaypromptTextOnReservation, 0),
    center_inv_PriceIsZero = ISNULL(@center_inv_PriceIsZero, 0),
    center_GenerateInvoiceWithBrokerage = ISNULL(@center_GenerateInvoiceWithBrokerage, 0),
    center_tokenstat_UniId_OnInvoice = @center_tokenstat_UniId_OnInvoice,
    center_tokenstat_UniId_OnReceipt = @center_tokenstat_UniId_OnReceipt,
    center_FTInvoiceRoute = ISNULL(@center_FTInvoiceRoute, 0),
    center_FTInvoiceComment = ISNULL(@center_FTInvoiceComment, 0),
    center_ftdiscountrealserv_TechId = @center_ftdiscountrealserv_TechId,
    center_FTDiscountToPrice = ISNULL(@center_FTDiscountToPrice, 0),
    center_FTDiscountSeparate = ISNULL(@center_FTDiscountSeparate, 0),
    center_UseCorrectionInvoice = ISNULL(@center_UseCorrectionInvoice, 0),
    center_Default_realserv_TechId = @center_Default_realserv_TechId,
    center_DefaultFT_office_TechId = @center_DefaultFT_office_TechId,
    center_ReservationMustInsured = ISNULL(@center_ReservationMustInsured, 0),
    center_fprealserv_TechId = @center_fprealserv_TechId,
    center_DefaultBSPPretence_UniId = @center_DefaultBSPPretence_UniId,
    center_InsuranceSending = ISNULL(@center_InsuranceSending, 0),
    center_AtlasDaily = ISNULL(@center_AtlasDaily, 0),
    center_AtlasMonthly = ISNULL(@center_AtlasMonthly, 0),
    center_AtlasEmail = @center_AtlasEmail,
    center_AtlasSubject = @center_AtlasSubject,
    center_SMTPHost = @center_SMTPHost,
    center_SMTPPort = @center_SMTPPort,
    center_SMTPUser = @center_SMTPUser,
    center_SMTPPassword = @center_SMTPPassword,
    center_AtlasFrom = @center_AtlasFrom,
    center_user_TechId_Colombus = @center_user_TechId_Colombus,
    center_office_TechId_Colombus = @center_office_TechId_Colombus,
    center_ColombusFolder = @center_ColombusFolder,
    center_Colombus = ISNULL(@center_Colombus, 0),
    center_InsuranceInvoicePassengerName = ISNULL(@center_InsuranceInvoicePassengerName, 0),
    center_FPinvoiceRealizeService = ISNULL(@center_FPinvoiceRealizeService, 0),
    center_FPinvoiceNumber = ISNULL(@center_FPinvoiceNumber, 0),
    center_FPinvoicePassanger = ISNULL(@center_FPinvoicePassanger, 0),
    center_FPinvoiceAirline = ISNULL(@center_FPinvoiceAirline, 0),
    center_FPinvoiceRoute = ISNULL(@center_FPinvoiceRoute, 0),
    center_FPinvoiceAsk = ISNULL(@center_FPinvoiceAsk, 0),
    center_DefaultBSPWithPositionNumberPretence_UniId = @center_DefaultBSPWithPositionNumberPretence_UniId,
    center_InvoiceMustPrint = ISNULL(@center_InvoiceMustPrint, 0),
    center_FTInvoiceAirline = ISNULL(@center_FTInvoiceAirline, 0),
    center_CustomerInteriorBegin = @center_CustomerInteriorBegin,
    center_CustomerExteriorBegin = @center_CustomerExteriorBegin,
    center_AdvanceInteriorBegin = @center_AdvanceInteriorBegin,
    center_AdvanceExteriorBegin = @center_AdvanceExteriorBegin,
    center_PaymentrequestInteriorBegin = @center_PaymentrequestInteriorBegin,
    center_PaymentrequestExteriorBegin = @center_PaymentrequestExteriorBegin,
    center_OppressInteriorBegin = @center_OppressInteriorBegin,
    center_OppressExteriorBegin = @center_OppressExteriorBegin,
    center_IsResdetDateOnVoucher = ISNULL(@center_IsResdetDateOnVoucher, 0),
    center_XAirplusTextOnInvoice = @center_XAirplusTextOnInvoice,
    center_RouteToComment = ISNULL(@center_RouteToComment, 0),
    center_NorrivikFrom = @center_NorrivikFrom,
    center_NorrivikEmail = @center_NorrivikEmail,
    center_NorrivikSubject = @center_NorrivikSubject,
    center_VATDetailVisible = ISNULL(@center_VATDetailVisible, 0)
WHERE (center_UniId = @Original_center_UniId);
SELECT istCenter.center_UniId, istCenter.center_TechId, istCenter.center_SysActive, istCenter.center_MiteNia_UniId, istCenter.center_Name, istCenter.center_ShortName, istCenter.center_PostCode, istCenter.center_City, istCenter.center_Address, istCenter.center_Country, istCenter.center_BillPostCode, istCenter.center_BillCity, istCenter.center_BillAddress, istCenter.center_Telephone, istCenter.center_Fax, istCenter.center_Email, istCenter.center_Web, istCenter.center_TaxNumber, istCenter.center_EUTaxNumber, istCenter.center_Licence, istCenter.center_Date, istCenter.center_InvoiceCopy, istCenter.center_InvoiceDeadLine, istCenter.center_GeneralProfit, istCenter.center_ModifyFee, istCenter.center_CancelFee, istCenter.center_StornoFee, istCenter.center_StornoNone, istCenter.center_StornoInc, istCenter.center_StornoAdd, istCenter.center_StornoDateFrom, istCenter.center_Proforma, istCenter.center_CurrencyEnabled, istCenter.center_ReceiptRequired, istCenter.center_DetailedInvoice, istCenter.center_ShowPaymentInvoice, istCenter.center_ShowMite, istCenter.center_StornoFullFillToday, istCenter.center_defaultcurrency_UniId, istCenter.center_bookkeeper_UniId, istCenter.center_QUALARAFilePath, istCenter.center_NUraIP, istCenter.center_NALogin, istCenter.center_NAPassword, istCenter.center_MiteNiaSQLLogin, istCenter.center_MiteNiaSQLPassword, istCenter.center_FinancialClose, istCenter.center_CompanyLogo, istCenter.center_Lock, istCenter.center_VersionMajor, istCenter.center_VersionMinor, istCenter.center_VersionBuild, istCenter.center_PdfFilesPath, istCenter.center_BookKeepingMarkDelivered, istCenter.center_UsePartnerBookingCode, istCenter.center_trag_UniId, istCenter.center_InvoiceAdvance, istCenter.center_InvoicePaymentrequest, istCenter.center_InvoiceOppress, istCenter.center_InvoiceNumberYearly, istCenter.center_CashReceiptNumberYearly, istCenter.center_FinancialCloseDate, istCenter.center_InvoiceMargin, istCenter.center_ClientCodeIsNumber, istCenter.center_DefaultSupplierCurrency_UniId, istCenter.center_ReservationDeadline, istCenter.center_ReservationConditional, istCenter.center_ReservationMaxLength, istCenter.center_InvoiceCheckFulFilment, istCenter.center_GenerateInvoice, istCenter.center_GenerateDays, istCenter.center_Ticket, istCenter.center_Voucher, istCenter.center_InvoiceWithoutInsurance, istCenter.center_DetailedAdvanceInvoice, istCenter.center_InvoiceRequired, istCenter.center_UniqueOrder, istCenter.center_UniqueOrderForm, istCenter.center_UniqueVoucher, istCenter.center_UniqueConfirmation, istCenter.center_UniqueRequest, istCenter.center_CashReceiptandInvoice, istCenter.center_InvoiceandCashReceipt, istCenter.center_ManualCashRegister, istCenter.center_CheckonInvoice, istCenter.center_PackageWithGeneralProfit, istCenter.center_NonPackageWithGeneralProfit, istCenter.center_PackageDiscount, istCenter.center_PaySupplierAfterConfirmed, istCenter.center_CurrencyRateImport, istCenter.center_ReservationStornoInvoiceAdvance, istCenter.center_ReservationStornoInvoice, istCenter.center_GenerateAdvanceInvoice, istCenter.center_ModulesCode, istCenter.center_EventLogMonth, istCenter.center_tokeninvtype_UniId, istCenter.center_StornoAddReq, istCenter.center_DutyNumber, istCenter.center_Collateral, istCenter.center_ProxyHost, istCenter.center_ProxyPort, istCenter.center_ProxyLogin, istCenter.center_ProxyPassword, istCenter.center_FlightTicketImport, istCenter.center_UpdateDir, istCenter.center_TokenCode, istCenter.center_IndividualCatalogCode, istCenter.center_ReservationRetro, istCenter.center_InvoiceClientTransfer, istCenter.center_StornoInvoiceOnResMod, istCenter.center_PaymentDeadlineText, istCenter.center_InsuranceInvoiceCopy, istCenter.center_MediaOnReports, istCenter.center_FlightTicketInvoicing, istCenter.center_StornoDays, istCenter.center_PaqReqUseContractPrice, istCenter.center_StornoMustPrint, istCenter.center_TopMargin, istCenter.center_BottomMargin, istCenter.center_LeftMargin, istCenter.center_RightMargin, istCenter.center_VoucherDouble, istCenter.center_InvoiceInHeader, istCenter.center_inv_PriceIsZero, istCenter.center_XAirplusTextOnInvoice, istCenter.center_VATDetailVisible, istCenter.center_TransDayDiff, istCenter.center_FTinvoiceNumber, istCenter.center_FTinvoicePassanger, istCenter.center_FTinvoiceRealizeService, istCenter.center_FTinvoicePretence, istCenter.center_FTinvoiceAsk, istCenter.center_FTRegFeeToPrice, istCenter.center_FTRegFeeToTAX, istCenter.center_FTRegFeeSeparate, istCenter.center_ftpricerealserv_TechId, istCenter.center_fttaxrealserv_TechId, istCenter.center_ftregfeerealserv_TechId, istCenter.center_fthandlingfeerealserv_TechId, istCenter.center_ServiceCommentOnContract, istCenter.center_CheckSupplierNumber, istCenter.center_Accompic_Url, istCenter.center_PaypromptTextOnReservation, istCenter.center_GenerateInvoiceWithBrokerage, istCenter.center_tokenstat_UniId_OnInvoice, istCenter.center_tokenstat_UniId_OnReceipt, istCenter.center_FTInvoiceRoute, istCenter.center_FTInvoiceComment, istCenter.center_ftdiscountrealserv_TechId, istCenter.center_FTDiscountToPrice, istCenter.center_FTDiscountSeparate, istCenter.center_UseCorrectionInvoice, istCenter.center_Default_realserv_TechId, istCenter.center_DefaultFT_office_TechId, istCenter.center_ReservationMustInsured, istCenter.center_fprealserv_TechId, istCenter.center_DefaultBSPPretence_UniId, istCenter.center_SMTPHost, istCenter.center_SMTPPort, istCenter.center_SMTPUser, istCenter.center_SMTPPassword, istCenter.center_AtlasDaily, istCenter.center_AtlasMonthly, istCenter.center_AtlasEmail, istCenter.center_AtlasSubject, istCenter.center_InsuranceSending, istCenter.center_AtlasFrom, istCenter.center_user_TechId_Colombus, istCenter.center_office_TechId_Colombus, istCenter.center_ColombusFolder, istCenter.center_Colombus, istCenter.center_InsuranceInvoicePassengerName, istCenter.center_FPinvoiceRealizeService, istCenter.center_FPinvoiceNumber, istCenter.center_FPinvoicePassanger, istCenter.center_FPinvoiceAirline, istCenter.center_FPinvoiceRoute, istCenter.center_FPinvoiceAsk, istCenter.center_DefaultBSPWithPositionNumberPretence_UniId, istCenter.center_InvoiceMustPrint, istCenter.center_FTInvoiceAirline, istCenter.center_CustomerInteriorBegin, istCenter.center_CustomerExteriorBegin, istCenter.center_AdvanceInteriorBegin, istCenter.center_AdvanceExteriorBegin, istCenter.center_PaymentrequestInteriorBegin, istCenter.center_PaymentrequestExteriorBegin, istCenter.center_OppressInteriorBegin, istCenter.center_OppressExteriorBegin, istCenter.center_IsResdetDateOnVoucher, istCenter.center_RouteToComment, istCenter.center_NorrivikFrom, istCenter.center_NorrivikEmail, istCenter.center_NorrivikSubject, istCenter.center_Logo, istCenter.center_DetailedPaymentrequest
FROM istCenter
WHERE (istCenter.center_UniId = ISNULL(@center_UniId, @Original_center_UniId))
GO

CREATE PROCEDURE dbo.istBankAccountSP_Select
(
    @bankacc_center_TechId int = NULL
)
AS
SELECT istBankAccount.bankacc_UniId, istBankAccount.bankacc_TechId, istBankAccount.bankacc_SysActive, istBankAccount.bankacc_AccountNumber, istBankAccount.bankacc_BankName, istBankAccount.bankacc_curr_UniId, istBankAccount.bankacc_DateFrom, istBankAccount.bankacc_DateTo, istBankAccount.bankacc_user_TechId, istBankAccount.bankacc_office_TechId, istBankAccount.bankacc_center_TechId, istBankAccount.bankacc_SWIFT, istBankAccount.bankacc_EUAccountNumber, istBankAccount.bankacc_Default
FROM istBankAccount
WHERE istBankAccount.bankacc_SysActive = 1 AND (@bankacc_center_TechId IS NULL OR istBankAccount.bankacc_center_TechId = @bankacc_center_TechId)
ORDER BY istBankAccount.bankacc_BankName
GO

CREATE PROCEDURE dbo.istBankAccountSP_Insert
(
    @bankacc_TechId int,
    @bankacc_SysActive bit,
    @bankacc_AccountNumber nvarchar(50),
    @bankacc_EUAccountNumber nvarchar(50),
    @bankacc_BankName nvarchar(50),
    @bankacc_curr_UniId int,
    @bankacc_DateFrom datetime,
    @bankacc_DateTo datetime,
    @bankacc_user_TechId int,
    @bankacc_office_TechId int,
    @bankacc_center_TechId int,
    @bankacc_SWIFT nvarchar(20),
    @bankacc_Default bit
)
AS
INSERT INTO istBankAccount (bankacc_TechId, bankacc_SysActive, bankacc_AccountNumber, bankacc_EUAccountNumber, bankacc_BankName, bankacc_curr_UniId, bankacc_DateFrom, bankacc_DateTo, bankacc_user_TechId, bankacc_office_TechId, bankacc_center_TechId, bankacc_SWIFT, bankacc_Default)
VALUES (@bankacc_TechId, ISNULL(@bankacc_SysActive, 1), @bankacc_AccountNumber, @bankacc_EUAccountNumber, @bankacc_BankName, @bankacc_curr_UniId, @bankacc_DateFrom, @bankacc_DateTo, @bankacc_user_TechId, @bankacc_office_TechId, @bankacc_center_TechId, @bankacc_SWIFT, ISNULL(@bankacc_Default, 0));
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
IF ISNULL(@bankacc_TechId, 0) = 0
    UPDATE istBankAccount SET bankacc_TechId = bankacc_UniId WHERE bankacc_UniId = @NewId;
SELECT istBankAccount.bankacc_UniId, istBankAccount.bankacc_TechId, istBankAccount.bankacc_SysActive, istBankAccount.bankacc_AccountNumber, istBankAccount.bankacc_BankName, istBankAccount.bankacc_curr_UniId, istBankAccount.bankacc_DateFrom, istBankAccount.bankacc_DateTo, istBankAccount.bankacc_user_TechId, istBankAccount.bankacc_office_TechId, istBankAccount.bankacc_center_TechId, istBankAccount.bankacc_SWIFT, istBankAccount.bankacc_EUAccountNumber, istBankAccount.bankacc_Default
FROM istBankAccount
WHERE (istBankAccount.bankacc_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istBankAccountSP_Update
(
    @bankacc_TechId int,
    @bankacc_SysActive bit,
    @bankacc_AccountNumber nvarchar(50),
    @bankacc_EUAccountNumber nvarchar(50),
    @bankacc_BankName nvarchar(50),
    @bankacc_curr_UniId int,
    @bankacc_DateFrom datetime,
    @bankacc_DateTo datetime,
    @bankacc_user_TechId int,
    @bankacc_office_TechId int,
    @bankacc_center_TechId int,
    @bankacc_SWIFT nvarchar(20),
    @bankacc_Default bit,
    @Original_bankacc_UniId int,
    @bankacc_UniId int = NULL
)
AS
UPDATE istBankAccount
SET bankacc_TechId = @bankacc_TechId,
    bankacc_SysActive = ISNULL(@bankacc_SysActive, 1),
    bankacc_AccountNumber = @bankacc_AccountNumber,
    bankacc_EUAccountNumber = @bankacc_EUAccountNumber,
    bankacc_BankName = @bankacc_BankName,
    bankacc_curr_UniId = @bankacc_curr_UniId,
    bankacc_DateFrom = @bankacc_DateFrom,
    bankacc_DateTo = @bankacc_DateTo,
    bankacc_user_TechId = @bankacc_user_TechId,
    bankacc_office_TechId = @bankacc_office_TechId,
    bankacc_center_TechId = @bankacc_center_TechId,
    bankacc_SWIFT = @bankacc_SWIFT,
    bankacc_Default = ISNULL(@bankacc_Default, 0)
WHERE (bankacc_UniId = @Original_bankacc_UniId);
SELECT istBankAccount.bankacc_UniId, istBankAccount.bankacc_TechId, istBankAccount.bankacc_SysActive, istBankAccount.bankacc_AccountNumber, istBankAccount.bankacc_BankName, istBankAccount.bankacc_curr_UniId, istBankAccount.bankacc_DateFrom, istBankAccount.bankacc_DateTo, istBankAccount.bankacc_user_TechId, istBankAccount.bankacc_office_TechId, istBankAccount.bankacc_center_TechId, istBankAccount.bankacc_SWIFT, istBankAccount.bankacc_EUAccountNumber, istBankAccount.bankacc_Default
FROM istBankAccount
WHERE (istBankAccount.bankacc_UniId = ISNULL(@bankacc_UniId, @Original_bankacc_UniId))
GO

CREATE PROCEDURE dbo.istBankAccountSP_Delete
(
    @Original_bankacc_UniId int
)
AS
UPDATE istBankAccount SET bankacc_SysActive = 0 WHERE (bankacc_UniId = @Original_bankacc_UniId)
GO

-- The office screen's search (DataForm's seek, Globals.GenCmd) passes the name box's text, two characters
-- or more, as @office_Name: the offices whose name starts with it.
CREATE PROCEDURE dbo.istOfficeSP_Select
(
    @office_Name varchar(50) = NULL
)
AS
SELECT istOffice.office_UniId, istOffice.office_TechId, istOffice.office_SysActive, istOffice.office_Name, istOffice.office_center_TechId, istOffice.office_PostCode, istOffice.office_City, istOffice.office_Address, istOffice.office_Telephone, istOffice.office_Fax, istOffice.office_Email, istOffice.office_Contact, istOffice.office_NUCode, istOffice.office_IATA, istOffice.office_Active, istOffice.office_QUALARA_UniId, istOffice.office_trag_UniId, istOffice.office_PCC, istOffice.office_FilterFlightTickets, istOffice.office_DefaultDiscountPercent, istOffice.office_DiscountModifiable, istOffice.office_SmtpHost, istOffice.office_SmtpPort, istOffice.office_SmtpLogin, istOffice.office_SmtpPassword, istOffice.office_SmtpSubject, istOffice.office_SmtpTo, istOffice.office_DefaultPrinterName, istOffice.office_DefaultPrinterTray, istOffice.office_BookkeepingCode, istOffice.office_CanInsuranceFromReservation, istOffice.office_CanCancellationInsurance, istOffice.office_AtlasCode, istOffice.office_NorrivikCode, istOffice.office_Amadeus, istOffice.office_Galileo, istOffice.office_Worldspan
FROM istOffice
WHERE istOffice.office_SysActive = 1
  AND (@office_Name IS NULL OR istOffice.office_Name LIKE @office_Name + '%')
ORDER BY istOffice.office_Name
GO

CREATE PROCEDURE dbo.istOfficeSP_Insert
(
    @office_TechId int,
    @office_SysActive bit,
    @office_center_TechId int,
    @office_Name varchar(50),
    @office_PostCode varchar(5),
    @office_City varchar(50),
    @office_Address varchar(200),
    @office_Telephone varchar(30),
    @office_Fax varchar(30),
    @office_Email varchar(100),
    @office_Contact varchar(100),
    @office_NUCode varchar(5),
    @office_IATA varchar(10),
    @office_Active bit,
    @office_QUALARA_UniId int,
    @office_trag_UniId int,
    @office_PCC varchar(10),
    @office_FilterFlightTickets bit,
    @office_DefaultDiscountPercent int,
    @office_DiscountModifiable bit,
    @office_SmtpHost varchar(50),
    @office_SmtpPort int,
    @office_SmtpLogin varchar(50),
    @office_SmtpPassword varchar(50),
    @office_SmtpSubject varchar(200),
    @office_SmtpTo varchar(100),
    @office_DefaultPrinterName varchar(100),
    @office_DefaultPrinterTray varchar(100),
    @office_BookkeepingCode varchar(5),
    @office_CanInsuranceFromReservation bit,
    @office_CanCancellationInsurance bit,
    @office_AtlasCode varchar(20),
    @office_NorrivikCode varchar(5)
)
AS
INSERT INTO istOffice (office_TechId, office_SysActive, office_center_TechId, office_Name, office_PostCode, office_City, office_Address, office_Telephone, office_Fax, office_Email, office_Contact, office_NUCode, office_IATA, office_Active, office_QUALARA_UniId, office_trag_UniId, office_PCC, office_FilterFlightTickets, office_DefaultDiscountPercent, office_DiscountModifiable, office_SmtpHost, office_SmtpPort, office_SmtpLogin, office_SmtpPassword, office_SmtpSubject, office_SmtpTo, office_DefaultPrinterName, office_DefaultPrinterTray, office_BookkeepingCode, office_CanInsuranceFromReservation, office_CanCancellationInsurance, office_AtlasCode, office_NorrivikCode)
VALUES (@office_TechId, ISNULL(@office_SysActive, 1), @office_center_TechId, @office_Name, @office_PostCode, @office_City, @office_Address, @office_Telephone, @office_Fax, @office_Email, @office_Contact, @office_NUCode, @office_IATA, ISNULL(@office_Active, 0), @office_QUALARA_UniId, @office_trag_UniId, @office_PCC, ISNULL(@office_FilterFlightTickets, 0), @office_DefaultDiscountPercent, ISNULL(@office_DiscountModifiable, 0), @office_SmtpHost, @office_SmtpPort, @office_SmtpLogin, @office_SmtpPassword, @office_SmtpSubject, @office_SmtpTo, @office_DefaultPrinterName, @office_DefaultPrinterTray, @office_BookkeepingCode, ISNULL(@office_CanInsuranceFromReservation, 0), ISNULL(@office_CanCancellationInsurance, 0), @office_AtlasCode, @office_NorrivikCode);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
IF ISNULL(@office_TechId, 0) = 0
    UPDATE istOffice SET office_TechId = office_UniId WHERE office_UniId = @NewId;
SELECT istOffice.office_UniId, istOffice.office_TechId, istOffice.office_SysActive, istOffice.office_Name, istOffice.office_center_TechId, istOffice.office_PostCode, istOffice.office_City, istOffice.office_Address, istOffice.office_Telephone, istOffice.office_Fax, istOffice.office_Email, istOffice.office_Contact, istOffice.office_NUCode, istOffice.office_IATA, istOffice.office_Active, istOffice.office_QUALARA_UniId, istOffice.office_trag_UniId, istOffice.office_PCC, istOffice.office_FilterFlightTickets, istOffice.office_DefaultDiscountPercent, istOffice.office_DiscountModifiable, istOffice.office_SmtpHost, istOffice.office_SmtpPort, istOffice.office_SmtpLogin, istOffice.office_SmtpPassword, istOffice.office_SmtpSubject, istOffice.office_SmtpTo, istOffice.office_DefaultPrinterName, istOffice.office_DefaultPrinterTray, istOffice.office_BookkeepingCode, istOffice.office_CanInsuranceFromReservation, istOffice.office_CanCancellationInsurance, istOffice.office_AtlasCode, istOffice.office_NorrivikCode, istOffice.office_Amadeus, istOffice.office_Galileo, istOffice.office_Worldspan
FROM istOffice
WHERE (istOffice.office_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istOfficeSP_Update
(
    @office_TechId int,
    @office_SysActive bit,
    @office_center_TechId int,
    @office_Name varchar(50),
    @office_PostCode varchar(5),
    @office_City varchar(50),
    @office_Address varchar(200),
    @office_Telephone varchar(30),
    @office_Fax varchar(30),
    @office_Email varchar(100),
    @office_Contact varchar(100),
    @office_NUCode varchar(5),
    @office_IATA varchar(10),
    @office_Active bit,
    @office_QUALARA_UniId int,
    @office_trag_UniId int,
    @office_PCC varchar(10),
    @office_FilterFlightTickets bit,
    @office_DefaultDiscountPercent int,
    @office_DiscountModifiable bit,
    @office_SmtpHost varchar(50),
    @office_SmtpPort int,
    @office_SmtpLogin varchar(50),
    @office_SmtpPassword varchar(50),
    @office_SmtpSubject varchar(200),
    @office_SmtpTo varchar(100),
    @office_DefaultPrinterName varchar(100),
    @office_DefaultPrinterTray varchar(100),
    @office_BookkeepingCode varchar(5),
    @office_CanInsuranceFromReservation bit,
    @office_CanCancellationInsurance bit,
    @office_AtlasCode varchar(20),
    @office_NorrivikCode varchar(5),
    @Original_office_UniId int,
    @office_UniId int = NULL
)
AS
UPDATE istOffice
SET office_TechId = @office_TechId,
    office_SysActive = ISNULL(@office_SysActive, 1),
    office_center_TechId = @office_center_TechId,
    office_Name = @office_Name,
    office_PostCode = @office_PostCode,
    office_City = @office_City,
    office_Address = @office_Address,
    office_Telephone = @office_Telephone,
    office_Fax = @office_Fax,
    office_Email = @office_Email,
    office_Contact = @office_Contact,
    office_NUCode = @office_NUCode,
    office_IATA = @office_IATA,
    office_Active = ISNULL(@office_Active, 0),
    office_QUALARA_UniId = @office_QUALARA_UniId,
    office_trag_UniId = @office_trag_UniId,
    office_PCC = @office_PCC,
    office_FilterFlightTickets = ISNULL(@office_FilterFlightTickets, 0),
    office_DefaultDiscountPercent = @office_DefaultDiscountPercent,
    office_DiscountModifiable = ISNULL(@office_DiscountModifiable, 0),
    office_SmtpHost = @office_SmtpHost,
    office_SmtpPort = @office_SmtpPort,
    office_SmtpLogin = @office_SmtpLogin,
    office_SmtpPassword = @office_SmtpPassword,
    office_SmtpSubject = @office_SmtpSubject,
    office_SmtpTo = @office_SmtpTo,
    office_DefaultPrinterName = @office_DefaultPrinterName,
    office_DefaultPrinterTray = @office_DefaultPrinterTray,
    office_BookkeepingCode = @office_BookkeepingCode,
    office_CanInsuranceFromReservation = ISNULL(@office_CanInsuranceFromReservation, 0),
    office_CanCancellationInsurance = ISNULL(@office_CanCancellationInsurance, 0),
    office_AtlasCode = @office_AtlasCode,
    office_NorrivikCode = @office_NorrivikCode
WHERE (office_UniId = @Original_office_UniId);
SELECT istOffice.office_UniId, istOffice.office_TechId, istOffice.office_SysActive, istOffice.office_Name, istOffice.office_center_TechId, istOffice.office_PostCode, istOffice.office_City, istOffice.office_Address, istOffice.office_Telephone, istOffice.office_Fax, istOffice.office_Email, istOffice.office_Contact, istOffice.office_NUCode, istOffice.office_IATA, istOffice.office_Active, istOffice.office_QUALARA_UniId, istOffice.office_trag_UniId, istOffice.office_PCC, istOffice.office_FilterFlightTickets, istOffice.office_DefaultDiscountPercent, istOffice.office_DiscountModifiable, istOffice.office_SmtpHost, istOffice.office_SmtpPort, istOffice.office_SmtpLogin, istOffice.office_SmtpPassword, istOffice.office_SmtpSubject, istOffice.office_SmtpTo, istOffice.office_DefaultPrinterName, istOffice.office_DefaultPrinterTray, istOffice.office_BookkeepingCode, istOffice.office_CanInsuranceFromReservation, istOffice.office_CanCancellationInsurance, istOffice.office_AtlasCode, istOffice.office_NorrivikCode, istOffice.office_Amadeus, istOffice.office_Galileo, istOffice.office_Worldspan
FROM istOffice
WHERE (istOffice.office_UniId = ISNULL(@office_UniId, @Original_office_UniId))
GO

CREATE PROCEDURE dbo.istOfficeSP_Delete
(
    @Original_office_UniId int
)
AS
UPDATE istOffice SET office_SysActive = 0 WHERE (office_UniId = @Original_office_UniId)
GO

CREATE PROCEDURE dbo.objAvailSP_Select
(
    @avail_ForeignTable varchar(50),
    @avail_ForeignId int
)
AS
SELECT objAvail.avail_UniId, objAvail.avail_AvailType, objAvail.avail_ForeignTable, objAvail.avail_ForeignId, objAvail.avail_PostCode, objAvail.avail_City, objAvail.avail_Address, objAvail.avail_Country_BackUp, objAvail.avail_Country, objAvail.avail_Prefix, objAvail.avail_Number, objAvail.avail_Internet, objAvail.avail_Contact, objAvail.avail_Spam, objAvail.avail_Home, objAvail.avail_Work, objAvail.avail_Invoice, objAvail.avail_Post, objAvail.avail_Mobile, objAvail.avail_Fax, objAvail.avail_WebPage, objAvail.avail_Mail
FROM objAvail
WHERE objAvail.avail_ForeignTable = @avail_ForeignTable AND objAvail.avail_ForeignId = @avail_ForeignId
ORDER BY objAvail.avail_AvailType, objAvail.avail_UniId
GO

CREATE PROCEDURE dbo.istUserSP_Select
AS
SELECT istUser.user_UniId, istUser.user_TechId, istUser.user_SysActive, istUser.user_office_TechId, istUser.user_changeoffice_TechId, istUser.user_ChangeDateTo, istUser.user_ChangeDateFrom, istUser.user_Login, istUser.user_Password, istUser.user_Name, istUser.user_Nick, istUser.user_Active, istUser.user_Code, istUser.user_Activity, istUser.user_DateOfBirth, istUser.user_BirthPlace, istUser.user_MotherName, istUser.user_MaidenName, istUser.user_IDCardNumber, istUser.user_TAJNumber, istUser.user_TaxNumber, istUser.user_PensionOrg, istUser.user_PensionNumber, istUser.user_DateOfJoin, istUser.user_DateOfLeave, istUser.user_Holidays, istUser.user_Locale, istUser.user_Organizer, istUser.user_Division, istUser.user_RelnotesTimestamp, istUser.user_AllOffice, istUser.user_WorkTimeOnly
FROM istUser
WHERE istUser.user_SysActive = 1
ORDER BY istUser.user_Name
GO

CREATE PROCEDURE dbo.istUserSP_Insert
(
    @user_TechId int,
    @user_SysActive bit,
    @user_office_TechId int,
    @user_changeoffice_TechId int,
    @user_ChangeDateTo datetime,
    @user_ChangeDateFrom datetime,
    @user_Login varbinary(50),
    @user_Password varbinary(50),
    @user_Name nvarchar(100),
    @user_Nick nvarchar(50),
    @user_Active bit,
    @user_Code nvarchar(5),
    @user_Activity nvarchar(50),
    @user_DateOfBirth datetime,
    @user_BirthPlace nvarchar(50),
    @user_MotherName nvarchar(50),
    @user_MaidenName nvarchar(50),
    @user_IDCardNumber nvarchar(30),
    @user_TAJNumber nvarchar(30),
    @user_TaxNumber nvarchar(30),
    @user_PensionOrg nvarchar(50),
    @user_PensionNumber nvarchar(30),
    @user_DateOfJoin datetime,
    @user_DateOfLeave datetime,
    @user_Holidays tinyint,
    @user_Locale nvarchar(20),
    @user_Organizer bit,
    @user_Division nvarchar(50),
    @user_RelnotesTimestamp datetime,
    @user_AllOffice bit,
    @user_WorkTimeOnly bit
)
AS
INSERT INTO istUser (user_TechId, user_SysActive, user_office_TechId, user_changeoffice_TechId, user_ChangeDateTo, user_ChangeDateFrom, user_Login, user_Password, user_Name, user_Nick, user_Active, user_Code, user_Activity, user_DateOfBirth, user_BirthPlace, user_MotherName, user_MaidenName, user_IDCardNumber, user_TAJNumber, user_TaxNumber, user_PensionOrg, user_PensionNumber, user_DateOfJoin, user_DateOfLeave, user_Holidays, user_Locale, user_Organizer, user_Division, user_RelnotesTimestamp, user_AllOffice, user_WorkTimeOnly)
VALUES (@user_TechId, ISNULL(@user_SysActive, 1), @user_office_TechId, @user_changeoffice_TechId, @user_ChangeDateTo, @user_ChangeDateFrom, @user_Login, @user_Password, @user_Name, @user_Nick, ISNULL(@user_Active, 0), @user_Code, @user_Activity, @user_DateOfBirth, @user_BirthPlace, @user_MotherName, @user_MaidenName, @user_IDCardNumber, @user_TAJNumber, @user_TaxNumber, @user_PensionOrg, @user_PensionNumber, @user_DateOfJoin, @user_DateOfLeave, @user_Holidays, @user_Locale, ISNULL(@user_Organizer, 0), @user_Division, @user_RelnotesTimestamp, ISNULL(@user_AllOffice, 0), ISNULL(@user_WorkTimeOnly, 0));
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
IF ISNULL(@user_TechId, 0) = 0
    UPDATE istUser SET user_TechId = user_UniId WHERE user_UniId = @NewId;
SELECT istUser.user_UniId, istUser.user_TechId, istUser.user_SysActive, istUser.user_office_TechId, istUser.user_changeoffice_TechId, istUser.user_ChangeDateTo, istUser.user_ChangeDateFrom, istUser.user_Login, istUser.user_Password, istUser.user_Name, istUser.user_Nick, istUser.user_Active, istUser.user_Code, istUser.user_Activity, istUser.user_DateOfBirth, istUser.user_BirthPlace, istUser.user_MotherName, istUser.user_MaidenName, istUser.user_IDCardNumber, istUser.user_TAJNumber, istUser.user_TaxNumber, istUser.user_PensionOrg, istUser.user_PensionNumber, istUser.user_DateOfJoin, istUser.user_DateOfLeave, istUser.user_Holidays, istUser.user_Locale, istUser.user_Organizer, istUser.user_Division, istUser.user_RelnotesTimestamp, istUser.user_AllOffice, istUser.user_WorkTimeOnly
FROM istUser
WHERE (istUser.user_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istUserSP_Update
(
    @user_TechId int,
    @user_SysActive bit,
    @user_office_TechId int,
    @user_changeoffice_TechId int,
    @user_ChangeDateTo datetime,
    @user_ChangeDateFrom datetime,
    @user_Login varbinary(50),
    @user_Password varbinary(50),
    @user_Name nvarchar(100),
    @user_Nick nvarchar(50),
    @user_Active bit,
    @user_Code nvarchar(5),
    @user_Activity nvarchar(50),
    @user_DateOfBirth datetime,
    @user_BirthPlace nvarchar(50),
    @user_MotherName nvarchar(50),
    @user_MaidenName nvarchar(50),
    @user_IDCardNumber nvarchar(30),
    @user_TAJNumber nvarchar(30),
    @user_TaxNumber nvarchar(30),
    @user_PensionOrg nvarchar(50),
    @user_PensionNumber nvarchar(30),
    @user_DateOfJoin datetime,
    @user_DateOfLeave datetime,
    @user_Holidays tinyint,
    @user_Locale nvarchar(20),
    @user_Organizer bit,
    @user_Division nvarchar(50),
    @user_RelnotesTimestamp datetime,
    @user_AllOffice bit,
    @user_WorkTimeOnly bit,
    @Original_user_UniId int,
    @user_UniId int = NULL
)
AS
UPDATE istUser
SET user_TechId = @user_TechId,
    user_SysActive = ISNULL(@user_SysActive, 1),
    user_office_TechId = @user_office_TechId,
    user_changeoffice_TechId = @user_changeoffice_TechId,
    user_ChangeDateTo = @user_ChangeDateTo,
    user_ChangeDateFrom = @user_ChangeDateFrom,
    user_Login = @user_Login,
    user_Password = @user_Password,
    user_Name = @user_Name,
    user_Nick = @user_Nick,
    user_Active = ISNULL(@user_Active, 0),
    user_Code = @user_Code,
    user_Activity = @user_Activity,
    user_DateOfBirth = @user_DateOfBirth,
    user_BirthPlace = @user_BirthPlace,
    user_MotherName = @user_MotherName,
    user_MaidenName = @user_MaidenName,
    user_IDCardNumber = @user_IDCardNumber,
    user_TAJNumber = @user_TAJNumber,
    user_TaxNumber = @user_TaxNumber,
    user_PensionOrg = @user_PensionOrg,
    user_PensionNumber = @user_PensionNumber,
    user_DateOfJoin = @user_DateOfJoin,
    user_DateOfLeave = @user_DateOfLeave,
    user_Holidays = @user_Holidays,
    user_Locale = @user_Locale,
    user_Organizer = ISNULL(@user_Organizer, 0),
    user_Division = @user_Division,
    user_RelnotesTimestamp = @user_RelnotesTimestamp,
    user_AllOffice = ISNULL(@user_AllOffice, 0),
    user_WorkTimeOnly = ISNULL(@user_WorkTimeOnly, 0)
WHERE (user_UniId = @Original_user_UniId);
SELECT istUser.user_UniId, istUser.user_TechId, istUser.user_SysActive, istUser.user_office_TechId, istUser.user_changeoffice_TechId, istUser.user_ChangeDateTo, istUser.user_ChangeDateFrom, istUser.user_Login, istUser.user_Password, istUser.user_Name, istUser.user_Nick, istUser.user_Active, istUser.user_Code, istUser.user_Activity, istUser.user_DateOfBirth, istUser.user_BirthPlace, istUser.user_MotherName, istUser.user_MaidenName, istUser.user_IDCardNumber, istUser.user_TAJNumber, istUser.user_TaxNumber, istUser.user_PensionOrg, istUser.user_PensionNumber, istUser.user_DateOfJoin, istUser.user_DateOfLeave, istUser.user_Holidays, istUser.user_Locale, istUser.user_Organizer, istUser.user_Division, istUser.user_RelnotesTimestamp, istUser.user_AllOffice, istUser.user_WorkTimeOnly
FROM istUser
WHERE (istUser.user_UniId = ISNULL(@user_UniId, @Original_user_UniId))
GO

CREATE PROCEDURE dbo.istUserSP_Delete
(
    @Original_user_UniId int
)
AS
UPDATE istUser SET user_SysActive = 0 WHERE (user_UniId = @Original_user_UniId)
GO

-- daldelorUser: every group, with group_Include set where the user is a member.
CREATE PROCEDURE dbo.istUserGroupSP_Select
(
    @usergroup_user_TechId int = NULL
)
AS
SELECT istGroup.group_UniId, istGroup.group_Name,
    CAST(CASE WHEN istUserGroup.usergroup_UniId IS NULL THEN 0 ELSE 1 END AS bit) AS group_Include
FROM istGroup
LEFT OUTER JOIN istUserGroup ON istUserGroup.usergroup_group_UniId = istGroup.group_UniId
    AND istUserGroup.usergroup_user_TechId = @usergroup_user_TechId
ORDER BY istGroup.group_Name
GO

-- daldelorUser: group_Include decides whether the user is in the group.
CREATE PROCEDURE dbo.istUserGroupSP_Update
(
    @group_Name nvarchar(100) = NULL,
    @Original_group_UniId int,
    @group_UniId int = NULL,
    @usergroup_user_TechId int,
    @group_Include bit
)
AS
DELETE FROM istUserGroup WHERE usergroup_group_UniId = @Original_group_UniId AND usergroup_user_TechId = @usergroup_user_TechId;
IF @group_Include = 1
    INSERT INTO istUserGroup (usergroup_user_TechId, usergroup_group_UniId) VALUES (@usergroup_user_TechId, @Original_group_UniId);
UPDATE istGroup SET group_Name = ISNULL(@group_Name, group_Name) WHERE group_UniId = @Original_group_UniId;
SELECT istGroup.group_UniId, istGroup.group_Name, @group_Include AS group_Include
FROM istGroup WHERE istGroup.group_UniId = @Original_group_UniId
GO

CREATE PROCEDURE dbo.istGroupSP_Select
AS
SELECT istGroup.group_UniId, istGroup.group_Name
FROM istGroup
ORDER BY istGroup.group_Name
GO

CREATE PROCEDURE dbo.istGroupSP_Insert
(
    @group_Name nvarchar(100)
)
AS
INSERT INTO istGroup (group_Name)
VALUES (@group_Name);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istGroup.group_UniId, istGroup.group_Name
FROM istGroup
WHERE (istGroup.group_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istGroupSP_Update
(
    @group_Name nvarchar(100),
    @Original_group_UniId int,
    @group_UniId int = NULL,
    @Original_group_Name nvarchar(100) = NULL
)
AS
UPDATE istGroup
SET group_Name = @group_Name
WHERE (group_UniId = @Original_group_UniId);
SELECT istGroup.group_UniId, istGroup.group_Name
FROM istGroup
WHERE (istGroup.group_UniId = ISNULL(@group_UniId, @Original_group_UniId))
GO

CREATE PROCEDURE dbo.istGroupSP_Delete
(
    @Original_group_UniId int,
    @Original_group_Name nvarchar(100) = NULL
)
AS
DELETE FROM istGroupRule WHERE grouprule_group_UniId = @Original_group_UniId;
DELETE FROM istUserGroup WHERE usergroup_group_UniId = @Original_group_UniId;
DELETE FROM istGroup WHERE (group_UniId = @Original_group_UniId)
GO

-- daldelorPermissions: every rule, with rule_Include set where the group holds it.
CREATE PROCEDURE dbo.istRuleSP_Select
(
    @grouprule_group_UniId int = NULL
)
AS
SELECT istRule.rule_UniId, istRule.rule_rulecat_UniId, istRule.rule_Name,
    CAST(CASE WHEN istGroupRule.grouprule_UniId IS NULL THEN 0 ELSE 1 END AS bit) AS rule_Include
FROM istRule
LEFT OUTER JOIN istGroupRule ON istGroupRule.grouprule_rule_UniId = istRule.rule_UniId
    AND istGroupRule.grouprule_group_UniId = @grouprule_group_UniId
ORDER BY istRule.rule_rulecat_UniId, istRule.rule_Name
GO

CREATE PROCEDURE dbo.istRuleSP_Insert
(
    @rule_rulecat_UniId int,
    @rule_Name nvarchar(100)
)
AS
INSERT INTO istRule (rule_rulecat_UniId, rule_Name) VALUES (@rule_rulecat_UniId, @rule_Name);
SELECT rule_UniId, rule_rulecat_UniId, rule_Name, CAST(0 AS bit) AS rule_Include
FROM istRule WHERE (rule_UniId = SCOPE_IDENTITY())
GO

-- daldelorPermissions: rule_Include decides whether the group (@grouprule_group_UniId) holds the rule.
CREATE PROCEDURE dbo.istRuleSP_Update
(
    @rule_rulecat_UniId int,
    @rule_Name nvarchar(100),
    @Original_rule_UniId int,
    @rule_UniId int = NULL,
    @grouprule_group_UniId int,
    @rule_Include bit
)
AS
UPDATE istRule SET rule_rulecat_UniId = @rule_rulecat_UniId, rule_Name = @rule_Name WHERE (rule_UniId = @Original_rule_UniId);
DELETE FROM istGroupRule WHERE grouprule_rule_UniId = @Original_rule_UniId AND grouprule_group_UniId = @grouprule_group_UniId;
IF @rule_Include = 1
    INSERT INTO istGroupRule (grouprule_group_UniId, grouprule_rule_UniId) VALUES (@grouprule_group_UniId, @Original_rule_UniId);
SELECT rule_UniId, rule_rulecat_UniId, rule_Name, @rule_Include AS rule_Include
FROM istRule WHERE (rule_UniId = @Original_rule_UniId)
GO

CREATE PROCEDURE dbo.istRuleSP_Delete
(
    @Original_rule_UniId int
)
AS
DELETE FROM istGroupRule WHERE grouprule_rule_UniId = @Original_rule_UniId;
DELETE FROM istRule WHERE (rule_UniId = @Original_rule_UniId)
GO

CREATE PROCEDURE dbo.istTemplateTextSP_Select
AS
SELECT istTemplateText.templtext_UniId, istTemplateText.templtext_Name, istTemplateText.templtext_Value, istTemplateText.templtext_Length
FROM istTemplateText
ORDER BY istTemplateText.templtext_UniId
GO

CREATE PROCEDURE dbo.istTemplateTextSP_Insert
(
    @templtext_Name nvarchar(100),
    @templtext_Value nvarchar(max),
    @templtext_Length int
)
AS
INSERT INTO istTemplateText (templtext_Name, templtext_Value, templtext_Length)
VALUES (@templtext_Name, @templtext_Value, @templtext_Length);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istTemplateText.templtext_UniId, istTemplateText.templtext_Name, istTemplateText.templtext_Value, istTemplateText.templtext_Length
FROM istTemplateText
WHERE (istTemplateText.templtext_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istTemplateTextSP_Update
(
    @templtext_Name nvarchar(100),
    @templtext_Value nvarchar(max),
    @templtext_Length int,
    @Original_templtext_UniId int,
    @templtext_UniId int = NULL
)
AS
UPDATE istTemplateText
SET templtext_Name = @templtext_Name,
    templtext_Value = @templtext_Value,
    templtext_Length = @templtext_Length
WHERE (templtext_UniId = @Original_templtext_UniId);
SELECT istTemplateText.templtext_UniId, istTemplateText.templtext_Name, istTemplateText.templtext_Value, istTemplateText.templtext_Length
FROM istTemplateText
WHERE (istTemplateText.templtext_UniId = ISNULL(@templtext_UniId, @Original_templtext_UniId))
GO

CREATE PROCEDURE dbo.istTemplateTextSP_Delete
(
    @Original_templtext_UniId int
)
AS
DELETE FROM istTemplateText WHERE (templtext_UniId = @Original_templtext_UniId)
GO

CREATE PROCEDURE dbo.istTokenTypeSP_Select
AS
SELECT istTokenType.tokentype_UniId, istTokenType.tokentype_SysActive, istTokenType.tokentype_client_TechId, istTokenType.tokentype_Name, istTokenType.tokentype_Invoice, istTokenType.tokentype_Active, istTokenType.tokentype_Own
FROM istTokenType
WHERE istTokenType.tokentype_SysActive = 1
ORDER BY istTokenType.tokentype_Name
GO

CREATE PROCEDURE dbo.istTokenTypeSP_Insert
(
    @tokentype_SysActive bit,
    @tokentype_client_TechId int,
    @tokentype_Name nvarchar(50),
    @tokentype_Invoice bit,
    @tokentype_Active bit,
    @tokentype_Own bit
)
AS
INSERT INTO istTokenType (tokentype_SysActive, tokentype_client_TechId, tokentype_Name, tokentype_Invoice, tokentype_Active, tokentype_Own)
VALUES (ISNULL(@tokentype_SysActive, 1), @tokentype_client_TechId, @tokentype_Name, ISNULL(@tokentype_Invoice, 0), ISNULL(@tokentype_Active, 0), ISNULL(@tokentype_Own, 0));
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istTokenType.tokentype_UniId, istTokenType.tokentype_SysActive, istTokenType.tokentype_client_TechId, istTokenType.tokentype_Name, istTokenType.tokentype_Invoice, istTokenType.tokentype_Active, istTokenType.tokentype_Own
FROM istTokenType
WHERE (istTokenType.tokentype_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istTokenTypeSP_Update
(
    @tokentype_SysActive bit,
    @tokentype_client_TechId int,
    @tokentype_Name nvarchar(50),
    @tokentype_Invoice bit,
    @tokentype_Active bit,
    @tokentype_Own bit,
    @Original_tokentype_UniId int,
    @tokentype_UniId int = NULL
)
AS
UPDATE istTokenType
SET tokentype_SysActive = ISNULL(@tokentype_SysActive, 1),
    tokentype_client_TechId = @tokentype_client_TechId,
    tokentype_Name = @tokentype_Name,
    tokentype_Invoice = ISNULL(@tokentype_Invoice, 0),
    tokentype_Active = ISNULL(@tokentype_Active, 0),
    tokentype_Own = ISNULL(@tokentype_Own, 0)
WHERE (tokentype_UniId = @Original_tokentype_UniId);
SELECT istTokenType.tokentype_UniId, istTokenType.tokentype_SysActive, istTokenType.tokentype_client_TechId, istTokenType.tokentype_Name, istTokenType.tokentype_Invoice, istTokenType.tokentype_Active, istTokenType.tokentype_Own
FROM istTokenType
WHERE (istTokenType.tokentype_UniId = ISNULL(@tokentype_UniId, @Original_tokentype_UniId))
GO

CREATE PROCEDURE dbo.istTokenTypeSP_Delete
(
    @Original_tokentype_UniId int
)
AS
DELETE FROM istTokenType WHERE (tokentype_UniId = @Original_tokentype_UniId)
GO

-- daldelorTimeTable: @Filter is a WHERE fragment built by the screen (e.g. "timetab_PrePost=0 AND
-- timetab_user_TechId=5"). The rows come in one page: @MaxRowsInPage and @CurrentPage are taken and not used.
CREATE PROCEDURE dbo.istTimeTableSP_Select
(
    @MaxRowsInPage int = NULL,
    @CurrentPage int = NULL,
    @Filter nvarchar(1000) = NULL
)
AS
DECLARE @sql nvarchar(4000)
SET @sql = 'SELECT istTimeTable.timetab_UniId, istTimeTable.timetab_SysActive, istTimeTable.timetab_user_TechId, istTimeTable.timetab_WeekOfYear, istTimeTable.timetab_Date, istTimeTable.timetab_StartTime1, istTimeTable.timetab_StartTime2, istTimeTable.timetab_StartTime3, istTimeTable.timetab_StartTime4, istTimeTable.timetab_StartTime5, istTimeTable.timetab_StartTime6, istTimeTable.timetab_StartTime7, istTimeTable.timetab_EndTime1, istTimeTable.timetab_EndTime2, istTimeTable.timetab_EndTime3, istTimeTable.timetab_EndTime4, istTimeTable.timetab_EndTime5, istTimeTable.timetab_EndTime6, istTimeTable.timetab_EndTime7, istTimeTable.timetab_workstatus_UniId1, istTimeTable.timetab_workstatus_UniId2, istTimeTable.timetab_workstatus_UniId3, istTimeTable.timetab_workstatus_UniId4, istTimeTable.timetab_workstatus_UniId5, istTimeTable.timetab_workstatus_UniId6, istTimeTable.timetab_workstatus_UniId7, istTimeTable.timetab_PrePost, istTimeTable.timetab_RegDate, istOffice.office_Name FROM istTimeTable LEFT OUTER JOIN istUser ON istUser.user_TechId = istTimeTable.timetab_user_TechId AND istUser.user_SysActive = 1 LEFT OUTER JOIN istOffice ON istOffice.office_TechId = istUser.user_office_TechId AND istOffice.office_SysActive = 1 WHERE istTimeTable.timetab_SysActive = 1'
IF ISNULL(@Filter, '') <> ''
    SET @sql = @sql + ' AND (' + @Filter + ')'
SET @sql = @sql + ' ORDER BY istTimeTable.timetab_Date DESC, istTimeTable.timetab_UniId DESC'
EXEC (@sql)
GO

CREATE PROCEDURE dbo.istTimeTableSP_Insert
(
    @timetab_SysActive bit,
    @timetab_user_TechId int,
    @timetab_WeekOfYear int,
    @timetab_Date datetime,
    @timetab_StartTime1 datetime,
    @timetab_StartTime2 datetime,
    @timetab_StartTime3 datetime,
    @timetab_StartTime4 datetime,
    @timetab_StartTime5 datetime,
    @timetab_StartTime6 datetime,
    @timetab_StartTime7 datetime,
    @timetab_EndTime1 datetime,
    @timetab_EndTime2 datetime,
    @timetab_EndTime3 datetime,
    @timetab_EndTime4 datetime,
    @timetab_EndTime5 datetime,
    @timetab_EndTime6 datetime,
    @timetab_EndTime7 datetime,
    @timetab_workstatus_UniId1 int,
    @timetab_workstatus_UniId2 int,
    @timetab_workstatus_UniId3 int,
    @timetab_workstatus_UniId4 int,
    @timetab_workstatus_UniId5 int,
    @timetab_workstatus_UniId6 int,
    @timetab_workstatus_UniId7 int,
    @timetab_PrePost bit,
    @timetab_RegDate datetime
)
AS
INSERT INTO istTimeTable (timetab_SysActive, timetab_user_TechId, timetab_WeekOfYear, timetab_Date, timetab_StartTime1, timetab_StartTime2, timetab_StartTime3, timetab_StartTime4, timetab_StartTime5, timetab_StartTime6, timetab_StartTime7, timetab_EndTime1, timetab_EndTime2, timetab_EndTime3, timetab_EndTime4, timetab_EndTime5, timetab_EndTime6, timetab_EndTime7, timetab_workstatus_UniId1, timetab_workstatus_UniId2, timetab_workstatus_UniId3, timetab_workstatus_UniId4, timetab_workstatus_UniId5, timetab_workstatus_UniId6, timetab_workstatus_UniId7, timetab_PrePost, timetab_RegDate)
VALUES (ISNULL(@timetab_SysActive, 1), @timetab_user_TechId, @timetab_WeekOfYear, @timetab_Date, @timetab_StartTime1, @timetab_StartTime2, @timetab_StartTime3, @timetab_StartTime4, @timetab_StartTime5, @timetab_StartTime6, @timetab_StartTime7, @timetab_EndTime1, @timetab_EndTime2, @timetab_EndTime3, @timetab_EndTime4, @timetab_EndTime5, @timetab_EndTime6, @timetab_EndTime7, @timetab_workstatus_UniId1, @timetab_workstatus_UniId2, @timetab_workstatus_UniId3, @timetab_workstatus_UniId4, @timetab_workstatus_UniId5, @timetab_workstatus_UniId6, @timetab_workstatus_UniId7, ISNULL(@timetab_PrePost, 0), @timetab_RegDate);
DECLARE @NewId int
SET @NewId = SCOPE_IDENTITY()
SELECT istTimeTable.timetab_UniId, istTimeTable.timetab_SysActive, istTimeTable.timetab_user_TechId, istTimeTable.timetab_WeekOfYear, istTimeTable.timetab_Date, istTimeTable.timetab_StartTime1, istTimeTable.timetab_StartTime2, istTimeTable.timetab_StartTime3, istTimeTable.timetab_StartTime4, istTimeTable.timetab_StartTime5, istTimeTable.timetab_StartTime6, istTimeTable.timetab_StartTime7, istTimeTable.timetab_EndTime1, istTimeTable.timetab_EndTime2, istTimeTable.timetab_EndTime3, istTimeTable.timetab_EndTime4, istTimeTable.timetab_EndTime5, istTimeTable.timetab_EndTime6, istTimeTable.timetab_EndTime7, istTimeTable.timetab_workstatus_UniId1, istTimeTable.timetab_workstatus_UniId2, istTimeTable.timetab_workstatus_UniId3, istTimeTable.timetab_workstatus_UniId4, istTimeTable.timetab_workstatus_UniId5, istTimeTable.timetab_workstatus_UniId6, istTimeTable.timetab_workstatus_UniId7, istTimeTable.timetab_PrePost, istTimeTable.timetab_RegDate, istOffice.office_Name
FROM istTimeTable
LEFT OUTER JOIN istUser ON istUser.user_TechId = istTimeTable.timetab_user_TechId AND istUser.user_SysActive = 1
LEFT OUTER JOIN istOffice ON istOffice.office_TechId = istUser.user_office_TechId AND istOffice.office_SysActive = 1
WHERE (istTimeTable.timetab_UniId = @NewId)
GO

CREATE PROCEDURE dbo.istTimeTableSP_Update
(
    @timetab_SysActive bit,
    @timetab_user_TechId int,
    @timetab_WeekOfYear int,
    @timetab_Date datetime,
    @timetab_StartTime1 datetime,
    @timetab_StartTime2 datetime,
    @timetab_StartTime3 datetime,
    @timetab_StartTime4 datetime,
    @timetab_StartTime5 datetime,
    @timetab_StartTime6 datetime,
    @timetab_StartTime7 datetime,
    @timetab_EndTime1 datetime,
    @timetab_EndTime2 datetime,
    @timetab_EndTime3 datetime,
    @timetab_EndTime4 datetime,
    @timetab_EndTime5 datetime,
    @timetab_EndTime6 datetime,
    @timetab_EndTime7 datetime,
    @timetab_workstatus_UniId1 int,
    @timetab_workstatus_UniId2 int,
    @timetab_workstatus_UniId3 int,
    @timetab_workstatus_UniId4 int,
    @timetab_workstatus_UniId5 int,
    @timetab_workstatus_UniId6 int,
    @timetab_workstatus_UniId7 int,
    @timetab_PrePost bit,
    @timetab_RegDate datetime,
    @Original_timetab_UniId int,
    @timetab_UniId int = NULL
)
AS
UPDATE istTimeTable
SET timetab_SysActive = ISNULL(@timetab_SysActive, 1),
    timetab_user_TechId = @timetab_user_TechId,
    timetab_WeekOfYear = @timetab_WeekOfYear,
    timetab_Date = @timetab_Date,
    timetab_StartTime1 = @timetab_StartTime1,
    timetab_StartTime2 = @timetab_StartTime2,
    timetab_StartTime3 = @timetab_StartTime3,
    timetab_StartTime4 = @timetab_StartTime4,
    timetab_StartTime5 = @timetab_StartTime5,
    timetab_StartTime6 = @timetab_StartTime6,
    timetab_StartTime7 = @timetab_StartTime7,
    timetab_EndTime1 = @timetab_EndTime1,
    timetab_EndTime2 = @timetab_EndTime2,
    timetab_EndTime3 = @timetab_EndTime3,
    timetab_EndTime4 = @timetab_EndTime4,
    timetab_EndTime5 = @timetab_EndTime5,
    timetab_EndTime6 = @timetab_EndTime6,
    timetab_EndTime7 = @timetab_EndTime7,
    timetab_workstatus_UniId1 = @timetab_workstatus_UniId1,
    timetab_workstatus_UniId2 = @timetab_workstatus_UniId2,
    timetab_workstatus_UniId3 = @timetab_workstatus_UniId3,
    timetab_workstatus_UniId4 = @timetab_workstatus_UniId4,
    timetab_workstatus_UniId5 = @timetab_workstatus_UniId5,
    timetab_workstatus_UniId6 = @timetab_workstatus_UniId6,
    timetab_workstatus_UniId7 = @timetab_workstatus_UniId7,
    timetab_PrePost = ISNULL(@timetab_PrePost, 0),
    timetab_RegDate = @timetab_RegDate
WHERE (timetab_UniId = @Original_timetab_UniId);
SELECT istTimeTable.timetab_UniId, istTimeTable.timetab_SysActive, istTimeTable.timetab_user_TechId, istTimeTable.timetab_WeekOfYear, istTimeTable.timetab_Date, istTimeTable.timetab_StartTime1, istTimeTable.timetab_StartTime2, istTimeTable.timetab_StartTime3, istTimeTable.timetab_StartTime4, istTimeTable.timetab_StartTime5, istTimeTable.timetab_StartTime6, istTimeTable.timetab_StartTime7, istTimeTable.timetab_EndTime1, istTimeTable.timetab_EndTime2, istTimeTable.timetab_EndTime3, istTimeTable.timetab_EndTime4, istTimeTable.timetab_EndTime5, istTimeTable.timetab_EndTime6, istTimeTable.timetab_EndTime7, istTimeTable.timetab_workstatus_UniId1, istTimeTable.timetab_workstatus_UniId2, istTimeTable.timetab_workstatus_UniId3, istTimeTable.timetab_workstatus_UniId4, istTimeTable.timetab_workstatus_UniId5, istTimeTable.timetab_workstatus_UniId6, istTimeTable.timetab_workstatus_UniId7, istTimeTable.timetab_PrePost, istTimeTable.timetab_RegDate, istOffice.office_Name
FROM istTimeTable
LEFT OUTER JOIN istUser ON istUser.user_TechId = istTimeTable.timetab_user_TechId AND istUser.user_SysActive = 1
LEFT OUTER JOIN istOffice ON istOffice.office_TechId = istUser.user_office_TechId AND istOffice.office_SysActive = 1
WHERE (istTimeTable.timetab_UniId = ISNULL(@timetab_UniId, @Original_timetab_UniId))
GO

CREATE PROCEDURE dbo.istTimeTableSP_Delete
(
    @Original_timetab_UniId int
)
AS
DELETE FROM istTimeTable WHERE (timetab_UniId = @Original_timetab_UniId)
GO
