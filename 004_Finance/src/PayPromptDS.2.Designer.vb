Partial Public Class PayPromptDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvInvoiceReportDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columninv_UniId = New Global.System.Data.DataColumn("inv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_UniId)
            Me.columninv_invtype_UniId = New Global.System.Data.DataColumn("inv_invtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_invtype_UniId)
            Me.columninv_paymode_UniId = New Global.System.Data.DataColumn("inv_paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_paymode_UniId)
            Me.columninv_curr_UniId = New Global.System.Data.DataColumn("inv_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_curr_UniId)
            Me.columninv_office_UniId = New Global.System.Data.DataColumn("inv_office_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_office_UniId)
            Me.columninv_center_UniId = New Global.System.Data.DataColumn("inv_center_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_center_UniId)
            Me.columninv_user_UniId = New Global.System.Data.DataColumn("inv_user_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_user_UniId)
            Me.columninv_client_UniId = New Global.System.Data.DataColumn("inv_client_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_client_UniId)
            Me.columninv_res_TechId = New Global.System.Data.DataColumn("inv_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_res_TechId)
            Me.columninv_inv_UniId_Storno = New Global.System.Data.DataColumn("inv_inv_UniId_Storno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_inv_UniId_Storno)
            Me.columninv_inv_UniId_Correction = New Global.System.Data.DataColumn("inv_inv_UniId_Correction", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_inv_UniId_Correction)
            Me.columninv_country_UniId = New Global.System.Data.DataColumn("inv_country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_country_UniId)
            Me.columninv_Number = New Global.System.Data.DataColumn("inv_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Number)
            Me.columninv_Name = New Global.System.Data.DataColumn("inv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Name)
            Me.columninv_PostCode = New Global.System.Data.DataColumn("inv_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PostCode)
            Me.columninv_City = New Global.System.Data.DataColumn("inv_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_City)
            Me.columninv_Address = New Global.System.Data.DataColumn("inv_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Address)
            Me.columninv_MakeOutDate = New Global.System.Data.DataColumn("inv_MakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_MakeOutDate)
            Me.columninv_FulFilmentDate = New Global.System.Data.DataColumn("inv_FulFilmentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_FulFilmentDate)
            Me.columninv_DeadlineDate = New Global.System.Data.DataColumn("inv_DeadlineDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_DeadlineDate)
            Me.columninv_PaymentDate = New Global.System.Data.DataColumn("inv_PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PaymentDate)
            Me.columninv_TripDateFrom = New Global.System.Data.DataColumn("inv_TripDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_TripDateFrom)
            Me.columninv_TripDateTo = New Global.System.Data.DataColumn("inv_TripDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_TripDateTo)
            Me.columninv_Price = New Global.System.Data.DataColumn("inv_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Price)
            Me.columninv_PriceHUF = New Global.System.Data.DataColumn("inv_PriceHUF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PriceHUF)
            Me.columninv_CurrRateFulFill = New Global.System.Data.DataColumn("inv_CurrRateFulFill", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CurrRateFulFill)
            Me.columninv_CurrRatePayment = New Global.System.Data.DataColumn("inv_CurrRatePayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CurrRatePayment)
            Me.columninv_CommentHeader = New Global.System.Data.DataColumn("inv_CommentHeader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CommentHeader)
            Me.columninv_CommentFooter = New Global.System.Data.DataColumn("inv_CommentFooter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_CommentFooter)
            Me.columninv_Printed = New Global.System.Data.DataColumn("inv_Printed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Printed)
            Me.columninv_PrintCount = New Global.System.Data.DataColumn("inv_PrintCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PrintCount)
            Me.columninv_Package = New Global.System.Data.DataColumn("inv_Package", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Package)
            Me.columninv_StornoDate = New Global.System.Data.DataColumn("inv_StornoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_StornoDate)
            Me.columninv_Delivered = New Global.System.Data.DataColumn("inv_Delivered", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Delivered)
            Me.columninv_DeliveredDate = New Global.System.Data.DataColumn("inv_DeliveredDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_DeliveredDate)
            Me.columninv_ContractPrice = New Global.System.Data.DataColumn("inv_ContractPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_ContractPrice)
            Me.columninv_PositionNumber = New Global.System.Data.DataColumn("inv_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PositionNumber)
            Me.columninv_Generated = New Global.System.Data.DataColumn("inv_Generated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Generated)
            Me.columninv_ReportFile = New Global.System.Data.DataColumn("inv_ReportFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_ReportFile)
            Me.columninv_Premium = New Global.System.Data.DataColumn("inv_Premium", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Premium)
            Me.columninv_lang_UniId = New Global.System.Data.DataColumn("inv_lang_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_lang_UniId)
            Me.columninv_client_UniId_Agent = New Global.System.Data.DataColumn("inv_client_UniId_Agent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_client_UniId_Agent)
            Me.columninv_VATClosed = New Global.System.Data.DataColumn("inv_VATClosed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_VATClosed)
            Me.columninv_VATDate = New Global.System.Data.DataColumn("inv_VATDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_VATDate)
            Me.columninv_ReservationNumber = New Global.System.Data.DataColumn("inv_ReservationNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_ReservationNumber)
            Me.columninv_PremiumInvoiceReceived = New Global.System.Data.DataColumn("inv_PremiumInvoiceReceived", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PremiumInvoiceReceived)
            Me.columninv_Report = New Global.System.Data.DataColumn("inv_Report", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Report)
            Me.columnSzamlaszam = New Global.System.Data.DataColumn("Szamlaszam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSzamlaszam)
            Me.columnPartner = New Global.System.Data.DataColumn("Partner", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartner)
            Me.columnSzamlaKelte = New Global.System.Data.DataColumn("SzamlaKelte", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSzamlaKelte)
            Me.columnTeljesitesDatuma = New Global.System.Data.DataColumn("TeljesitesDatuma", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeljesitesDatuma)
            Me.columnpaymode_UniId = New Global.System.Data.DataColumn("paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_UniId)
            Me.columnpaymode_SysActive = New Global.System.Data.DataColumn("paymode_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_SysActive)
            Me.columnpaymode_NameHun = New Global.System.Data.DataColumn("paymode_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameHun)
            Me.columnpaymode_NameEng = New Global.System.Data.DataColumn("paymode_NameEng", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameEng)
            Me.columnpaymode_NameGer = New Global.System.Data.DataColumn("paymode_NameGer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameGer)
            Me.columnpaymode_NameFr = New Global.System.Data.DataColumn("paymode_NameFr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameFr)
            Me.columncurr_UniId = New Global.System.Data.DataColumn("curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_UniId)
            Me.columncurr_SysActive = New Global.System.Data.DataColumn("curr_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_SysActive)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
            Me.columncurr_LongName = New Global.System.Data.DataColumn("curr_LongName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_LongName)
            Me.columncurr_Cent = New Global.System.Data.DataColumn("curr_Cent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Cent)
            Me.columnres_UniId = New Global.System.Data.DataColumn("res_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_UniId)
            Me.columnres_TechId = New Global.System.Data.DataColumn("res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_TechId)
            Me.columnres_SysActive = New Global.System.Data.DataColumn("res_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_SysActive)
            Me.columnres_client_TechId_TourOperator = New Global.System.Data.DataColumn("res_client_TechId_TourOperator", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_client_TechId_TourOperator)
            Me.columnres_client_TechId_Sales = New Global.System.Data.DataColumn("res_client_TechId_Sales", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_client_TechId_Sales)
            Me.columnres_user_TechId = New Global.System.Data.DataColumn("res_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_user_TechId)
            Me.columnres_office_TechId = New Global.System.Data.DataColumn("res_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_office_TechId)
            Me.columnres_curr_UniId = New Global.System.Data.DataColumn("res_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_curr_UniId)
            Me.columnres_client_TechId = New Global.System.Data.DataColumn("res_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_client_TechId)
            Me.columnres_resstat_UniId = New Global.System.Data.DataColumn("res_resstat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_resstat_UniId)
            Me.columnres_restype_UniId = New Global.System.Data.DataColumn("res_restype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_restype_UniId)
            Me.columnres_program_UniId = New Global.System.Data.DataColumn("res_program_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_program_UniId)
            Me.columnres_catalog_UniId = New Global.System.Data.DataColumn("res_catalog_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_catalog_UniId)
            Me.columnres_region_UniId = New Global.System.Data.DataColumn("res_region_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_region_UniId)
            Me.columnres_transtype_UniId = New Global.System.Data.DataColumn("res_transtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_transtype_UniId)
            Me.columnres_Number = New Global.System.Data.DataColumn("res_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Number)
            Me.columnres_NumberSales = New Global.System.Data.DataColumn("res_NumberSales", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_NumberSales)
            Me.columnres_PositionNumber = New Global.System.Data.DataColumn("res_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_PositionNumber)
            Me.columnres_DateFrom = New Global.System.Data.DataColumn("res_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DateFrom)
            Me.columnres_DateTo = New Global.System.Data.DataColumn("res_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DateTo)
            Me.columnres_BookingDate = New Global.System.Data.DataColumn("res_BookingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_BookingDate)
            Me.columnres_ConditionalDate = New Global.System.Data.DataColumn("res_ConditionalDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ConditionalDate)
            Me.columnres_DeadlineDate = New Global.System.Data.DataColumn("res_DeadlineDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DeadlineDate)
            Me.columnres_Adult = New Global.System.Data.DataColumn("res_Adult", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Adult)
            Me.columnres_Child = New Global.System.Data.DataColumn("res_Child", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Child)
            Me.columnres_Infant = New Global.System.Data.DataColumn("res_Infant", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Infant)
            Me.columnres_Comment = New Global.System.Data.DataColumn("res_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Comment)
            Me.columnres_Price = New Global.System.Data.DataColumn("res_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Price)
            Me.columnres_Margin = New Global.System.Data.DataColumn("res_Margin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Margin)
            Me.columnres_Brokerage = New Global.System.Data.DataColumn("res_Brokerage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Brokerage)
            Me.columnres_Discount = New Global.System.Data.DataColumn("res_Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Discount)
            Me.columnres_ContractPrinted = New Global.System.Data.DataColumn("res_ContractPrinted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ContractPrinted)
            Me.columnres_VoucherPrinted = New Global.System.Data.DataColumn("res_VoucherPrinted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_VoucherPrinted)
            Me.columnres_OrderFormPrinted = New Global.System.Data.DataColumn("res_OrderFormPrinted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_OrderFormPrinted)
            Me.columnres_TravCondPrinted = New Global.System.Data.DataColumn("res_TravCondPrinted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_TravCondPrinted)
            Me.columnres_TravelTicketPrinted = New Global.System.Data.DataColumn("res_TravelTicketPrinted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_TravelTicketPrinted)
            Me.columnres_ClientName = New Global.System.Data.DataColumn("res_ClientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientName)
            Me.columnres_ClientPostCode = New Global.System.Data.DataColumn("res_ClientPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientPostCode)
            Me.columnres_ClientCity = New Global.System.Data.DataColumn("res_ClientCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientCity)
            Me.columnres_ClientAddress = New Global.System.Data.DataColumn("res_ClientAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientAddress)
            Me.columnres_ClientCountry_UniId = New Global.System.Data.DataColumn("res_ClientCountry_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientCountry_UniId)
            Me.columnres_ClientPhone = New Global.System.Data.DataColumn("res_ClientPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientPhone)
            Me.columnres_ClientMobile = New Global.System.Data.DataColumn("res_ClientMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientMobile)
            Me.columnres_ClientFax = New Global.System.Data.DataColumn("res_ClientFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientFax)
            Me.columnres_ClientMail = New Global.System.Data.DataColumn("res_ClientMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_ClientMail)
            Me.columnres_Accomodation = New Global.System.Data.DataColumn("res_Accomodation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Accomodation)
            Me.columnres_Program = New Global.System.Data.DataColumn("res_Program", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Program)
            Me.columnOsszBe = New Global.System.Data.DataColumn("OsszBe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOsszBe)
            Me.columnOsszKi = New Global.System.Data.DataColumn("OsszKi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOsszKi)
            Me.columnFizetve = New Global.System.Data.DataColumn("Fizetve", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFizetve)
            Me.columncenter_Name = New Global.System.Data.DataColumn("center_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Name)
            Me.columnoffice_Name = New Global.System.Data.DataColumn("office_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Name)
            Me.columnoffice_PostCode = New Global.System.Data.DataColumn("office_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_PostCode)
            Me.columnoffice_City = New Global.System.Data.DataColumn("office_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_City)
            Me.columnoffice_Address = New Global.System.Data.DataColumn("office_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Address)
            Me.columnoffice_Phone = New Global.System.Data.DataColumn("office_Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Phone)
            Me.columnoffice_EMail = New Global.System.Data.DataColumn("office_EMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_EMail)
            Me.columnoffice_Fax = New Global.System.Data.DataColumn("office_Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Fax)
            Me.columnbankacc_BankName = New Global.System.Data.DataColumn("bankacc_BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankacc_BankName)
            Me.columnbankacc_AccountNumber = New Global.System.Data.DataColumn("bankacc_AccountNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankacc_AccountNumber)
            Me.columninv_Country = New Global.System.Data.DataColumn("inv_Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Country)
            Me.columncenter_CompanyLogo = New Global.System.Data.DataColumn("center_CompanyLogo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_CompanyLogo)
            Me.columninv_UniId.AutoIncrement = true
            Me.columninv_UniId.AllowDBNull = false
            Me.columninv_UniId.ReadOnly = true
            Me.columnpaymode_UniId.AutoIncrement = true
            Me.columnpaymode_UniId.AllowDBNull = false
            Me.columnpaymode_UniId.ReadOnly = true
            Me.columncurr_UniId.AutoIncrement = true
            Me.columncurr_UniId.AllowDBNull = false
            Me.columncurr_UniId.ReadOnly = true
            Me.columnres_UniId.AutoIncrement = true
            Me.columnres_UniId.ReadOnly = true
            Me.columnOsszBe.ReadOnly = true
            Me.columnOsszKi.ReadOnly = true
            Me.columnFizetve.ReadOnly = true
        End Sub
        
        Public Function NewisvInvoiceReportRow() As isvInvoiceReportRow
            Return CType(Me.NewRow,isvInvoiceReportRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvInvoiceReportRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvInvoiceReportRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvInvoiceReportRowChanged(Me, New isvInvoiceReportRowChangeEvent(CType(e.Row,isvInvoiceReportRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvInvoiceReportRowChanging(Me, New isvInvoiceReportRowChangeEvent(CType(e.Row,isvInvoiceReportRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvInvoiceReportRowDeleted(Me, New isvInvoiceReportRowChangeEvent(CType(e.Row,isvInvoiceReportRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvInvoiceReportRowDeleting(Me, New isvInvoiceReportRowChangeEvent(CType(e.Row,isvInvoiceReportRow), e.Action))
        End Sub
        
        Public Sub RemoveisvInvoiceReportRow(ByVal row As isvInvoiceReportRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvInvoiceReportRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvInvoiceReport As isvInvoiceReportDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvInvoiceReport = CType(Me.Table,isvInvoiceReportDataTable)
        End Sub
        
        Public Property inv_UniId As Integer
            Get
                Return CType(Me(Me.tableisvInvoiceReport.inv_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvInvoiceReport.inv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_invtype_UniId As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.inv_invtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.inv_invtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_paymode_UniId As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.inv_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.inv_paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_curr_UniId As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.inv_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.inv_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_office_UniId As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.inv_office_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.inv_office_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_center_UniId As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.inv_center_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.inv_center_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_user_UniId As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceReport.inv_user_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceReport.inv_user_UniIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
