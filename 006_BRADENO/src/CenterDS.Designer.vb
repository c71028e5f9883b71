Partial Public Class CenterDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istCenterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend ReadOnly Property center_ManualCashRegisterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ManualCashRegister
            End Get
        End Property
        
        Friend ReadOnly Property center_CheckonInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CheckonInvoice
            End Get
        End Property
        
        Friend ReadOnly Property center_PackageWithGeneralProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PackageWithGeneralProfit
            End Get
        End Property
        
        Friend ReadOnly Property center_NonPackageWithGeneralProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_NonPackageWithGeneralProfit
            End Get
        End Property
        
        Friend ReadOnly Property center_PackageDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PackageDiscount
            End Get
        End Property
        
        Friend ReadOnly Property center_PaySupplierAfterConfirmedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PaySupplierAfterConfirmed
            End Get
        End Property
        
        Friend ReadOnly Property center_CurrencyRateImportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CurrencyRateImport
            End Get
        End Property
        
        Friend ReadOnly Property center_ReservationStornoInvoiceAdvanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ReservationStornoInvoiceAdvance
            End Get
        End Property
        
        Friend ReadOnly Property center_ReservationStornoInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ReservationStornoInvoice
            End Get
        End Property
        
        Friend ReadOnly Property center_GenerateAdvanceInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_GenerateAdvanceInvoice
            End Get
        End Property
        
        Friend ReadOnly Property center_ModulesCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ModulesCode
            End Get
        End Property
        
        Friend ReadOnly Property center_EventLogMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_EventLogMonth
            End Get
        End Property
        
        Friend ReadOnly Property center_tokeninvtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_tokeninvtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property center_StornoAddReqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoAddReq
            End Get
        End Property
        
        Friend ReadOnly Property center_DutyNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_DutyNumber
            End Get
        End Property
        
        Friend ReadOnly Property center_CollateralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Collateral
            End Get
        End Property
        
        Friend ReadOnly Property center_ProxyHostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ProxyHost
            End Get
        End Property
        
        Friend ReadOnly Property center_ProxyPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ProxyPort
            End Get
        End Property
        
        Friend ReadOnly Property center_ProxyLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ProxyLogin
            End Get
        End Property
        
        Friend ReadOnly Property center_ProxyPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ProxyPassword
            End Get
        End Property
        
        Friend ReadOnly Property center_FlightTicketImportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FlightTicketImport
            End Get
        End Property
        
        Friend ReadOnly Property center_UpdateDirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UpdateDir
            End Get
        End Property
        
        Friend ReadOnly Property center_TokenCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_TokenCode
            End Get
        End Property
        
        Friend ReadOnly Property center_IndividualCatalogCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_IndividualCatalogCode
            End Get
        End Property
        
        Friend ReadOnly Property center_ReservationRetroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ReservationRetro
            End Get
        End Property
        
        Friend ReadOnly Property center_InvoiceClientTransferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceClientTransfer
            End Get
        End Property
        
        Friend ReadOnly Property center_StornoInvoiceOnResModColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoInvoiceOnResMod
            End Get
        End Property
        
        Friend ReadOnly Property center_PaymentDeadlineTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PaymentDeadlineText
            End Get
        End Property
        
        Friend ReadOnly Property center_MediaOnReportsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_MediaOnReports
            End Get
        End Property
        
        Friend ReadOnly Property center_InsuranceInvoiceCopyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InsuranceInvoiceCopy
            End Get
        End Property
        
        Friend ReadOnly Property center_FlightTicketInvoicingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FlightTicketInvoicing
            End Get
        End Property
        
        Friend ReadOnly Property center_StornoDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoDays
            End Get
        End Property
        
        Friend ReadOnly Property center_PaqReqUseContractPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PaqReqUseContractPrice
            End Get
        End Property
        
        Friend ReadOnly Property center_StornoMustPrintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_StornoMustPrint
            End Get
        End Property
        
        Friend ReadOnly Property center_TopMarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_TopMargin
            End Get
        End Property
        
        Friend ReadOnly Property center_BottomMarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_BottomMargin
            End Get
        End Property
        
        Friend ReadOnly Property center_LeftMarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_LeftMargin
            End Get
        End Property
        
        Friend ReadOnly Property center_RightMarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_RightMargin
            End Get
        End Property
        
        Friend ReadOnly Property center_VoucherDoubleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_VoucherDouble
            End Get
        End Property
        
        Friend ReadOnly Property center_TransDayDiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_TransDayDiff
            End Get
        End Property
        
        Friend ReadOnly Property center_FTinvoiceNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FTinvoiceNumber
            End Get
        End Property
        
        Friend ReadOnly Property center_FTinvoicePassangerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FTinvoicePassanger
            End Get
        End Property
        
        Friend ReadOnly Property center_FTinvoiceRealizeServiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FTinvoiceRealizeService
            End Get
        End Property
        
        Friend ReadOnly Property center_FTinvoicePretenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FTinvoicePretence
            End Get
        End Property
        
        Friend ReadOnly Property center_FTinvoiceAskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FTinvoiceAsk
            End Get
        End Property
        
        Friend ReadOnly Property center_FTRegFeeToPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FTRegFeeToPrice
            End Get
        End Property
        
        Friend ReadOnly Property center_FTRegFeeToTAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FTRegFeeToTAX
            End Get
        End Property
        
        Friend ReadOnly Property center_FTRegFeeSeparateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FTRegFeeSeparate
            End Get
        End Property
        
        Friend ReadOnly Property center_ftpricerealserv_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ftpricerealserv_TechId
            End Get
        End Property
        
        Friend ReadOnly Property center_fttaxrealserv_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_fttaxrealserv_TechId
            End Get
        End Property
        
        Friend ReadOnly Property center_ftregfeerealserv_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ftregfeerealserv_TechId
            End Get
        End Property
        
        Friend ReadOnly Property center_fthandlingfeerealserv_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_fthandlingfeerealserv_TechId
            End Get
        End Property
        
        Friend ReadOnly Property center_InvoiceInHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceInHeader
            End Get
        End Property
        
        Friend ReadOnly Property center_ServiceCommentOnContractColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ServiceCommentOnContract
            End Get
        End Property
        
        Friend ReadOnly Property center_CheckSupplierNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CheckSupplierNumber
            End Get
        End Property
        
        Friend ReadOnly Property center_Accompic_UrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Accompic_Url
            End Get
        End Property
        
        Friend ReadOnly Property center_PaypromptTextOnReservationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PaypromptTextOnReservation
            End Get
        End Property
        
        Friend ReadOnly Property center_inv_PriceIsZeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_inv_PriceIsZero
            End Get
        End Property
        
        Friend ReadOnly Property center_GenerateInvoiceWithBrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_GenerateInvoiceWithBrokerage
            End Get
        End Property
        
        Friend ReadOnly Property center_tokenstat_UniId_OnInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_tokenstat_UniId_OnInvoice
            End Get
        End Property
        
        Friend ReadOnly Property center_tokenstat_UniId_OnReceiptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_tokenstat_UniId_OnReceipt
            End Get
        End Property
        
        Friend ReadOnly Property center_FTInvoiceRouteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FTInvoiceRoute
            End Get
        End Property
        
        Friend ReadOnly Property center_FTInvoiceCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FTInvoiceComment
            End Get
        End Property
        
        Friend ReadOnly Property center_ftdiscountrealserv_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ftdiscountrealserv_TechId
            End Get
        End Property
        
        Friend ReadOnly Property center_FTDiscountToPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FTDiscountToPrice
            End Get
        End Property
        
        Friend ReadOnly Property center_FTDiscountSeparateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FTDiscountSeparate
            End Get
        End Property
        
        Friend ReadOnly Property center_UseCorrectionInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_UseCorrectionInvoice
            End Get
        End Property
        
        Friend ReadOnly Property center_Default_realserv_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Default_realserv_TechId
            End Get
        End Property
        
        Friend ReadOnly Property center_DefaultFT_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_DefaultFT_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property center_ReservationMustInsuredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ReservationMustInsured
            End Get
        End Property
        
        Friend ReadOnly Property center_fprealserv_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_fprealserv_TechId
            End Get
        End Property
        
        Friend ReadOnly Property center_DefaultBSPPretence_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_DefaultBSPPretence_UniId
            End Get
        End Property
        
        Friend ReadOnly Property center_SMTPHostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_SMTPHost
            End Get
        End Property
        
        Friend ReadOnly Property center_SMTPPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_SMTPPort
            End Get
        End Property
        
        Friend ReadOnly Property center_SMTPUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_SMTPUser
            End Get
        End Property
        
        Friend ReadOnly Property center_SMTPPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_SMTPPassword
            End Get
        End Property
        
        Friend ReadOnly Property center_AtlasDailyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_AtlasDaily
            End Get
        End Property
        
        Friend ReadOnly Property center_AtlasMonthlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_AtlasMonthly
            End Get
        End Property
        
        Friend ReadOnly Property center_AtlasEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_AtlasEmail
            End Get
        End Property
        
        Friend ReadOnly Property center_AtlasSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_AtlasSubject
            End Get
        End Property
        
        Friend ReadOnly Property center_InsuranceSendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InsuranceSending
            End Get
        End Property
        
        Friend ReadOnly Property center_AtlasFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_AtlasFrom
            End Get
        End Property
        
        Friend ReadOnly Property center_user_TechId_ColombusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_user_TechId_Colombus
            End Get
        End Property
        
        Friend ReadOnly Property center_office_TechId_ColombusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_office_TechId_Colombus
            End Get
        End Property
        
        Friend ReadOnly Property center_ColombusFolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_ColombusFolder
            End Get
        End Property
        
        Friend ReadOnly Property center_ColombusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Colombus
            End Get
        End Property
        
        Friend ReadOnly Property center_InsuranceInvoicePassengerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InsuranceInvoicePassengerName
            End Get
        End Property
        
        Friend ReadOnly Property center_FPinvoiceRealizeServiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FPinvoiceRealizeService
            End Get
        End Property
        
        Friend ReadOnly Property center_FPinvoiceNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FPinvoiceNumber
            End Get
        End Property
        
        Friend ReadOnly Property center_FPinvoicePassangerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FPinvoicePassanger
            End Get
        End Property
        
        Friend ReadOnly Property center_FPinvoiceAirlineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FPinvoiceAirline
            End Get
        End Property
        
        Friend ReadOnly Property center_FPinvoiceRouteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FPinvoiceRoute
            End Get
        End Property
        
        Friend ReadOnly Property center_FPinvoiceAskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FPinvoiceAsk
            End Get
        End Property
        
        Friend ReadOnly Property center_DefaultBSPWithPositionNumberPretence_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_DefaultBSPWithPositionNumberPretence_UniId
            End Get
        End Property
        
        Friend ReadOnly Property center_InvoiceMustPrintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_InvoiceMustPrint
            End Get
        End Property
        
        Friend ReadOnly Property center_FTInvoiceAirlineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_FTInvoiceAirline
            End Get
        End Property
        
        Friend ReadOnly Property center_CustomerInteriorBeginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CustomerInteriorBegin
            End Get
        End Property
        
        Friend ReadOnly Property center_CustomerExteriorBeginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CustomerExteriorBegin
            End Get
        End Property
        
        Friend ReadOnly Property center_AdvanceInteriorBeginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_AdvanceInteriorBegin
            End Get
        End Property
        
        Friend ReadOnly Property center_AdvanceExteriorBeginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_AdvanceExteriorBegin
            End Get
        End Property
        
        Friend ReadOnly Property center_PaymentrequestInteriorBeginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PaymentrequestInteriorBegin
            End Get
        End Property
        
        Friend ReadOnly Property center_PaymentrequestExteriorBeginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PaymentrequestExteriorBegin
            End Get
        End Property
        
        Friend ReadOnly Property center_OppressInteriorBeginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_OppressInteriorBegin
            End Get
        End Property
        
        Friend ReadOnly Property center_OppressExteriorBeginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_OppressExteriorBegin
            End Get
        End Property
        
        Friend ReadOnly Property center_IsResdetDateOnVoucherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_IsResdetDateOnVoucher
            End Get
        End Property
        
        Friend ReadOnly Property center_XAirplusTextOnInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_XAirplusTextOnInvoice
            End Get
        End Property
        
        Friend ReadOnly Property center_RouteToCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_RouteToComment
            End Get
        End Property
        
        Friend ReadOnly Property center_NorrivikFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_NorrivikFrom
            End Get
        End Property
        
        Friend ReadOnly Property center_NorrivikEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_NorrivikEmail
            End Get
        End Property
        
        Friend ReadOnly Property center_NorrivikSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_NorrivikSubject
            End Get
        End Property
        
        Friend ReadOnly Property center_VATDetailVisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_VATDetailVisible
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istCenterRow
            Get
                Return CType(Me.Rows(index),istCenterRow)
            End Get
        End Property
        
        Public Overloads Sub AddistCenterRow(ByVal row As istCenterRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddistCenterRow( _
                    ByVal center_TechId As Integer,  _
                    ByVal center_SysActive As Boolean,  _
                    ByVal center_MiteNia_UniId As Integer,  _
                    ByVal center_trag_UniId As Integer,  _
                    ByVal center_Name As String,  _
                    ByVal center_ShortName As String,  _
                    ByVal center_PostCode As String,  _
                    ByVal center_City As String,  _
                    ByVal center_Address As String,  _
                    ByVal center_Country As String,  _
                    ByVal center_BillPostCode As String,  _
                    ByVal center_BillCity As String,  _
                    ByVal center_BillAddress As String,  _
                    ByVal center_Telephone As String,  _
                    ByVal center_Fax As String,  _
                    ByVal center_Email As String,  _
                    ByVal center_Web As String,  _
                    ByVal center_TaxNumber As String,  _
                    ByVal center_EUTaxNumber As String,  _
                    ByVal center_Licence As String,  _
                    ByVal center_Date As Date,  _
                    ByVal center_InvoiceCopy As Integer,  _
                    ByVal center_InvoiceDeadLine As Integer,  _
                    ByVal center_GeneralProfit As Decimal,  _
                    ByVal center_ModifyFee As Decimal,  _
                    ByVal center_CancelFee As Decimal,  _
                    ByVal center_StornoFee As Decimal,  _
                    ByVal center_StornoNone As Boolean,  _
                    ByVal center_StornoInc As Boolean,  _
                    ByVal center_StornoAdd As Boolean,  _
                    ByVal center_StornoDateFrom As Date,  _
                    ByVal center_CurrencyEnabled As Boolean,  _
                    ByVal center_ReceiptRequired As Boolean,  _
                    ByVal center_DetailedInvoice As Boolean,  _
                    ByVal center_ShowPaymentInvoice As Boolean,  _
                    ByVal center_ShowMite As Boolean,  _
                    ByVal center_defaultcurrency_UniId As Integer,  _
                    ByVal center_bookkeeper_UniId As Integer,  _
                    ByVal center_QUALARAFilePath As String,  _
                    ByVal center_NUraIP As String,  _
                    ByVal center_NALogin() As Byte,  _
                    ByVal center_NAPassword() As Byte,  _
                    ByVal center_FinancialClose As Boolean,  _
                    ByVal center_CompanyLogo() As Byte,  _
                    ByVal center_Lock As Boolean,  _
                    ByVal center_VersionMajor As Byte,  _
                    ByVal center_VersionMinor As Byte,  _
                    ByVal center_VersionBuild As Byte,  _
                    ByVal center_PdfFilesPath As String,  _
                    ByVal center_BookKeepingMarkDelivered As Boolean,  _
                    ByVal center_UsePartnerBookingCode As Boolean,  _
                    ByVal center_InvoiceAdvance As Boolean,  _
                    ByVal center_InvoicePaymentrequest As Boolean,  _
                    ByVal center_InvoiceOppress As Boolean,  _
                    ByVal center_InvoiceNumberYearly As Boolean,  _
                    ByVal center_CashReceiptNumberYearly As Boolean,  _
                    ByVal center_FinancialCloseDate As Date,  _
                    ByVal center_InvoiceMargin As Boolean,  _
                    ByVal center_ClientCodeIsNumber As Boolean,  _
                    ByVal center_InvoiceCheckFulFilment As Boolean,  _
                    ByVal center_GenerateInvoice As Boolean,  _
                    ByVal center_GenerateDays As Byte,  _
                    ByVal center_Ticket As Boolean,  _
                    ByVal center_Voucher As Boolean,  _
                    ByVal center_InvoiceWithoutInsurance As Boolean,  _
                    ByVal center_DetailedAdvanceInvoice As Boolean,  _
                    ByVal center_InvoiceRequired As Boolean,  _
                    ByVal center_UniqueOrder As Boolean,  _
                    ByVal center_UniqueOrderForm As Boolean,  _
                    ByVal center_UniqueVoucher As Boolean,  _
                    ByVal center_UniqueConfirmation As Boolean,  _
                    ByVal center_UniqueRequest As Boolean,  _
                    ByVal center_DefaultSupplierCurrency_UniId As Integer,  _
                    ByVal center_ReservationDeadline As Integer,  _
                    ByVal center_ReservationConditional As Integer,  _
                    ByVal center_ReservationMaxLength As Integer,  _
                    ByVal center_CashReceiptandInvoice As Boolean,  _
                    ByVal center_InvoiceandCashReceipt As Boolean,  _
                    ByVal center_ManualCashRegister As Boolean,  _
                    ByVal center_CheckonInvoice As Boolean,  _
                    ByVal center_PackageWithGeneralProfit As Boolean,  _
                    ByVal center_NonPackageWithGeneralProfit As Boolean,  _
                    ByVal center_PackageDiscount As Byte,  _
                    ByVal center_PaySupplierAfterConfirmed As Boolean,  _
                    ByVal center_CurrencyRateImport As Boolean,  _
                    ByVal center_ReservationStornoInvoiceAdvance As Boolean,  _
                    ByVal center_ReservationStornoInvoice As Boolean,  _
                    ByVal center_GenerateAdvanceInvoice As Boolean,  _
                    ByVal center_ModulesCode As Integer,  _
                    ByVal center_EventLogMonth As Integer,  _
                    ByVal center_tokeninvtype_UniId As Integer,  _
                    ByVal center_StornoAddReq As Boolean,  _
                    ByVal center_DutyNumber As String,  _
                    ByVal center_Collateral As String,  _
                    ByVal center_ProxyHost As String,  _
                    ByVal center_ProxyPort As Integer,  _
                    ByVal center_ProxyLogin As String,  _
                    ByVal center_ProxyPassword As String,  _
                    ByVal center_FlightTicketImport As Boolean,  _
                    ByVal center_UpdateDir As String,  _
                    ByVal center_TokenCode As Boolean,  _
                    ByVal center_IndividualCatalogCode As String,  _
                    ByVal center_ReservationRetro As Boolean,  _
                    ByVal center_InvoiceClientTransfer As Boolean,  _
                    ByVal center_StornoInvoiceOnResMod As Boolean,  _
                    ByVal center_PaymentDeadlineText As String,  _
                    ByVal center_MediaOnReports As Boolean,  _
                    ByVal center_InsuranceInvoiceCopy As Integer,  _
                    ByVal center_FlightTicketInvoicing As Boolean,  _
                    ByVal center_StornoDays As Short,  _
                    ByVal center_PaqReqUseContractPrice As Boolean,  _
                    ByVal center_StornoMustPrint As Boolean,  _
                    ByVal center_TopMargin As Integer,  _
                    ByVal center_BottomMargin As Integer,  _
                    ByVal center_LeftMargin As Integer,  _
                    ByVal center_RightMargin As Integer,  _
                    ByVal center_VoucherDouble As Boolean,  _
                    ByVal center_TransDayDiff As Integer,  _
                    ByVal center_FTinvoiceNumber As Boolean,  _
                    ByVal center_FTinvoicePassanger As Boolean,  _
                    ByVal center_FTinvoiceRealizeService As Boolean,  _
                    ByVal center_FTinvoicePretence As Boolean,  _
                    ByVal center_FTinvoiceAsk As Boolean,  _
                    ByVal center_FTRegFeeToPrice As Boolean,  _
                    ByVal center_FTRegFeeToTAX As Boolean,  _
                    ByVal center_FTRegFeeSeparate As Boolean,  _
                    ByVal center_ftpricerealserv_TechId As Integer,  _
                    ByVal center_fttaxrealserv_TechId As Integer,  _
                    ByVal center_ftregfeerealserv_TechId As Integer,  _
                    ByVal center_fthandlingfeerealserv_TechId As Integer,  _
                    ByVal center_InvoiceInHeader As Boolean,  _
                    ByVal center_ServiceCommentOnContract As Boolean,  _
                    ByVal center_CheckSupplierNumber As Boolean,  _
                    ByVal center_Accompic_Url As String,  _
                    ByVal center_PaypromptTextOnReservation As Boolean,  _
                    ByVal center_inv_PriceIsZero As Boolean,  _
                    ByVal center_GenerateInvoiceWithBrokerage As Boolean,  _
                    ByVal center_tokenstat_UniId_OnInvoice As Integer,  _
                    ByVal center_tokenstat_UniId_OnReceipt As Integer,  _
                    ByVal center_FTInvoiceRoute As Boolean,  _
                    ByVal center_FTInvoiceComment As Boolean,  _
                    ByVal center_ftdiscountrealserv_TechId As Integer,  _
                    ByVal center_FTDiscountToPrice As Boolean,  _
                    ByVal center_FTDiscountSeparate As Boolean,  _
                    ByVal center_UseCorrectionInvoice As Boolean,  _
                    ByVal center_Default_realserv_TechId As Integer,  _
                    ByVal center_DefaultFT_office_TechId As Integer,  _
                    ByVal center_ReservationMustInsured As Boolean,  _
                    ByVal center_fprealserv_TechId As Integer,  _
                    ByVal center_DefaultBSPPretence_UniId As Integer,  _
                    ByVal center_SMTPHost As String,  _
                    ByVal center_SMTPPort As Integer,  _
                    ByVal center_SMTPUser As String,  _
                    ByVal center_SMTPPassword As String,  _
                    ByVal center_AtlasDaily As Boolean,  _
                    ByVal center_AtlasMonthly As Boolean,  _
                    ByVal center_AtlasEmail As String,  _
                    ByVal center_AtlasSubject As String,  _
                    ByVal center_InsuranceSending As Boolean,  _
                    ByVal center_AtlasFrom As String,  _
                    ByVal center_user_TechId_Colombus As Integer,  _
                    ByVal center_office_TechId_Colombus As Integer,  _
                    ByVal center_ColombusFolder As String,  _
                    ByVal center_Colombus As Boolean,  _
                    ByVal center_InsuranceInvoicePassengerName As Boolean,  _
                    ByVal center_FPinvoiceRealizeService As Boolean,  _
                    ByVal center_FPinvoiceNumber As Boolean,  _
                    ByVal center_FPinvoicePassanger As Boolean,  _
                    ByVal center_FPinvoiceAirline As Boolean,  _
                    ByVal center_FPinvoiceRoute As Boolean,  _
                    ByVal center_FPinvoiceAsk As Boolean,  _
                    ByVal center_DefaultBSPWithPositionNumberPretence_UniId As Integer,  _
                    ByVal center_InvoiceMustPrint As Boolean,  _
                    ByVal center_FTInvoiceAirline As Boolean,  _
                    ByVal center_CustomerInteriorBegin As Integer,  _
                    ByVal center_CustomerExteriorBegin As Integer,  _
                    ByVal center_AdvanceInteriorBegin As Integer,  _
                    ByVal center_AdvanceExteriorBegin As Integer,  _
                    ByVal center_PaymentrequestInteriorBegin As Integer,  _
                    ByVal center_PaymentrequestExteriorBegin As Integer,  _
                    ByVal center_OppressInteriorBegin As Integer,  _
                    ByVal center_OppressExteriorBegin As Integer,  _
                    ByVal center_IsResdetDateOnVoucher As Boolean,  _
                    ByVal center_XAirplusTextOnInvoice As String,  _
                    ByVal center_RouteToComment As Boolean,  _
                    ByVal center_NorrivikFrom As String,  _
                    ByVal center_NorrivikEmail As String,  _
                    ByVal center_NorrivikSubject As String,  _
                    ByVal center_VATDetailVisible As Boolean) As istCenterRow
            Dim rowistCenterRow As istCenterRow = CType(Me.NewRow,istCenterRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, center_TechId, center_SysActive, center_MiteNia_UniId, center_trag_UniId, center_Name, center_ShortName, center_PostCode, center_City, center_Address, center_Country, center_BillPostCode, center_BillCity, center_BillAddress, center_Telephone, center_Fax, center_Email, center_Web, center_TaxNumber, center_EUTaxNumber, center_Licence, center_Date, center_InvoiceCopy, center_InvoiceDeadLine, center_GeneralProfit, center_ModifyFee, center_CancelFee, center_StornoFee, center_StornoNone, center_StornoInc, center_StornoAdd, center_StornoDateFrom, center_CurrencyEnabled, center_ReceiptRequired, center_DetailedInvoice, center_ShowPaymentInvoice, center_ShowMite, center_defaultcurrency_UniId, center_bookkeeper_UniId, center_QUALARAFilePath, center_NUraIP, center_NALogin, center_NAPassword, center_FinancialClose, center_CompanyLogo, center_Lock, center_VersionMajor, center_VersionMinor, center_VersionBuild, center_PdfFilesPath, center_BookKeepingMarkDelivered, center_UsePartnerBookingCode, center_InvoiceAdvance, center_InvoicePaymentrequest, center_InvoiceOppress, center_InvoiceNumberYearly, center_CashReceiptNumberYearly, center_FinancialCloseDate, center_InvoiceMargin, center_ClientCodeIsNumber, center_InvoiceCheckFulFilment, center_GenerateInvoice, center_GenerateDays, center_Ticket, center_Voucher, center_InvoiceWithoutInsurance, center_DetailedAdvanceInvoice, center_InvoiceRequired, center_UniqueOrder, center_UniqueOrderForm, center_UniqueVoucher, center_UniqueConfirmation, center_UniqueRequest, center_DefaultSupplierCurrency_UniId, center_ReservationDeadline, center_ReservationConditional, center_ReservationMaxLength, center_CashReceiptandInvoice, center_InvoiceandCashReceipt, center_ManualCashRegister, center_CheckonInvoice, center_PackageWithGeneralProfit, center_NonPackageWithGeneralProfit, center_PackageDiscount, center_PaySupplierAfterConfirmed, center_CurrencyRateImport, center_ReservationStornoInvoiceAdvance, center_ReservationStornoInvoice, center_GenerateAdvanceInvoice, center_ModulesCode, center_EventLogMonth, center_tokeninvtype_UniId, center_StornoAddReq, center_DutyNumber, center_Collateral, center_ProxyHost, center_ProxyPort, center_ProxyLogin, center_ProxyPassword, center_FlightTicketImport, center_UpdateDir, center_TokenCode, center_IndividualCatalogCode, center_ReservationRetro, center_InvoiceClientTransfer, center_StornoInvoiceOnResMod, center_PaymentDeadlineText, center_MediaOnReports, center_InsuranceInvoiceCopy, center_FlightTicketInvoicing, center_StornoDays, center_PaqReqUseContractPrice, center_StornoMustPrint, center_TopMargin, center_BottomMargin, center_LeftMargin, center_RightMargin, center_VoucherDouble, center_TransDayDiff, center_FTinvoiceNumber, center_FTinvoicePassanger, center_FTinvoiceRealizeService, center_FTinvoicePretence, center_FTinvoiceAsk, center_FTRegFeeToPrice, center_FTRegFeeToTAX, center_FTRegFeeSeparate, center_ftpricerealserv_TechId, center_fttaxrealserv_TechId, center_ftregfeerealserv_TechId, center_fthandlingfeerealserv_TechId, center_InvoiceInHeader, center_ServiceCommentOnContract, center_CheckSupplierNumber, center_Accompic_Url, center_PaypromptTextOnReservation, center_inv_PriceIsZero, center_GenerateInvoiceWithBrokerage, center_tokenstat_UniId_OnInvoice, center_tokenstat_UniId_OnReceipt, center_FTInvoiceRoute, center_FTInvoiceComment, center_ftdiscountrealserv_TechId, center_FTDiscountToPrice, center_FTDiscountSeparate, center_UseCorrectionInvoice, center_Default_realserv_TechId, center_DefaultFT_office_TechId, center_ReservationMustInsured, center_fprealserv_TechId, center_DefaultBSPPretence_UniId, center_SMTPHost, center_SMTPPort, center_SMTPUser, center_SMTPPassword, center_AtlasDaily, center_AtlasMonthly, center_AtlasEmail, center_AtlasSubject, center_InsuranceSending, center_AtlasFrom, center_user_TechId_Colombus, center_office_TechId_Colombus, center_ColombusFolder, center_Colombus, center_InsuranceInvoicePassengerName, center_FPinvoiceRealizeService, center_FPinvoiceNumber, center_FPinvoicePassanger, center_FPinvoiceAirline, center_FPinvoiceRoute, center_FPinvoiceAsk, center_DefaultBSPWithPositionNumberPretence_UniId, center_InvoiceMustPrint, center_FTInvoiceAirline, center_CustomerInteriorBegin, center_CustomerExteriorBegin, center_AdvanceInteriorBegin, center_AdvanceExteriorBegin, center_PaymentrequestInteriorBegin, center_PaymentrequestExteriorBegin, center_OppressInteriorBegin, center_OppressExteriorBegin, center_IsResdetDateOnVoucher, center_XAirplusTextOnInvoice, center_RouteToComment, center_NorrivikFrom, center_NorrivikEmail, center_NorrivikSubject, center_VATDetailVisible}
            rowistCenterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCenterRow)
            Return rowistCenterRow
        End Function
        
        Public Function FindBycenter_UniId(ByVal center_UniId As Integer) As istCenterRow
            Return CType(Me.Rows.Find(New Object() {center_UniId}),istCenterRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
    End Class
    
End Class
