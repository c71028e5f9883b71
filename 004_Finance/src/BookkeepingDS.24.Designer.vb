Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_CashReceiptDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend ReadOnly Property res_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property res_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property res_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property res_BookingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_BookingDate
            End Get
        End Property
        
        Friend ReadOnly Property res_ConditionalDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ConditionalDate
            End Get
        End Property
        
        Friend ReadOnly Property res_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DeadlineDate
            End Get
        End Property
        
        Friend ReadOnly Property res_AdultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Adult
            End Get
        End Property
        
        Friend ReadOnly Property res_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Child
            End Get
        End Property
        
        Friend ReadOnly Property res_InfantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Infant
            End Get
        End Property
        
        Friend ReadOnly Property res_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Comment
            End Get
        End Property
        
        Friend ReadOnly Property res_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Price
            End Get
        End Property
        
        Friend ReadOnly Property res_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Margin
            End Get
        End Property
        
        Friend ReadOnly Property res_BrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Brokerage
            End Get
        End Property
        
        Friend ReadOnly Property res_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Discount
            End Get
        End Property
        
        Friend ReadOnly Property res_ContractPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ContractPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_VoucherPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_VoucherPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_OrderFormPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_OrderFormPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_TravCondPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TravCondPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_TravelTicketPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TravelTicketPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientName
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientPostCode
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientCity
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientAddress
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientCountry_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientCountry_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientPhone
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientMobile
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientFax
            End Get
        End Property
        
        Friend ReadOnly Property res_ClientMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientMail
            End Get
        End Property
        
        Friend ReadOnly Property res_ProgramColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Program
            End Get
        End Property
        
        Friend ReadOnly Property res_ConfirmationPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ConfirmationPrinted
            End Get
        End Property
        
        Friend ReadOnly Property res_SubNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SubNumber
            End Get
        End Property
        
        Friend ReadOnly Property res_admin_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_admin_TechId
            End Get
        End Property
        
        Friend ReadOnly Property res_orgstatus_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_orgstatus_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_SeveralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Several
            End Get
        End Property
        
        Friend ReadOnly Property res_AccomodationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Accomodation
            End Get
        End Property
        
        Friend ReadOnly Property res_ResellerAgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ResellerAgent
            End Get
        End Property
        
        Friend ReadOnly Property res_ResellerConsigneeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ResellerConsignee
            End Get
        End Property
        
        Friend ReadOnly Property res_media_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_media_UniId
            End Get
        End Property
        
        Friend ReadOnly Property res_StornoInsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_StornoInsurance
            End Get
        End Property
        
        Friend ReadOnly Property res_OnlyTransportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_OnlyTransport
            End Get
        End Property
        
        Friend ReadOnly Property res_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_StornoDate
            End Get
        End Property
        
        Friend ReadOnly Property realserv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property realserv_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_TechId
            End Get
        End Property
        
        Friend ReadOnly Property realserv_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property realserv_pretence_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_pretence_TechId
            End Get
        End Property
        
        Friend ReadOnly Property realserv_vat_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_vat_TechId
            End Get
        End Property
        
        Friend ReadOnly Property realserv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Name
            End Get
        End Property
        
        Friend ReadOnly Property realserv_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Code
            End Get
        End Property
        
        Friend ReadOnly Property realserv_SignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Sign
            End Get
        End Property
        
        Friend ReadOnly Property realserv_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Active
            End Get
        End Property
        
        Friend ReadOnly Property realserv_CenterViewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_CenterView
            End Get
        End Property
        
        Friend ReadOnly Property realserv_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Margin
            End Get
        End Property
        
        Friend ReadOnly Property realserv_ProtectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Protected
            End Get
        End Property
        
        Friend ReadOnly Property realserv_ServiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Service
            End Get
        End Property
        
        Friend ReadOnly Property realserv_InteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Interior
            End Get
        End Property
        
        Friend ReadOnly Property realserv_EUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_EU
            End Get
        End Property
        
        Friend ReadOnly Property realserv_NonEUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_NonEU
            End Get
        End Property
        
        Friend ReadOnly Property realserv_FlightTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_FlightTicket
            End Get
        End Property
        
        Friend ReadOnly Property realserv_TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Tax
            End Get
        End Property
        
        Friend ReadOnly Property realserv_InvoiceStringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_InvoiceString
            End Get
        End Property
        
        Friend ReadOnly Property realserv_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Comment
            End Get
        End Property
        
        Friend ReadOnly Property realserv_tsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_ts
            End Get
        End Property
        
        Friend ReadOnly Property curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property curr_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        Friend ReadOnly Property curr_LongNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_LongName
            End Get
        End Property
        
        Friend ReadOnly Property curr_CentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Cent
            End Get
        End Property
        
        Friend ReadOnly Property currrate_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_UniId
            End Get
        End Property
        
        Friend ReadOnly Property currrate_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property currrate_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property currrate_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_Date
            End Get
        End Property
        
        Friend ReadOnly Property currrate_RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_Rate
            End Get
        End Property
        
        Friend ReadOnly Property currrate_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_Amount
            End Get
        End Property
        
        Friend ReadOnly Property cashrec_Date_OnlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashrec_Date_Only
            End Get
        End Property
        
        Friend ReadOnly Property supp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_supptype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_supptype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_paymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_office_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_user_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_client_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property supp_supp_UniId_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_supp_UniId_Storno
            End Get
        End Property
        
        Friend ReadOnly Property supp_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Number
            End Get
        End Property
        
        Friend ReadOnly Property supp_OriginalNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_OriginalNumber
            End Get
        End Property
        
        Friend ReadOnly Property supp_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Name
            End Get
        End Property
        
        Friend ReadOnly Property supp_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property supp_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_City
            End Get
        End Property
        
        Friend ReadOnly Property supp_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Address
            End Get
        End Property
        
        Friend ReadOnly Property supp_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_country_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_MakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_OriginalMakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_OriginalMakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_FulFilmentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_FulFilmentDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_DeadlineDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PaymentDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_TripDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_TripDateFrom
            End Get
        End Property
        
        Friend ReadOnly Property supp_TripDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_TripDateTo
            End Get
        End Property
        
        Friend ReadOnly Property supp_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Price
            End Get
        End Property
        
        Friend ReadOnly Property supp_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PriceHUF
            End Get
        End Property
        
        Friend ReadOnly Property supp_CurrRateFulFillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CurrRateFulFill
            End Get
        End Property
        
        Friend ReadOnly Property supp_CurrRatePaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CurrRatePayment
            End Get
        End Property
        
        Friend ReadOnly Property supp_CommentHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CommentHeader
            End Get
        End Property
        
        Friend ReadOnly Property supp_OriginalInvoicePdfFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_OriginalInvoicePdfFileName
            End Get
        End Property
        
        Friend ReadOnly Property supp_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Package
            End Get
        End Property
        
        Friend ReadOnly Property supp_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_StornoDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Delivered
            End Get
        End Property
        
        Friend ReadOnly Property supp_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_DeliveredDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property supp_GeneratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Generated
            End Get
        End Property
        
        Friend ReadOnly Property supp_PremiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Premium
            End Get
        End Property
        
        Friend ReadOnly Property supp_VATClosedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATClosed
            End Get
        End Property
        
        Friend ReadOnly Property supp_VATDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_office_TechId_CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_office_TechId_Cost
            End Get
        End Property
        
        Friend ReadOnly Property supp_VerifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Verified
            End Get
        End Property
        
        Friend ReadOnly Property supp_pretence_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_pretence_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_DetailedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Detailed
            End Get
        End Property
        
        Friend ReadOnly Property supp_VAT_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VAT_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_NetPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_NetPrice
            End Get
        End Property
        
        Friend ReadOnly Property supp_VATPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATPrice
            End Get
        End Property
        
        Friend ReadOnly Property supp_PremiumPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_PremiumPrice
            End Get
        End Property
        
        Friend ReadOnly Property supp_confirmed_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_confirmed_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property supp_ConfirmedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_ConfirmedDate
            End Get
        End Property
        
        Friend ReadOnly Property supp_MainPassangerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_MainPassanger
            End Get
        End Property
        
        Friend ReadOnly Property supp_ContractPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_ContractPrice
            End Get
        End Property
        
        Friend ReadOnly Property supp_CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CustomerName
            End Get
        End Property
        
        Friend ReadOnly Property supp_CustomerPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CustomerPostCode
            End Get
        End Property
        
        Friend ReadOnly Property supp_CustomerCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CustomerCity
            End Get
        End Property
        
        Friend ReadOnly Property supp_CustomerAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CustomerAddress
            End Get
        End Property
        
        Friend ReadOnly Property supp_CustomerCountry_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_CustomerCountry_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supp_PenaltyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Penalty
            End Get
        End Property
        
        Friend ReadOnly Property inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_invtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_invtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_paymode_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_office_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_office_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_center_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_center_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_user_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_client_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property inv_inv_UniId_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Storno
            End Get
        End Property
        
        Friend ReadOnly Property inv_inv_UniId_CorrectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Correction
            End Get
        End Property
        
        Friend ReadOnly Property inv_inv_UniId_AdvanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_inv_UniId_Advance
            End Get
        End Property
        
        Friend ReadOnly Property inv_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_country_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Number
            End Get
        End Property
        
        Friend ReadOnly Property inv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Name
            End Get
        End Property
        
        Friend ReadOnly Property inv_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property inv_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_City
            End Get
        End Property
        
        Friend ReadOnly Property inv_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Address
            End Get
        End Property
        
        Friend ReadOnly Property inv_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_MakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_FulFilmentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_FulFilmentDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_DeadlineDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PaymentDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_TripDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_TripDateFrom
            End Get
        End Property
        
        Friend ReadOnly Property inv_TripDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_TripDateTo
            End Get
        End Property
        
        Friend ReadOnly Property inv_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Price
            End Get
        End Property
        
        Friend ReadOnly Property inv_PriceHUFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PriceHUF
            End Get
        End Property
        
        Friend ReadOnly Property inv_CurrRateFulFillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CurrRateFulFill
            End Get
        End Property
        
        Friend ReadOnly Property inv_CurrRatePaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CurrRatePayment
            End Get
        End Property
        
        Friend ReadOnly Property inv_CommentHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CommentHeader
            End Get
        End Property
        
        Friend ReadOnly Property inv_CommentFooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CommentFooter
            End Get
        End Property
        
        Friend ReadOnly Property inv_PrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Printed
            End Get
        End Property
        
        Friend ReadOnly Property inv_PrintCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PrintCount
            End Get
        End Property
        
        Friend ReadOnly Property inv_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Package
            End Get
        End Property
        
        Friend ReadOnly Property inv_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_StornoDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Delivered
            End Get
        End Property
        
        Friend ReadOnly Property inv_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_DeliveredDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_ContractPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ContractPrice
            End Get
        End Property
        
        Friend ReadOnly Property inv_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property inv_GeneratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Generated
            End Get
        End Property
        
        Friend ReadOnly Property inv_ReportFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ReportFile
            End Get
        End Property
        
        Friend ReadOnly Property inv_PremiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Premium
            End Get
        End Property
        
        Friend ReadOnly Property inv_lang_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_lang_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_client_UniId_AgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_client_UniId_Agent
            End Get
        End Property
        
        Friend ReadOnly Property inv_VATClosedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_VATClosed
            End Get
        End Property
        
        Friend ReadOnly Property inv_VATDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_VATDate
            End Get
        End Property
        
        Friend ReadOnly Property inv_ReservationNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ReservationNumber
            End Get
        End Property
        
        Friend ReadOnly Property inv_PremiumInvoiceReceivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PremiumInvoiceReceived
            End Get
        End Property
        
        Friend ReadOnly Property inv_ReportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Report
            End Get
        End Property
        
        Friend ReadOnly Property inv_tsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_ts
            End Get
        End Property
        
        Friend ReadOnly Property inv_AdvanceSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_AdvanceSum
            End Get
        End Property
        
        Friend ReadOnly Property inv_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Discount
            End Get
        End Property
        
        Friend ReadOnly Property inv_ExportedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Exported
            End Get
        End Property
        
        Friend ReadOnly Property inv_bankacc_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_bankacc_UniId
            End Get
        End Property
        
        Friend ReadOnly Property inv_PenaltyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Penalty
            End Get
        End Property
        
        Friend ReadOnly Property inv_CreditedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_CreditedDate
            End Get
        End Property
        
        Friend ReadOnly Property insinv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_UniId
            End Get
        End Property
        
        Friend ReadOnly Property insinv_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property insinv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_Name
            End Get
        End Property
        
        Friend ReadOnly Property insinv_PostcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_Postcode
            End Get
        End Property
        
        Friend ReadOnly Property insinv_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_City
            End Get
        End Property
        
        Friend ReadOnly Property insinv_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_Address
            End Get
        End Property
        
        Friend ReadOnly Property insinv_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_country_UniId
            End Get
        End Property
        
        Friend ReadOnly Property insinv_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_MakeOutDate
            End Get
        End Property
        
        Friend ReadOnly Property insinv_FulfilmentDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_FulfilmentDateFrom
            End Get
        End Property
        
        Friend ReadOnly Property insinv_FulfilmentDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_FulfilmentDateTo
            End Get
        End Property
        
        Friend ReadOnly Property insinv_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_DeadlineDate
            End Get
        End Property
        
        Friend ReadOnly Property insinv_PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_PaymentDate
            End Get
        End Property
        
        Friend ReadOnly Property insinv_StornoDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_StornoDate
            End Get
        End Property
        
        Friend ReadOnly Property insinv_PrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_Printed
            End Get
        End Property
        
        Friend ReadOnly Property insinv_PrintCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_PrintCount
            End Get
        End Property
        
        Friend ReadOnly Property insinv_StornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_Storno
            End Get
        End Property
        
        Friend ReadOnly Property insinv_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_Comment
            End Get
        End Property
        
        Friend ReadOnly Property insinv_StornoNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_StornoNumber
            End Get
        End Property
        
        Friend ReadOnly Property insinv_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_Number
            End Get
        End Property
        
        Friend ReadOnly Property insinv_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_office_TechId
            End Get
        End Property
        
        Friend ReadOnly Property insinv_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property insinv_payment_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_payment_UniId
            End Get
        End Property
        
        Friend ReadOnly Property insinv_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_Price
            End Get
        End Property
        
        Friend ReadOnly Property insinv_insco_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_insco_TechId
            End Get
        End Property
        
        Friend ReadOnly Property insinv_PaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_Paid
            End Get
        End Property
        
        Friend ReadOnly Property insinv_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_curr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property insinv_DeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_Delivered
            End Get
        End Property
        
        Friend ReadOnly Property insinv_DeliveredDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_DeliveredDate
            End Get
        End Property
        
        Friend ReadOnly Property insinv_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_res_TechId
            End Get
        End Property
        
        Friend ReadOnly Property insinv_tsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsinv_ts
            End Get
        End Property
        
        Friend ReadOnly Property fokonyviszamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfokonyviszam
            End Get
        End Property
        
        Friend ReadOnly Property BiztositoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBiztosito
            End Get
        End Property
        
        Friend ReadOnly Property paymode_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_NameHun
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As isvBookkeeping_CashReceiptRow
            Get
                Return CType(Me.Rows(index),isvBookkeeping_CashReceiptRow)
            End Get
        End Property
        
        Public Overloads Sub AddisvBookkeeping_CashReceiptRow(ByVal row As isvBookkeeping_CashReceiptRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
