Imports System.Data.SqlClient

Partial Public Class daldelorSetFinance
    Inherits CaltaVik.DataForm

    'Creates the controls and the adapter of the settings form; InitializeComponentPart2 to Part5
    'set them up and lay them out. SetFinanceDA reads and writes the active istCenter row.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.SetFinanceDA = New System.Data.SqlClient.SqlDataAdapter
        Me.CenterDS = New BRADENO.CenterDS
        Me.ToolTip1 = New System.Windows.Forms.ToolTip
        Me.center_TokenCode = New System.Windows.Forms.CheckBox
        Me.center_CurrencyEnabled = New System.Windows.Forms.CheckBox
        Me.center_ReservationStornoInvoiceAdvance = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.center_ReservationStornoInvoice = New System.Windows.Forms.CheckBox
        Me.center_UniqueRequest = New System.Windows.Forms.CheckBox
        Me.center_UniqueConfirmation = New System.Windows.Forms.CheckBox
        Me.center_UniqueVoucher = New System.Windows.Forms.CheckBox
        Me.center_UniqueOrderForm = New System.Windows.Forms.CheckBox
        Me.center_UniqueOrder = New System.Windows.Forms.CheckBox
        Me.center_Voucher = New System.Windows.Forms.CheckBox
        Me.center_Ticket = New System.Windows.Forms.CheckBox
        Me.center_ReservationRetro = New System.Windows.Forms.CheckBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.center_StornoInvoiceOnResMod = New System.Windows.Forms.CheckBox
        Me.n_center_bookkeeper_UniId = New System.Windows.Forms.ComboBox
        Me.center_CashReceiptNumberYearly = New System.Windows.Forms.CheckBox
        Me.center_InvoiceNumberYearly = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.center_BookKeepingMarkDelivered = New System.Windows.Forms.CheckBox
        Me.center_UsePartnerBookingCode = New System.Windows.Forms.CheckBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.center_ClientCodeIsNumber = New System.Windows.Forms.CheckBox
        Me.center_InvoiceClientTransfer = New System.Windows.Forms.CheckBox
        Me.center_PaymentDeadlineText = New System.Windows.Forms.TextBox
        Me.center_InvoicePaymentrequest = New System.Windows.Forms.CheckBox
        Me.center_PaqReqUseContractPrice = New System.Windows.Forms.CheckBox
        Me.center_GenerateAdvanceInvoice = New System.Windows.Forms.CheckBox
        Me.center_InvoiceAdvance = New System.Windows.Forms.CheckBox
        Me.center_DetailedAdvanceInvoice = New System.Windows.Forms.CheckBox
        Me.center_DetailedInvoice = New System.Windows.Forms.CheckBox
        Me.center_ShowPaymentInvoice = New System.Windows.Forms.CheckBox
        Me.center_ShowMite = New System.Windows.Forms.CheckBox
        Me.center_CheckonInvoice = New System.Windows.Forms.CheckBox
        Me.center_InvoiceOppress = New System.Windows.Forms.CheckBox
        Me.center_GenerateDays = New C1.Win.C1Input.C1NumericEdit
        Me.center_GenerateInvoice = New System.Windows.Forms.CheckBox
        Me.center_InvoiceMargin = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.center_InvoiceWithoutInsurance = New System.Windows.Forms.CheckBox
        Me.center_InvoiceRequired = New System.Windows.Forms.CheckBox
        Me.center_ReceiptRequired = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.center_CashReceiptandInvoice = New System.Windows.Forms.CheckBox
        Me.center_InvoiceandCashReceipt = New System.Windows.Forms.CheckBox
        Me.center_EventLogMonth = New C1.Win.C1Input.C1NumericEdit
        Me.Label17 = New System.Windows.Forms.Label
        Me.center_MediaOnReports = New System.Windows.Forms.CheckBox
        Me.center_VoucherDouble = New System.Windows.Forms.CheckBox
        Me.center_TransDayDiff = New C1.Win.C1Input.C1NumericEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.FlightticketInvoicePattern = New System.Windows.Forms.TextBox
        Me.center_FTinvoicePretence = New System.Windows.Forms.CheckBox
        Me.center_FTinvoiceRealizeService = New System.Windows.Forms.CheckBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.center_FTinvoicePassanger = New System.Windows.Forms.CheckBox
        Me.center_FTinvoiceNumber = New System.Windows.Forms.CheckBox
        Me.center_FTinvoiceAsk = New System.Windows.Forms.CheckBox
        Me.center_FTRegFeeSeparate = New System.Windows.Forms.RadioButton
        Me.center_FTRegFeeToTAX = New System.Windows.Forms.RadioButton
        Me.center_FTRegFeeToPrice = New System.Windows.Forms.RadioButton
        Me.RealservPriceView = New System.Data.DataView
        Me.RealservTAXView = New System.Data.DataView
        Me.center_ftregfeerealserv_TechId = New System.Windows.Forms.ComboBox
        Me.center_fttaxrealserv_TechId = New System.Windows.Forms.ComboBox
        Me.center_ftpricerealserv_TechId = New System.Windows.Forms.ComboBox
        Me.RealservRegFeeView = New System.Data.DataView
        Me.center_fthandlingfeerealserv_TechId = New System.Windows.Forms.ComboBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.RealservHandlingFeeView = New System.Data.DataView
        Me.Label16 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Label21 = New System.Windows.Forms.Label
        Me.Kedv3RB = New System.Windows.Forms.RadioButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.Kedv2RB = New System.Windows.Forms.RadioButton
        Me.Label22 = New System.Windows.Forms.Label
        Me.Kedv1RB = New System.Windows.Forms.RadioButton
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.center_PackageWithGeneralProfit = New System.Windows.Forms.CheckBox
        Me.center_NonPackageWithGeneralProfit = New System.Windows.Forms.CheckBox
        Me.center_PaySupplierAfterConfirmed = New System.Windows.Forms.CheckBox
        Me.center_StornoMustPrint = New System.Windows.Forms.CheckBox
        Me.center_ManualCashRegister = New System.Windows.Forms.CheckBox
        Me.center_RightMargin = New C1.Win.C1Input.C1NumericEdit
        Me.center_LeftMargin = New C1.Win.C1Input.C1NumericEdit
        Me.center_BottomMargin = New C1.Win.C1Input.C1NumericEdit
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.center_TopMargin = New C1.Win.C1Input.C1NumericEdit
        Me.center_InvoiceInHeader = New System.Windows.Forms.CheckBox
        Me.center_ServiceCommentOnContract = New System.Windows.Forms.CheckBox
        Me.center_DefaultSupplierCurrency_UniId = New System.Windows.Forms.ComboBox
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.Label5 = New System.Windows.Forms.Label
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.CurrencyDA = New System.Data.SqlClient.SqlDataAdapter
        Me.center_CheckSupplierNumber = New System.Windows.Forms.CheckBox
        Me.center_GenerateInvoiceWithBrokerage = New System.Windows.Forms.CheckBox
        Me.center_tokenstat_UniId_OnReceipt = New System.Windows.Forms.ComboBox
        Me.center_tokenstat_UniId_OnInvoice = New System.Windows.Forms.ComboBox
        Me.TokenStatusInvoiceView = New System.Data.DataView
        Me.TokenStatusReceiptView = New System.Data.DataView
        Me.center_FTInvoiceComment = New System.Windows.Forms.CheckBox
        Me.center_FTInvoiceRoute = New System.Windows.Forms.CheckBox
        Me.center_ftdiscountrealserv_TechId = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.RealservDiscountView = New System.Data.DataView
        Me.center_FTDiscountSeparate = New System.Windows.Forms.RadioButton
        Me.center_FTDiscountToPrice = New System.Windows.Forms.RadioButton
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Label29 = New System.Windows.Forms.Label
        Me.center_FlightTicketInvoicing = New System.Windows.Forms.CheckBox
        Me.center_UseCorrectionInvoice = New System.Windows.Forms.CheckBox
        Me.center_inv_PriceIsZero = New System.Windows.Forms.CheckBox
        Me.center_PaypromptTextOnReservation = New System.Windows.Forms.CheckBox
        Me.center_DefaultFT_office_TechId = New System.Windows.Forms.ComboBox
        Me.center_ReservationMustInsured = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.RealservFapadView = New System.Data.DataView
        Me.center_Default_realserv_TechId = New System.Windows.Forms.ComboBox
        Me.n_center_DefaultBSPPretence_UniId = New System.Windows.Forms.ComboBox
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand
        Me.PretenceView = New System.Data.DataView
        Me.center_InsuranceInvoicePassengerName = New System.Windows.Forms.CheckBox
        Me.TicketTabPage = New System.Windows.Forms.TabPage
        Me.OtherTabPage = New System.Windows.Forms.TabPage
        Me.n_center_DefaultBSPWithPositionNumberPretence_UniId = New System.Windows.Forms.ComboBox
        Me.PretenceView2 = New System.Data.DataView
        Me.center_InvoiceMustPrint = New System.Windows.Forms.CheckBox
        Me.center_FTInvoiceAirline = New System.Windows.Forms.CheckBox
        Me.FapadTabPage = New System.Windows.Forms.TabPage
        Me.center_FPinvoiceRoute = New System.Windows.Forms.CheckBox
        Me.center_FPinvoiceRealizeService = New System.Windows.Forms.CheckBox
        Me.center_FPinvoiceAsk = New System.Windows.Forms.CheckBox
        Me.center_FPinvoiceAirline = New System.Windows.Forms.CheckBox
        Me.center_FPinvoicePassanger = New System.Windows.Forms.CheckBox
        Me.center_FPinvoiceNumber = New System.Windows.Forms.CheckBox
        Me.FapadTicketInvoicePattern = New System.Windows.Forms.TextBox
        Me.center_fprealserv_TechId = New System.Windows.Forms.ComboBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.center_CustomerInteriorBegin = New C1.Win.C1Input.C1TextBox
        Me.center_CustomerExteriorBegin = New C1.Win.C1Input.C1TextBox
        Me.center_AdvanceInteriorBegin = New C1.Win.C1Input.C1TextBox
        Me.center_AdvanceExteriorBegin = New C1.Win.C1Input.C1TextBox
        Me.center_PaymentrequestInteriorBegin = New C1.Win.C1Input.C1TextBox
        Me.center_PaymentrequestExteriorBegin = New C1.Win.C1Input.C1TextBox
        Me.center_OppressInteriorBegin = New C1.Win.C1Input.C1TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.center_OppressExteriorBegin = New C1.Win.C1Input.C1TextBox
        Me.center_IsResdetDateOnVoucher = New System.Windows.Forms.CheckBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.center_XAirplusTextOnInvoice = New System.Windows.Forms.TextBox
        Me.center_RouteToComment = New System.Windows.Forms.CheckBox
        Me.center_VATDetailVisible = New System.Windows.Forms.CheckBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.FapadTabPage.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TicketTabPage.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.OtherTabPage.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CenterDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RealservFapadView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TokenStatusReceiptView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TokenStatusInvoiceView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.center_RightMargin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.center_LeftMargin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.center_BottomMargin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.center_TopMargin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.center_GenerateDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PretenceView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PretenceView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.center_TransDayDiff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RealservDiscountView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RealservRegFeeView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RealservTAXView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RealservPriceView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RealservHandlingFeeView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.center_OppressExteriorBegin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.center_OppressInteriorBegin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.center_PaymentrequestExteriorBegin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.center_PaymentrequestInteriorBegin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.center_AdvanceExteriorBegin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.center_AdvanceInteriorBegin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.center_CustomerExteriorBegin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.center_CustomerInteriorBegin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.center_EventLogMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.CenterDS.istCenter
        '
        'SetFinanceDA
        '
        Me.SetFinanceDA.SelectCommand = Me.SqlSelectCommand1
        Me.SetFinanceDA.UpdateCommand = Me.SqlUpdateCommand1
        Me.SetFinanceDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istCenter")})
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "SELECT * FROM istCenter WHERE center_SysActive=1"
        Me.SqlSelectCommand1.Connection = Me.Connection
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "UPDATE istCenter SET center_PaypromptTextOnReservation=@center_PaypromptTextOnReservation, center_inv_PriceIsZero=@center_inv_PriceIsZero, center_CheckSupplierNumber=@center_CheckSupplierNumber, center_ManualCashRegister=@center_ManualCashRegister, center_PaySupplierAfterConfirmed=@center_PaySupplierAfterConfirmed, center_StornoMustPrint=@center_StornoMustPrint, center_PackageWithGeneralProfit=@center_PackageWithGeneralProfit, center_NonPackageWithGeneralProfit=@center_NonPackageWithGeneralProfit, center_fprealserv_TechId=@center_fprealserv_TechId, center_FPinvoiceRealizeService=@center_FPinvoiceRealizeService, center_FPinvoicePassanger=@center_FPinvoicePassanger, center_FPinvoiceNumber=@center_FPinvoiceNumber, center_UseCorrectionInvoice=@center_UseCorrectionInvoice, center_tokenstat_UniId_OnReceipt=@center_tokenstat_UniId_OnReceipt, center_tokenstat_UniId_OnInvoice=@center_tokenstat_UniId_OnInvoice, center_InvoicePaymentrequest=@center_InvoicePaymentrequest, center_PaqReqUseContractPrice=@center_PaqReqUseContractPrice, center_GenerateAdvanceInvoice=@center_GenerateAdvanceInvoice, center_TokenCode=@center_TokenCode, center_tokeninvtype_UniId=@center_tokeninvtype_UniId, center_InvoiceInHeader=@center_InvoiceInHeader, center_RightMargin=@center_RightMargin, center_LeftMargin=@center_LeftMargin, center_BottomMargin=@center_BottomMargin, center_TopMargin=@center_TopMargin, center_InvoiceAdvance=@center_InvoiceAdvance, center_DetailedAdvanceInvoice=@center_DetailedAdvanceInvoice, center_DetailedInvoice=@center_DetailedInvoice, center_ShowPaymentInvoice=@center_ShowPaymentInvoice, center_ShowMite=@center_ShowMite, center_CheckonInvoice=@center_CheckonInvoice, center_InvoiceOppress=@center_InvoiceOppress, center_GenerateInvoiceWithBrokerage=@center_GenerateInvoiceWithBrokerage, center_GenerateDays=@center_GenerateDays, center_GenerateInvoice=@center_GenerateInvoice, center_InvoiceMargin=@center_InvoiceMargin, center_InvoiceWithoutInsurance=@center_InvoiceWithoutInsurance, center_InvoiceRequired=@center_InvoiceRequired, center_ReceiptRequired=@center_ReceiptRequired, center_CashReceiptandInvoice=@center_CashReceiptandInvoice, center_InvoiceandCashReceipt=@center_InvoiceandCashReceipt, center_DefaultBSPPretence_UniId=@center_DefaultBSPPretence_UniId, center_bookkeeper_UniId=@center_bookkeeper_UniId, center_CashReceiptNumberYearly=@center_CashReceiptNumberYearly, center_InvoiceNumberYearly=@center_InvoiceNumberYearly, center_BookKeepingMarkDelivered=@center_BookKeepingMarkDelivered, center_UsePartnerBookingCode=@center_UsePartnerBookingCode, center_ClientCodeIsNumber=@center_ClientCodeIsNumber, center_InvoiceClientTransfer=@center_InvoiceClientTransfer, center_ReservationMustInsured=@center_ReservationMustInsured, center_Default_realserv_TechId=@center_Default_realserv_TechId, center_DefaultSupplierCurrency_UniId=@center_DefaultSupplierCurrency_UniId, center_TransDayDiff=@center_TransDayDiff, center_PaymentDeadlineText=@center_PaymentDeadlineText, center_StornoInvoiceOnResMod=@center_StornoInvoiceOnResMod, center_ReservationRetro=@center_ReservationRetro, center_VoucherDouble=@center_VoucherDouble, center_Voucher=@center_Voucher, center_Ticket=@center_Ticket, center_UniqueRequest=@center_UniqueRequest, center_UniqueConfirmation=@center_UniqueConfirmation, center_UniqueVoucher=@center_UniqueVoucher, center_UniqueOrderForm=@center_UniqueOrderForm, center_UniqueOrder=@center_UniqueOrder, center_ReservationStornoInvoiceAdvance=@center_ReservationStornoInvoiceAdvance, center_ReservationStornoInvoice=@center_ReservationStornoInvoice, center_CurrencyEnabled=@center_CurrencyEnabled, center_DefaultFT_office_TechId=@center_DefaultFT_office_TechId, center_FTDiscountSeparate=@center_FTDiscountSeparate, center_FTDiscountToPrice=@center_FTDiscountToPrice, center_ftdiscountrealserv_TechId=@center_ftdiscountrealserv_TechId, center_ftregfeerealserv_TechId=@center_ftregfeerealserv_TechId, center_fttaxrealserv_TechId=@center_fttaxrealserv_TechId, center_ftpricerealserv_TechId=@center_ftpricerealserv_TechId, center_fthandlingfeerealserv_TechId=@center_fthandlingfeerealserv_TechId, center_FTinvoiceAsk=@center_FTinvoiceAsk, center_FTInvoiceComment=@center_FTInvoiceComment, center_FTInvoiceRoute=@center_FTInvoiceRoute, center_FTinvoicePretence=@center_FTinvoicePretence, center_FTinvoiceRealizeService=@center_FTinvoiceRealizeService, center_FTinvoicePassanger=@center_FTinvoicePassanger, center_FTinvoiceNumber=@center_FTinvoiceNumber, center_FTRegFeeSeparate=@center_FTRegFeeSeparate, center_FTRegFeeToTAX=@center_FTRegFeeToTAX, center_FTRegFeeToPrice=@center_FTRegFeeToPrice, center_FlightTicketInvoicing=@center_FlightTicketInvoicing, center_InsuranceInvoicePassengerName=@center_InsuranceInvoicePassengerName, center_ServiceCommentOnContract=@center_ServiceCommentOnContract, center_MediaOnReports=@center_MediaOnReports, center_EventLogMonth=@center_EventLogMonth, center_FPinvoiceAirline=@center_FPinvoiceAirline, center_FPinvoiceRoute=@center_FPinvoiceRoute, center_FPinvoiceAsk=@center_FPinvoiceAsk, center_DefaultBSPWithPositionNumberPretence_UniId=@center_DefaultBSPWithPositionNumberPretence_UniId, center_InvoiceMustPrint=@center_InvoiceMustPrint, center_FTInvoiceAirline=@center_FTInvoiceAirline, center_CustomerInteriorBegin=@center_CustomerInteriorBegin, center_CustomerExteriorBegin=@center_CustomerExteriorBegin, center_AdvanceInteriorBegin=@center_AdvanceInteriorBegin, center_AdvanceExteriorBegin=@center_AdvanceExteriorBegin, center_PaymentrequestInteriorBegin=@center_PaymentrequestInteriorBegin, center_PaymentrequestExteriorBegin=@center_PaymentrequestExteriorBegin, center_OppressInteriorBegin=@center_OppressInteriorBegin, center_OppressExteriorBegin=@center_OppressExteriorBegin, center_IsResdetDateOnVoucher=@center_IsResdetDateOnVoucher, center_XAirplusTextOnInvoice=@center_XAirplusTextOnInvoice, center_RouteToComment=@center_RouteToComment, center_NorrivikFrom=@center_NorrivikFrom, center_NorrivikEmail=@center_NorrivikEmail, center_NorrivikSubject=@center_NorrivikSubject, center_VATDetailVisible=@center_VATDetailVisible, center_PackageDiscount=@center_PackageDiscount WHERE center_UniId=@Original_center_UniId"
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@Original_center_UniId", SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "center_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_PaypromptTextOnReservation", SqlDbType.Bit, 1, "center_PaypromptTextOnReservation"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_inv_PriceIsZero", SqlDbType.Bit, 1, "center_inv_PriceIsZero"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_CheckSupplierNumber", SqlDbType.Bit, 1, "center_CheckSupplierNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_ManualCashRegister", SqlDbType.Bit, 1, "center_ManualCashRegister"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_PaySupplierAfterConfirmed", SqlDbType.Bit, 1, "center_PaySupplierAfterConfirmed"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_StornoMustPrint", SqlDbType.Bit, 1, "center_StornoMustPrint"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_PackageWithGeneralProfit", SqlDbType.Bit, 1, "center_PackageWithGeneralProfit"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_NonPackageWithGeneralProfit", SqlDbType.Bit, 1, "center_NonPackageWithGeneralProfit"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_fprealserv_TechId", SqlDbType.Int, 4, "center_fprealserv_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_FPinvoiceRealizeService", SqlDbType.Bit, 1, "center_FPinvoiceRealizeService"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_FPinvoicePassanger", SqlDbType.Bit, 1, "center_FPinvoicePassanger"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_FPinvoiceNumber", SqlDbType.Bit, 1, "center_FPinvoiceNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_UseCorrectionInvoice", SqlDbType.Bit, 1, "center_UseCorrectionInvoice"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_tokenstat_UniId_OnReceipt", SqlDbType.Int, 4, "center_tokenstat_UniId_OnReceipt"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_tokenstat_UniId_OnInvoice", SqlDbType.Int, 4, "center_tokenstat_UniId_OnInvoice"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_InvoicePaymentrequest", SqlDbType.Bit, 1, "center_InvoicePaymentrequest"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_PaqReqUseContractPrice", SqlDbType.Bit, 1, "center_PaqReqUseContractPrice"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_GenerateAdvanceInvoice", SqlDbType.Bit, 1, "center_GenerateAdvanceInvoice"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_TokenCode", SqlDbType.Bit, 1, "center_TokenCode"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_tokeninvtype_UniId", SqlDbType.Int, 4, "center_tokeninvtype_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_InvoiceInHeader", SqlDbType.Bit, 1, "center_InvoiceInHeader"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_RightMargin", SqlDbType.Int, 4, "center_RightMargin"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_LeftMargin", SqlDbType.Int, 4, "center_LeftMargin"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_BottomMargin", SqlDbType.Int, 4, "center_BottomMargin"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_TopMargin", SqlDbType.Int, 4, "center_TopMargin"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_InvoiceAdvance", SqlDbType.Bit, 1, "center_InvoiceAdvance"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_DetailedAdvanceInvoice", SqlDbType.Bit, 1, "center_DetailedAdvanceInvoice"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_DetailedInvoice", SqlDbType.Bit, 1, "center_DetailedInvoice"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_ShowPaymentInvoice", SqlDbType.Bit, 1, "center_ShowPaymentInvoice"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_ShowMite", SqlDbType.Bit, 1, "center_ShowMite"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_CheckonInvoice", SqlDbType.Bit, 1, "center_CheckonInvoice"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_InvoiceOppress", SqlDbType.Bit, 1, "center_InvoiceOppress"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_GenerateInvoiceWithBrokerage", SqlDbType.Bit, 1, "center_GenerateInvoiceWithBrokerage"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_GenerateDays", SqlDbType.TinyInt, 1, "center_GenerateDays"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_GenerateInvoice", SqlDbType.Bit, 1, "center_GenerateInvoice"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_InvoiceMargin", SqlDbType.Bit, 1, "center_InvoiceMargin"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_InvoiceWithoutInsurance", SqlDbType.Bit, 1, "center_InvoiceWithoutInsurance"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_InvoiceRequired", SqlDbType.Bit, 1, "center_InvoiceRequired"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_ReceiptRequired", SqlDbType.Bit, 1, "center_ReceiptRequired"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_CashReceiptandInvoice", SqlDbType.Bit, 1, "center_CashReceiptandInvoice"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_InvoiceandCashReceipt", SqlDbType.Bit, 1, "center_InvoiceandCashReceipt"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_DefaultBSPPretence_UniId", SqlDbType.Int, 4, "center_DefaultBSPPretence_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_bookkeeper_UniId", SqlDbType.Int, 4, "center_bookkeeper_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_CashReceiptNumberYearly", SqlDbType.Bit, 1, "center_CashReceiptNumberYearly"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_InvoiceNumberYearly", SqlDbType.Bit, 1, "center_InvoiceNumberYearly"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_BookKeepingMarkDelivered", SqlDbType.Bit, 1, "center_BookKeepingMarkDelivered"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_UsePartnerBookingCode", SqlDbType.Bit, 1, "center_UsePartnerBookingCode"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_ClientCodeIsNumber", SqlDbType.Bit, 1, "center_ClientCodeIsNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_InvoiceClientTransfer", SqlDbType.Bit, 1, "center_InvoiceClientTransfer"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_ReservationMustInsured", SqlDbType.Bit, 1, "center_ReservationMustInsured"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_Default_realserv_TechId", SqlDbType.Int, 4, "center_Default_realserv_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_DefaultSupplierCurrency_UniId", SqlDbType.Int, 4, "center_DefaultSupplierCurrency_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_TransDayDiff", SqlDbType.Int, 4, "center_TransDayDiff"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_PaymentDeadlineText", SqlDbType.NVarChar, 0, "center_PaymentDeadlineText"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_StornoInvoiceOnResMod", SqlDbType.Bit, 1, "center_StornoInvoiceOnResMod"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_ReservationRetro", SqlDbType.Bit, 1, "center_ReservationRetro"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_VoucherDouble", SqlDbType.Bit, 1, "center_VoucherDouble"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_Voucher", SqlDbType.Bit, 1, "center_Voucher"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_Ticket", SqlDbType.Bit, 1, "center_Ticket"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_UniqueRequest", SqlDbType.Bit, 1, "center_UniqueRequest"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_UniqueConfirmation", SqlDbType.Bit, 1, "center_UniqueConfirmation"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_UniqueVoucher", SqlDbType.Bit, 1, "center_UniqueVoucher"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_UniqueOrderForm", SqlDbType.Bit, 1, "center_UniqueOrderForm"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_UniqueOrder", SqlDbType.Bit, 1, "center_UniqueOrder"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_ReservationStornoInvoiceAdvance", SqlDbType.Bit, 1, "center_ReservationStornoInvoiceAdvance"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_ReservationStornoInvoice", SqlDbType.Bit, 1, "center_ReservationStornoInvoice"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_CurrencyEnabled", SqlDbType.Bit, 1, "center_CurrencyEnabled"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_DefaultFT_office_TechId", SqlDbType.Int, 4, "center_DefaultFT_office_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_FTDiscountSeparate", SqlDbType.Bit, 1, "center_FTDiscountSeparate"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_FTDiscountToPrice", SqlDbType.Bit, 1, "center_FTDiscountToPrice"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_ftdiscountrealserv_TechId", SqlDbType.Int, 4, "center_ftdiscountrealserv_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_ftregfeerealserv_TechId", SqlDbType.Int, 4, "center_ftregfeerealserv_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_fttaxrealserv_TechId", SqlDbType.Int, 4, "center_fttaxrealserv_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_ftpricerealserv_TechId", SqlDbType.Int, 4, "center_ftpricerealserv_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_fthandlingfeerealserv_TechId", SqlDbType.Int, 4, "center_fthandlingfeerealserv_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_FTinvoiceAsk", SqlDbType.Bit, 1, "center_FTinvoiceAsk"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_FTInvoiceComment", SqlDbType.Bit, 1, "center_FTInvoiceComment"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_FTInvoiceRoute", SqlDbType.Bit, 1, "center_FTInvoiceRoute"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_FTinvoicePretence", SqlDbType.Bit, 1, "center_FTinvoicePretence"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_FTinvoiceRealizeService", SqlDbType.Bit, 1, "center_FTinvoiceRealizeService"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_FTinvoicePassanger", SqlDbType.Bit, 1, "center_FTinvoicePassanger"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_FTinvoiceNumber", SqlDbType.Bit, 1, "center_FTinvoiceNumber"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_FTRegFeeSeparate", SqlDbType.Bit, 1, "center_FTRegFeeSeparate"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_FTRegFeeToTAX", SqlDbType.Bit, 1, "center_FTRegFeeToTAX"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_FTRegFeeToPrice", SqlDbType.Bit, 1, "center_FTRegFeeToPrice"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_FlightTicketInvoicing", SqlDbType.Bit, 1, "center_FlightTicketInvoicing"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_InsuranceInvoicePassengerName", SqlDbType.Bit, 1, "center_InsuranceInvoicePassengerName"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_ServiceCommentOnContract", SqlDbType.Bit, 1, "center_ServiceCommentOnContract"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_MediaOnReports", SqlDbType.Bit, 1, "center_MediaOnReports"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_EventLogMonth", SqlDbType.Int, 4, "center_EventLogMonth"))
        Me.SqlUpdateCommand1.Parameters.Add(New SqlClient.SqlParameter("@center_PackageDiscount", SqlDbType.TinyInt, 1, "center_PackageDiscount"))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
