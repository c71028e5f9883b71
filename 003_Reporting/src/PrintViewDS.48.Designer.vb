Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvReservationWithoutInvoiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Overloads Function AddisvReservationWithoutInvoiceRow( _
                    ByVal office_UniId As Integer,  _
                    ByVal office_TechId As Integer,  _
                    ByVal office_SysActive As Boolean,  _
                    ByVal office_center_TechId As Integer,  _
                    ByVal office_Name As String,  _
                    ByVal office_PostCode As String,  _
                    ByVal office_City As String,  _
                    ByVal office_Address As String,  _
                    ByVal office_Telephone As String,  _
                    ByVal office_Fax As String,  _
                    ByVal office_Email As String,  _
                    ByVal office_Contact As String,  _
                    ByVal office_NUCode As String,  _
                    ByVal office_IATA As String,  _
                    ByVal office_Active As Boolean,  _
                    ByVal office_QUALARA_UniId As Integer,  _
                    ByVal office_trag_UniId As Integer,  _
                    ByVal office_PCC As String,  _
                    ByVal office_FilterFlightTickets As Boolean,  _
                    ByVal office_DefaultDiscountPercent As Integer,  _
                    ByVal office_DiscountModifiable As Boolean,  _
                    ByVal office_SmtpHost As String,  _
                    ByVal office_SmtpPort As Integer,  _
                    ByVal office_SmtpLogin As String,  _
                    ByVal office_SmtpPassword As String,  _
                    ByVal office_SmtpSubject As String,  _
                    ByVal office_SmtpTo As String,  _
                    ByVal office_DefaultPrinterName As String,  _
                    ByVal office_DefaultPrinterTray As String,  _
                    ByVal user_UniId As Integer,  _
                    ByVal user_TechId As Integer,  _
                    ByVal user_SysActive As Boolean,  _
                    ByVal user_office_TechId As Integer,  _
                    ByVal user_changeoffice_TechId As Integer,  _
                    ByVal user_ChangeDateTo As Date,  _
                    ByVal user_ChangeDateFrom As Date,  _
                    ByVal user_Login() As Byte,  _
                    ByVal user_Password() As Byte,  _
                    ByVal user_Name As String,  _
                    ByVal user_Nick As String,  _
                    ByVal user_Active As Boolean,  _
                    ByVal user_Code As String,  _
                    ByVal user_Activity As String,  _
                    ByVal user_DateOfBirth As Date,  _
                    ByVal user_BirthPlace As String,  _
                    ByVal user_MotherName As String,  _
                    ByVal user_MaidenName As String,  _
                    ByVal user_IDCardNumber As String,  _
                    ByVal user_TAJNumber As String,  _
                    ByVal user_TaxNumber As String,  _
                    ByVal user_PensionOrg As String,  _
                    ByVal user_PensionNumber As String,  _
                    ByVal user_DateOfJoin As Date,  _
                    ByVal user_DateOfLeave As Date,  _
                    ByVal user_Holidays As Byte,  _
                    ByVal user_Locale As String,  _
                    ByVal user_Organizer As Boolean,  _
                    ByVal user_Division As String,  _
                    ByVal user_RelnotesTimestamp As Date,  _
                    ByVal user_AllOffice As Boolean,  _
                    ByVal curr_UniId As Integer,  _
                    ByVal curr_SysActive As Boolean,  _
                    ByVal curr_Name As String,  _
                    ByVal curr_LongName As String,  _
                    ByVal curr_Cent As String,  _
                    ByVal res_UniId As Integer,  _
                    ByVal res_TechId As Integer,  _
                    ByVal res_SysActive As Boolean,  _
                    ByVal res_client_TechId_TourOperator As Integer,  _
                    ByVal res_client_TechId_Sales As Integer,  _
                    ByVal res_user_TechId As Integer,  _
                    ByVal res_office_TechId As Integer,  _
                    ByVal res_curr_UniId As Integer,  _
                    ByVal res_client_TechId As Integer,  _
                    ByVal res_resstat_UniId As Integer,  _
                    ByVal res_restype_UniId As Integer,  _
                    ByVal res_program_UniId As Integer,  _
                    ByVal res_catalog_UniId As Integer,  _
                    ByVal res_transtype_UniId As Integer,  _
                    ByVal res_Number As String,  _
                    ByVal res_NumberSales As String,  _
                    ByVal res_PositionNumber As String,  _
                    ByVal res_DateFrom As Date,  _
                    ByVal res_DateTo As Date,  _
                    ByVal res_BookingDate As Date,  _
                    ByVal res_ConditionalDate As Date,  _
                    ByVal res_DeadlineDate As Date,  _
                    ByVal res_Adult As Byte,  _
                    ByVal res_Child As Byte,  _
                    ByVal res_Infant As Byte,  _
                    ByVal res_Comment As String,  _
                    ByVal res_Price As Decimal,  _
                    ByVal res_Margin As Decimal,  _
                    ByVal res_Brokerage As Decimal,  _
                    ByVal res_Discount As Decimal,  _
                    ByVal res_ContractPrinted As Boolean,  _
                    ByVal res_VoucherPrinted As Boolean,  _
                    ByVal res_OrderFormPrinted As Boolean,  _
                    ByVal res_TravCondPrinted As Boolean,  _
                    ByVal res_TravelTicketPrinted As Boolean,  _
                    ByVal res_ClientName As String,  _
                    ByVal res_ClientPostCode As String,  _
                    ByVal res_ClientCity As String,  _
                    ByVal res_ClientAddress As String,  _
                    ByVal res_ClientCountry_UniId As Integer,  _
                    ByVal res_ClientPhone As String,  _
                    ByVal res_ClientMobile As String,  _
                    ByVal res_ClientFax As String,  _
                    ByVal res_ClientMail As String,  _
                    ByVal res_Program As String,  _
                    ByVal res_ConfirmationPrinted As Boolean,  _
                    ByVal res_SubNumber As String,  _
                    ByVal res_admin_TechId As Integer,  _
                    ByVal res_orgstatus_UniId As Integer,  _
                    ByVal res_Several As Boolean,  _
                    ByVal res_Accomodation As String,  _
                    ByVal res_ResellerAgent As Boolean,  _
                    ByVal res_ResellerConsignee As Boolean,  _
                    ByVal res_media_UniId As Integer,  _
                    ByVal res_StornoInsurance As Boolean,  _
                    ByVal res_OnlyTransport As Boolean,  _
                    ByVal client_UniId As Integer,  _
                    ByVal client_TechId As Integer,  _
                    ByVal client_SysActive As Boolean,  _
                    ByVal client_office_TechId As Integer,  _
                    ByVal client_user_TechId As Integer,  _
                    ByVal client_clienttype_UniId As Integer,  _
                    ByVal client_country_UniId As Integer,  _
                    ByVal client_trag_UniId As Integer,  _
                    ByVal client_Name As String,  _
                    ByVal client_CompressedName As String,  _
                    ByVal client_Code As String,  _
                    ByVal client_Date As Date,  _
                    ByVal client_KeepBookingClientCode As String,  _
                    ByVal client_Active As Boolean,  _
                    ByVal client_TAXNumber As String,  _
                    ByVal client_BankName As String,  _
                    ByVal client_Client As Boolean,  _
                    ByVal client_Supplier As Boolean,  _
                    ByVal client_ClientBookingCode As String,  _
                    ByVal client_SupplierBookingCode As String,  _
                    ByVal client_Organizer As Boolean,  _
                    ByVal client_Reseller As Boolean,  _
                    ByVal client_OrganizerAgent As Boolean,  _
                    ByVal client_OrganizerConsignee As Boolean,  _
                    ByVal client_OrganizerMixed As Boolean,  _
                    ByVal client_ResellerAgent As Boolean,  _
                    ByVal client_ResellerConsignee As Boolean,  _
                    ByVal client_ResellerMixed As Boolean,  _
                    ByVal client_Representation As Boolean,  _
                    ByVal client_client_TechId As Integer,  _
                    ByVal client_Comment As String,  _
                    ByVal client_B2C As Boolean,  _
                    ByVal client_B2B As Boolean,  _
                    ByVal client_ContactName As String,  _
                    ByVal client_ContactPhone As String,  _
                    ByVal client_Delivered As Boolean,  _
                    ByVal prog_UniId As Integer,  _
                    ByVal prog_SysActive As Boolean,  _
                    ByVal prog_Name As String,  _
                    ByVal prog_progtype_UniId As Integer,  _
                    ByVal prog_catalog_UniId As Integer,  _
                    ByVal prog_B2B As Boolean,  _
                    ByVal prog_B2C As Boolean,  _
                    ByVal prog_Code As String,  _
                    ByVal prog_WebHomePage As String,  _
                    ByVal prog_ts As Date,  _
                    ByVal prog_organizer_UniId As Integer,  _
                    ByVal prog_Service As String,  _
                    ByVal prog_TurnHandler As Boolean,  _
                    ByVal prog_Active As Boolean,  _
                    ByVal prog_Comment As String,  _
                    ByVal prog_AllowMoreTurn As Boolean,  _
                    ByVal SupplyPriceA As Decimal,  _
                    ByVal PriceA As Decimal,  _
                    ByVal SupplyPrice As Decimal,  _
                    ByVal Price As Decimal,  _
                    ByVal media_UniId As Integer,  _
                    ByVal media_SysActive As Boolean,  _
                    ByVal media_Name As String,  _
                    ByVal PayIn As Decimal,  _
                    ByVal PayOut As Decimal,  _
                    ByVal Ugyintezo As Integer,  _
                    ByVal Iroda As Integer,  _
                    ByVal Valuta As Integer,  _
                    ByVal Partner As Integer,  _
                    ByVal Program As Integer,  _
                    ByVal ProgName As String,  _
                    ByVal IndulasIdeje As Date,  _
                    ByVal Ertekesito As Integer,  _
                    ByVal Media As String,  _
                    ByVal Foglalasszam As String,  _
                    ByVal FoglalasTipus As Byte,  _
                    ByVal Fizetendo As Decimal,  _
                    ByVal respass_UniId As Integer,  _
                    ByVal respass_SysActive As Boolean,  _
                    ByVal respass_pass_TechId As Integer,  _
                    ByVal respass_res_TechId As Integer,  _
                    ByVal respass_Name As String,  _
                    ByVal respass_DateOfBirth As Date,  _
                    ByVal respass_Child As Boolean,  _
                    ByVal respass_Main As Boolean,  _
                    ByVal respass_seat_UniId_There As Integer,  _
                    ByVal respass_seat_UniId_Back As Integer,  _
                    ByVal respass_busstation_UniIdThere As Integer,  _
                    ByVal respass_busstation_UniIdBack As Integer,  _
                    ByVal respass_mister_UniId As Integer,  _
                    ByVal respass_accom_UniId As Integer,  _
                    ByVal respass_ins_UniId As Integer) As isvReservationWithoutInvoiceRow
            Dim rowisvReservationWithoutInvoiceRow As isvReservationWithoutInvoiceRow = CType(Me.NewRow,isvReservationWithoutInvoiceRow)
            Dim columnValuesArray() As Object = New Object() {office_UniId, office_TechId, office_SysActive, office_center_TechId, office_Name, office_PostCode, office_City, office_Address, office_Telephone, office_Fax, office_Email, office_Contact, office_NUCode, office_IATA, office_Active, office_QUALARA_UniId, office_trag_UniId, office_PCC, office_FilterFlightTickets, office_DefaultDiscountPercent, office_DiscountModifiable, office_SmtpHost, office_SmtpPort, office_SmtpLogin, office_SmtpPassword, office_SmtpSubject, office_SmtpTo, office_DefaultPrinterName, office_DefaultPrinterTray, user_UniId, user_TechId, user_SysActive, user_office_TechId, user_changeoffice_TechId, user_ChangeDateTo, user_ChangeDateFrom, user_Login, user_Password, user_Name, user_Nick, user_Active, user_Code, user_Activity, user_DateOfBirth, user_BirthPlace, user_MotherName, user_MaidenName, user_IDCardNumber, user_TAJNumber, user_TaxNumber, user_PensionOrg, user_PensionNumber, user_DateOfJoin, user_DateOfLeave, user_Holidays, user_Locale, user_Organizer, user_Division, user_RelnotesTimestamp, user_AllOffice, curr_UniId, curr_SysActive, curr_Name, curr_LongName, curr_Cent, res_UniId, res_TechId, res_SysActive, res_client_TechId_TourOperator, res_client_TechId_Sales, res_user_TechId, res_office_TechId, res_curr_UniId, res_client_TechId, res_resstat_UniId, res_restype_UniId, res_program_UniId, res_catalog_UniId, res_transtype_UniId, res_Number, res_NumberSales, res_PositionNumber, res_DateFrom, res_DateTo, res_BookingDate, res_ConditionalDate, res_DeadlineDate, res_Adult, res_Child, res_Infant, res_Comment, res_Price, res_Margin, res_Brokerage, res_Discount, res_ContractPrinted, res_VoucherPrinted, res_OrderFormPrinted, res_TravCondPrinted, res_TravelTicketPrinted, res_ClientName, res_ClientPostCode, res_ClientCity, res_ClientAddress, res_ClientCountry_UniId, res_ClientPhone, res_ClientMobile, res_ClientFax, res_ClientMail, res_Program, res_ConfirmationPrinted, res_SubNumber, res_admin_TechId, res_orgstatus_UniId, res_Several, res_Accomodation, res_ResellerAgent, res_ResellerConsignee, res_media_UniId, res_StornoInsurance, res_OnlyTransport, client_UniId, client_TechId, client_SysActive, client_office_TechId, client_user_TechId, client_clienttype_UniId, client_country_UniId, client_trag_UniId, client_Name, client_CompressedName, client_Code, client_Date, client_KeepBookingClientCode, client_Active, client_TAXNumber, client_BankName, client_Client, client_Supplier, client_ClientBookingCode, client_SupplierBookingCode, client_Organizer, client_Reseller, client_OrganizerAgent, client_OrganizerConsignee, client_OrganizerMixed, client_ResellerAgent, client_ResellerConsignee, client_ResellerMixed, client_Representation, client_client_TechId, client_Comment, client_B2C, client_B2B, client_ContactName, client_ContactPhone, client_Delivered, prog_UniId, prog_SysActive, prog_Name, prog_progtype_UniId, prog_catalog_UniId, prog_B2B, prog_B2C, prog_Code, prog_WebHomePage, prog_ts, prog_organizer_UniId, prog_Service, prog_TurnHandler, prog_Active, prog_Comment, prog_AllowMoreTurn, SupplyPriceA, PriceA, SupplyPrice, Price, media_UniId, media_SysActive, media_Name, PayIn, PayOut, Ugyintezo, Iroda, Valuta, Partner, Program, ProgName, IndulasIdeje, Ertekesito, Media, Foglalasszam, FoglalasTipus, Fizetendo, respass_UniId, respass_SysActive, respass_pass_TechId, respass_res_TechId, respass_Name, respass_DateOfBirth, respass_Child, respass_Main, respass_seat_UniId_There, respass_seat_UniId_Back, respass_busstation_UniIdThere, respass_busstation_UniIdBack, respass_mister_UniId, respass_accom_UniId, respass_ins_UniId}
            rowisvReservationWithoutInvoiceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowisvReservationWithoutInvoiceRow)
            Return rowisvReservationWithoutInvoiceRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvReservationWithoutInvoiceDataTable = CType(MyBase.Clone,isvReservationWithoutInvoiceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvReservationWithoutInvoiceDataTable
        End Function
        
        Friend Sub InitVars()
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
            Me.columnSupplyPriceA = MyBase.Columns("SupplyPriceA")
            Me.columnPriceA = MyBase.Columns("PriceA")
            Me.columnSupplyPrice = MyBase.Columns("SupplyPrice")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnmedia_UniId = MyBase.Columns("media_UniId")
            Me.columnmedia_SysActive = MyBase.Columns("media_SysActive")
            Me.columnmedia_Name = MyBase.Columns("media_Name")
            Me.columnPayIn = MyBase.Columns("PayIn")
            Me.columnPayOut = MyBase.Columns("PayOut")
            Me.columnUgyintezo = MyBase.Columns("Ugyintezo")
            Me.columnIroda = MyBase.Columns("Iroda")
            Me.columnValuta = MyBase.Columns("Valuta")
            Me.columnPartner = MyBase.Columns("Partner")
            Me.columnProgram = MyBase.Columns("Program")
            Me.columnProgName = MyBase.Columns("ProgName")
            Me.columnIndulasIdeje = MyBase.Columns("IndulasIdeje")
            Me.columnErtekesito = MyBase.Columns("Ertekesito")
            Me.columnMedia = MyBase.Columns("Media")
            Me.columnFoglalasszam = MyBase.Columns("Foglalasszam")
            Me.columnFoglalasTipus = MyBase.Columns("FoglalasTipus")
            Me.columnFizetendo = MyBase.Columns("Fizetendo")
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
            Me.columnrespass_ins_UniId = MyBase.Columns("respass_ins_UniId")
        End Sub
        
    End Class
    
End Class
