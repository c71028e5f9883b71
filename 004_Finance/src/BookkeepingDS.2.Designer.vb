Partial Public Class BookkeepingDS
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
        
        Private columncenter_TopMargin As Global.System.Data.DataColumn
        
        Private columncenter_BottomMargin As Global.System.Data.DataColumn
        
        Private columncenter_LeftMargin As Global.System.Data.DataColumn
        
        Private columncenter_RightMargin As Global.System.Data.DataColumn
        
        Private columncenter_VoucherDouble As Global.System.Data.DataColumn
        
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
                    ByVal center_DefaultSupplierCurrency_UniId As Integer,  _
                    ByVal center_ReservationDeadline As Integer,  _
                    ByVal center_ReservationConditional As Integer,  _
                    ByVal center_ReservationMaxLength As Integer,  _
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
                    ByVal center_EventLogMonth As Byte,  _
                    ByVal center_tokeninvtype_UniId As Byte,  _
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
                    ByVal center_InsuranceInvoiceCopy As Integer,  _
                    ByVal center_MediaOnReports As Boolean,  _
                    ByVal center_FlightTicketInvoicing As Boolean,  _
                    ByVal center_StornoDays As Byte,  _
                    ByVal center_PaqReqUseContractPrice As Boolean,  _
                    ByVal center_StornoMustPrint As Boolean,  _
                    ByVal center_TopMargin As Integer,  _
                    ByVal center_BottomMargin As Integer,  _
                    ByVal center_LeftMargin As Integer,  _
                    ByVal center_RightMargin As Integer,  _
                    ByVal center_VoucherDouble As Boolean) As istCenterRow
            Dim rowistCenterRow As istCenterRow = CType(Me.NewRow,istCenterRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, center_TechId, center_SysActive, center_MiteNia_UniId, center_trag_UniId, center_Name, center_ShortName, center_PostCode, center_City, center_Address, center_Country, center_BillPostCode, center_BillCity, center_BillAddress, center_Telephone, center_Fax, center_Email, center_Web, center_TaxNumber, center_EUTaxNumber, center_Licence, center_Date, center_InvoiceCopy, center_InvoiceDeadLine, center_GeneralProfit, center_ModifyFee, center_CancelFee, center_StornoFee, center_StornoNone, center_StornoInc, center_StornoAdd, center_StornoDateFrom, center_CurrencyEnabled, center_ReceiptRequired, center_DetailedInvoice, center_ShowPaymentInvoice, center_ShowMite, center_defaultcurrency_UniId, center_bookkeeper_UniId, center_QUALARAFilePath, center_NUraIP, center_NALogin, center_NAPassword, center_FinancialClose, center_CompanyLogo, center_Lock, center_VersionMajor, center_VersionMinor, center_VersionBuild, center_PdfFilesPath, center_BookKeepingMarkDelivered, center_UsePartnerBookingCode, center_InvoiceAdvance, center_InvoicePaymentrequest, center_InvoiceOppress, center_InvoiceNumberYearly, center_CashReceiptNumberYearly, center_FinancialCloseDate, center_InvoiceMargin, center_ClientCodeIsNumber, center_DefaultSupplierCurrency_UniId, center_ReservationDeadline, center_ReservationConditional, center_ReservationMaxLength, center_InvoiceCheckFulFilment, center_GenerateInvoice, center_GenerateDays, center_Ticket, center_Voucher, center_InvoiceWithoutInsurance, center_DetailedAdvanceInvoice, center_InvoiceRequired, center_UniqueOrder, center_UniqueOrderForm, center_UniqueVoucher, center_UniqueConfirmation, center_UniqueRequest, center_CashReceiptandInvoice, center_InvoiceandCashReceipt, center_ManualCashRegister, center_CheckonInvoice, center_PackageWithGeneralProfit, center_NonPackageWithGeneralProfit, center_PackageDiscount, center_PaySupplierAfterConfirmed, center_CurrencyRateImport, center_ReservationStornoInvoiceAdvance, center_ReservationStornoInvoice, center_GenerateAdvanceInvoice, center_ModulesCode, center_EventLogMonth, center_tokeninvtype_UniId, center_StornoAddReq, center_DutyNumber, center_Collateral, center_ProxyHost, center_ProxyPort, center_ProxyLogin, center_ProxyPassword, center_FlightTicketImport, center_UpdateDir, center_TokenCode, center_IndividualCatalogCode, center_ReservationRetro, center_InvoiceClientTransfer, center_StornoInvoiceOnResMod, center_PaymentDeadlineText, center_InsuranceInvoiceCopy, center_MediaOnReports, center_FlightTicketInvoicing, center_StornoDays, center_PaqReqUseContractPrice, center_StornoMustPrint, center_TopMargin, center_BottomMargin, center_LeftMargin, center_RightMargin, center_VoucherDouble}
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
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCenterDataTable = CType(MyBase.Clone,istCenterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCenterDataTable
        End Function
        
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
            Me.columncenter_TopMargin = MyBase.Columns("center_TopMargin")
            Me.columncenter_BottomMargin = MyBase.Columns("center_BottomMargin")
            Me.columncenter_LeftMargin = MyBase.Columns("center_LeftMargin")
            Me.columncenter_RightMargin = MyBase.Columns("center_RightMargin")
            Me.columncenter_VoucherDouble = MyBase.Columns("center_VoucherDouble")
        End Sub
        
    End Class
    
End Class
