Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istCenterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncenter_UniId As Global.System.Data.DataColumn
        
        Private columncenter_TechId As Global.System.Data.DataColumn
        
        Private columncenter_SysActive As Global.System.Data.DataColumn
        
        Private columncenter_MiteNia_UniId As Global.System.Data.DataColumn
        
        Private columncenter_trag_UniId As Global.System.Data.DataColumn
        
        Private columncenter_Name As Global.System.Data.DataColumn
        
        Private columncenter_ShortName As Global.System.Data.DataColumn
        
        Private columncenter_PostCode As Global.System.Data.DataColumn
        
        Private columncenter_City As Global.System.Data.DataColumn
        
        Private columncenter_Address As Global.System.Data.DataColumn
        
        Private columncenter_Country As Global.System.Data.DataColumn
        
        Private columncenter_BillPostCode As Global.System.Data.DataColumn
        
        Private columncenter_BillCity As Global.System.Data.DataColumn
        
        Private columncenter_BillAddress As Global.System.Data.DataColumn
        
        Private columncenter_Telephone As Global.System.Data.DataColumn
        
        Private columncenter_Fax As Global.System.Data.DataColumn
        
        Private columncenter_Email As Global.System.Data.DataColumn
        
        Private columncenter_Web As Global.System.Data.DataColumn
        
        Private columncenter_TaxNumber As Global.System.Data.DataColumn
        
        Private columncenter_EUTaxNumber As Global.System.Data.DataColumn
        
        Private columncenter_Licence As Global.System.Data.DataColumn
        
        Private columncenter_Date As Global.System.Data.DataColumn
        
        Private columncenter_InvoiceCopy As Global.System.Data.DataColumn
        
        Private columncenter_InvoiceDeadLine As Global.System.Data.DataColumn
        
        Private columncenter_GeneralProfit As Global.System.Data.DataColumn
        
        Private columncenter_ModifyFee As Global.System.Data.DataColumn
        
        Private columncenter_CancelFee As Global.System.Data.DataColumn
        
        Private columncenter_StornoFee As Global.System.Data.DataColumn
        
        Private columncenter_StornoNone As Global.System.Data.DataColumn
        
        Private columncenter_StornoInc As Global.System.Data.DataColumn
        
        Private columncenter_StornoAdd As Global.System.Data.DataColumn
        
        Private columncenter_StornoDateFrom As Global.System.Data.DataColumn
        
        Private columncenter_CurrencyEnabled As Global.System.Data.DataColumn
        
        Private columncenter_ReceiptRequired As Global.System.Data.DataColumn
        
        Private columncenter_DetailedInvoice As Global.System.Data.DataColumn
        
        Private columncenter_ShowPaymentInvoice As Global.System.Data.DataColumn
        
        Private columncenter_ShowMite As Global.System.Data.DataColumn
        
        Private columncenter_defaultcurrency_UniId As Global.System.Data.DataColumn
        
        Private columncenter_bookkeeper_UniId As Global.System.Data.DataColumn
        
        Private columncenter_QUALARAFilePath As Global.System.Data.DataColumn
        
        Private columncenter_NUraIP As Global.System.Data.DataColumn
        
        Private columncenter_NALogin As Global.System.Data.DataColumn
        
        Private columncenter_NAPassword As Global.System.Data.DataColumn
        
        Private columncenter_FinancialClose As Global.System.Data.DataColumn
        
        Private columncenter_CompanyLogo As Global.System.Data.DataColumn
        
        Private columncenter_Lock As Global.System.Data.DataColumn
        
        Private columncenter_VersionMajor As Global.System.Data.DataColumn
        
        Private columncenter_VersionMinor As Global.System.Data.DataColumn
        
        Private columncenter_VersionBuild As Global.System.Data.DataColumn
        
        Private columncenter_PdfFilesPath As Global.System.Data.DataColumn
        
        Private columncenter_BookKeepingMarkDelivered As Global.System.Data.DataColumn
        
        Private columncenter_UsePartnerBookingCode As Global.System.Data.DataColumn
        
        Private columncenter_InvoiceAdvance As Global.System.Data.DataColumn
        
        Private columncenter_InvoicePaymentrequest As Global.System.Data.DataColumn
        
        Private columncenter_InvoiceOppress As Global.System.Data.DataColumn
        
        Private columncenter_InvoiceNumberYearly As Global.System.Data.DataColumn
        
        Private columncenter_CashReceiptNumberYearly As Global.System.Data.DataColumn
        
        Private columncenter_FinancialCloseDate As Global.System.Data.DataColumn
        
        Private columncenter_InvoiceMargin As Global.System.Data.DataColumn
        
        Private columncenter_ClientCodeIsNumber As Global.System.Data.DataColumn
        
        Private columncenter_DefaultSupplierCurrency_UniId As Global.System.Data.DataColumn
        
        Private columncenter_ReservationDeadline As Global.System.Data.DataColumn
        
        Private columncenter_ReservationConditional As Global.System.Data.DataColumn
        
        Private columncenter_ReservationMaxLength As Global.System.Data.DataColumn
        
        Private columncenter_InvoiceCheckFulFilment As Global.System.Data.DataColumn
        
        Private columncenter_GenerateInvoice As Global.System.Data.DataColumn
        
        Private columncenter_GenerateDays As Global.System.Data.DataColumn
        
        Private columncenter_Ticket As Global.System.Data.DataColumn
        
        Private columncenter_Voucher As Global.System.Data.DataColumn
        
        Private columncenter_InvoiceWithoutInsurance As Global.System.Data.DataColumn
        
        Private columncenter_DetailedAdvanceInvoice As Global.System.Data.DataColumn
        
        Private columncenter_InvoiceRequired As Global.System.Data.DataColumn
        
        Private columncenter_UniqueOrder As Global.System.Data.DataColumn
        
        Private columncenter_UniqueOrderForm As Global.System.Data.DataColumn
        
        Private columncenter_UniqueVoucher As Global.System.Data.DataColumn
        
        Private columncenter_UniqueConfirmation As Global.System.Data.DataColumn
        
        Private columncenter_UniqueRequest As Global.System.Data.DataColumn
        
        Private columncenter_CashReceiptandInvoice As Global.System.Data.DataColumn
        
        Private columncenter_InvoiceandCashReceipt As Global.System.Data.DataColumn
        
        Private columncenter_ManualCashRegister As Global.System.Data.DataColumn
        
        Private columncenter_CheckonInvoice As Global.System.Data.DataColumn
        
        Private columncenter_PackageWithGeneralProfit As Global.System.Data.DataColumn
        
        Private columncenter_NonPackageWithGeneralProfit As Global.System.Data.DataColumn
        
        Private columncenter_PackageDiscount As Global.System.Data.DataColumn
        
        Private columncenter_PaySupplierAfterConfirmed As Global.System.Data.DataColumn
        
        Private columncenter_CurrencyRateImport As Global.System.Data.DataColumn
        
        Private columncenter_ReservationStornoInvoiceAdvance As Global.System.Data.DataColumn
        
        Private columncenter_ReservationStornoInvoice As Global.System.Data.DataColumn
        
        Private columncenter_GenerateAdvanceInvoice As Global.System.Data.DataColumn
        
        Private columncenter_ModulesCode As Global.System.Data.DataColumn
        
        Private columncenter_EventLogMonth As Global.System.Data.DataColumn
        
        Private columncenter_tokeninvtype_UniId As Global.System.Data.DataColumn
        
        Private columncenter_StornoAddReq As Global.System.Data.DataColumn
        
        Private columncenter_DutyNumber As Global.System.Data.DataColumn
        
        Private columncenter_Collateral As Global.System.Data.DataColumn
        
        Private columncenter_ProxyHost As Global.System.Data.DataColumn
        
        Private columncenter_ProxyPort As Global.System.Data.DataColumn
        
        Private columncenter_ProxyLogin As Global.System.Data.DataColumn
        
        Private columncenter_ProxyPassword As Global.System.Data.DataColumn
        
        Private columncenter_FlightTicketImport As Global.System.Data.DataColumn
        
        Private columncenter_UpdateDir As Global.System.Data.DataColumn
        
        Private columncenter_TokenCode As Global.System.Data.DataColumn
        
        Private columncenter_IndividualCatalogCode As Global.System.Data.DataColumn
        
        Private columncenter_ReservationRetro As Global.System.Data.DataColumn
        
        Private columncenter_InvoiceClientTransfer As Global.System.Data.DataColumn
        
        Private columncenter_StornoInvoiceOnResMod As Global.System.Data.DataColumn
        
        Private columncenter_PaymentDeadlineText As Global.System.Data.DataColumn
        
        Private columncenter_InsuranceInvoiceCopy As Global.System.Data.DataColumn
        
        Private columncenter_MediaOnReports As Global.System.Data.DataColumn
        
        Private columncenter_FlightTicketInvoicing As Global.System.Data.DataColumn
        
        Private columncenter_StornoDays As Global.System.Data.DataColumn
        
        Private columncenter_PaqReqUseContractPrice As Global.System.Data.DataColumn
        
        Private columncenter_StornoMustPrint As Global.System.Data.DataColumn
        
        Friend Sub InitVars()
            Me.columncenter_UniId = MyBase.Columns("center_UniId")
            Me.columncenter_TechId = MyBase.Columns("center_TechId")
            Me.columncenter_SysActive = MyBase.Columns("center_SysActive")
            Me.columncenter_MiteNia_UniId = MyBase.Columns("center_MiteNia_UniId")
            Me.columncenter_trag_UniId = MyBase.Columns("center_trag_UniId")
            Me.columncenter_Name = MyBase.Columns("center_Name")
            Me.columncenter_ShortName = MyBase.Columns("center_ShortName")
            Me.columncenter_PostCode = MyBase.Columns("center_PostCode")
            Me.columncenter_City = MyBase.Columns("center_City")
            Me.columncenter_Address = MyBase.Columns("center_Address")
            Me.columncenter_Country = MyBase.Columns("center_Country")
            Me.columncenter_BillPostCode = MyBase.Columns("center_BillPostCode")
            Me.columncenter_BillCity = MyBase.Columns("center_BillCity")
            Me.columncenter_BillAddress = MyBase.Columns("center_BillAddress")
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
            Me.columncenter_defaultcurrency_UniId = MyBase.Columns("center_defaultcurrency_UniId")
            Me.columncenter_bookkeeper_UniId = MyBase.Columns("center_bookkeeper_UniId")
            Me.columncenter_QUALARAFilePath = MyBase.Columns("center_QUALARAFilePath")
            Me.columncenter_NUraIP = MyBase.Columns("center_NUraIP")
            Me.columncenter_NALogin = MyBase.Columns("center_NALogin")
            Me.columncenter_NAPassword = MyBase.Columns("center_NAPassword")
            Me.columncenter_FinancialClose = MyBase.Columns("center_FinancialClose")
            Me.columncenter_CompanyLogo = MyBase.Columns("center_CompanyLogo")
            Me.columncenter_Lock = MyBase.Columns("center_Lock")
            Me.columncenter_VersionMajor = MyBase.Columns("center_VersionMajor")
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
            Me.columncenter_DefaultSupplierCurrency_UniId = MyBase.Columns("center_DefaultSupplierCurrency_UniId")
            Me.columncenter_ReservationDeadline = MyBase.Columns("center_ReservationDeadline")
            Me.columncenter_ReservationConditional = MyBase.Columns("center_ReservationConditional")
            Me.columncenter_ReservationMaxLength = MyBase.Columns("center_ReservationMaxLength")
            Me.columncenter_InvoiceCheckFulFilment = MyBase.Columns("center_InvoiceCheckFulFilment")
            Me.columncenter_GenerateInvoice = MyBase.Columns("center_GenerateInvoice")
            Me.columncenter_GenerateDays = MyBase.Columns("center_GenerateDays")
            Me.columncenter_Ticket = MyBase.Columns("center_Ticket")
            Me.columncenter_Voucher = MyBase.Columns("center_Voucher")
            Me.columncenter_InvoiceWithoutInsurance = MyBase.Columns("center_InvoiceWithoutInsurance")
            Me.columncenter_DetailedAdvanceInvoice = MyBase.Columns("center_DetailedAdvanceInvoice")
            Me.columncenter_InvoiceRequired = MyBase.Columns("center_InvoiceRequired")
            Me.columncenter_UniqueOrder = MyBase.Columns("center_UniqueOrder")
            Me.columncenter_UniqueOrderForm = MyBase.Columns("center_UniqueOrderForm")
            Me.columncenter_UniqueVoucher = MyBase.Columns("center_UniqueVoucher")
            Me.columncenter_UniqueConfirmation = MyBase.Columns("center_UniqueConfirmation")
            Me.columncenter_UniqueRequest = MyBase.Columns("center_UniqueRequest")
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
            Me.columncenter_ProxyHost = MyBase.Columns("center_ProxyHost")
            Me.columncenter_ProxyPort = MyBase.Columns("center_ProxyPort")
            Me.columncenter_ProxyLogin = MyBase.Columns("center_ProxyLogin")
            Me.columncenter_ProxyPassword = MyBase.Columns("center_ProxyPassword")
            Me.columncenter_FlightTicketImport = MyBase.Columns("center_FlightTicketImport")
            Me.columncenter_UpdateDir = MyBase.Columns("center_UpdateDir")
            Me.columncenter_TokenCode = MyBase.Columns("center_TokenCode")
            Me.columncenter_IndividualCatalogCode = MyBase.Columns("center_IndividualCatalogCode")
            Me.columncenter_ReservationRetro = MyBase.Columns("center_ReservationRetro")
            Me.columncenter_InvoiceClientTransfer = MyBase.Columns("center_InvoiceClientTransfer")
            Me.columncenter_StornoInvoiceOnResMod = MyBase.Columns("center_StornoInvoiceOnResMod")
            Me.columncenter_PaymentDeadlineText = MyBase.Columns("center_PaymentDeadlineText")
            Me.columncenter_InsuranceInvoiceCopy = MyBase.Columns("center_InsuranceInvoiceCopy")
            Me.columncenter_MediaOnReports = MyBase.Columns("center_MediaOnReports")
            Me.columncenter_FlightTicketInvoicing = MyBase.Columns("center_FlightTicketInvoicing")
            Me.columncenter_StornoDays = MyBase.Columns("center_StornoDays")
            Me.columncenter_PaqReqUseContractPrice = MyBase.Columns("center_PaqReqUseContractPrice")
            Me.columncenter_StornoMustPrint = MyBase.Columns("center_StornoMustPrint")
        End Sub
        
    End Class
    
End Class
