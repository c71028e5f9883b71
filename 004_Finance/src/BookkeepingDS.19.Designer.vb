Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_SupplierDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnsupp_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_Number As Global.System.Data.DataColumn
        
        Private columnsupp_Name As Global.System.Data.DataColumn
        
        Private columnsupp_OriginalNumber As Global.System.Data.DataColumn
        
        Private columnsupp_supptype_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_paymode_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_curr_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_office_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_client_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_res_TechId As Global.System.Data.DataColumn
        
        Private columnsupp_supp_UniId_Storno As Global.System.Data.DataColumn
        
        Private columnsupp_PostCode As Global.System.Data.DataColumn
        
        Private columnsupp_City As Global.System.Data.DataColumn
        
        Private columnsupp_Address As Global.System.Data.DataColumn
        
        Private columnsupp_country_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_FulFilmentDate As Global.System.Data.DataColumn
        
        Private columnsupp_PaymentDate As Global.System.Data.DataColumn
        
        Private columnsupp_Price As Global.System.Data.DataColumn
        
        Private columnsupp_PriceHUF As Global.System.Data.DataColumn
        
        Private columnsupp_CurrRateFulFill As Global.System.Data.DataColumn
        
        Private columnsupp_CurrRatePayment As Global.System.Data.DataColumn
        
        Private columnsupp_CommentHeader As Global.System.Data.DataColumn
        
        Private columnsupp_Package As Global.System.Data.DataColumn
        
        Private columnsupp_StornoDate As Global.System.Data.DataColumn
        
        Private columnsupp_Delivered As Global.System.Data.DataColumn
        
        Private columnsupp_DeliveredDate As Global.System.Data.DataColumn
        
        Private columnsupp_PositionNumber As Global.System.Data.DataColumn
        
        Private columnsupp_VATClosed As Global.System.Data.DataColumn
        
        Private columnsupp_VATDate As Global.System.Data.DataColumn
        
        Private columnsupp_pretence_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_Detailed As Global.System.Data.DataColumn
        
        Private columnsupp_VAT_UniId As Global.System.Data.DataColumn
        
        Private columnsupp_VATPrice As Global.System.Data.DataColumn
        
        Private columnsupp_NetPrice As Global.System.Data.DataColumn
        
        Private columnsupp_confirmed_user_TechId As Global.System.Data.DataColumn
        
        Private columnsupp_ConfirmedDate As Global.System.Data.DataColumn
        
        Private columnsupp_ContractPrice As Global.System.Data.DataColumn
        
        Private columnsupp_OriginalMakeOutDate As Global.System.Data.DataColumn
        
        Private columnsupp_office_TechId_Cost As Global.System.Data.DataColumn
        
        Private columnsupp_DeadlineDate As Global.System.Data.DataColumn
        
        Private columnsupp_MakeOutDate As Global.System.Data.DataColumn
        
        Private columncurr_UniId As Global.System.Data.DataColumn
        
        Private columncurr_SysActive As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        Private columncurr_LongName As Global.System.Data.DataColumn
        
        Private columncurr_Cent As Global.System.Data.DataColumn
        
        Private columnres_UniId As Global.System.Data.DataColumn
        
        Private columnres_TechId As Global.System.Data.DataColumn
        
        Private columnres_SysActive As Global.System.Data.DataColumn
        
        Private columnres_client_TechId_TourOperator As Global.System.Data.DataColumn
        
        Private columnres_client_TechId_Sales As Global.System.Data.DataColumn
        
        Private columnres_user_TechId As Global.System.Data.DataColumn
        
        Private columnres_office_TechId As Global.System.Data.DataColumn
        
        Private columnres_curr_UniId As Global.System.Data.DataColumn
        
        Private columnres_client_TechId As Global.System.Data.DataColumn
        
        Private columnres_resstat_UniId As Global.System.Data.DataColumn
        
        Private columnres_restype_UniId As Global.System.Data.DataColumn
        
        Private columnres_program_UniId As Global.System.Data.DataColumn
        
        Private columnres_catalog_UniId As Global.System.Data.DataColumn
        
        Private columnres_transtype_UniId As Global.System.Data.DataColumn
        
        Private columnres_Number As Global.System.Data.DataColumn
        
        Private columnres_NumberSales As Global.System.Data.DataColumn
        
        Private columnres_PositionNumber As Global.System.Data.DataColumn
        
        Private columnres_DateFrom As Global.System.Data.DataColumn
        
        Private columnres_DateTo As Global.System.Data.DataColumn
        
        Private columnres_BookingDate As Global.System.Data.DataColumn
        
        Private columnres_ConditionalDate As Global.System.Data.DataColumn
        
        Private columnres_DeadlineDate As Global.System.Data.DataColumn
        
        Private columnres_Adult As Global.System.Data.DataColumn
        
        Private columnres_Child As Global.System.Data.DataColumn
        
        Private columnres_Infant As Global.System.Data.DataColumn
        
        Private columnres_Comment As Global.System.Data.DataColumn
        
        Private columnres_Price As Global.System.Data.DataColumn
        
        Private columnres_Margin As Global.System.Data.DataColumn
        
        Private columnres_Brokerage As Global.System.Data.DataColumn
        
        Private columnres_Discount As Global.System.Data.DataColumn
        
        Private columnres_ContractPrinted As Global.System.Data.DataColumn
        
        Private columnres_VoucherPrinted As Global.System.Data.DataColumn
        
        Private columnres_OrderFormPrinted As Global.System.Data.DataColumn
        
        Private columnres_TravCondPrinted As Global.System.Data.DataColumn
        
        Private columnres_TravelTicketPrinted As Global.System.Data.DataColumn
        
        Private columnres_ClientName As Global.System.Data.DataColumn
        
        Private columnres_ClientPostCode As Global.System.Data.DataColumn
        
        Private columnres_ClientCity As Global.System.Data.DataColumn
        
        Private columnres_ClientAddress As Global.System.Data.DataColumn
        
        Private columnres_ClientCountry_UniId As Global.System.Data.DataColumn
        
        Private columnres_ClientPhone As Global.System.Data.DataColumn
        
        Private columnres_ClientMobile As Global.System.Data.DataColumn
        
        Private columnres_ClientFax As Global.System.Data.DataColumn
        
        Private columnres_ClientMail As Global.System.Data.DataColumn
        
        Private columnres_Program As Global.System.Data.DataColumn
        
        Private columnres_ConfirmationPrinted As Global.System.Data.DataColumn
        
        Private columnres_SubNumber As Global.System.Data.DataColumn
        
        Private columnres_admin_TechId As Global.System.Data.DataColumn
        
        Private columnres_orgstatus_UniId As Global.System.Data.DataColumn
        
        Private columnres_Several As Global.System.Data.DataColumn
        
        Private columnres_Accomodation As Global.System.Data.DataColumn
        
        Private columnres_ResellerAgent As Global.System.Data.DataColumn
        
        Private columnres_ResellerConsignee As Global.System.Data.DataColumn
        
        Private columnres_media_UniId As Global.System.Data.DataColumn
        
        Private columnres_StornoInsurance As Global.System.Data.DataColumn
        
        Private columnres_OnlyTransport As Global.System.Data.DataColumn
        
        Private columnres_StornoDate As Global.System.Data.DataColumn
        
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
        
        Private columnrealserv_UniId As Global.System.Data.DataColumn
        
        Private columnrealserv_TechId As Global.System.Data.DataColumn
        
        Private columnrealserv_SysActive As Global.System.Data.DataColumn
        
        Private columnrealserv_pretence_TechId As Global.System.Data.DataColumn
        
        Private columnrealserv_vat_TechId As Global.System.Data.DataColumn
        
        Private columnrealserv_Name As Global.System.Data.DataColumn
        
        Private columnrealserv_Code As Global.System.Data.DataColumn
        
        Private columnrealserv_Sign As Global.System.Data.DataColumn
        
        Friend Sub InitVars()
            Me.columnsupp_UniId = MyBase.Columns("supp_UniId")
            Me.columnsupp_Number = MyBase.Columns("supp_Number")
            Me.columnsupp_Name = MyBase.Columns("supp_Name")
            Me.columnsupp_OriginalNumber = MyBase.Columns("supp_OriginalNumber")
            Me.columnsupp_supptype_UniId = MyBase.Columns("supp_supptype_UniId")
            Me.columnsupp_paymode_UniId = MyBase.Columns("supp_paymode_UniId")
            Me.columnsupp_curr_UniId = MyBase.Columns("supp_curr_UniId")
            Me.columnsupp_office_UniId = MyBase.Columns("supp_office_UniId")
            Me.columnsupp_client_UniId = MyBase.Columns("supp_client_UniId")
            Me.columnsupp_res_TechId = MyBase.Columns("supp_res_TechId")
            Me.columnsupp_supp_UniId_Storno = MyBase.Columns("supp_supp_UniId_Storno")
            Me.columnsupp_PostCode = MyBase.Columns("supp_PostCode")
            Me.columnsupp_City = MyBase.Columns("supp_City")
            Me.columnsupp_Address = MyBase.Columns("supp_Address")
            Me.columnsupp_country_UniId = MyBase.Columns("supp_country_UniId")
            Me.columnsupp_FulFilmentDate = MyBase.Columns("supp_FulFilmentDate")
            Me.columnsupp_PaymentDate = MyBase.Columns("supp_PaymentDate")
            Me.columnsupp_Price = MyBase.Columns("supp_Price")
            Me.columnsupp_PriceHUF = MyBase.Columns("supp_PriceHUF")
            Me.columnsupp_CurrRateFulFill = MyBase.Columns("supp_CurrRateFulFill")
            Me.columnsupp_CurrRatePayment = MyBase.Columns("supp_CurrRatePayment")
            Me.columnsupp_CommentHeader = MyBase.Columns("supp_CommentHeader")
            Me.columnsupp_Package = MyBase.Columns("supp_Package")
            Me.columnsupp_StornoDate = MyBase.Columns("supp_StornoDate")
            Me.columnsupp_Delivered = MyBase.Columns("supp_Delivered")
            Me.columnsupp_DeliveredDate = MyBase.Columns("supp_DeliveredDate")
            Me.columnsupp_PositionNumber = MyBase.Columns("supp_PositionNumber")
            Me.columnsupp_VATClosed = MyBase.Columns("supp_VATClosed")
            Me.columnsupp_VATDate = MyBase.Columns("supp_VATDate")
            Me.columnsupp_pretence_UniId = MyBase.Columns("supp_pretence_UniId")
            Me.columnsupp_Detailed = MyBase.Columns("supp_Detailed")
            Me.columnsupp_VAT_UniId = MyBase.Columns("supp_VAT_UniId")
            Me.columnsupp_VATPrice = MyBase.Columns("supp_VATPrice")
            Me.columnsupp_NetPrice = MyBase.Columns("supp_NetPrice")
            Me.columnsupp_confirmed_user_TechId = MyBase.Columns("supp_confirmed_user_TechId")
            Me.columnsupp_ConfirmedDate = MyBase.Columns("supp_ConfirmedDate")
            Me.columnsupp_ContractPrice = MyBase.Columns("supp_ContractPrice")
            Me.columnsupp_OriginalMakeOutDate = MyBase.Columns("supp_OriginalMakeOutDate")
            Me.columnsupp_office_TechId_Cost = MyBase.Columns("supp_office_TechId_Cost")
            Me.columnsupp_DeadlineDate = MyBase.Columns("supp_DeadlineDate")
            Me.columnsupp_MakeOutDate = MyBase.Columns("supp_MakeOutDate")
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_SysActive = MyBase.Columns("curr_SysActive")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
            Me.columncurr_LongName = MyBase.Columns("curr_LongName")
            Me.columncurr_Cent = MyBase.Columns("curr_Cent")
            Me.columnres_UniId = MyBase.Columns("res_UniId")
            Me.columnres_TechId = MyBase.Columns("res_TechId")
            Me.columnres_SysActive = MyBase.Columns("res_SysActive")
            Me.columnres_client_TechId_TourOperator = MyBase.Columns("res_client_TechId_TourOperator")
            Me.columnres_client_TechId_Sales = MyBase.Columns("res_client_TechId_Sales")
            Me.columnres_user_TechId = MyBase.Columns("res_user_TechId")
            Me.columnres_office_TechId = MyBase.Columns("res_office_TechId")
            Me.columnres_curr_UniId = MyBase.Columns("res_curr_UniId")
            Me.columnres_client_TechId = MyBase.Columns("res_client_TechId")
            Me.columnres_resstat_UniId = MyBase.Columns("res_resstat_UniId")
            Me.columnres_restype_UniId = MyBase.Columns("res_restype_UniId")
            Me.columnres_program_UniId = MyBase.Columns("res_program_UniId")
            Me.columnres_catalog_UniId = MyBase.Columns("res_catalog_UniId")
            Me.columnres_transtype_UniId = MyBase.Columns("res_transtype_UniId")
            Me.columnres_Number = MyBase.Columns("res_Number")
            Me.columnres_NumberSales = MyBase.Columns("res_NumberSales")
            Me.columnres_PositionNumber = MyBase.Columns("res_PositionNumber")
            Me.columnres_DateFrom = MyBase.Columns("res_DateFrom")
            Me.columnres_DateTo = MyBase.Columns("res_DateTo")
            Me.columnres_BookingDate = MyBase.Columns("res_BookingDate")
            Me.columnres_ConditionalDate = MyBase.Columns("res_ConditionalDate")
            Me.columnres_DeadlineDate = MyBase.Columns("res_DeadlineDate")
            Me.columnres_Adult = MyBase.Columns("res_Adult")
            Me.columnres_Child = MyBase.Columns("res_Child")
            Me.columnres_Infant = MyBase.Columns("res_Infant")
            Me.columnres_Comment = MyBase.Columns("res_Comment")
            Me.columnres_Price = MyBase.Columns("res_Price")
            Me.columnres_Margin = MyBase.Columns("res_Margin")
            Me.columnres_Brokerage = MyBase.Columns("res_Brokerage")
            Me.columnres_Discount = MyBase.Columns("res_Discount")
            Me.columnres_ContractPrinted = MyBase.Columns("res_ContractPrinted")
            Me.columnres_VoucherPrinted = MyBase.Columns("res_VoucherPrinted")
            Me.columnres_OrderFormPrinted = MyBase.Columns("res_OrderFormPrinted")
            Me.columnres_TravCondPrinted = MyBase.Columns("res_TravCondPrinted")
            Me.columnres_TravelTicketPrinted = MyBase.Columns("res_TravelTicketPrinted")
            Me.columnres_ClientName = MyBase.Columns("res_ClientName")
            Me.columnres_ClientPostCode = MyBase.Columns("res_ClientPostCode")
            Me.columnres_ClientCity = MyBase.Columns("res_ClientCity")
            Me.columnres_ClientAddress = MyBase.Columns("res_ClientAddress")
            Me.columnres_ClientCountry_UniId = MyBase.Columns("res_ClientCountry_UniId")
            Me.columnres_ClientPhone = MyBase.Columns("res_ClientPhone")
            Me.columnres_ClientMobile = MyBase.Columns("res_ClientMobile")
            Me.columnres_ClientFax = MyBase.Columns("res_ClientFax")
            Me.columnres_ClientMail = MyBase.Columns("res_ClientMail")
            Me.columnres_Program = MyBase.Columns("res_Program")
            Me.columnres_ConfirmationPrinted = MyBase.Columns("res_ConfirmationPrinted")
            Me.columnres_SubNumber = MyBase.Columns("res_SubNumber")
            Me.columnres_admin_TechId = MyBase.Columns("res_admin_TechId")
            Me.columnres_orgstatus_UniId = MyBase.Columns("res_orgstatus_UniId")
            Me.columnres_Several = MyBase.Columns("res_Several")
            Me.columnres_Accomodation = MyBase.Columns("res_Accomodation")
            Me.columnres_ResellerAgent = MyBase.Columns("res_ResellerAgent")
            Me.columnres_ResellerConsignee = MyBase.Columns("res_ResellerConsignee")
            Me.columnres_media_UniId = MyBase.Columns("res_media_UniId")
            Me.columnres_StornoInsurance = MyBase.Columns("res_StornoInsurance")
            Me.columnres_OnlyTransport = MyBase.Columns("res_OnlyTransport")
            Me.columnres_StornoDate = MyBase.Columns("res_StornoDate")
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
            Me.columncurrrate_UniId = MyBase.Columns("currrate_UniId")
            Me.columncurrrate_SysActive = MyBase.Columns("currrate_SysActive")
            Me.columncurrrate_curr_UniId = MyBase.Columns("currrate_curr_UniId")
            Me.columncurrrate_Date = MyBase.Columns("currrate_Date")
            Me.columncurrrate_Rate = MyBase.Columns("currrate_Rate")
            Me.columncurrrate_Amount = MyBase.Columns("currrate_Amount")
            Me.columnvat_UniId = MyBase.Columns("vat_UniId")
            Me.columnvat_TechId = MyBase.Columns("vat_TechId")
            Me.columnvat_SysActive = MyBase.Columns("vat_SysActive")
            Me.columnvat_Name = MyBase.Columns("vat_Name")
            Me.columnvat_Multiply = MyBase.Columns("vat_Multiply")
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
            Me.columncountry_UniId = MyBase.Columns("country_UniId")
            Me.columncountry_SysActive = MyBase.Columns("country_SysActive")
            Me.columncountry_NameHun = MyBase.Columns("country_NameHun")
            Me.columncountry_cont_UniId = MyBase.Columns("country_cont_UniId")
            Me.columncountry_EU = MyBase.Columns("country_EU")
            Me.columncountry_TelPrefix = MyBase.Columns("country_TelPrefix")
            Me.columncountry_IsHungary = MyBase.Columns("country_IsHungary")
            Me.columncountry_Code = MyBase.Columns("country_Code")
            Me.columncountry_curr_UniId = MyBase.Columns("country_curr_UniId")
            Me.columnpaymode_UniId = MyBase.Columns("paymode_UniId")
            Me.columnsuppdet_UniId = MyBase.Columns("suppdet_UniId")
            Me.columnsuppdet_supp_UniId = MyBase.Columns("suppdet_supp_UniId")
            Me.columnsuppdet_PositionNumber = MyBase.Columns("suppdet_PositionNumber")
            Me.columnsuppdet_VAT_UniId = MyBase.Columns("suppdet_VAT_UniId")
            Me.columnsuppdet_NetPrice = MyBase.Columns("suppdet_NetPrice")
            Me.columnsuppdet_VATPrice = MyBase.Columns("suppdet_VATPrice")
            Me.columnsuppdet_Comment = MyBase.Columns("suppdet_Comment")
            Me.columnsuppdet_ReservationNumber = MyBase.Columns("suppdet_ReservationNumber")
            Me.columnAFAKulcs = MyBase.Columns("AFAKulcs")
            Me.columnAfaAzon = MyBase.Columns("AfaAzon")
            Me.columnoffice_TechId = MyBase.Columns("office_TechId")
            Me.columncashreg_cashregtype_UniId = MyBase.Columns("cashreg_cashregtype_UniId")
        End Sub
        
    End Class
    
End Class
