Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvFlightsPerPartnerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnft_UniId As Global.System.Data.DataColumn
        
        Private columnft_SysActive As Global.System.Data.DataColumn
        
        Private columnft_Type As Global.System.Data.DataColumn
        
        Private columnft_paymode_UniId As Global.System.Data.DataColumn
        
        Private columnft_airlines_UniId As Global.System.Data.DataColumn
        
        Private columnft_inv_UniId As Global.System.Data.DataColumn
        
        Private columnft_user_TechId As Global.System.Data.DataColumn
        
        Private columnft_office_TechId As Global.System.Data.DataColumn
        
        Private columnft_bookinguser_TechId As Global.System.Data.DataColumn
        
        Private columnft_bookingoffice_TechId As Global.System.Data.DataColumn
        
        Private columnft_class_UniId As Global.System.Data.DataColumn
        
        Private columnft_curr_UniId As Global.System.Data.DataColumn
        
        Private columnft_qualara_UniId As Global.System.Data.DataColumn
        
        Private columnft_cashrecdet_TechId As Global.System.Data.DataColumn
        
        Private columnft_destcountry_UniId As Global.System.Data.DataColumn
        
        Private columnft_MakeOutDate As Global.System.Data.DataColumn
        
        Private columnft_Number As Global.System.Data.DataColumn
        
        Private columnft_Price As Global.System.Data.DataColumn
        
        Private columnft_Discount As Global.System.Data.DataColumn
        
        Private columnft_DiscountPercent As Global.System.Data.DataColumn
        
        Private columnft_TAX As Global.System.Data.DataColumn
        
        Private columnft_TAXExtra As Global.System.Data.DataColumn
        
        Private columnft_PassangerName As Global.System.Data.DataColumn
        
        Private columnft_PassangerType As Global.System.Data.DataColumn
        
        Private columnft_Route As Global.System.Data.DataColumn
        
        Private columnft_Distance As Global.System.Data.DataColumn
        
        Private columnft_Comment As Global.System.Data.DataColumn
        
        Private columnft_Segments As Global.System.Data.DataColumn
        
        Private columnft_ImportFile As Global.System.Data.DataColumn
        
        Private columnft_ImportDate As Global.System.Data.DataColumn
        
        Private columnft_NotInvoice As Global.System.Data.DataColumn
        
        Private columnft_ExchangeType As Global.System.Data.DataColumn
        
        Private columnft_RegistrationFee As Global.System.Data.DataColumn
        
        Private columnft_DepartureDate As Global.System.Data.DataColumn
        
        Private columnft_RecordLocator As Global.System.Data.DataColumn
        
        Private columnft_TransactionNumber As Global.System.Data.DataColumn
        
        Private columnft_TourCode As Global.System.Data.DataColumn
        
        Private columnft_ElectronicTicket As Global.System.Data.DataColumn
        
        Private columnft_ConnectingNumber As Global.System.Data.DataColumn
        
        Private columnft_Discount2 As Global.System.Data.DataColumn
        
        Private columnft_ManualPricing As Global.System.Data.DataColumn
        
        Private columnft_GlobalFares As Global.System.Data.DataColumn
        
        Private columnft_STP As Global.System.Data.DataColumn
        
        Private columnft_ExchangeNumber As Global.System.Data.DataColumn
        
        Private columnft_PriceExtra As Global.System.Data.DataColumn
        
        Private columnft_HandlingFee As Global.System.Data.DataColumn
        
        Private columnft_FreeText As Global.System.Data.DataColumn
        
        Private columnft_GroupName As Global.System.Data.DataColumn
        
        Private columnft_PriceHUF As Global.System.Data.DataColumn
        
        Private columnft_client_TechId As Global.System.Data.DataColumn
        
        Private columnairline_UniId As Global.System.Data.DataColumn
        
        Private columnairline_SysActive As Global.System.Data.DataColumn
        
        Private columnairline_Name As Global.System.Data.DataColumn
        
        Private columnairline_BSPCode As Global.System.Data.DataColumn
        
        Private columnairline_QUALARACode As Global.System.Data.DataColumn
        
        Private columnairline_Important As Global.System.Data.DataColumn
        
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
        
        Private columninv_inv_UniId_Advance As Global.System.Data.DataColumn
        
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
        
        Private columninv_ts As Global.System.Data.DataColumn
        
        Private columninv_AdvanceSum As Global.System.Data.DataColumn
        
        Private columninv_Discount As Global.System.Data.DataColumn
        
        Private columninv_Exported As Global.System.Data.DataColumn
        
        Private columninv_bankacc_UniId As Global.System.Data.DataColumn
        
        Private columninv_Penalty As Global.System.Data.DataColumn
        
        Private columninv_CreditedDate As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        Private columncurr_LongName As Global.System.Data.DataColumn
        
        Private columnclient_Name As Global.System.Data.DataColumn
        
        Private columnft_curr_Name As Global.System.Data.DataColumn
        
        Private columnTargyHo As Global.System.Data.DataColumn
        
        Private columnHaviRepBev As Global.System.Data.DataColumn
        
        Private columnRepjegyAr As Global.System.Data.DataColumn
        
        Public Overloads Function AddisvFlightsPerPartnerRow(ByVal ft_UniId As Integer, ByVal ft_SysActive As Boolean, ByVal ft_Type As String, ByVal ft_paymode_UniId As Integer, ByVal ft_airlines_UniId As Integer, ByVal ft_inv_UniId As Integer, ByVal ft_user_TechId As Integer, ByVal ft_office_TechId As Integer, ByVal ft_bookinguser_TechId As Integer, ByVal ft_bookingoffice_TechId As Integer, ByVal ft_class_UniId As Integer, ByVal ft_curr_UniId As Integer, ByVal ft_qualara_UniId As Integer, ByVal ft_cashrecdet_TechId As Integer, ByVal ft_destcountry_UniId As Integer, ByVal ft_MakeOutDate As Date, ByVal ft_Number As String, ByVal ft_Price As Decimal, ByVal ft_Discount As Decimal, ByVal ft_DiscountPercent As Decimal, ByVal ft_TAX As Decimal, ByVal ft_TAXExtra As Decimal, ByVal ft_PassangerName As String, ByVal ft_PassangerType As String, ByVal ft_Route As String, ByVal ft_Distance As Integer, ByVal ft_Comment As String, ByVal ft_Segments As Integer, ByVal ft_ImportFile As String, ByVal ft_ImportDate As Date, ByVal ft_NotInvoice As Boolean, ByVal ft_ExchangeType As String, ByVal ft_RegistrationFee As Decimal, ByVal ft_DepartureDate As Date, ByVal ft_RecordLocator As String, ByVal ft_TransactionNumber As Integer, ByVal ft_TourCode As String, ByVal ft_ElectronicTicket As Boolean, ByVal ft_ConnectingNumber As String, ByVal ft_Discount2 As Decimal, ByVal ft_ManualPricing As Boolean, ByVal ft_GlobalFares As Boolean, ByVal ft_STP As Boolean, ByVal ft_ExchangeNumber As String, ByVal ft_PriceExtra As Decimal, ByVal ft_HandlingFee As Decimal, ByVal ft_FreeText As String, ByVal ft_GroupName As String, ByVal ft_PriceHUF As Decimal, ByVal ft_client_TechId As Integer, ByVal airline_UniId As Integer, ByVal airline_SysActive As Boolean, ByVal airline_Name As String, ByVal airline_BSPCode As String, ByVal airline_QUALARACode As String, ByVal airline_Important As Boolean, ByVal inv_UniId As Integer, ByVal inv_invtype_UniId As Integer, ByVal inv_paymode_UniId As Integer, ByVal inv_curr_UniId As Integer, ByVal inv_office_UniId As Integer, ByVal inv_center_UniId As Integer, ByVal inv_user_UniId As Integer, ByVal inv_client_UniId As Integer, ByVal inv_res_TechId As Integer, ByVal inv_inv_UniId_Storno As Integer, ByVal inv_inv_UniId_Correction As Integer, ByVal inv_inv_UniId_Advance As Integer, ByVal inv_country_UniId As Integer, ByVal inv_Number As String, ByVal inv_Name As String, ByVal inv_PostCode As String, ByVal inv_City As String, ByVal inv_Address As String, ByVal inv_MakeOutDate As Date, ByVal inv_FulFilmentDate As Date, ByVal inv_DeadlineDate As Date, ByVal inv_PaymentDate As Date, ByVal inv_TripDateFrom As Date, ByVal inv_TripDateTo As Date, ByVal inv_Price As Decimal, ByVal inv_PriceHUF As Decimal, ByVal inv_CurrRateFulFill As Decimal, ByVal inv_CurrRatePayment As Decimal, ByVal inv_CommentHeader As String, ByVal inv_CommentFooter As String, ByVal inv_Printed As Boolean, ByVal inv_PrintCount As Integer, ByVal inv_Package As Boolean, ByVal inv_StornoDate As Date, ByVal inv_Delivered As Boolean, ByVal inv_DeliveredDate As Date, ByVal inv_ContractPrice As Decimal, ByVal inv_PositionNumber As String, ByVal inv_Generated As Boolean, ByVal inv_ReportFile As String, ByVal inv_Premium As Boolean, ByVal inv_lang_UniId As Integer, ByVal inv_client_UniId_Agent As Integer, ByVal inv_VATClosed As Boolean, ByVal inv_VATDate As Date, ByVal inv_ReservationNumber As String, ByVal inv_PremiumInvoiceReceived As Boolean, ByVal inv_Report() As Byte, ByVal inv_ts() As Byte, ByVal inv_AdvanceSum As Decimal, ByVal inv_Discount As Decimal, ByVal inv_Exported As Boolean, ByVal inv_bankacc_UniId As Integer, ByVal inv_Penalty As Boolean, ByVal inv_CreditedDate As Date, ByVal curr_Name As String, ByVal curr_LongName As String, ByVal client_Name As String, ByVal ft_curr_Name As String, ByVal TargyHo As Integer, ByVal HaviRepBev As Integer, ByVal RepjegyAr As Integer) As isvFlightsPerPartnerRow
            Dim rowisvFlightsPerPartnerRow As isvFlightsPerPartnerRow = CType(Me.NewRow,isvFlightsPerPartnerRow)
            Dim columnValuesArray() As Object = New Object() {ft_UniId, ft_SysActive, ft_Type, ft_paymode_UniId, ft_airlines_UniId, ft_inv_UniId, ft_user_TechId, ft_office_TechId, ft_bookinguser_TechId, ft_bookingoffice_TechId, ft_class_UniId, ft_curr_UniId, ft_qualara_UniId, ft_cashrecdet_TechId, ft_destcountry_UniId, ft_MakeOutDate, ft_Number, ft_Price, ft_Discount, ft_DiscountPercent, ft_TAX, ft_TAXExtra, ft_PassangerName, ft_PassangerType, ft_Route, ft_Distance, ft_Comment, ft_Segments, ft_ImportFile, ft_ImportDate, ft_NotInvoice, ft_ExchangeType, ft_RegistrationFee, ft_DepartureDate, ft_RecordLocator, ft_TransactionNumber, ft_TourCode, ft_ElectronicTicket, ft_ConnectingNumber, ft_Discount2, ft_ManualPricing, ft_GlobalFares, ft_STP, ft_ExchangeNumber, ft_PriceExtra, ft_HandlingFee, ft_FreeText, ft_GroupName, ft_PriceHUF, ft_client_TechId, airline_UniId, airline_SysActive, airline_Name, airline_BSPCode, airline_QUALARACode, airline_Important, inv_UniId, inv_invtype_UniId, inv_paymode_UniId, inv_curr_UniId, inv_office_UniId, inv_center_UniId, inv_user_UniId, inv_client_UniId, inv_res_TechId, inv_inv_UniId_Storno, inv_inv_UniId_Correction, inv_inv_UniId_Advance, inv_country_UniId, inv_Number, inv_Name, inv_PostCode, inv_City, inv_Address, inv_MakeOutDate, inv_FulFilmentDate, inv_DeadlineDate, inv_PaymentDate, inv_TripDateFrom, inv_TripDateTo, inv_Price, inv_PriceHUF, inv_CurrRateFulFill, inv_CurrRatePayment, inv_CommentHeader, inv_CommentFooter, inv_Printed, inv_PrintCount, inv_Package, inv_StornoDate, inv_Delivered, inv_DeliveredDate, inv_ContractPrice, inv_PositionNumber, inv_Generated, inv_ReportFile, inv_Premium, inv_lang_UniId, inv_client_UniId_Agent, inv_VATClosed, inv_VATDate, inv_ReservationNumber, inv_PremiumInvoiceReceived, inv_Report, inv_ts, inv_AdvanceSum, inv_Discount, inv_Exported, inv_bankacc_UniId, inv_Penalty, inv_CreditedDate, curr_Name, curr_LongName, client_Name, ft_curr_Name, TargyHo, HaviRepBev, RepjegyAr}
            rowisvFlightsPerPartnerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowisvFlightsPerPartnerRow)
            Return rowisvFlightsPerPartnerRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvFlightsPerPartnerDataTable = CType(MyBase.Clone,isvFlightsPerPartnerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvFlightsPerPartnerDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnft_UniId = MyBase.Columns("ft_UniId")
            Me.columnft_SysActive = MyBase.Columns("ft_SysActive")
            Me.columnft_Type = MyBase.Columns("ft_Type")
            Me.columnft_paymode_UniId = MyBase.Columns("ft_paymode_UniId")
            Me.columnft_airlines_UniId = MyBase.Columns("ft_airlines_UniId")
            Me.columnft_inv_UniId = MyBase.Columns("ft_inv_UniId")
            Me.columnft_user_TechId = MyBase.Columns("ft_user_TechId")
            Me.columnft_office_TechId = MyBase.Columns("ft_office_TechId")
            Me.columnft_bookinguser_TechId = MyBase.Columns("ft_bookinguser_TechId")
            Me.columnft_bookingoffice_TechId = MyBase.Columns("ft_bookingoffice_TechId")
            Me.columnft_class_UniId = MyBase.Columns("ft_class_UniId")
            Me.columnft_curr_UniId = MyBase.Columns("ft_curr_UniId")
            Me.columnft_qualara_UniId = MyBase.Columns("ft_qualara_UniId")
            Me.columnft_cashrecdet_TechId = MyBase.Columns("ft_cashrecdet_TechId")
            Me.columnft_destcountry_UniId = MyBase.Columns("ft_destcountry_UniId")
            Me.columnft_MakeOutDate = MyBase.Columns("ft_MakeOutDate")
            Me.columnft_Number = MyBase.Columns("ft_Number")
            Me.columnft_Price = MyBase.Columns("ft_Price")
            Me.columnft_Discount = MyBase.Columns("ft_Discount")
            Me.columnft_DiscountPercent = MyBase.Columns("ft_DiscountPercent")
            Me.columnft_TAX = MyBase.Columns("ft_TAX")
            Me.columnft_TAXExtra = MyBase.Columns("ft_TAXExtra")
            Me.columnft_PassangerName = MyBase.Columns("ft_PassangerName")
            Me.columnft_PassangerType = MyBase.Columns("ft_PassangerType")
            Me.columnft_Route = MyBase.Columns("ft_Route")
            Me.columnft_Distance = MyBase.Columns("ft_Distance")
            Me.columnft_Comment = MyBase.Columns("ft_Comment")
            Me.columnft_Segments = MyBase.Columns("ft_Segments")
            Me.columnft_ImportFile = MyBase.Columns("ft_ImportFile")
            Me.columnft_ImportDate = MyBase.Columns("ft_ImportDate")
            Me.columnft_NotInvoice = MyBase.Columns("ft_NotInvoice")
            Me.columnft_ExchangeType = MyBase.Columns("ft_ExchangeType")
            Me.columnft_RegistrationFee = MyBase.Columns("ft_RegistrationFee")
            Me.columnft_DepartureDate = MyBase.Columns("ft_DepartureDate")
            Me.columnft_RecordLocator = MyBase.Columns("ft_RecordLocator")
            Me.columnft_TransactionNumber = MyBase.Columns("ft_TransactionNumber")
            Me.columnft_TourCode = MyBase.Columns("ft_TourCode")
            Me.columnft_ElectronicTicket = MyBase.Columns("ft_ElectronicTicket")
            Me.columnft_ConnectingNumber = MyBase.Columns("ft_ConnectingNumber")
            Me.columnft_Discount2 = MyBase.Columns("ft_Discount2")
            Me.columnft_ManualPricing = MyBase.Columns("ft_ManualPricing")
            Me.columnft_GlobalFares = MyBase.Columns("ft_GlobalFares")
            Me.columnft_STP = MyBase.Columns("ft_STP")
            Me.columnft_ExchangeNumber = MyBase.Columns("ft_ExchangeNumber")
            Me.columnft_PriceExtra = MyBase.Columns("ft_PriceExtra")
            Me.columnft_HandlingFee = MyBase.Columns("ft_HandlingFee")
            Me.columnft_FreeText = MyBase.Columns("ft_FreeText")
            Me.columnft_GroupName = MyBase.Columns("ft_GroupName")
            Me.columnft_PriceHUF = MyBase.Columns("ft_PriceHUF")
            Me.columnft_client_TechId = MyBase.Columns("ft_client_TechId")
            Me.columnairline_UniId = MyBase.Columns("airline_UniId")
            Me.columnairline_SysActive = MyBase.Columns("airline_SysActive")
            Me.columnairline_Name = MyBase.Columns("airline_Name")
            Me.columnairline_BSPCode = MyBase.Columns("airline_BSPCode")
            Me.columnairline_QUALARACode = MyBase.Columns("airline_QUALARACode")
            Me.columnairline_Important = MyBase.Columns("airline_Important")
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
            Me.columninv_inv_UniId_Advance = MyBase.Columns("inv_inv_UniId_Advance")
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
            Me.columninv_ts = MyBase.Columns("inv_ts")
            Me.columninv_AdvanceSum = MyBase.Columns("inv_AdvanceSum")
            Me.columninv_Discount = MyBase.Columns("inv_Discount")
            Me.columninv_Exported = MyBase.Columns("inv_Exported")
            Me.columninv_bankacc_UniId = MyBase.Columns("inv_bankacc_UniId")
            Me.columninv_Penalty = MyBase.Columns("inv_Penalty")
            Me.columninv_CreditedDate = MyBase.Columns("inv_CreditedDate")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
            Me.columncurr_LongName = MyBase.Columns("curr_LongName")
            Me.columnclient_Name = MyBase.Columns("client_Name")
            Me.columnft_curr_Name = MyBase.Columns("ft_curr_Name")
            Me.columnTargyHo = MyBase.Columns("TargyHo")
            Me.columnHaviRepBev = MyBase.Columns("HaviRepBev")
            Me.columnRepjegyAr = MyBase.Columns("RepjegyAr")
        End Sub
        
    End Class
    
End Class
