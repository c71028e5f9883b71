Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_CashReceiptDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Overloads Function AddisvBookkeeping_CashReceiptRow( _
                    ByVal cashrec_UniId As Integer,  _
                    ByVal cashrec_Name As String,  _
                    ByVal cashrec_Item1 As String,  _
                    ByVal cashrec_Item2 As String,  _
                    ByVal cashrec_Item3 As String,  _
                    ByVal cashrec_Price1 As Decimal,  _
                    ByVal cashrec_Price2 As Decimal,  _
                    ByVal cashrec_Price3 As Decimal,  _
                    ByVal cashrec_PriceHUF1 As Decimal,  _
                    ByVal cashrec_PriceSum As Decimal,  _
                    ByVal cashrec_PriceSumHUF As Decimal,  _
                    ByVal cashrec_user_TechId As Integer,  _
                    ByVal cashrec_office_TechId As Integer,  _
                    ByVal cashrec_Date As Date,  _
                    ByVal cashrec_BankReceiptDate As Date,  _
                    ByVal cashrec_Delivered As Boolean,  _
                    ByVal cashrec_DeliveredDate As Date,  _
                    ByVal cashrec_res_TechId As Integer,  _
                    ByVal cashrec_inv_UniId As Integer,  _
                    ByVal cashrec_supp_UniId As Integer,  _
                    ByVal cashrec_insinv_UniId As Integer,  _
                    ByVal cashrec_PricePayed As Decimal,  _
                    ByVal cashrec_PriceBase As Decimal,  _
                    ByVal cashrec_pretence_UniId As Integer,  _
                    ByVal cashrec_Storno As Boolean,  _
                    ByVal cashrec_PositionNumber As String,  _
                    ByVal cashrec_Comment As String,  _
                    ByVal cashrec_cashreg_UniId As Integer,  _
                    ByVal cashrec_SysActive As Boolean,  _
                    ByVal cashrec_Number As String,  _
                    ByVal cashreg_UniId As Integer,  _
                    ByVal cashreg_SysActive As Boolean,  _
                    ByVal cashreg_center_TechId As Integer,  _
                    ByVal cashreg_office_TechId As Integer,  _
                    ByVal cashreg_user_TechId As Integer,  _
                    ByVal cashreg_curr_UniId As Integer,  _
                    ByVal cashreg_cashregtype_UniId As Integer,  _
                    ByVal cashreg_Name As String,  _
                    ByVal cashreg_InOut As Boolean,  _
                    ByVal cashreg_Prefix As String,  _
                    ByVal cashreg_BookKeeping As Boolean,  _
                    ByVal cashreg_T As Boolean,  _
                    ByVal cashreg_K As Boolean,  _
                    ByVal cashreg_Number_T As String,  _
                    ByVal cashreg_Number_K As String,  _
                    ByVal cashreg_bankacc_UniId As Integer,  _
                    ByVal cashreg_in_UniId As Integer,  _
                    ByVal cashreg_RegisterBook As String,  _
                    ByVal cashreg_ReadOnly As Boolean,  _
                    ByVal cashreg_NumberBegin As Integer,  _
                    ByVal pretence_UniId As Integer,  _
                    ByVal pretence_TechId As Integer,  _
                    ByVal pretence_SysActive As Boolean,  _
                    ByVal pretence_pretencetype_UniId As Integer,  _
                    ByVal pretence_Name As String,  _
                    ByVal pretence_LedgerNumInterior As String,  _
                    ByVal pretence_LedgerNumEU As String,  _
                    ByVal pretence_LedgerNumNonEU As String,  _
                    ByVal pretence_LedgerNumVAT As String,  _
                    ByVal pretence_CenterView As Boolean,  _
                    ByVal pretence_PlantCode As String,  _
                    ByVal pretence_Package As Boolean,  _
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
                    ByVal res_StornoDate As Date,  _
                    ByVal realserv_UniId As Integer,  _
                    ByVal realserv_TechId As Integer,  _
                    ByVal realserv_SysActive As Boolean,  _
                    ByVal realserv_pretence_TechId As Integer,  _
                    ByVal realserv_vat_TechId As Integer,  _
                    ByVal realserv_Name As String,  _
                    ByVal realserv_Code As String,  _
                    ByVal realserv_Sign As String,  _
                    ByVal realserv_Active As Boolean,  _
                    ByVal realserv_CenterView As Boolean,  _
                    ByVal realserv_Margin As Boolean,  _
                    ByVal realserv_Protected As Boolean,  _
                    ByVal realserv_Service As Boolean,  _
                    ByVal realserv_Interior As Boolean,  _
                    ByVal realserv_EU As Boolean,  _
                    ByVal realserv_NonEU As Boolean,  _
                    ByVal realserv_FlightTicket As Boolean,  _
                    ByVal realserv_Tax As Boolean,  _
                    ByVal realserv_InvoiceString As Boolean,  _
                    ByVal realserv_Comment As String,  _
                    ByVal realserv_ts As Date,  _
                    ByVal curr_UniId As Integer,  _
                    ByVal curr_SysActive As Boolean,  _
                    ByVal curr_Name As String,  _
                    ByVal curr_LongName As String,  _
                    ByVal curr_Cent As String,  _
                    ByVal currrate_UniId As Integer,  _
                    ByVal currrate_SysActive As Boolean,  _
                    ByVal currrate_curr_UniId As Integer,  _
                    ByVal currrate_Date As Date,  _
                    ByVal currrate_Rate As Decimal,  _
                    ByVal currrate_Amount As Byte,  _
                    ByVal cashrec_Date_Only As Date,  _
                    ByVal supp_UniId As Integer,  _
                    ByVal supp_supptype_UniId As Integer,  _
                    ByVal supp_paymode_UniId As Integer,  _
                    ByVal supp_curr_UniId As Integer,  _
                    ByVal supp_office_UniId As Integer,  _
                    ByVal supp_user_UniId As Integer,  _
                    ByVal supp_client_UniId As Integer,  _
                    ByVal supp_res_TechId As Integer,  _
                    ByVal supp_supp_UniId_Storno As Integer,  _
                    ByVal supp_Number As String,  _
                    ByVal supp_OriginalNumber As String,  _
                    ByVal supp_Name As String,  _
                    ByVal supp_PostCode As String,  _
                    ByVal supp_City As String,  _
                    ByVal supp_Address As String,  _
                    ByVal supp_country_UniId As Integer,  _
                    ByVal supp_MakeOutDate As Date,  _
                    ByVal supp_OriginalMakeOutDate As Date,  _
                    ByVal supp_FulFilmentDate As Date,  _
                    ByVal supp_DeadlineDate As Date,  _
                    ByVal supp_PaymentDate As Date,  _
                    ByVal supp_TripDateFrom As Date,  _
                    ByVal supp_TripDateTo As Date,  _
                    ByVal supp_Price As Decimal,  _
                    ByVal supp_PriceHUF As Decimal,  _
                    ByVal supp_CurrRateFulFill As Decimal,  _
                    ByVal supp_CurrRatePayment As Decimal,  _
                    ByVal supp_CommentHeader As String,  _
                    ByVal supp_OriginalInvoicePdfFileName As String,  _
                    ByVal supp_Package As Boolean,  _
                    ByVal supp_StornoDate As Date,  _
                    ByVal supp_Delivered As Boolean,  _
                    ByVal supp_DeliveredDate As Date,  _
                    ByVal supp_PositionNumber As String,  _
                    ByVal supp_Generated As Boolean,  _
                    ByVal supp_Premium As Boolean,  _
                    ByVal supp_VATClosed As Boolean,  _
                    ByVal supp_VATDate As Date,  _
                    ByVal supp_office_TechId_Cost As Integer,  _
                    ByVal supp_Verified As Boolean,  _
                    ByVal supp_pretence_UniId As Integer,  _
                    ByVal supp_Detailed As Boolean,  _
                    ByVal supp_VAT_UniId As Integer,  _
                    ByVal supp_NetPrice As Decimal,  _
                    ByVal supp_VATPrice As Decimal,  _
                    ByVal supp_PremiumPrice As Decimal,  _
                    ByVal supp_confirmed_user_TechId As Integer,  _
                    ByVal supp_ConfirmedDate As Date,  _
                    ByVal supp_MainPassanger As String,  _
                    ByVal supp_ContractPrice As Decimal,  _
                    ByVal supp_CustomerName As String,  _
                    ByVal supp_CustomerPostCode As String,  _
                    ByVal supp_CustomerCity As String,  _
                    ByVal supp_CustomerAddress As String,  _
                    ByVal supp_CustomerCountry_UniId As Integer,  _
                    ByVal supp_Penalty As Boolean,  _
                    ByVal inv_UniId As Integer,  _
                    ByVal inv_invtype_UniId As Integer,  _
                    ByVal inv_paymode_UniId As Integer,  _
                    ByVal inv_curr_UniId As Integer,  _
                    ByVal inv_office_UniId As Integer,  _
                    ByVal inv_center_UniId As Integer,  _
                    ByVal inv_user_UniId As Integer,  _
                    ByVal inv_client_UniId As Integer,  _
                    ByVal inv_res_TechId As Integer,  _
                    ByVal inv_inv_UniId_Storno As Integer,  _
                    ByVal inv_inv_UniId_Correction As Integer,  _
                    ByVal inv_inv_UniId_Advance As Integer,  _
                    ByVal inv_country_UniId As Integer,  _
                    ByVal inv_Number As String,  _
                    ByVal inv_Name As String,  _
                    ByVal inv_PostCode As String,  _
                    ByVal inv_City As String,  _
                    ByVal inv_Address As String,  _
                    ByVal inv_MakeOutDate As Date,  _
                    ByVal inv_FulFilmentDate As Date,  _
                    ByVal inv_DeadlineDate As Date,  _
                    ByVal inv_PaymentDate As Date,  _
                    ByVal inv_TripDateFrom As Date,  _
                    ByVal inv_TripDateTo As Date,  _
                    ByVal inv_Price As Decimal,  _
                    ByVal inv_PriceHUF As Decimal,  _
                    ByVal inv_CurrRateFulFill As Decimal,  _
                    ByVal inv_CurrRatePayment As Decimal,  _
                    ByVal inv_CommentHeader As String,  _
                    ByVal inv_CommentFooter As String,  _
                    ByVal inv_Printed As Boolean,  _
                    ByVal inv_PrintCount As Integer,  _
                    ByVal inv_Package As Boolean,  _
                    ByVal inv_StornoDate As Date,  _
                    ByVal inv_Delivered As Boolean,  _
                    ByVal inv_DeliveredDate As Date,  _
                    ByVal inv_ContractPrice As Decimal,  _
                    ByVal inv_PositionNumber As String,  _
                    ByVal inv_Generated As Boolean,  _
                    ByVal inv_ReportFile As String,  _
                    ByVal inv_Premium As Boolean,  _
                    ByVal inv_lang_UniId As Integer,  _
                    ByVal inv_client_UniId_Agent As Integer,  _
                    ByVal inv_VATClosed As Boolean,  _
                    ByVal inv_VATDate As Date,  _
                    ByVal inv_ReservationNumber As String,  _
                    ByVal inv_PremiumInvoiceReceived As Boolean,  _
                    ByVal inv_Report() As Byte,  _
                    ByVal inv_ts() As Byte,  _
                    ByVal inv_AdvanceSum As Decimal,  _
                    ByVal inv_Discount As Decimal,  _
                    ByVal inv_Exported As Boolean,  _
                    ByVal inv_bankacc_UniId As Integer,  _
                    ByVal inv_Penalty As Boolean,  _
                    ByVal inv_CreditedDate As Date,  _
                    ByVal insinv_UniId As Integer,  _
                    ByVal insinv_SysActive As Boolean,  _
                    ByVal insinv_Name As String,  _
                    ByVal insinv_Postcode As String,  _
                    ByVal insinv_City As String,  _
                    ByVal insinv_Address As String,  _
                    ByVal insinv_country_UniId As Integer,  _
                    ByVal insinv_MakeOutDate As Date,  _
                    ByVal insinv_FulfilmentDateFrom As Date,  _
                    ByVal insinv_FulfilmentDateTo As Date,  _
                    ByVal insinv_DeadlineDate As Date,  _
                    ByVal insinv_PaymentDate As Date,  _
                    ByVal insinv_StornoDate As Date,  _
                    ByVal insinv_Printed As Boolean,  _
                    ByVal insinv_PrintCount As Integer,  _
                    ByVal insinv_Storno As Boolean,  _
                    ByVal insinv_Comment As String,  _
                    ByVal insinv_StornoNumber As String,  _
                    ByVal insinv_Number As String,  _
                    ByVal insinv_office_TechId As Integer,  _
                    ByVal insinv_user_TechId As Integer,  _
                    ByVal insinv_payment_UniId As Integer,  _
                    ByVal insinv_Price As Decimal,  _
                    ByVal insinv_insco_TechId As Integer,  _
                    ByVal insinv_Paid As Boolean,  _
                    ByVal insinv_curr_UniId As Integer,  _
                    ByVal insinv_Delivered As Boolean,  _
                    ByVal insinv_DeliveredDate As Date,  _
                    ByVal insinv_res_TechId As Integer,  _
                    ByVal insinv_ts As Date,  _
                    ByVal fokonyviszam As String,  _
                    ByVal Biztosito As String,  _
                    ByVal paymode_NameHun As String) As isvBookkeeping_CashReceiptRow
            Dim rowisvBookkeeping_CashReceiptRow As isvBookkeeping_CashReceiptRow = CType(Me.NewRow,isvBookkeeping_CashReceiptRow)
            Dim columnValuesArray() As Object = New Object() {cashrec_UniId, cashrec_Name, cashrec_Item1, cashrec_Item2, cashrec_Item3, cashrec_Price1, cashrec_Price2, cashrec_Price3, cashrec_PriceHUF1, cashrec_PriceSum, cashrec_PriceSumHUF, cashrec_user_TechId, cashrec_office_TechId, cashrec_Date, cashrec_BankReceiptDate, cashrec_Delivered, cashrec_DeliveredDate, cashrec_res_TechId, cashrec_inv_UniId, cashrec_supp_UniId, cashrec_insinv_UniId, cashrec_PricePayed, cashrec_PriceBase, cashrec_pretence_UniId, cashrec_Storno, cashrec_PositionNumber, cashrec_Comment, cashrec_cashreg_UniId, cashrec_SysActive, cashrec_Number, cashreg_UniId, cashreg_SysActive, cashreg_center_TechId, cashreg_office_TechId, cashreg_user_TechId, cashreg_curr_UniId, cashreg_cashregtype_UniId, cashreg_Name, cashreg_InOut, cashreg_Prefix, cashreg_BookKeeping, cashreg_T, cashreg_K, cashreg_Number_T, cashreg_Number_K, cashreg_bankacc_UniId, cashreg_in_UniId, cashreg_RegisterBook, cashreg_ReadOnly, cashreg_NumberBegin, pretence_UniId, pretence_TechId, pretence_SysActive, pretence_pretencetype_UniId, pretence_Name, pretence_LedgerNumInterior, pretence_LedgerNumEU, pretence_LedgerNumNonEU, pretence_LedgerNumVAT, pretence_CenterView, pretence_PlantCode, pretence_Package, res_UniId, res_TechId, res_SysActive, res_client_TechId_TourOperator, res_client_TechId_Sales, res_user_TechId, res_office_TechId, res_curr_UniId, res_client_TechId, res_resstat_UniId, res_restype_UniId, res_program_UniId, res_catalog_UniId, res_transtype_UniId, res_Number, res_NumberSales, res_PositionNumber, res_DateFrom, res_DateTo, res_BookingDate, res_ConditionalDate, res_DeadlineDate, res_Adult, res_Child, res_Infant, res_Comment, res_Price, res_Margin, res_Brokerage, res_Discount, res_ContractPrinted, res_VoucherPrinted, res_OrderFormPrinted, res_TravCondPrinted, res_TravelTicketPrinted, res_ClientName, res_ClientPostCode, res_ClientCity, res_ClientAddress, res_ClientCountry_UniId, res_ClientPhone, res_ClientMobile, res_ClientFax, res_ClientMail, res_Program, res_ConfirmationPrinted, res_SubNumber, res_admin_TechId, res_orgstatus_UniId, res_Several, res_Accomodation, res_ResellerAgent, res_ResellerConsignee, res_media_UniId, res_StornoInsurance, res_OnlyTransport, res_StornoDate, realserv_UniId, realserv_TechId, realserv_SysActive, realserv_pretence_TechId, realserv_vat_TechId, realserv_Name, realserv_Code, realserv_Sign, realserv_Active, realserv_CenterView, realserv_Margin, realserv_Protected, realserv_Service, realserv_Interior, realserv_EU, realserv_NonEU, realserv_FlightTicket, realserv_Tax, realserv_InvoiceString, realserv_Comment, realserv_ts, curr_UniId, curr_SysActive, curr_Name, curr_LongName, curr_Cent, currrate_UniId, currrate_SysActive, currrate_curr_UniId, currrate_Date, currrate_Rate, currrate_Amount, cashrec_Date_Only, supp_UniId, supp_supptype_UniId, supp_paymode_UniId, supp_curr_UniId, supp_office_UniId, supp_user_UniId, supp_client_UniId, supp_res_TechId, supp_supp_UniId_Storno, supp_Number, supp_OriginalNumber, supp_Name, supp_PostCode, supp_City, supp_Address, supp_country_UniId, supp_MakeOutDate, supp_OriginalMakeOutDate, supp_FulFilmentDate, supp_DeadlineDate, supp_PaymentDate, supp_TripDateFrom, supp_TripDateTo, supp_Price, supp_PriceHUF, supp_CurrRateFulFill, supp_CurrRatePayment, supp_CommentHeader, supp_OriginalInvoicePdfFileName, supp_Package, supp_StornoDate, supp_Delivered, supp_DeliveredDate, supp_PositionNumber, supp_Generated, supp_Premium, supp_VATClosed, supp_VATDate, supp_office_TechId_Cost, supp_Verified, supp_pretence_UniId, supp_Detailed, supp_VAT_UniId, supp_NetPrice, supp_VATPrice, supp_PremiumPrice, supp_confirmed_user_TechId, supp_ConfirmedDate, supp_MainPassanger, supp_ContractPrice, supp_CustomerName, supp_CustomerPostCode, supp_CustomerCity, supp_CustomerAddress, supp_CustomerCountry_UniId, supp_Penalty, inv_UniId, inv_invtype_UniId, inv_paymode_UniId, inv_curr_UniId, inv_office_UniId, inv_center_UniId, inv_user_UniId, inv_client_UniId, inv_res_TechId, inv_inv_UniId_Storno, inv_inv_UniId_Correction, inv_inv_UniId_Advance, inv_country_UniId, inv_Number, inv_Name, inv_PostCode, inv_City, inv_Address, inv_MakeOutDate, inv_FulFilmentDate, inv_DeadlineDate, inv_PaymentDate, inv_TripDateFrom, inv_TripDateTo, inv_Price, inv_PriceHUF, inv_CurrRateFulFill, inv_CurrRatePayment, inv_CommentHeader, inv_CommentFooter, inv_Printed, inv_PrintCount, inv_Package, inv_StornoDate, inv_Delivered, inv_DeliveredDate, inv_ContractPrice, inv_PositionNumber, inv_Generated, inv_ReportFile, inv_Premium, inv_lang_UniId, inv_client_UniId_Agent, inv_VATClosed, inv_VATDate, inv_ReservationNumber, inv_PremiumInvoiceReceived, inv_Report, inv_ts, inv_AdvanceSum, inv_Discount, inv_Exported, inv_bankacc_UniId, inv_Penalty, inv_CreditedDate, insinv_UniId, insinv_SysActive, insinv_Name, insinv_Postcode, insinv_City, insinv_Address, insinv_country_UniId, insinv_MakeOutDate, insinv_FulfilmentDateFrom, insinv_FulfilmentDateTo, insinv_DeadlineDate, insinv_PaymentDate, insinv_StornoDate, insinv_Printed, insinv_PrintCount, insinv_Storno, insinv_Comment, insinv_StornoNumber, insinv_Number, insinv_office_TechId, insinv_user_TechId, insinv_payment_UniId, insinv_Price, insinv_insco_TechId, insinv_Paid, insinv_curr_UniId, insinv_Delivered, insinv_DeliveredDate, insinv_res_TechId, insinv_ts, fokonyviszam, Biztosito, paymode_NameHun}
            rowisvBookkeeping_CashReceiptRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowisvBookkeeping_CashReceiptRow)
            Return rowisvBookkeeping_CashReceiptRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvBookkeeping_CashReceiptDataTable = CType(MyBase.Clone,isvBookkeeping_CashReceiptDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New isvBookkeeping_CashReceiptDataTable
        End Function
        
    End Class
    
End Class
