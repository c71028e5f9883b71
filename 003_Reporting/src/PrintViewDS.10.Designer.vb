Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
	Inherits Global.System.Data.DataSet
	
	Partial Public Class isvInvoiceFlightTicketDataTable
		Inherits Global.System.Data.DataTable
		Implements Global.System.Collections.IEnumerable
		
		Private columnLegitarsasag As Global.System.Data.DataColumn
		
		Private columnVevo As Global.System.Data.DataColumn
		
		Private columnValuta As Global.System.Data.DataColumn
		
		Private columnIroda As Global.System.Data.DataColumn
		
		Private columnRepjegySzam As Global.System.Data.DataColumn
		
		Private columnft_UniId As Global.System.Data.DataColumn
		
		Private columnft_SysActive As Global.System.Data.DataColumn
		
		Private columnft_Type As Global.System.Data.DataColumn
		
		Private columnft_airlines_UniId As Global.System.Data.DataColumn
		
		Private columnft_inv_UniId As Global.System.Data.DataColumn
		
		Private columnft_user_TechId As Global.System.Data.DataColumn
		
		Private columnft_office_TechId As Global.System.Data.DataColumn
		
		Private columnft_MakeOutDate As Global.System.Data.DataColumn
		
		Private columnft_Number As Global.System.Data.DataColumn
		
		Private columnft_Price As Global.System.Data.DataColumn
		
		Private columnft_Discount As Global.System.Data.DataColumn
		
		Private columnft_DiscountPercent As Global.System.Data.DataColumn
		
		Private columnft_SellPrice As Global.System.Data.DataColumn
		
		Private columnft_TAX As Global.System.Data.DataColumn
		
		Private columnft_TAXExtra As Global.System.Data.DataColumn
		
		Private columnft_PassangerName As Global.System.Data.DataColumn
		
		Private columnft_PassangerType As Global.System.Data.DataColumn
		
		Private columnft_Route As Global.System.Data.DataColumn
		
		Private columnft_destcountry_UniId As Global.System.Data.DataColumn
		
		Private columnft_Distance As Global.System.Data.DataColumn
		
		Private columnft_Comment As Global.System.Data.DataColumn
		
		Private columnft_ExtraPrice As Global.System.Data.DataColumn
		
		Private columnft_cashrecdet_TechId As Global.System.Data.DataColumn
		
		Private columnft_Segments As Global.System.Data.DataColumn
		
		Private columnft_ComissionPercent As Global.System.Data.DataColumn
		
		Private columnft_ImportFile As Global.System.Data.DataColumn
		
		Private columnft_ImportDate As Global.System.Data.DataColumn
		
		Private columnft_curr_UniId As Global.System.Data.DataColumn
		
		Private columnft_qualara_UniId As Global.System.Data.DataColumn
		
		Private columnft_paymode_UniId As Global.System.Data.DataColumn
		
		Private columnft_NotInvoice As Global.System.Data.DataColumn
		
		Private columnft_ExchangeType As Global.System.Data.DataColumn
		
		Private columnft_RegistrationFee As Global.System.Data.DataColumn
		
		Private columnairline_UniId As Global.System.Data.DataColumn
		
		Private columnairline_SysActive As Global.System.Data.DataColumn
		
		Private columnairline_Name As Global.System.Data.DataColumn
		
		Private columnairline_BSPCode As Global.System.Data.DataColumn
		
		Private columnairline_QUALARACode As Global.System.Data.DataColumn
		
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
		
		Private columninv_UniId As Global.System.Data.DataColumn
		
		Private columninv_invtype_UniId As Global.System.Data.DataColumn
		
		Private columninv_paymode_UniId As Global.System.Data.DataColumn
		
		Private columninv_curr_UniId As Global.System.Data.DataColumn
		
		Private columninv_office_UniId As Global.System.Data.DataColumn
		
		Private columninv_center_UniId As Global.System.Data.DataColumn
		
		Private columninv_user_UniId As Global.System.Data.DataColumn
		
		Private columninv_client_UniId As Global.System.Data.DataColumn
		
		Private columninv_res_TechId As Global.System.Data.DataColumn
		
		Private columninv_inv_UniId_Storno As Global.System.Data.DataColumn
		
		Private columninv_inv_UniId_Correction As Global.System.Data.DataColumn
		
		Private columninv_country_UniId As Global.System.Data.DataColumn
		
		Private columninv_Number As Global.System.Data.DataColumn
		
		Private columninv_Name As Global.System.Data.DataColumn
		
		Private columninv_PostCode As Global.System.Data.DataColumn
		
		Private columninv_City As Global.System.Data.DataColumn
		
		Private columninv_Address As Global.System.Data.DataColumn
		
		Private columninv_MakeOutDate As Global.System.Data.DataColumn
		
		Private columninv_FulFilmentDate As Global.System.Data.DataColumn
		
		Private columninv_DeadlineDate As Global.System.Data.DataColumn
		
		Private columninv_PaymentDate As Global.System.Data.DataColumn
		
		Private columninv_TripDateFrom As Global.System.Data.DataColumn
		
		Private columninv_TripDateTo As Global.System.Data.DataColumn
		
		Private columninv_Price As Global.System.Data.DataColumn
		
		Private columninv_PriceHUF As Global.System.Data.DataColumn
		
		Private columninv_CurrRateFulFill As Global.System.Data.DataColumn
		
		Private columninv_CurrRatePayment As Global.System.Data.DataColumn
		
		Private columninv_CommentHeader As Global.System.Data.DataColumn
		
		Private columninv_CommentFooter As Global.System.Data.DataColumn
		
		Private columninv_Printed As Global.System.Data.DataColumn
		
		Private columninv_PrintCount As Global.System.Data.DataColumn
		
		Private columninv_Package As Global.System.Data.DataColumn
		
		Private columninv_StornoDate As Global.System.Data.DataColumn
		
		Private columninv_Delivered As Global.System.Data.DataColumn
		
		Private columninv_DeliveredDate As Global.System.Data.DataColumn
		
		Private columninv_ContractPrice As Global.System.Data.DataColumn
		
		Private columninv_PositionNumber As Global.System.Data.DataColumn
		
		Private columninv_Generated As Global.System.Data.DataColumn
		
		Private columninv_ReportFile As Global.System.Data.DataColumn
		
		Private columninv_Premium As Global.System.Data.DataColumn
		
		Private columninv_lang_UniId As Global.System.Data.DataColumn
		
		Private columninv_client_UniId_Agent As Global.System.Data.DataColumn
		
		Private columninv_VATClosed As Global.System.Data.DataColumn
		
		Private columninv_VATDate As Global.System.Data.DataColumn
		
		Private columninv_ReservationNumber As Global.System.Data.DataColumn
		
		Private columninv_PremiumInvoiceReceived As Global.System.Data.DataColumn
		
		Private columninv_Report As Global.System.Data.DataColumn
		
		Private columnSzamlaszam As Global.System.Data.DataColumn
		
		Private columnPartner As Global.System.Data.DataColumn
		
		Private columnSzamlaKelte As Global.System.Data.DataColumn
		
		Private columnTeljesitesDatuma As Global.System.Data.DataColumn
		
		Private columnpaymode_UniId As Global.System.Data.DataColumn
		
		Private columnpaymode_SysActive As Global.System.Data.DataColumn
		
		Private columnpaymode_NameHun As Global.System.Data.DataColumn
		
		Private columnpaymode_NameEng As Global.System.Data.DataColumn
		
		Private columnpaymode_NameGer As Global.System.Data.DataColumn
		
		Private columnpaymode_NameFr As Global.System.Data.DataColumn
		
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
		
		Private columnres_region_UniId As Global.System.Data.DataColumn
		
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
		
		Private columnres_Accomodation As Global.System.Data.DataColumn
		
		Private columnres_Program As Global.System.Data.DataColumn
		
		Private columnres_ConfirmationPrinted As Global.System.Data.DataColumn
		
		Private columnres_SubNumber As Global.System.Data.DataColumn
		
		Private columnres_admin_TechId As Global.System.Data.DataColumn
		
		Private columnOsszBe As Global.System.Data.DataColumn
		
		Private columnOsszKi As Global.System.Data.DataColumn
		
		Private columnFizetve As Global.System.Data.DataColumn
		
		Friend Sub InitVars()
			Me.columnLegitarsasag = MyBase.Columns("Legitarsasag")
			Me.columnVevo = MyBase.Columns("Vevo")
			Me.columnValuta = MyBase.Columns("Valuta")
			Me.columnIroda = MyBase.Columns("Iroda")
			Me.columnRepjegySzam = MyBase.Columns("RepjegySzam")
			Me.columnft_UniId = MyBase.Columns("ft_UniId")
			Me.columnft_SysActive = MyBase.Columns("ft_SysActive")
			Me.columnft_Type = MyBase.Columns("ft_Type")
			Me.columnft_airlines_UniId = MyBase.Columns("ft_airlines_UniId")
			Me.columnft_inv_UniId = MyBase.Columns("ft_inv_UniId")
			Me.columnft_user_TechId = MyBase.Columns("ft_user_TechId")
			Me.columnft_office_TechId = MyBase.Columns("ft_office_TechId")
			Me.columnft_MakeOutDate = MyBase.Columns("ft_MakeOutDate")
			Me.columnft_Number = MyBase.Columns("ft_Number")
			Me.columnft_Price = MyBase.Columns("ft_Price")
			Me.columnft_Discount = MyBase.Columns("ft_Discount")
			Me.columnft_DiscountPercent = MyBase.Columns("ft_DiscountPercent")
			Me.columnft_SellPrice = MyBase.Columns("ft_SellPrice")
			Me.columnft_TAX = MyBase.Columns("ft_TAX")
			Me.columnft_TAXExtra = MyBase.Columns("ft_TAXExtra")
			Me.columnft_PassangerName = MyBase.Columns("ft_PassangerName")
			Me.columnft_PassangerType = MyBase.Columns("ft_PassangerType")
			Me.columnft_Route = MyBase.Columns("ft_Route")
			Me.columnft_destcountry_UniId = MyBase.Columns("ft_destcountry_UniId")
			Me.columnft_Distance = MyBase.Columns("ft_Distance")
			Me.columnft_Comment = MyBase.Columns("ft_Comment")
			Me.columnft_ExtraPrice = MyBase.Columns("ft_ExtraPrice")
			Me.columnft_cashrecdet_TechId = MyBase.Columns("ft_cashrecdet_TechId")
			Me.columnft_Segments = MyBase.Columns("ft_Segments")
			Me.columnft_ComissionPercent = MyBase.Columns("ft_ComissionPercent")
			Me.columnft_ImportFile = MyBase.Columns("ft_ImportFile")
			Me.columnft_ImportDate = MyBase.Columns("ft_ImportDate")
			Me.columnft_curr_UniId = MyBase.Columns("ft_curr_UniId")
			Me.columnft_qualara_UniId = MyBase.Columns("ft_qualara_UniId")
			Me.columnft_paymode_UniId = MyBase.Columns("ft_paymode_UniId")
			Me.columnft_NotInvoice = MyBase.Columns("ft_NotInvoice")
			Me.columnft_ExchangeType = MyBase.Columns("ft_ExchangeType")
			Me.columnft_RegistrationFee = MyBase.Columns("ft_RegistrationFee")
			Me.columnairline_UniId = MyBase.Columns("airline_UniId")
			Me.columnairline_SysActive = MyBase.Columns("airline_SysActive")
			Me.columnairline_Name = MyBase.Columns("airline_Name")
			Me.columnairline_BSPCode = MyBase.Columns("airline_BSPCode")
			Me.columnairline_QUALARACode = MyBase.Columns("airline_QUALARACode")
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
			Me.columninv_UniId = MyBase.Columns("inv_UniId")
			Me.columninv_invtype_UniId = MyBase.Columns("inv_invtype_UniId")
			Me.columninv_paymode_UniId = MyBase.Columns("inv_paymode_UniId")
			Me.columninv_curr_UniId = MyBase.Columns("inv_curr_UniId")
			Me.columninv_office_UniId = MyBase.Columns("inv_office_UniId")
			Me.columninv_center_UniId = MyBase.Columns("inv_center_UniId")
			Me.columninv_user_UniId = MyBase.Columns("inv_user_UniId")
			Me.columninv_client_UniId = MyBase.Columns("inv_client_UniId")
			Me.columninv_res_TechId = MyBase.Columns("inv_res_TechId")
			Me.columninv_inv_UniId_Storno = MyBase.Columns("inv_inv_UniId_Storno")
			Me.columninv_inv_UniId_Correction = MyBase.Columns("inv_inv_UniId_Correction")
			Me.columninv_country_UniId = MyBase.Columns("inv_country_UniId")
			Me.columninv_Number = MyBase.Columns("inv_Number")
			Me.columninv_Name = MyBase.Columns("inv_Name")
			Me.columninv_PostCode = MyBase.Columns("inv_PostCode")
			Me.columninv_City = MyBase.Columns("inv_City")
			Me.columninv_Address = MyBase.Columns("inv_Address")
			Me.columninv_MakeOutDate = MyBase.Columns("inv_MakeOutDate")
			Me.columninv_FulFilmentDate = MyBase.Columns("inv_FulFilmentDate")
			Me.columninv_DeadlineDate = MyBase.Columns("inv_DeadlineDate")
			Me.columninv_PaymentDate = MyBase.Columns("inv_PaymentDate")
			Me.columninv_TripDateFrom = MyBase.Columns("inv_TripDateFrom")
			Me.columninv_TripDateTo = MyBase.Columns("inv_TripDateTo")
			Me.columninv_Price = MyBase.Columns("inv_Price")
			Me.columninv_PriceHUF = MyBase.Columns("inv_PriceHUF")
			Me.columninv_CurrRateFulFill = MyBase.Columns("inv_CurrRateFulFill")
			Me.columninv_CurrRatePayment = MyBase.Columns("inv_CurrRatePayment")
			Me.columninv_CommentHeader = MyBase.Columns("inv_CommentHeader")
			Me.columninv_CommentFooter = MyBase.Columns("inv_CommentFooter")
			Me.columninv_Printed = MyBase.Columns("inv_Printed")
			Me.columninv_PrintCount = MyBase.Columns("inv_PrintCount")
			Me.columninv_Package = MyBase.Columns("inv_Package")
			Me.columninv_StornoDate = MyBase.Columns("inv_StornoDate")
			Me.columninv_Delivered = MyBase.Columns("inv_Delivered")
			Me.columninv_DeliveredDate = MyBase.Columns("inv_DeliveredDate")
			Me.columninv_ContractPrice = MyBase.Columns("inv_ContractPrice")
			Me.columninv_PositionNumber = MyBase.Columns("inv_PositionNumber")
			Me.columninv_Generated = MyBase.Columns("inv_Generated")
			Me.columninv_ReportFile = MyBase.Columns("inv_ReportFile")
			Me.columninv_Premium = MyBase.Columns("inv_Premium")
			Me.columninv_lang_UniId = MyBase.Columns("inv_lang_UniId")
			Me.columninv_client_UniId_Agent = MyBase.Columns("inv_client_UniId_Agent")
			Me.columninv_VATClosed = MyBase.Columns("inv_VATClosed")
			Me.columninv_VATDate = MyBase.Columns("inv_VATDate")
			Me.columninv_ReservationNumber = MyBase.Columns("inv_ReservationNumber")
			Me.columninv_PremiumInvoiceReceived = MyBase.Columns("inv_PremiumInvoiceReceived")
			Me.columninv_Report = MyBase.Columns("inv_Report")
			Me.columnSzamlaszam = MyBase.Columns("Szamlaszam")
			Me.columnPartner = MyBase.Columns("Partner")
			Me.columnSzamlaKelte = MyBase.Columns("SzamlaKelte")
			Me.columnTeljesitesDatuma = MyBase.Columns("TeljesitesDatuma")
			Me.columnpaymode_UniId = MyBase.Columns("paymode_UniId")
			Me.columnpaymode_SysActive = MyBase.Columns("paymode_SysActive")
			Me.columnpaymode_NameHun = MyBase.Columns("paymode_NameHun")
			Me.columnpaymode_NameEng = MyBase.Columns("paymode_NameEng")
			Me.columnpaymode_NameGer = MyBase.Columns("paymode_NameGer")
			Me.columnpaymode_NameFr = MyBase.Columns("paymode_NameFr")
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
			Me.columnres_region_UniId = MyBase.Columns("res_region_UniId")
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
			Me.columnres_Accomodation = MyBase.Columns("res_Accomodation")
			Me.columnres_Program = MyBase.Columns("res_Program")
			Me.columnres_ConfirmationPrinted = MyBase.Columns("res_ConfirmationPrinted")
			Me.columnres_SubNumber = MyBase.Columns("res_SubNumber")
			Me.columnres_admin_TechId = MyBase.Columns("res_admin_TechId")
			Me.columnOsszBe = MyBase.Columns("OsszBe")
			Me.columnOsszKi = MyBase.Columns("OsszKi")
			Me.columnFizetve = MyBase.Columns("Fizetve")
		End Sub
		
	End Class
	
End Class
