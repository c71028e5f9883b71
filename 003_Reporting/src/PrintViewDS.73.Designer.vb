Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvReservationPassengerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnrespass_UniId As Global.System.Data.DataColumn
        
        Private columnrespass_SysActive As Global.System.Data.DataColumn
        
        Private columnrespass_pass_TechId As Global.System.Data.DataColumn
        
        Private columnrespass_res_TechId As Global.System.Data.DataColumn
        
        Private columnrespass_Name As Global.System.Data.DataColumn
        
        Private columnrespass_DateOfBirth As Global.System.Data.DataColumn
        
        Private columnrespass_Child As Global.System.Data.DataColumn
        
        Private columnrespass_Main As Global.System.Data.DataColumn
        
        Private columnrespass_seat_UniId_There As Global.System.Data.DataColumn
        
        Private columnrespass_seat_UniId_Back As Global.System.Data.DataColumn
        
        Private columnrespass_busstation_UniIdThere As Global.System.Data.DataColumn
        
        Private columnrespass_busstation_UniIdBack As Global.System.Data.DataColumn
        
        Private columnrespass_mister_UniId As Global.System.Data.DataColumn
        
        Private columnrespass_accom_UniId As Global.System.Data.DataColumn
        
        Private columnrespass_insdet_UniId As Global.System.Data.DataColumn
        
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
        
        Private columncurr_UniId As Global.System.Data.DataColumn
        
        Private columncurr_SysActive As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        Private columncurr_LongName As Global.System.Data.DataColumn
        
        Private columncurr_Cent As Global.System.Data.DataColumn
        
        Private columnprog_UniId As Global.System.Data.DataColumn
        
        Private columnprog_SysActive As Global.System.Data.DataColumn
        
        Private columnprog_Name As Global.System.Data.DataColumn
        
        Private columnprog_progtype_UniId As Global.System.Data.DataColumn
        
        Private columnprog_catalog_UniId As Global.System.Data.DataColumn
        
        Private columnprog_B2B As Global.System.Data.DataColumn
        
        Private columnprog_B2C As Global.System.Data.DataColumn
        
        Private columnprog_Code As Global.System.Data.DataColumn
        
        Private columnprog_WebHomePage As Global.System.Data.DataColumn
        
        Private columnprog_ts As Global.System.Data.DataColumn
        
        Private columnprog_organizer_UniId As Global.System.Data.DataColumn
        
        Private columnprog_Service As Global.System.Data.DataColumn
        
        Private columnprog_TurnHandler As Global.System.Data.DataColumn
        
        Private columnprog_Active As Global.System.Data.DataColumn
        
        Private columnprog_Comment As Global.System.Data.DataColumn
        
        Private columnprog_AllowMoreTurn As Global.System.Data.DataColumn
        
        Private columnprog_Roundtour As Global.System.Data.DataColumn
        
        Private columnprog_IsB2B As Global.System.Data.DataColumn
        
        Private columnprog_trag_UniId As Global.System.Data.DataColumn
        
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
        
        Friend Sub InitVars()
            Me.columnrespass_UniId = MyBase.Columns("respass_UniId")
            Me.columnrespass_SysActive = MyBase.Columns("respass_SysActive")
            Me.columnrespass_pass_TechId = MyBase.Columns("respass_pass_TechId")
            Me.columnrespass_res_TechId = MyBase.Columns("respass_res_TechId")
            Me.columnrespass_Name = MyBase.Columns("respass_Name")
            Me.columnrespass_DateOfBirth = MyBase.Columns("respass_DateOfBirth")
            Me.columnrespass_Child = MyBase.Columns("respass_Child")
            Me.columnrespass_Main = MyBase.Columns("respass_Main")
            Me.columnrespass_seat_UniId_There = MyBase.Columns("respass_seat_UniId_There")
            Me.columnrespass_seat_UniId_Back = MyBase.Columns("respass_seat_UniId_Back")
            Me.columnrespass_busstation_UniIdThere = MyBase.Columns("respass_busstation_UniIdThere")
            Me.columnrespass_busstation_UniIdBack = MyBase.Columns("respass_busstation_UniIdBack")
            Me.columnrespass_mister_UniId = MyBase.Columns("respass_mister_UniId")
            Me.columnrespass_accom_UniId = MyBase.Columns("respass_accom_UniId")
            Me.columnrespass_insdet_UniId = MyBase.Columns("respass_insdet_UniId")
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
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_SysActive = MyBase.Columns("curr_SysActive")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
            Me.columncurr_LongName = MyBase.Columns("curr_LongName")
            Me.columncurr_Cent = MyBase.Columns("curr_Cent")
            Me.columnprog_UniId = MyBase.Columns("prog_UniId")
            Me.columnprog_SysActive = MyBase.Columns("prog_SysActive")
            Me.columnprog_Name = MyBase.Columns("prog_Name")
            Me.columnprog_progtype_UniId = MyBase.Columns("prog_progtype_UniId")
            Me.columnprog_catalog_UniId = MyBase.Columns("prog_catalog_UniId")
            Me.columnprog_B2B = MyBase.Columns("prog_B2B")
            Me.columnprog_B2C = MyBase.Columns("prog_B2C")
            Me.columnprog_Code = MyBase.Columns("prog_Code")
            Me.columnprog_WebHomePage = MyBase.Columns("prog_WebHomePage")
            Me.columnprog_ts = MyBase.Columns("prog_ts")
            Me.columnprog_organizer_UniId = MyBase.Columns("prog_organizer_UniId")
            Me.columnprog_Service = MyBase.Columns("prog_Service")
            Me.columnprog_TurnHandler = MyBase.Columns("prog_TurnHandler")
            Me.columnprog_Active = MyBase.Columns("prog_Active")
            Me.columnprog_Comment = MyBase.Columns("prog_Comment")
            Me.columnprog_AllowMoreTurn = MyBase.Columns("prog_AllowMoreTurn")
            Me.columnprog_Roundtour = MyBase.Columns("prog_Roundtour")
            Me.columnprog_IsB2B = MyBase.Columns("prog_IsB2B")
            Me.columnprog_trag_UniId = MyBase.Columns("prog_trag_UniId")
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
            Me.columnmedia_UniId = MyBase.Columns("media_UniId")
            Me.columnmedia_SysActive = MyBase.Columns("media_SysActive")
            Me.columnmedia_Name = MyBase.Columns("media_Name")
            Me.columnIroda = MyBase.Columns("Iroda")
            Me.columnValuta = MyBase.Columns("Valuta")
            Me.columnPartner = MyBase.Columns("Partner")
            Me.columnProgram = MyBase.Columns("Program")
            Me.columnIndulasIdeje = MyBase.Columns("IndulasIdeje")
            Me.columnKatalogus = MyBase.Columns("Katalogus")
            Me.columncatalog_Name = MyBase.Columns("catalog_Name")
            Me.columnTrag_UID = MyBase.Columns("Trag_UID")
            Me.columnFoglalas = MyBase.Columns("Foglalas")
            Me.columnresdet_DateFrom = MyBase.Columns("resdet_DateFrom")
            Me.columnresdet_DateTo = MyBase.Columns("resdet_DateTo")
            Me.columnmist_Name = MyBase.Columns("mist_Name")
        End Sub
        
    End Class
    
End Class
