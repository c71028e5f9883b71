Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_InvoiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columninv_UniId As Global.System.Data.DataColumn
        
        Private columninv_Number As Global.System.Data.DataColumn
        
        Private columninv_Name As Global.System.Data.DataColumn
        
        Private columninv_client_UniId As Global.System.Data.DataColumn
        
        Private columninv_ContractPrice As Global.System.Data.DataColumn
        
        Private columninv_Price As Global.System.Data.DataColumn
        
        Private columninv_PriceHUF As Global.System.Data.DataColumn
        
        Private columninv_curr_UniId As Global.System.Data.DataColumn
        
        Private columninv_invtype_UniId As Global.System.Data.DataColumn
        
        Private columninv_office_UniId As Global.System.Data.DataColumn
        
        Private columninv_res_TechId As Global.System.Data.DataColumn
        
        Private columninv_inv_UniId_Storno As Global.System.Data.DataColumn
        
        Private columninv_paymode_UniId As Global.System.Data.DataColumn
        
        Private columninv_client_UniId_Agent As Global.System.Data.DataColumn
        
        Private columninv_inv_UniId_Correction As Global.System.Data.DataColumn
        
        Private columninv_country_UniId As Global.System.Data.DataColumn
        
        Private columninv_PostCode As Global.System.Data.DataColumn
        
        Private columninv_City As Global.System.Data.DataColumn
        
        Private columninv_Address As Global.System.Data.DataColumn
        
        Private columninv_FulFilmentDate As Global.System.Data.DataColumn
        
        Private columninv_DeadlineDate As Global.System.Data.DataColumn
        
        Private columninv_MakeOutDate As Global.System.Data.DataColumn
        
        Private columninv_PaymentDate As Global.System.Data.DataColumn
        
        Private columninv_CurrRateFulFill As Global.System.Data.DataColumn
        
        Private columninv_CurrRatePayment As Global.System.Data.DataColumn
        
        Private columninv_CommentHeader As Global.System.Data.DataColumn
        
        Private columninv_CommentFooter As Global.System.Data.DataColumn
        
        Private columninv_Package As Global.System.Data.DataColumn
        
        Private columninv_StornoDate As Global.System.Data.DataColumn
        
        Private columninv_Delivered As Global.System.Data.DataColumn
        
        Private columninv_DeliveredDate As Global.System.Data.DataColumn
        
        Private columninv_PositionNumber As Global.System.Data.DataColumn
        
        Private columninv_ReservationNumber As Global.System.Data.DataColumn
        
        Private columninv_CreditedDate As Global.System.Data.DataColumn
        
        Private columninv_VATDate As Global.System.Data.DataColumn
        
        Private columninv_VATClosed As Global.System.Data.DataColumn
        
        Private columnrealserv_UniId As Global.System.Data.DataColumn
        
        Private columnrealserv_TechId As Global.System.Data.DataColumn
        
        Private columnrealserv_SysActive As Global.System.Data.DataColumn
        
        Private columnrealserv_pretence_TechId As Global.System.Data.DataColumn
        
        Private columnrealserv_vat_TechId As Global.System.Data.DataColumn
        
        Private columnrealserv_Name As Global.System.Data.DataColumn
        
        Private columnrealserv_Code As Global.System.Data.DataColumn
        
        Private columnrealserv_Sign As Global.System.Data.DataColumn
        
        Private columnrealserv_Active As Global.System.Data.DataColumn
        
        Private columnrealserv_CenterView As Global.System.Data.DataColumn
        
        Private columnrealserv_Margin As Global.System.Data.DataColumn
        
        Private columnrealserv_Protected As Global.System.Data.DataColumn
        
        Private columnrealserv_Service As Global.System.Data.DataColumn
        
        Private columnrealserv_Interior As Global.System.Data.DataColumn
        
        Private columnrealserv_EU As Global.System.Data.DataColumn
        
        Private columnrealserv_NonEU As Global.System.Data.DataColumn
        
        Private columnrealserv_FlightTicket As Global.System.Data.DataColumn
        
        Private columnrealserv_Tax As Global.System.Data.DataColumn
        
        Private columnrealserv_InvoiceString As Global.System.Data.DataColumn
        
        Private columnrealserv_Comment As Global.System.Data.DataColumn
        
        Private columnrealserv_ts As Global.System.Data.DataColumn
        
        Private columninvdet_UniId As Global.System.Data.DataColumn
        
        Private columninvdet_inv_UniId As Global.System.Data.DataColumn
        
        Private columninvdet_stock_UniId As Global.System.Data.DataColumn
        
        Private columninvdet_realserv_UniId As Global.System.Data.DataColumn
        
        Private columninvdet_vat_UniId As Global.System.Data.DataColumn
        
        Private columninvdet_Amount As Global.System.Data.DataColumn
        
        Private columninvdet_NetPrice As Global.System.Data.DataColumn
        
        Private columninvdet_NetPriceHUF As Global.System.Data.DataColumn
        
        Private columninvdet_GrossPrice As Global.System.Data.DataColumn
        
        Private columninvdet_GrossPriceHUF As Global.System.Data.DataColumn
        
        Private columninvdet_Name As Global.System.Data.DataColumn
        
        Private columninvdet_ft_UniId As Global.System.Data.DataColumn
        
        Private columninvdet_fp_UniId As Global.System.Data.DataColumn
        
        Private columnpretence_UniId As Global.System.Data.DataColumn
        
        Private columnpretence_TechId As Global.System.Data.DataColumn
        
        Private columnpretence_SysActive As Global.System.Data.DataColumn
        
        Private columnpretence_pretencetype_UniId As Global.System.Data.DataColumn
        
        Private columnpretence_Name As Global.System.Data.DataColumn
        
        Private columnpretence_LedgerNumInterior As Global.System.Data.DataColumn
        
        Private columnpretence_LedgerNumEU As Global.System.Data.DataColumn
        
        Private columnpretence_LedgerNumNonEU As Global.System.Data.DataColumn
        
        Private columnpretence_LedgerNumVAT As Global.System.Data.DataColumn
        
        Private columnpretence_CenterView As Global.System.Data.DataColumn
        
        Private columnpretence_PlantCode As Global.System.Data.DataColumn
        
        Private columnpretence_Package As Global.System.Data.DataColumn
        
        Private columnvat_UniId As Global.System.Data.DataColumn
        
        Private columnvat_TechId As Global.System.Data.DataColumn
        
        Private columnvat_SysActive As Global.System.Data.DataColumn
        
        Private columnvat_Name As Global.System.Data.DataColumn
        
        Private columnvat_Multiply As Global.System.Data.DataColumn
        
        Private columncurr_UniId As Global.System.Data.DataColumn
        
        Private columncurr_SysActive As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        Private columncurr_LongName As Global.System.Data.DataColumn
        
        Private columncurr_Cent As Global.System.Data.DataColumn
        
        Private columncurrrate_UniId As Global.System.Data.DataColumn
        
        Private columncurrrate_SysActive As Global.System.Data.DataColumn
        
        Private columncurrrate_curr_UniId As Global.System.Data.DataColumn
        
        Private columncurrrate_Date As Global.System.Data.DataColumn
        
        Private columncurrrate_Rate As Global.System.Data.DataColumn
        
        Private columncurrrate_Amount As Global.System.Data.DataColumn
        
        Private columnclient_UniId As Global.System.Data.DataColumn
        
        Private columnclient_TechId As Global.System.Data.DataColumn
        
        Private columnclient_SysActive As Global.System.Data.DataColumn
        
        Private columnclient_office_TechId As Global.System.Data.DataColumn
        
        Private columnclient_user_TechId As Global.System.Data.DataColumn
        
        Private columnclient_clienttype_UniId As Global.System.Data.DataColumn
        
        Private columnclient_country_UniId As Global.System.Data.DataColumn
        
        Private columnclient_trag_UniId As Global.System.Data.DataColumn
        
        Private columnclient_Name As Global.System.Data.DataColumn
        
        Private columnclient_CompressedName As Global.System.Data.DataColumn
        
        Private columnclient_Code As Global.System.Data.DataColumn
        
        Private columnclient_Date As Global.System.Data.DataColumn
        
        Private columnclient_KeepBookingClientCode As Global.System.Data.DataColumn
        
        Private columnclient_Active As Global.System.Data.DataColumn
        
        Private columnclient_TAXNumber As Global.System.Data.DataColumn
        
        Private columnclient_BankName As Global.System.Data.DataColumn
        
        Private columnclient_Client As Global.System.Data.DataColumn
        
        Private columnclient_Supplier As Global.System.Data.DataColumn
        
        Private columnclient_ClientBookingCode As Global.System.Data.DataColumn
        
        Private columnclient_SupplierBookingCode As Global.System.Data.DataColumn
        
        Private columnclient_Organizer As Global.System.Data.DataColumn
        
        Private columnclient_Reseller As Global.System.Data.DataColumn
        
        Private columnclient_OrganizerAgent As Global.System.Data.DataColumn
        
        Private columnclient_OrganizerConsignee As Global.System.Data.DataColumn
        
        Private columnclient_OrganizerMixed As Global.System.Data.DataColumn
        
        Private columnclient_ResellerAgent As Global.System.Data.DataColumn
        
        Private columnclient_ResellerConsignee As Global.System.Data.DataColumn
        
        Private columnclient_ResellerMixed As Global.System.Data.DataColumn
        
        Private columnclient_Representation As Global.System.Data.DataColumn
        
        Private columnclient_client_TechId As Global.System.Data.DataColumn
        
        Private columnclient_Comment As Global.System.Data.DataColumn
        
        Private columnclient_B2C As Global.System.Data.DataColumn
        
        Private columnclient_B2B As Global.System.Data.DataColumn
        
        Private columnclient_ContactName As Global.System.Data.DataColumn
        
        Private columnclient_ContactPhone As Global.System.Data.DataColumn
        
        Private columnclient_Delivered As Global.System.Data.DataColumn
        
        Private columnclient_airline_BSPCode As Global.System.Data.DataColumn
        
        Private columnclient_PCC As Global.System.Data.DataColumn
        
        Private columnclient_CustomDeadline As Global.System.Data.DataColumn
        
        Private columnclient_CustomDeadlineDays As Global.System.Data.DataColumn
        
        Private columnclient_Guide As Global.System.Data.DataColumn
        
        Private columnpaymode_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_TechId As Global.System.Data.DataColumn
        
        Private columncashreg_cashregtype_UniId As Global.System.Data.DataColumn
        
        Private columnpaymode_NameHun As Global.System.Data.DataColumn
        
        Private columninv_Discount As Global.System.Data.DataColumn
        
        Friend Sub InitVars()
            Me.columninv_UniId = MyBase.Columns("inv_UniId")
            Me.columninv_Number = MyBase.Columns("inv_Number")
            Me.columninv_Name = MyBase.Columns("inv_Name")
            Me.columninv_client_UniId = MyBase.Columns("inv_client_UniId")
            Me.columninv_ContractPrice = MyBase.Columns("inv_ContractPrice")
            Me.columninv_Price = MyBase.Columns("inv_Price")
            Me.columninv_PriceHUF = MyBase.Columns("inv_PriceHUF")
            Me.columninv_curr_UniId = MyBase.Columns("inv_curr_UniId")
            Me.columninv_invtype_UniId = MyBase.Columns("inv_invtype_UniId")
            Me.columninv_office_UniId = MyBase.Columns("inv_office_UniId")
            Me.columninv_res_TechId = MyBase.Columns("inv_res_TechId")
            Me.columninv_inv_UniId_Storno = MyBase.Columns("inv_inv_UniId_Storno")
            Me.columninv_paymode_UniId = MyBase.Columns("inv_paymode_UniId")
            Me.columninv_client_UniId_Agent = MyBase.Columns("inv_client_UniId_Agent")
            Me.columninv_inv_UniId_Correction = MyBase.Columns("inv_inv_UniId_Correction")
            Me.columninv_country_UniId = MyBase.Columns("inv_country_UniId")
            Me.columninv_PostCode = MyBase.Columns("inv_PostCode")
            Me.columninv_City = MyBase.Columns("inv_City")
            Me.columninv_Address = MyBase.Columns("inv_Address")
            Me.columninv_FulFilmentDate = MyBase.Columns("inv_FulFilmentDate")
            Me.columninv_DeadlineDate = MyBase.Columns("inv_DeadlineDate")
            Me.columninv_MakeOutDate = MyBase.Columns("inv_MakeOutDate")
            Me.columninv_PaymentDate = MyBase.Columns("inv_PaymentDate")
            Me.columninv_CurrRateFulFill = MyBase.Columns("inv_CurrRateFulFill")
            Me.columninv_CurrRatePayment = MyBase.Columns("inv_CurrRatePayment")
            Me.columninv_CommentHeader = MyBase.Columns("inv_CommentHeader")
            Me.columninv_CommentFooter = MyBase.Columns("inv_CommentFooter")
            Me.columninv_Package = MyBase.Columns("inv_Package")
            Me.columninv_StornoDate = MyBase.Columns("inv_StornoDate")
            Me.columninv_Delivered = MyBase.Columns("inv_Delivered")
            Me.columninv_DeliveredDate = MyBase.Columns("inv_DeliveredDate")
            Me.columninv_PositionNumber = MyBase.Columns("inv_PositionNumber")
            Me.columninv_ReservationNumber = MyBase.Columns("inv_ReservationNumber")
            Me.columninv_CreditedDate = MyBase.Columns("inv_CreditedDate")
            Me.columninv_VATDate = MyBase.Columns("inv_VATDate")
            Me.columninv_VATClosed = MyBase.Columns("inv_VATClosed")
            Me.columnrealserv_UniId = MyBase.Columns("realserv_UniId")
            Me.columnrealserv_TechId = MyBase.Columns("realserv_TechId")
            Me.columnrealserv_SysActive = MyBase.Columns("realserv_SysActive")
            Me.columnrealserv_pretence_TechId = MyBase.Columns("realserv_pretence_TechId")
            Me.columnrealserv_vat_TechId = MyBase.Columns("realserv_vat_TechId")
            Me.columnrealserv_Name = MyBase.Columns("realserv_Name")
            Me.columnrealserv_Code = MyBase.Columns("realserv_Code")
            Me.columnrealserv_Sign = MyBase.Columns("realserv_Sign")
            Me.columnrealserv_Active = MyBase.Columns("realserv_Active")
            Me.columnrealserv_CenterView = MyBase.Columns("realserv_CenterView")
            Me.columnrealserv_Margin = MyBase.Columns("realserv_Margin")
            Me.columnrealserv_Protected = MyBase.Columns("realserv_Protected")
            Me.columnrealserv_Service = MyBase.Columns("realserv_Service")
            Me.columnrealserv_Interior = MyBase.Columns("realserv_Interior")
            Me.columnrealserv_EU = MyBase.Columns("realserv_EU")
            Me.columnrealserv_NonEU = MyBase.Columns("realserv_NonEU")
            Me.columnrealserv_FlightTicket = MyBase.Columns("realserv_FlightTicket")
            Me.columnrealserv_Tax = MyBase.Columns("realserv_Tax")
            Me.columnrealserv_InvoiceString = MyBase.Columns("realserv_InvoiceString")
            Me.columnrealserv_Comment = MyBase.Columns("realserv_Comment")
            Me.columnrealserv_ts = MyBase.Columns("realserv_ts")
            Me.columninvdet_UniId = MyBase.Columns("invdet_UniId")
            Me.columninvdet_inv_UniId = MyBase.Columns("invdet_inv_UniId")
            Me.columninvdet_stock_UniId = MyBase.Columns("invdet_stock_UniId")
            Me.columninvdet_realserv_UniId = MyBase.Columns("invdet_realserv_UniId")
            Me.columninvdet_vat_UniId = MyBase.Columns("invdet_vat_UniId")
            Me.columninvdet_Amount = MyBase.Columns("invdet_Amount")
            Me.columninvdet_NetPrice = MyBase.Columns("invdet_NetPrice")
            Me.columninvdet_NetPriceHUF = MyBase.Columns("invdet_NetPriceHUF")
            Me.columninvdet_GrossPrice = MyBase.Columns("invdet_GrossPrice")
            Me.columninvdet_GrossPriceHUF = MyBase.Columns("invdet_GrossPriceHUF")
            Me.columninvdet_Name = MyBase.Columns("invdet_Name")
            Me.columninvdet_ft_UniId = MyBase.Columns("invdet_ft_UniId")
            Me.columninvdet_fp_UniId = MyBase.Columns("invdet_fp_UniId")
            Me.columnpretence_UniId = MyBase.Columns("pretence_UniId")
            Me.columnpretence_TechId = MyBase.Columns("pretence_TechId")
            Me.columnpretence_SysActive = MyBase.Columns("pretence_SysActive")
            Me.columnpretence_pretencetype_UniId = MyBase.Columns("pretence_pretencetype_UniId")
            Me.columnpretence_Name = MyBase.Columns("pretence_Name")
            Me.columnpretence_LedgerNumInterior = MyBase.Columns("pretence_LedgerNumInterior")
            Me.columnpretence_LedgerNumEU = MyBase.Columns("pretence_LedgerNumEU")
            Me.columnpretence_LedgerNumNonEU = MyBase.Columns("pretence_LedgerNumNonEU")
            Me.columnpretence_LedgerNumVAT = MyBase.Columns("pretence_LedgerNumVAT")
            Me.columnpretence_CenterView = MyBase.Columns("pretence_CenterView")
            Me.columnpretence_PlantCode = MyBase.Columns("pretence_PlantCode")
            Me.columnpretence_Package = MyBase.Columns("pretence_Package")
            Me.columnvat_UniId = MyBase.Columns("vat_UniId")
            Me.columnvat_TechId = MyBase.Columns("vat_TechId")
            Me.columnvat_SysActive = MyBase.Columns("vat_SysActive")
            Me.columnvat_Name = MyBase.Columns("vat_Name")
            Me.columnvat_Multiply = MyBase.Columns("vat_Multiply")
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_SysActive = MyBase.Columns("curr_SysActive")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
            Me.columncurr_LongName = MyBase.Columns("curr_LongName")
            Me.columncurr_Cent = MyBase.Columns("curr_Cent")
            Me.columncurrrate_UniId = MyBase.Columns("currrate_UniId")
            Me.columncurrrate_SysActive = MyBase.Columns("currrate_SysActive")
            Me.columncurrrate_curr_UniId = MyBase.Columns("currrate_curr_UniId")
            Me.columncurrrate_Date = MyBase.Columns("currrate_Date")
            Me.columncurrrate_Rate = MyBase.Columns("currrate_Rate")
            Me.columncurrrate_Amount = MyBase.Columns("currrate_Amount")
            Me.columnclient_UniId = MyBase.Columns("client_UniId")
            Me.columnclient_TechId = MyBase.Columns("client_TechId")
            Me.columnclient_SysActive = MyBase.Columns("client_SysActive")
            Me.columnclient_office_TechId = MyBase.Columns("client_office_TechId")
            Me.columnclient_user_TechId = MyBase.Columns("client_user_TechId")
            Me.columnclient_clienttype_UniId = MyBase.Columns("client_clienttype_UniId")
            Me.columnclient_country_UniId = MyBase.Columns("client_country_UniId")
            Me.columnclient_trag_UniId = MyBase.Columns("client_trag_UniId")
            Me.columnclient_Name = MyBase.Columns("client_Name")
            Me.columnclient_CompressedName = MyBase.Columns("client_CompressedName")
            Me.columnclient_Code = MyBase.Columns("client_Code")
            Me.columnclient_Date = MyBase.Columns("client_Date")
            Me.columnclient_KeepBookingClientCode = MyBase.Columns("client_KeepBookingClientCode")
            Me.columnclient_Active = MyBase.Columns("client_Active")
            Me.columnclient_TAXNumber = MyBase.Columns("client_TAXNumber")
            Me.columnclient_BankName = MyBase.Columns("client_BankName")
            Me.columnclient_Client = MyBase.Columns("client_Client")
            Me.columnclient_Supplier = MyBase.Columns("client_Supplier")
            Me.columnclient_ClientBookingCode = MyBase.Columns("client_ClientBookingCode")
            Me.columnclient_SupplierBookingCode = MyBase.Columns("client_SupplierBookingCode")
            Me.columnclient_Organizer = MyBase.Columns("client_Organizer")
            Me.columnclient_Reseller = MyBase.Columns("client_Reseller")
            Me.columnclient_OrganizerAgent = MyBase.Columns("client_OrganizerAgent")
            Me.columnclient_OrganizerConsignee = MyBase.Columns("client_OrganizerConsignee")
            Me.columnclient_OrganizerMixed = MyBase.Columns("client_OrganizerMixed")
            Me.columnclient_ResellerAgent = MyBase.Columns("client_ResellerAgent")
            Me.columnclient_ResellerConsignee = MyBase.Columns("client_ResellerConsignee")
            Me.columnclient_ResellerMixed = MyBase.Columns("client_ResellerMixed")
            Me.columnclient_Representation = MyBase.Columns("client_Representation")
            Me.columnclient_client_TechId = MyBase.Columns("client_client_TechId")
            Me.columnclient_Comment = MyBase.Columns("client_Comment")
            Me.columnclient_B2C = MyBase.Columns("client_B2C")
            Me.columnclient_B2B = MyBase.Columns("client_B2B")
            Me.columnclient_ContactName = MyBase.Columns("client_ContactName")
            Me.columnclient_ContactPhone = MyBase.Columns("client_ContactPhone")
            Me.columnclient_Delivered = MyBase.Columns("client_Delivered")
            Me.columnclient_airline_BSPCode = MyBase.Columns("client_airline_BSPCode")
            Me.columnclient_PCC = MyBase.Columns("client_PCC")
            Me.columnclient_CustomDeadline = MyBase.Columns("client_CustomDeadline")
            Me.columnclient_CustomDeadlineDays = MyBase.Columns("client_CustomDeadlineDays")
            Me.columnclient_Guide = MyBase.Columns("client_Guide")
            Me.columnpaymode_UniId = MyBase.Columns("paymode_UniId")
            Me.columnoffice_TechId = MyBase.Columns("office_TechId")
            Me.columncashreg_cashregtype_UniId = MyBase.Columns("cashreg_cashregtype_UniId")
            Me.columnpaymode_NameHun = MyBase.Columns("paymode_NameHun")
            Me.columninv_Discount = MyBase.Columns("inv_Discount")
        End Sub
        
    End Class
    
End Class
