Option Strict Off
Option Explicit On

Partial Public Class PayPromptDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvInvoiceReportDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        
        Private columnOsszBe As Global.System.Data.DataColumn
        
        Private columnOsszKi As Global.System.Data.DataColumn
        
        Private columnFizetve As Global.System.Data.DataColumn
        
        Private columncenter_Name As Global.System.Data.DataColumn
        
        Private columnoffice_Name As Global.System.Data.DataColumn
        
        Private columnoffice_PostCode As Global.System.Data.DataColumn
        
        Private columnoffice_City As Global.System.Data.DataColumn
        
        Private columnoffice_Address As Global.System.Data.DataColumn
        
        Private columnoffice_Phone As Global.System.Data.DataColumn
        
        Private columnoffice_EMail As Global.System.Data.DataColumn
        
        Private columnoffice_Fax As Global.System.Data.DataColumn
        
        Private columnbankacc_BankName As Global.System.Data.DataColumn
        
        Private columnbankacc_AccountNumber As Global.System.Data.DataColumn
        
        Private columninv_Country As Global.System.Data.DataColumn
        
        Private columncenter_CompanyLogo As Global.System.Data.DataColumn
        
        Public Function AddisvInvoiceReportRow(ByVal inv_invtype_UniId As Integer, ByVal inv_paymode_UniId As Integer, ByVal inv_curr_UniId As Integer, ByVal inv_office_UniId As Integer, ByVal inv_center_UniId As Integer, ByVal inv_user_UniId As Integer, ByVal inv_client_UniId As Integer, ByVal inv_res_TechId As Integer, ByVal inv_inv_UniId_Storno As Integer, ByVal inv_inv_UniId_Correction As Integer, ByVal inv_country_UniId As Integer, ByVal inv_Number As String, ByVal inv_Name As String, ByVal inv_PostCode As String, ByVal inv_City As String, ByVal inv_Address As String, ByVal inv_MakeOutDate As Date, ByVal inv_FulFilmentDate As Date, ByVal inv_DeadlineDate As Date, ByVal inv_PaymentDate As Date, ByVal inv_TripDateFrom As Date, ByVal inv_TripDateTo As Date, ByVal inv_Price As Decimal, ByVal inv_PriceHUF As Decimal, ByVal inv_CurrRateFulFill As Decimal, ByVal inv_CurrRatePayment As Decimal, ByVal inv_CommentHeader As String, ByVal inv_CommentFooter As String, ByVal inv_Printed As Boolean, ByVal inv_PrintCount As Integer, ByVal inv_Package As Boolean, ByVal inv_StornoDate As Date, ByVal inv_Delivered As Boolean, ByVal inv_DeliveredDate As Date, ByVal inv_ContractPrice As Decimal, ByVal inv_PositionNumber As String, ByVal inv_Generated As Boolean, ByVal inv_ReportFile As String, ByVal inv_Premium As Boolean, ByVal inv_lang_UniId As Integer, ByVal inv_client_UniId_Agent As Integer, ByVal inv_VATClosed As Boolean, ByVal inv_VATDate As Date, ByVal inv_ReservationNumber As String, ByVal inv_PremiumInvoiceReceived As Boolean, ByVal inv_Report() As Byte, ByVal Szamlaszam As String, ByVal Partner As String, ByVal SzamlaKelte As Date, ByVal TeljesitesDatuma As Date, ByVal paymode_SysActive As Boolean, ByVal paymode_NameHun As String, ByVal paymode_NameEng As String, ByVal paymode_NameGer As String, ByVal paymode_NameFr As String, ByVal curr_SysActive As Boolean, ByVal curr_Name As String, ByVal curr_LongName As String, ByVal curr_Cent As String, ByVal res_TechId As Integer, ByVal res_SysActive As Boolean, ByVal res_client_TechId_TourOperator As Integer, ByVal res_client_TechId_Sales As Integer, ByVal res_user_TechId As Integer, ByVal res_office_TechId As Integer, ByVal res_curr_UniId As Integer, ByVal res_client_TechId As Integer, ByVal res_resstat_UniId As Integer, ByVal res_restype_UniId As Integer, ByVal res_program_UniId As Integer, ByVal res_catalog_UniId As Integer, ByVal res_region_UniId As Integer, ByVal res_transtype_UniId As Integer, ByVal res_Number As String, ByVal res_NumberSales As String, ByVal res_PositionNumber As String, ByVal res_DateFrom As Date, ByVal res_DateTo As Date, ByVal res_BookingDate As Date, ByVal res_ConditionalDate As Date, ByVal res_DeadlineDate As Date, ByVal res_Adult As Byte, ByVal res_Child As Byte, ByVal res_Infant As Byte, ByVal res_Comment As String, ByVal res_Price As Decimal, ByVal res_Margin As Decimal, ByVal res_Brokerage As Decimal, ByVal res_Discount As Decimal, ByVal res_ContractPrinted As Boolean, ByVal res_VoucherPrinted As Boolean, ByVal res_OrderFormPrinted As Boolean, ByVal res_TravCondPrinted As Boolean, ByVal res_TravelTicketPrinted As Boolean, ByVal res_ClientName As String, ByVal res_ClientPostCode As String, ByVal res_ClientCity As String, ByVal res_ClientAddress As String, ByVal res_ClientCountry_UniId As Integer, ByVal res_ClientPhone As String, ByVal res_ClientMobile As String, ByVal res_ClientFax As String, ByVal res_ClientMail As String, ByVal res_Accomodation As String, ByVal res_Program As String, ByVal OsszBe As Decimal, ByVal OsszKi As Decimal, ByVal Fizetve As Decimal, ByVal center_Name As String, ByVal office_Name As String, ByVal office_PostCode As String, ByVal office_City As String, ByVal office_Address As String, ByVal office_Phone As String, ByVal office_EMail As String, ByVal office_Fax As String, ByVal bankacc_BankName As String, ByVal bankacc_AccountNumber As String, ByVal inv_Country As String, ByVal center_CompanyLogo() As Byte) As isvInvoiceReportRow
            Dim rowisvInvoiceReportRow As isvInvoiceReportRow = CType(Me.NewRow,isvInvoiceReportRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, inv_invtype_UniId, inv_paymode_UniId, inv_curr_UniId, inv_office_UniId, inv_center_UniId, inv_user_UniId, inv_client_UniId, inv_res_TechId, inv_inv_UniId_Storno, inv_inv_UniId_Correction, inv_country_UniId, inv_Number, inv_Name, inv_PostCode, inv_City, inv_Address, inv_MakeOutDate, inv_FulFilmentDate, inv_DeadlineDate, inv_PaymentDate, inv_TripDateFrom, inv_TripDateTo, inv_Price, inv_PriceHUF, inv_CurrRateFulFill, inv_CurrRatePayment, inv_CommentHeader, inv_CommentFooter, inv_Printed, inv_PrintCount, inv_Package, inv_StornoDate, inv_Delivered, inv_DeliveredDate, inv_ContractPrice, inv_PositionNumber, inv_Generated, inv_ReportFile, inv_Premium, inv_lang_UniId, inv_client_UniId_Agent, inv_VATClosed, inv_VATDate, inv_ReservationNumber, inv_PremiumInvoiceReceived, inv_Report, Szamlaszam, Partner, SzamlaKelte, TeljesitesDatuma, Nothing, paymode_SysActive, paymode_NameHun, paymode_NameEng, paymode_NameGer, paymode_NameFr, Nothing, curr_SysActive, curr_Name, curr_LongName, curr_Cent, Nothing, res_TechId, res_SysActive, res_client_TechId_TourOperator, res_client_TechId_Sales, res_user_TechId, res_office_TechId, res_curr_UniId, res_client_TechId, res_resstat_UniId, res_restype_UniId, res_program_UniId, res_catalog_UniId, res_region_UniId, res_transtype_UniId, res_Number, res_NumberSales, res_PositionNumber, res_DateFrom, res_DateTo, res_BookingDate, res_ConditionalDate, res_DeadlineDate, res_Adult, res_Child, res_Infant, res_Comment, res_Price, res_Margin, res_Brokerage, res_Discount, res_ContractPrinted, res_VoucherPrinted, res_OrderFormPrinted, res_TravCondPrinted, res_TravelTicketPrinted, res_ClientName, res_ClientPostCode, res_ClientCity, res_ClientAddress, res_ClientCountry_UniId, res_ClientPhone, res_ClientMobile, res_ClientFax, res_ClientMail, res_Accomodation, res_Program, OsszBe, OsszKi, Fizetve, center_Name, office_Name, office_PostCode, office_City, office_Address, office_Phone, office_EMail, office_Fax, bankacc_BankName, bankacc_AccountNumber, inv_Country, center_CompanyLogo}
            rowisvInvoiceReportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowisvInvoiceReportRow)
            Return rowisvInvoiceReportRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvInvoiceReportDataTable = CType(MyBase.Clone,isvInvoiceReportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvInvoiceReportDataTable
        End Function
        
        Friend Sub InitVars()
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
            Me.columnOsszBe = MyBase.Columns("OsszBe")
            Me.columnOsszKi = MyBase.Columns("OsszKi")
            Me.columnFizetve = MyBase.Columns("Fizetve")
            Me.columncenter_Name = MyBase.Columns("center_Name")
            Me.columnoffice_Name = MyBase.Columns("office_Name")
            Me.columnoffice_PostCode = MyBase.Columns("office_PostCode")
            Me.columnoffice_City = MyBase.Columns("office_City")
            Me.columnoffice_Address = MyBase.Columns("office_Address")
            Me.columnoffice_Phone = MyBase.Columns("office_Phone")
            Me.columnoffice_EMail = MyBase.Columns("office_EMail")
            Me.columnoffice_Fax = MyBase.Columns("office_Fax")
            Me.columnbankacc_BankName = MyBase.Columns("bankacc_BankName")
            Me.columnbankacc_AccountNumber = MyBase.Columns("bankacc_AccountNumber")
            Me.columninv_Country = MyBase.Columns("inv_Country")
            Me.columncenter_CompanyLogo = MyBase.Columns("center_CompanyLogo")
        End Sub
        
    End Class
    
End Class
