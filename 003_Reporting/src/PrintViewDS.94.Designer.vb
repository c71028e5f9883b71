Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvCashReceiptDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBevetelVagyKiadas As Global.System.Data.DataColumn
        
        Private columnBizonylatSzam As Global.System.Data.DataColumn
        
        Private columncashreg_UniId As Global.System.Data.DataColumn
        
        Private columncashreg_SysActive As Global.System.Data.DataColumn
        
        Private columncashreg_center_TechId As Global.System.Data.DataColumn
        
        Private columncashreg_office_TechId As Global.System.Data.DataColumn
        
        Private columncashreg_user_TechId As Global.System.Data.DataColumn
        
        Private columncashreg_curr_UniId As Global.System.Data.DataColumn
        
        Private columncashreg_cashregtype_UniId As Global.System.Data.DataColumn
        
        Private columncashreg_Name As Global.System.Data.DataColumn
        
        Private columncashreg_InOut As Global.System.Data.DataColumn
        
        Private columncashreg_Prefix As Global.System.Data.DataColumn
        
        Private columncashreg_BookKeeping As Global.System.Data.DataColumn
        
        Private columncashreg_T As Global.System.Data.DataColumn
        
        Private columncashreg_K As Global.System.Data.DataColumn
        
        Private columncashreg_Number_T As Global.System.Data.DataColumn
        
        Private columncashreg_Number_K As Global.System.Data.DataColumn
        
        Private columncashreg_bankacc_UniId As Global.System.Data.DataColumn
        
        Private columncashreg_in_UniId As Global.System.Data.DataColumn
        
        Private columncashreg_RegisterBook As Global.System.Data.DataColumn
        
        Private columncashreg_ReadOnly As Global.System.Data.DataColumn
        
        Private columncashreg_NumberBegin As Global.System.Data.DataColumn
        
        Private columnbankacc_UniId As Global.System.Data.DataColumn
        
        Private columnbankacc_TechId As Global.System.Data.DataColumn
        
        Private columnbankacc_SysActive As Global.System.Data.DataColumn
        
        Private columnbankacc_AccountNumber As Global.System.Data.DataColumn
        
        Private columnbankacc_EUAccountNumber As Global.System.Data.DataColumn
        
        Private columnbankacc_BankName As Global.System.Data.DataColumn
        
        Private columnbankacc_curr_UniId As Global.System.Data.DataColumn
        
        Private columnbankacc_DateFrom As Global.System.Data.DataColumn
        
        Private columnbankacc_DateTo As Global.System.Data.DataColumn
        
        Private columnbankacc_user_TechId As Global.System.Data.DataColumn
        
        Private columnbankacc_office_TechId As Global.System.Data.DataColumn
        
        Private columnbankacc_center_TechId As Global.System.Data.DataColumn
        
        Private columnbankacc_SWIFT As Global.System.Data.DataColumn
        
        Private columnbankacc_Default As Global.System.Data.DataColumn
        
        Private columncurr_UniId As Global.System.Data.DataColumn
        
        Private columncurr_SysActive As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        Private columncurr_LongName As Global.System.Data.DataColumn
        
        Private columncurr_Cent As Global.System.Data.DataColumn
        
        Private columnuser_UniId As Global.System.Data.DataColumn
        
        Private columnuser_TechId As Global.System.Data.DataColumn
        
        Private columnuser_SysActive As Global.System.Data.DataColumn
        
        Private columnuser_office_TechId As Global.System.Data.DataColumn
        
        Private columnuser_changeoffice_TechId As Global.System.Data.DataColumn
        
        Private columnuser_ChangeDateTo As Global.System.Data.DataColumn
        
        Private columnuser_ChangeDateFrom As Global.System.Data.DataColumn
        
        Private columnuser_Login As Global.System.Data.DataColumn
        
        Private columnuser_Password As Global.System.Data.DataColumn
        
        Private columnuser_Name As Global.System.Data.DataColumn
        
        Private columnuser_Nick As Global.System.Data.DataColumn
        
        Private columnuser_Active As Global.System.Data.DataColumn
        
        Private columnuser_Code As Global.System.Data.DataColumn
        
        Private columnuser_Activity As Global.System.Data.DataColumn
        
        Private columnuser_DateOfBirth As Global.System.Data.DataColumn
        
        Private columnuser_BirthPlace As Global.System.Data.DataColumn
        
        Private columnuser_MotherName As Global.System.Data.DataColumn
        
        Private columnuser_MaidenName As Global.System.Data.DataColumn
        
        Private columnuser_IDCardNumber As Global.System.Data.DataColumn
        
        Private columnuser_TAJNumber As Global.System.Data.DataColumn
        
        Private columnuser_TaxNumber As Global.System.Data.DataColumn
        
        Private columnuser_PensionOrg As Global.System.Data.DataColumn
        
        Private columnuser_PensionNumber As Global.System.Data.DataColumn
        
        Private columnuser_DateOfJoin As Global.System.Data.DataColumn
        
        Private columnuser_DateOfLeave As Global.System.Data.DataColumn
        
        Private columnuser_Holidays As Global.System.Data.DataColumn
        
        Private columnuser_Locale As Global.System.Data.DataColumn
        
        Private columnuser_Organizer As Global.System.Data.DataColumn
        
        Private columnuser_Division As Global.System.Data.DataColumn
        
        Private columnuser_RelnotesTimestamp As Global.System.Data.DataColumn
        
        Private columnuser_AllOffice As Global.System.Data.DataColumn
        
        Private columnuser_WorkTimeOnly As Global.System.Data.DataColumn
        
        Private columncashrec_UniId As Global.System.Data.DataColumn
        
        Private columncashrec_SysActive As Global.System.Data.DataColumn
        
        Private columncashrec_cashreg_UniId As Global.System.Data.DataColumn
        
        Private columncashrec_office_TechId As Global.System.Data.DataColumn
        
        Private columncashrec_user_TechId As Global.System.Data.DataColumn
        
        Private columncashrec_res_TechId As Global.System.Data.DataColumn
        
        Private columncashrec_inv_UniId As Global.System.Data.DataColumn
        
        Private columncashrec_supp_UniId As Global.System.Data.DataColumn
        
        Private columncashrec_insinv_UniId As Global.System.Data.DataColumn
        
        Private columncashrec_tokentype_TechId As Global.System.Data.DataColumn
        
        Private columncashrec_Number As Global.System.Data.DataColumn
        
        Private columncashrec_Date As Global.System.Data.DataColumn
        
        Private columncashrec_Name As Global.System.Data.DataColumn
        
        Private columncashrec_curr_UniId As Global.System.Data.DataColumn
        
        Private columncashrec_PriceSum As Global.System.Data.DataColumn
        
        Private columncashrec_PricePayed As Global.System.Data.DataColumn
        
        Private columncashrec_PriceBase As Global.System.Data.DataColumn
        
        Private columncashrec_PriceSumHUF As Global.System.Data.DataColumn
        
        Private columncashrec_Item1 As Global.System.Data.DataColumn
        
        Private columncashrec_Item2 As Global.System.Data.DataColumn
        
        Private columncashrec_Item3 As Global.System.Data.DataColumn
        
        Private columncashrec_Price1 As Global.System.Data.DataColumn
        
        Private columncashrec_Price2 As Global.System.Data.DataColumn
        
        Private columncashrec_Price3 As Global.System.Data.DataColumn
        
        Private columncashrec_PriceHUF1 As Global.System.Data.DataColumn
        
        Private columncashrec_PriceHUF2 As Global.System.Data.DataColumn
        
        Private columncashrec_PriceHUF3 As Global.System.Data.DataColumn
        
        Private columncashrec_pretence_UniId As Global.System.Data.DataColumn
        
        Private columncashrec_Printed As Global.System.Data.DataColumn
        
        Private columncashrec_Storno As Global.System.Data.DataColumn
        
        Private columncashrec_TransNumber As Global.System.Data.DataColumn
        
        Private columncashrec_BankAccountNumber As Global.System.Data.DataColumn
        
        Private columncashrec_TokenNumber As Global.System.Data.DataColumn
        
        Private columncashrec_TokenMemberNumber As Global.System.Data.DataColumn
        
        Private columncashrec_Delivered As Global.System.Data.DataColumn
        
        Private columncashrec_DeliveredDate As Global.System.Data.DataColumn
        
        Private columncashrec_PositionNumber As Global.System.Data.DataColumn
        
        Private columncashrec_TokenCardNumber As Global.System.Data.DataColumn
        
        Private columncashrec_TokenLicenseNumber As Global.System.Data.DataColumn
        
        Private columncashrec_BankReceiptNumber As Global.System.Data.DataColumn
        
        Private columncashrec_BankReceiptDate As Global.System.Data.DataColumn
        
        Private columncashrec_Comment As Global.System.Data.DataColumn
        
        Private columnoffice_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_TechId As Global.System.Data.DataColumn
        
        Private columnoffice_SysActive As Global.System.Data.DataColumn
        
        Private columnoffice_center_TechId As Global.System.Data.DataColumn
        
        Private columnoffice_Name As Global.System.Data.DataColumn
        
        Private columnoffice_PostCode As Global.System.Data.DataColumn
        
        Private columnoffice_City As Global.System.Data.DataColumn
        
        Private columnoffice_Address As Global.System.Data.DataColumn
        
        Private columnoffice_Telephone As Global.System.Data.DataColumn
        
        Private columnoffice_Fax As Global.System.Data.DataColumn
        
        Private columnoffice_Email As Global.System.Data.DataColumn
        
        Private columnoffice_Contact As Global.System.Data.DataColumn
        
        Private columnoffice_NUCode As Global.System.Data.DataColumn
        
        Private columnoffice_IATA As Global.System.Data.DataColumn
        
        Private columnoffice_Active As Global.System.Data.DataColumn
        
        Private columnoffice_QUALARA_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_trag_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_PCC As Global.System.Data.DataColumn
        
        Private columnoffice_FilterFlightTickets As Global.System.Data.DataColumn
        
        Private columnoffice_DefaultDiscountPercent As Global.System.Data.DataColumn
        
        Private columnoffice_DiscountModifiable As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpHost As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpPort As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpLogin As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpPassword As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpSubject As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpTo As Global.System.Data.DataColumn
        
        Private columnoffice_DefaultPrinterName As Global.System.Data.DataColumn
        
        Private columnoffice_DefaultPrinterTray As Global.System.Data.DataColumn
        
        Private columnoffice_BookkeepingCode As Global.System.Data.DataColumn
        
        Private columnoffice_CanInsuranceFromReservation As Global.System.Data.DataColumn
        
        Private columnoffice_CanCancellationInsurance As Global.System.Data.DataColumn
        
        Private columnoffice_AtlasCode As Global.System.Data.DataColumn
        
        Private columnoffice_NorrivikCode As Global.System.Data.DataColumn
        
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
        
        Private columninv_Number As Global.System.Data.DataColumn
        
        Private columnsupp_Number As Global.System.Data.DataColumn
        
        Private columninsinv_Number As Global.System.Data.DataColumn
        
        Private columnbeveteliKiadasi As Global.System.Data.DataColumn
        
        Private columnBankName As Global.System.Data.DataColumn
        
        Friend Sub InitVars()
            Me.columnBevetelVagyKiadas = MyBase.Columns("BevetelVagyKiadas")
            Me.columnBizonylatSzam = MyBase.Columns("BizonylatSzam")
            Me.columncashreg_UniId = MyBase.Columns("cashreg_UniId")
            Me.columncashreg_SysActive = MyBase.Columns("cashreg_SysActive")
            Me.columncashreg_center_TechId = MyBase.Columns("cashreg_center_TechId")
            Me.columncashreg_office_TechId = MyBase.Columns("cashreg_office_TechId")
            Me.columncashreg_user_TechId = MyBase.Columns("cashreg_user_TechId")
            Me.columncashreg_curr_UniId = MyBase.Columns("cashreg_curr_UniId")
            Me.columncashreg_cashregtype_UniId = MyBase.Columns("cashreg_cashregtype_UniId")
            Me.columncashreg_Name = MyBase.Columns("cashreg_Name")
            Me.columncashreg_InOut = MyBase.Columns("cashreg_InOut")
            Me.columncashreg_Prefix = MyBase.Columns("cashreg_Prefix")
            Me.columncashreg_BookKeeping = MyBase.Columns("cashreg_BookKeeping")
            Me.columncashreg_T = MyBase.Columns("cashreg_T")
            Me.columncashreg_K = MyBase.Columns("cashreg_K")
            Me.columncashreg_Number_T = MyBase.Columns("cashreg_Number_T")
            Me.columncashreg_Number_K = MyBase.Columns("cashreg_Number_K")
            Me.columncashreg_bankacc_UniId = MyBase.Columns("cashreg_bankacc_UniId")
            Me.columncashreg_in_UniId = MyBase.Columns("cashreg_in_UniId")
            Me.columncashreg_RegisterBook = MyBase.Columns("cashreg_RegisterBook")
            Me.columncashreg_ReadOnly = MyBase.Columns("cashreg_ReadOnly")
            Me.columncashreg_NumberBegin = MyBase.Columns("cashreg_NumberBegin")
            Me.columnbankacc_UniId = MyBase.Columns("bankacc_UniId")
            Me.columnbankacc_TechId = MyBase.Columns("bankacc_TechId")
            Me.columnbankacc_SysActive = MyBase.Columns("bankacc_SysActive")
            Me.columnbankacc_AccountNumber = MyBase.Columns("bankacc_AccountNumber")
            Me.columnbankacc_EUAccountNumber = MyBase.Columns("bankacc_EUAccountNumber")
            Me.columnbankacc_BankName = MyBase.Columns("bankacc_BankName")
            Me.columnbankacc_curr_UniId = MyBase.Columns("bankacc_curr_UniId")
            Me.columnbankacc_DateFrom = MyBase.Columns("bankacc_DateFrom")
            Me.columnbankacc_DateTo = MyBase.Columns("bankacc_DateTo")
            Me.columnbankacc_user_TechId = MyBase.Columns("bankacc_user_TechId")
            Me.columnbankacc_office_TechId = MyBase.Columns("bankacc_office_TechId")
            Me.columnbankacc_center_TechId = MyBase.Columns("bankacc_center_TechId")
            Me.columnbankacc_SWIFT = MyBase.Columns("bankacc_SWIFT")
            Me.columnbankacc_Default = MyBase.Columns("bankacc_Default")
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_SysActive = MyBase.Columns("curr_SysActive")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
            Me.columncurr_LongName = MyBase.Columns("curr_LongName")
            Me.columncurr_Cent = MyBase.Columns("curr_Cent")
            Me.columnuser_UniId = MyBase.Columns("user_UniId")
            Me.columnuser_TechId = MyBase.Columns("user_TechId")
            Me.columnuser_SysActive = MyBase.Columns("user_SysActive")
            Me.columnuser_office_TechId = MyBase.Columns("user_office_TechId")
            Me.columnuser_changeoffice_TechId = MyBase.Columns("user_changeoffice_TechId")
            Me.columnuser_ChangeDateTo = MyBase.Columns("user_ChangeDateTo")
            Me.columnuser_ChangeDateFrom = MyBase.Columns("user_ChangeDateFrom")
            Me.columnuser_Login = MyBase.Columns("user_Login")
            Me.columnuser_Password = MyBase.Columns("user_Password")
            Me.columnuser_Name = MyBase.Columns("user_Name")
            Me.columnuser_Nick = MyBase.Columns("user_Nick")
            Me.columnuser_Active = MyBase.Columns("user_Active")
            Me.columnuser_Code = MyBase.Columns("user_Code")
            Me.columnuser_Activity = MyBase.Columns("user_Activity")
            Me.columnuser_DateOfBirth = MyBase.Columns("user_DateOfBirth")
            Me.columnuser_BirthPlace = MyBase.Columns("user_BirthPlace")
            Me.columnuser_MotherName = MyBase.Columns("user_MotherName")
            Me.columnuser_MaidenName = MyBase.Columns("user_MaidenName")
            Me.columnuser_IDCardNumber = MyBase.Columns("user_IDCardNumber")
            Me.columnuser_TAJNumber = MyBase.Columns("user_TAJNumber")
            Me.columnuser_TaxNumber = MyBase.Columns("user_TaxNumber")
            Me.columnuser_PensionOrg = MyBase.Columns("user_PensionOrg")
            Me.columnuser_PensionNumber = MyBase.Columns("user_PensionNumber")
            Me.columnuser_DateOfJoin = MyBase.Columns("user_DateOfJoin")
            Me.columnuser_DateOfLeave = MyBase.Columns("user_DateOfLeave")
            Me.columnuser_Holidays = MyBase.Columns("user_Holidays")
            Me.columnuser_Locale = MyBase.Columns("user_Locale")
            Me.columnuser_Organizer = MyBase.Columns("user_Organizer")
            Me.columnuser_Division = MyBase.Columns("user_Division")
            Me.columnuser_RelnotesTimestamp = MyBase.Columns("user_RelnotesTimestamp")
            Me.columnuser_AllOffice = MyBase.Columns("user_AllOffice")
            Me.columnuser_WorkTimeOnly = MyBase.Columns("user_WorkTimeOnly")
            Me.columncashrec_UniId = MyBase.Columns("cashrec_UniId")
            Me.columncashrec_SysActive = MyBase.Columns("cashrec_SysActive")
            Me.columncashrec_cashreg_UniId = MyBase.Columns("cashrec_cashreg_UniId")
            Me.columncashrec_office_TechId = MyBase.Columns("cashrec_office_TechId")
            Me.columncashrec_user_TechId = MyBase.Columns("cashrec_user_TechId")
            Me.columncashrec_res_TechId = MyBase.Columns("cashrec_res_TechId")
            Me.columncashrec_inv_UniId = MyBase.Columns("cashrec_inv_UniId")
            Me.columncashrec_supp_UniId = MyBase.Columns("cashrec_supp_UniId")
            Me.columncashrec_insinv_UniId = MyBase.Columns("cashrec_insinv_UniId")
            Me.columncashrec_tokentype_TechId = MyBase.Columns("cashrec_tokentype_TechId")
            Me.columncashrec_Number = MyBase.Columns("cashrec_Number")
            Me.columncashrec_Date = MyBase.Columns("cashrec_Date")
            Me.columncashrec_Name = MyBase.Columns("cashrec_Name")
            Me.columncashrec_curr_UniId = MyBase.Columns("cashrec_curr_UniId")
            Me.columncashrec_PriceSum = MyBase.Columns("cashrec_PriceSum")
            Me.columncashrec_PricePayed = MyBase.Columns("cashrec_PricePayed")
            Me.columncashrec_PriceBase = MyBase.Columns("cashrec_PriceBase")
            Me.columncashrec_PriceSumHUF = MyBase.Columns("cashrec_PriceSumHUF")
            Me.columncashrec_Item1 = MyBase.Columns("cashrec_Item1")
            Me.columncashrec_Item2 = MyBase.Columns("cashrec_Item2")
            Me.columncashrec_Item3 = MyBase.Columns("cashrec_Item3")
            Me.columncashrec_Price1 = MyBase.Columns("cashrec_Price1")
            Me.columncashrec_Price2 = MyBase.Columns("cashrec_Price2")
            Me.columncashrec_Price3 = MyBase.Columns("cashrec_Price3")
            Me.columncashrec_PriceHUF1 = MyBase.Columns("cashrec_PriceHUF1")
            Me.columncashrec_PriceHUF2 = MyBase.Columns("cashrec_PriceHUF2")
            Me.columncashrec_PriceHUF3 = MyBase.Columns("cashrec_PriceHUF3")
            Me.columncashrec_pretence_UniId = MyBase.Columns("cashrec_pretence_UniId")
            Me.columncashrec_Printed = MyBase.Columns("cashrec_Printed")
            Me.columncashrec_Storno = MyBase.Columns("cashrec_Storno")
            Me.columncashrec_TransNumber = MyBase.Columns("cashrec_TransNumber")
            Me.columncashrec_BankAccountNumber = MyBase.Columns("cashrec_BankAccountNumber")
            Me.columncashrec_TokenNumber = MyBase.Columns("cashrec_TokenNumber")
            Me.columncashrec_TokenMemberNumber = MyBase.Columns("cashrec_TokenMemberNumber")
            Me.columncashrec_Delivered = MyBase.Columns("cashrec_Delivered")
            Me.columncashrec_DeliveredDate = MyBase.Columns("cashrec_DeliveredDate")
            Me.columncashrec_PositionNumber = MyBase.Columns("cashrec_PositionNumber")
            Me.columncashrec_TokenCardNumber = MyBase.Columns("cashrec_TokenCardNumber")
            Me.columncashrec_TokenLicenseNumber = MyBase.Columns("cashrec_TokenLicenseNumber")
            Me.columncashrec_BankReceiptNumber = MyBase.Columns("cashrec_BankReceiptNumber")
            Me.columncashrec_BankReceiptDate = MyBase.Columns("cashrec_BankReceiptDate")
            Me.columncashrec_Comment = MyBase.Columns("cashrec_Comment")
            Me.columnoffice_UniId = MyBase.Columns("office_UniId")
            Me.columnoffice_TechId = MyBase.Columns("office_TechId")
            Me.columnoffice_SysActive = MyBase.Columns("office_SysActive")
            Me.columnoffice_center_TechId = MyBase.Columns("office_center_TechId")
            Me.columnoffice_Name = MyBase.Columns("office_Name")
            Me.columnoffice_PostCode = MyBase.Columns("office_PostCode")
            Me.columnoffice_City = MyBase.Columns("office_City")
            Me.columnoffice_Address = MyBase.Columns("office_Address")
            Me.columnoffice_Telephone = MyBase.Columns("office_Telephone")
            Me.columnoffice_Fax = MyBase.Columns("office_Fax")
            Me.columnoffice_Email = MyBase.Columns("office_Email")
            Me.columnoffice_Contact = MyBase.Columns("office_Contact")
            Me.columnoffice_NUCode = MyBase.Columns("office_NUCode")
            Me.columnoffice_IATA = MyBase.Columns("office_IATA")
            Me.columnoffice_Active = MyBase.Columns("office_Active")
            Me.columnoffice_QUALARA_UniId = MyBase.Columns("office_QUALARA_UniId")
            Me.columnoffice_trag_UniId = MyBase.Columns("office_trag_UniId")
            Me.columnoffice_PCC = MyBase.Columns("office_PCC")
            Me.columnoffice_FilterFlightTickets = MyBase.Columns("office_FilterFlightTickets")
            Me.columnoffice_DefaultDiscountPercent = MyBase.Columns("office_DefaultDiscountPercent")
            Me.columnoffice_DiscountModifiable = MyBase.Columns("office_DiscountModifiable")
            Me.columnoffice_SmtpHost = MyBase.Columns("office_SmtpHost")
            Me.columnoffice_SmtpPort = MyBase.Columns("office_SmtpPort")
            Me.columnoffice_SmtpLogin = MyBase.Columns("office_SmtpLogin")
            Me.columnoffice_SmtpPassword = MyBase.Columns("office_SmtpPassword")
            Me.columnoffice_SmtpSubject = MyBase.Columns("office_SmtpSubject")
            Me.columnoffice_SmtpTo = MyBase.Columns("office_SmtpTo")
            Me.columnoffice_DefaultPrinterName = MyBase.Columns("office_DefaultPrinterName")
            Me.columnoffice_DefaultPrinterTray = MyBase.Columns("office_DefaultPrinterTray")
            Me.columnoffice_BookkeepingCode = MyBase.Columns("office_BookkeepingCode")
            Me.columnoffice_CanInsuranceFromReservation = MyBase.Columns("office_CanInsuranceFromReservation")
            Me.columnoffice_CanCancellationInsurance = MyBase.Columns("office_CanCancellationInsurance")
            Me.columnoffice_AtlasCode = MyBase.Columns("office_AtlasCode")
            Me.columnoffice_NorrivikCode = MyBase.Columns("office_NorrivikCode")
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
            Me.columninv_Number = MyBase.Columns("inv_Number")
            Me.columnsupp_Number = MyBase.Columns("supp_Number")
            Me.columninsinv_Number = MyBase.Columns("insinv_Number")
            Me.columnbeveteliKiadasi = MyBase.Columns("beveteliKiadasi")
            Me.columnBankName = MyBase.Columns("BankName")
        End Sub
        
    End Class
    
End Class
