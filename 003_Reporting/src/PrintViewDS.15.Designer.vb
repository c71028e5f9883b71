Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvInvoiceFlightTicketRow
        Inherits Global.System.Data.DataRow
        
        Public Sub Setft_PassangerTypeNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_PassangerTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_RouteNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_RouteColumn)
        End Function
        
        Public Sub Setft_RouteNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_RouteColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_destcountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_destcountry_UniIdColumn)
        End Function
        
        Public Sub Setft_destcountry_UniIdNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_destcountry_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_DistanceNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_DistanceColumn)
        End Function
        
        Public Sub Setft_DistanceNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_DistanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_CommentColumn)
        End Function
        
        Public Sub Setft_CommentNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_ExtraPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_ExtraPriceColumn)
        End Function
        
        Public Sub Setft_ExtraPriceNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_ExtraPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_cashrecdet_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_cashrecdet_TechIdColumn)
        End Function
        
        Public Sub Setft_cashrecdet_TechIdNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_cashrecdet_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_SegmentsNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_SegmentsColumn)
        End Function
        
        Public Sub Setft_SegmentsNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_SegmentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_ComissionPercentNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_ComissionPercentColumn)
        End Function
        
        Public Sub Setft_ComissionPercentNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_ComissionPercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_ImportFileNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_ImportFileColumn)
        End Function
        
        Public Sub Setft_ImportFileNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_ImportFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_ImportDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_ImportDateColumn)
        End Function
        
        Public Sub Setft_ImportDateNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_ImportDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_curr_UniIdColumn)
        End Function
        
        Public Sub Setft_curr_UniIdNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_qualara_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_qualara_UniIdColumn)
        End Function
        
        Public Sub Setft_qualara_UniIdNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_qualara_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_paymode_UniIdColumn)
        End Function
        
        Public Sub Setft_paymode_UniIdNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_NotInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_NotInvoiceColumn)
        End Function
        
        Public Sub Setft_NotInvoiceNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_NotInvoiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_ExchangeTypeNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_ExchangeTypeColumn)
        End Function
        
        Public Sub Setft_ExchangeTypeNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_ExchangeTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_RegistrationFeeNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_RegistrationFeeColumn)
        End Function
        
        Public Sub Setft_RegistrationFeeNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_RegistrationFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isairline_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.airline_SysActiveColumn)
        End Function
        
        Public Sub Setairline_SysActiveNull()
            Me(Me.tableisvInvoiceFlightTicket.airline_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isairline_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.airline_NameColumn)
        End Function
        
        Public Sub Setairline_NameNull()
            Me(Me.tableisvInvoiceFlightTicket.airline_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isairline_BSPCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.airline_BSPCodeColumn)
        End Function
        
        Public Sub Setairline_BSPCodeNull()
            Me(Me.tableisvInvoiceFlightTicket.airline_BSPCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isairline_QUALARACodeNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.airline_QUALARACodeColumn)
        End Function
        
        Public Sub Setairline_QUALARACodeNull()
            Me(Me.tableisvInvoiceFlightTicket.airline_QUALARACodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.office_TechIdColumn)
        End Function
        
        Public Sub Setoffice_TechIdNull()
            Me(Me.tableisvInvoiceFlightTicket.office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.office_SysActiveColumn)
        End Function
        
        Public Sub Setoffice_SysActiveNull()
            Me(Me.tableisvInvoiceFlightTicket.office_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_center_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.office_center_TechIdColumn)
        End Function
        
        Public Sub Setoffice_center_TechIdNull()
            Me(Me.tableisvInvoiceFlightTicket.office_center_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.office_NameColumn)
        End Function
        
        Public Sub Setoffice_NameNull()
            Me(Me.tableisvInvoiceFlightTicket.office_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.office_PostCodeColumn)
        End Function
        
        Public Sub Setoffice_PostCodeNull()
            Me(Me.tableisvInvoiceFlightTicket.office_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.office_CityColumn)
        End Function
        
        Public Sub Setoffice_CityNull()
            Me(Me.tableisvInvoiceFlightTicket.office_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.office_AddressColumn)
        End Function
        
        Public Sub Setoffice_AddressNull()
            Me(Me.tableisvInvoiceFlightTicket.office_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_TelephoneNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.office_TelephoneColumn)
        End Function
        
        Public Sub Setoffice_TelephoneNull()
            Me(Me.tableisvInvoiceFlightTicket.office_TelephoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_FaxNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.office_FaxColumn)
        End Function
        
        Public Sub Setoffice_FaxNull()
            Me(Me.tableisvInvoiceFlightTicket.office_FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_EmailNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.office_EmailColumn)
        End Function
        
        Public Sub Setoffice_EmailNull()
            Me(Me.tableisvInvoiceFlightTicket.office_EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_ContactNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.office_ContactColumn)
        End Function
        
        Public Sub Setoffice_ContactNull()
            Me(Me.tableisvInvoiceFlightTicket.office_ContactColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NUCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.office_NUCodeColumn)
        End Function
        
        Public Sub Setoffice_NUCodeNull()
            Me(Me.tableisvInvoiceFlightTicket.office_NUCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_IATANull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.office_IATAColumn)
        End Function
        
        Public Sub Setoffice_IATANull()
            Me(Me.tableisvInvoiceFlightTicket.office_IATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.office_ActiveColumn)
        End Function
        
        Public Sub Setoffice_ActiveNull()
            Me(Me.tableisvInvoiceFlightTicket.office_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_QUALARA_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.office_QUALARA_UniIdColumn)
        End Function
        
        Public Sub Setoffice_QUALARA_UniIdNull()
            Me(Me.tableisvInvoiceFlightTicket.office_QUALARA_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.office_trag_UniIdColumn)
        End Function
        
        Public Sub Setoffice_trag_UniIdNull()
            Me(Me.tableisvInvoiceFlightTicket.office_trag_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_invtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_invtype_UniIdColumn)
        End Function
        
        Public Sub Setinv_invtype_UniIdNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_invtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_paymode_UniIdColumn)
        End Function
        
        Public Sub Setinv_paymode_UniIdNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_curr_UniIdColumn)
        End Function
        
        Public Sub Setinv_curr_UniIdNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_office_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_office_UniIdColumn)
        End Function
        
        Public Sub Setinv_office_UniIdNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_office_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_center_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_center_UniIdColumn)
        End Function
        
        Public Sub Setinv_center_UniIdNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_center_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_user_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_user_UniIdColumn)
        End Function
        
        Public Sub Setinv_user_UniIdNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_user_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_client_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_client_UniIdColumn)
        End Function
        
        Public Sub Setinv_client_UniIdNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_client_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_res_TechIdColumn)
        End Function
        
        Public Sub Setinv_res_TechIdNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_inv_UniId_StornoNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_inv_UniId_StornoColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_StornoNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_inv_UniId_StornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_inv_UniId_CorrectionNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_inv_UniId_CorrectionColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_CorrectionNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_inv_UniId_CorrectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_country_UniIdColumn)
        End Function
        
        Public Sub Setinv_country_UniIdNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_NumberColumn)
        End Function
        
        Public Sub Setinv_NumberNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_NameColumn)
        End Function
        
        Public Sub Setinv_NameNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_PostCodeColumn)
        End Function
        
        Public Sub Setinv_PostCodeNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_CityColumn)
        End Function
        
        Public Sub Setinv_CityNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_AddressColumn)
        End Function
        
        Public Sub Setinv_AddressNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_MakeOutDateColumn)
        End Function
        
        Public Sub Setinv_MakeOutDateNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_FulFilmentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_FulFilmentDateColumn)
        End Function
        
        Public Sub Setinv_FulFilmentDateNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_FulFilmentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_DeadlineDateColumn)
        End Function
        
        Public Sub Setinv_DeadlineDateNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_PaymentDateColumn)
        End Function
        
        Public Sub Setinv_PaymentDateNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_PaymentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_TripDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_TripDateFromColumn)
        End Function
        
        Public Sub Setinv_TripDateFromNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_TripDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_TripDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_TripDateToColumn)
        End Function
        
        Public Sub Setinv_TripDateToNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_TripDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_PriceColumn)
        End Function
        
        Public Sub Setinv_PriceNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_PriceHUFColumn)
        End Function
        
        Public Sub Setinv_PriceHUFNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_PriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CurrRateFulFillNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_CurrRateFulFillColumn)
        End Function
        
        Public Sub Setinv_CurrRateFulFillNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_CurrRateFulFillColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CurrRatePaymentNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_CurrRatePaymentColumn)
        End Function
        
        Public Sub Setinv_CurrRatePaymentNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_CurrRatePaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CommentHeaderNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_CommentHeaderColumn)
        End Function
        
        Public Sub Setinv_CommentHeaderNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_CommentHeaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CommentFooterNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_CommentFooterColumn)
        End Function
        
        Public Sub Setinv_CommentFooterNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_CommentFooterColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_PrintedColumn)
        End Function
        
        Public Sub Setinv_PrintedNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_PrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PrintCountNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_PrintCountColumn)
        End Function
        
        Public Sub Setinv_PrintCountNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_PrintCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PackageNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_PackageColumn)
        End Function
        
        Public Sub Setinv_PackageNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_PackageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_StornoDateColumn)
        End Function
        
        Public Sub Setinv_StornoDateNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_StornoDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_DeliveredColumn)
        End Function
        
        Public Sub Setinv_DeliveredNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeliveredDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_DeliveredDateColumn)
        End Function
        
        Public Sub Setinv_DeliveredDateNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_DeliveredDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ContractPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_ContractPriceColumn)
        End Function
        
        Public Sub Setinv_ContractPriceNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_ContractPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_PositionNumberColumn)
        End Function
        
        Public Sub Setinv_PositionNumberNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_GeneratedNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_GeneratedColumn)
        End Function
        
        Public Sub Setinv_GeneratedNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_GeneratedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ReportFileNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_ReportFileColumn)
        End Function
        
        Public Sub Setinv_ReportFileNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_ReportFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PremiumNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_PremiumColumn)
        End Function
        
        Public Sub Setinv_PremiumNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_PremiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_lang_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_lang_UniIdColumn)
        End Function
        
        Public Sub Setinv_lang_UniIdNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_lang_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_client_UniId_AgentNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_client_UniId_AgentColumn)
        End Function
        
        Public Sub Setinv_client_UniId_AgentNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_client_UniId_AgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_VATClosedNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_VATClosedColumn)
        End Function
        
        Public Sub Setinv_VATClosedNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_VATClosedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_VATDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_VATDateColumn)
        End Function
        
        Public Sub Setinv_VATDateNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_VATDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ReservationNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_ReservationNumberColumn)
        End Function
        
        Public Sub Setinv_ReservationNumberNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_ReservationNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PremiumInvoiceReceivedNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_PremiumInvoiceReceivedColumn)
        End Function
        
        Public Sub Setinv_PremiumInvoiceReceivedNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_PremiumInvoiceReceivedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ReportNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.inv_ReportColumn)
        End Function
        
        Public Sub Setinv_ReportNull()
            Me(Me.tableisvInvoiceFlightTicket.inv_ReportColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSzamlaszamNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.SzamlaszamColumn)
        End Function
        
    End Class
    
End Class
