Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvInvoiceRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvInvoice As isvInvoiceDataTable
        
        Public Function Isuser_PensionOrgNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_PensionOrgColumn)
        End Function
        
        Public Sub Setuser_PensionOrgNull()
            Me(Me.tableisvInvoice.user_PensionOrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PensionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_PensionNumberColumn)
        End Function
        
        Public Sub Setuser_PensionNumberNull()
            Me(Me.tableisvInvoice.user_PensionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DateOfJoinNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_DateOfJoinColumn)
        End Function
        
        Public Sub Setuser_DateOfJoinNull()
            Me(Me.tableisvInvoice.user_DateOfJoinColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DateOfLeaveNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_DateOfLeaveColumn)
        End Function
        
        Public Sub Setuser_DateOfLeaveNull()
            Me(Me.tableisvInvoice.user_DateOfLeaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_HolidaysNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_HolidaysColumn)
        End Function
        
        Public Sub Setuser_HolidaysNull()
            Me(Me.tableisvInvoice.user_HolidaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_LocaleNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_LocaleColumn)
        End Function
        
        Public Sub Setuser_LocaleNull()
            Me(Me.tableisvInvoice.user_LocaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_OrganizerNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_OrganizerColumn)
        End Function
        
        Public Sub Setuser_OrganizerNull()
            Me(Me.tableisvInvoice.user_OrganizerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_DivisionNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_DivisionColumn)
        End Function
        
        Public Sub Setuser_DivisionNull()
            Me(Me.tableisvInvoice.user_DivisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_TechIdColumn)
        End Function
        
        Public Sub Setoffice_TechIdNull()
            Me(Me.tableisvInvoice.office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_SysActiveColumn)
        End Function
        
        Public Sub Setoffice_SysActiveNull()
            Me(Me.tableisvInvoice.office_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_center_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_center_TechIdColumn)
        End Function
        
        Public Sub Setoffice_center_TechIdNull()
            Me(Me.tableisvInvoice.office_center_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_NameColumn)
        End Function
        
        Public Sub Setoffice_NameNull()
            Me(Me.tableisvInvoice.office_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_PostCodeColumn)
        End Function
        
        Public Sub Setoffice_PostCodeNull()
            Me(Me.tableisvInvoice.office_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_CityColumn)
        End Function
        
        Public Sub Setoffice_CityNull()
            Me(Me.tableisvInvoice.office_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_AddressColumn)
        End Function
        
        Public Sub Setoffice_AddressNull()
            Me(Me.tableisvInvoice.office_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_TelephoneNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_TelephoneColumn)
        End Function
        
        Public Sub Setoffice_TelephoneNull()
            Me(Me.tableisvInvoice.office_TelephoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_FaxNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_FaxColumn)
        End Function
        
        Public Sub Setoffice_FaxNull()
            Me(Me.tableisvInvoice.office_FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_EmailNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_EmailColumn)
        End Function
        
        Public Sub Setoffice_EmailNull()
            Me(Me.tableisvInvoice.office_EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_ContactNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_ContactColumn)
        End Function
        
        Public Sub Setoffice_ContactNull()
            Me(Me.tableisvInvoice.office_ContactColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NUCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_NUCodeColumn)
        End Function
        
        Public Sub Setoffice_NUCodeNull()
            Me(Me.tableisvInvoice.office_NUCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_IATANull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_IATAColumn)
        End Function
        
        Public Sub Setoffice_IATANull()
            Me(Me.tableisvInvoice.office_IATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_ActiveColumn)
        End Function
        
        Public Sub Setoffice_ActiveNull()
            Me(Me.tableisvInvoice.office_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_QUALARA_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_QUALARA_UniIdColumn)
        End Function
        
        Public Sub Setoffice_QUALARA_UniIdNull()
            Me(Me.tableisvInvoice.office_QUALARA_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_trag_UniIdColumn)
        End Function
        
        Public Sub Setoffice_trag_UniIdNull()
            Me(Me.tableisvInvoice.office_trag_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_PCCNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_PCCColumn)
        End Function
        
        Public Sub Setoffice_PCCNull()
            Me(Me.tableisvInvoice.office_PCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_FilterFlightTicketsNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_FilterFlightTicketsColumn)
        End Function
        
        Public Sub Setoffice_FilterFlightTicketsNull()
            Me(Me.tableisvInvoice.office_FilterFlightTicketsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DefaultDiscountPercentNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_DefaultDiscountPercentColumn)
        End Function
        
        Public Sub Setoffice_DefaultDiscountPercentNull()
            Me(Me.tableisvInvoice.office_DefaultDiscountPercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DiscountModifiableNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_DiscountModifiableColumn)
        End Function
        
        Public Sub Setoffice_DiscountModifiableNull()
            Me(Me.tableisvInvoice.office_DiscountModifiableColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpHostNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_SmtpHostColumn)
        End Function
        
        Public Sub Setoffice_SmtpHostNull()
            Me(Me.tableisvInvoice.office_SmtpHostColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpPortNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_SmtpPortColumn)
        End Function
        
        Public Sub Setoffice_SmtpPortNull()
            Me(Me.tableisvInvoice.office_SmtpPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpLoginNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_SmtpLoginColumn)
        End Function
        
        Public Sub Setoffice_SmtpLoginNull()
            Me(Me.tableisvInvoice.office_SmtpLoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpPasswordNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_SmtpPasswordColumn)
        End Function
        
        Public Sub Setoffice_SmtpPasswordNull()
            Me(Me.tableisvInvoice.office_SmtpPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpSubjectNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_SmtpSubjectColumn)
        End Function
        
        Public Sub Setoffice_SmtpSubjectNull()
            Me(Me.tableisvInvoice.office_SmtpSubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpToNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.office_SmtpToColumn)
        End Function
        
        Public Sub Setoffice_SmtpToNull()
            Me(Me.tableisvInvoice.office_SmtpToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_invtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_invtype_UniIdColumn)
        End Function
        
        Public Sub Setinv_invtype_UniIdNull()
            Me(Me.tableisvInvoice.inv_invtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_paymode_UniIdColumn)
        End Function
        
        Public Sub Setinv_paymode_UniIdNull()
            Me(Me.tableisvInvoice.inv_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_curr_UniIdColumn)
        End Function
        
        Public Sub Setinv_curr_UniIdNull()
            Me(Me.tableisvInvoice.inv_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_office_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_office_UniIdColumn)
        End Function
        
        Public Sub Setinv_office_UniIdNull()
            Me(Me.tableisvInvoice.inv_office_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_center_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_center_UniIdColumn)
        End Function
        
        Public Sub Setinv_center_UniIdNull()
            Me(Me.tableisvInvoice.inv_center_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_user_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_user_UniIdColumn)
        End Function
        
        Public Sub Setinv_user_UniIdNull()
            Me(Me.tableisvInvoice.inv_user_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_client_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_client_UniIdColumn)
        End Function
        
        Public Sub Setinv_client_UniIdNull()
            Me(Me.tableisvInvoice.inv_client_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_res_TechIdColumn)
        End Function
        
        Public Sub Setinv_res_TechIdNull()
            Me(Me.tableisvInvoice.inv_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_inv_UniId_StornoNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_inv_UniId_StornoColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_StornoNull()
            Me(Me.tableisvInvoice.inv_inv_UniId_StornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_inv_UniId_CorrectionNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_inv_UniId_CorrectionColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_CorrectionNull()
            Me(Me.tableisvInvoice.inv_inv_UniId_CorrectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_country_UniIdColumn)
        End Function
        
        Public Sub Setinv_country_UniIdNull()
            Me(Me.tableisvInvoice.inv_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_NumberColumn)
        End Function
        
        Public Sub Setinv_NumberNull()
            Me(Me.tableisvInvoice.inv_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_NameColumn)
        End Function
        
        Public Sub Setinv_NameNull()
            Me(Me.tableisvInvoice.inv_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_PostCodeColumn)
        End Function
        
        Public Sub Setinv_PostCodeNull()
            Me(Me.tableisvInvoice.inv_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_CityColumn)
        End Function
        
        Public Sub Setinv_CityNull()
            Me(Me.tableisvInvoice.inv_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_AddressColumn)
        End Function
        
        Public Sub Setinv_AddressNull()
            Me(Me.tableisvInvoice.inv_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_MakeOutDateColumn)
        End Function
        
        Public Sub Setinv_MakeOutDateNull()
            Me(Me.tableisvInvoice.inv_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_FulFilmentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_FulFilmentDateColumn)
        End Function
        
        Public Sub Setinv_FulFilmentDateNull()
            Me(Me.tableisvInvoice.inv_FulFilmentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_DeadlineDateColumn)
        End Function
        
        Public Sub Setinv_DeadlineDateNull()
            Me(Me.tableisvInvoice.inv_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_PaymentDateColumn)
        End Function
        
        Public Sub Setinv_PaymentDateNull()
            Me(Me.tableisvInvoice.inv_PaymentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_TripDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_TripDateFromColumn)
        End Function
        
        Public Sub Setinv_TripDateFromNull()
            Me(Me.tableisvInvoice.inv_TripDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_TripDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_TripDateToColumn)
        End Function
        
        Public Sub Setinv_TripDateToNull()
            Me(Me.tableisvInvoice.inv_TripDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_PriceColumn)
        End Function
        
        Public Sub Setinv_PriceNull()
            Me(Me.tableisvInvoice.inv_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_PriceHUFColumn)
        End Function
        
        Public Sub Setinv_PriceHUFNull()
            Me(Me.tableisvInvoice.inv_PriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CurrRateFulFillNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_CurrRateFulFillColumn)
        End Function
        
        Public Sub Setinv_CurrRateFulFillNull()
            Me(Me.tableisvInvoice.inv_CurrRateFulFillColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CurrRatePaymentNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_CurrRatePaymentColumn)
        End Function
        
        Public Sub Setinv_CurrRatePaymentNull()
            Me(Me.tableisvInvoice.inv_CurrRatePaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CommentHeaderNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_CommentHeaderColumn)
        End Function
        
        Public Sub Setinv_CommentHeaderNull()
            Me(Me.tableisvInvoice.inv_CommentHeaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CommentFooterNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_CommentFooterColumn)
        End Function
        
        Public Sub Setinv_CommentFooterNull()
            Me(Me.tableisvInvoice.inv_CommentFooterColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_PrintedColumn)
        End Function
        
        Public Sub Setinv_PrintedNull()
            Me(Me.tableisvInvoice.inv_PrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PrintCountNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_PrintCountColumn)
        End Function
        
        Public Sub Setinv_PrintCountNull()
            Me(Me.tableisvInvoice.inv_PrintCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PackageNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_PackageColumn)
        End Function
        
        Public Sub Setinv_PackageNull()
            Me(Me.tableisvInvoice.inv_PackageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_StornoDateColumn)
        End Function
        
        Public Sub Setinv_StornoDateNull()
            Me(Me.tableisvInvoice.inv_StornoDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_DeliveredColumn)
        End Function
        
        Public Sub Setinv_DeliveredNull()
            Me(Me.tableisvInvoice.inv_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeliveredDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_DeliveredDateColumn)
        End Function
        
        Public Sub Setinv_DeliveredDateNull()
            Me(Me.tableisvInvoice.inv_DeliveredDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ContractPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_ContractPriceColumn)
        End Function
        
        Public Sub Setinv_ContractPriceNull()
            Me(Me.tableisvInvoice.inv_ContractPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_PositionNumberColumn)
        End Function
        
        Public Sub Setinv_PositionNumberNull()
            Me(Me.tableisvInvoice.inv_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_GeneratedNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_GeneratedColumn)
        End Function
        
        Public Sub Setinv_GeneratedNull()
            Me(Me.tableisvInvoice.inv_GeneratedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ReportFileNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_ReportFileColumn)
        End Function
        
        Public Sub Setinv_ReportFileNull()
            Me(Me.tableisvInvoice.inv_ReportFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PremiumNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_PremiumColumn)
        End Function
        
        Public Sub Setinv_PremiumNull()
            Me(Me.tableisvInvoice.inv_PremiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_lang_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_lang_UniIdColumn)
        End Function
        
        Public Sub Setinv_lang_UniIdNull()
            Me(Me.tableisvInvoice.inv_lang_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_client_UniId_AgentNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_client_UniId_AgentColumn)
        End Function
        
        Public Sub Setinv_client_UniId_AgentNull()
            Me(Me.tableisvInvoice.inv_client_UniId_AgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_VATClosedNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_VATClosedColumn)
        End Function
        
        Public Sub Setinv_VATClosedNull()
            Me(Me.tableisvInvoice.inv_VATClosedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_VATDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_VATDateColumn)
        End Function
        
        Public Sub Setinv_VATDateNull()
            Me(Me.tableisvInvoice.inv_VATDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ReservationNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_ReservationNumberColumn)
        End Function
        
        Public Sub Setinv_ReservationNumberNull()
            Me(Me.tableisvInvoice.inv_ReservationNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PremiumInvoiceReceivedNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_PremiumInvoiceReceivedColumn)
        End Function
        
        Public Sub Setinv_PremiumInvoiceReceivedNull()
            Me(Me.tableisvInvoice.inv_PremiumInvoiceReceivedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ReportNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_ReportColumn)
        End Function
        
        Public Sub Setinv_ReportNull()
            Me(Me.tableisvInvoice.inv_ReportColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_tsNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_tsColumn)
        End Function
        
        Public Sub Setinv_tsNull()
            Me(Me.tableisvInvoice.inv_tsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSzamlaszamNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.SzamlaszamColumn)
        End Function
        
        Public Sub SetSzamlaszamNull()
            Me(Me.tableisvInvoice.SzamlaszamColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPartnerNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.PartnerColumn)
        End Function
        
        Public Sub SetPartnerNull()
            Me(Me.tableisvInvoice.PartnerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSzamlaKelteNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.SzamlaKelteColumn)
        End Function
        
        Public Sub SetSzamlaKelteNull()
            Me(Me.tableisvInvoice.SzamlaKelteColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTeljesitesDatumaNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.TeljesitesDatumaColumn)
        End Function
        
        Public Sub SetTeljesitesDatumaNull()
            Me(Me.tableisvInvoice.TeljesitesDatumaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFoglalasszamNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.FoglalasszamColumn)
        End Function
        
        Public Sub SetFoglalasszamNull()
            Me(Me.tableisvInvoice.FoglalasszamColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispaymode_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.paymode_SysActiveColumn)
        End Function
        
        Public Sub Setpaymode_SysActiveNull()
            Me(Me.tableisvInvoice.paymode_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispaymode_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.paymode_NameHunColumn)
        End Function
        
        Public Sub Setpaymode_NameHunNull()
            Me(Me.tableisvInvoice.paymode_NameHunColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispaymode_NameEngNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.paymode_NameEngColumn)
        End Function
        
        Public Sub Setpaymode_NameEngNull()
            Me(Me.tableisvInvoice.paymode_NameEngColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispaymode_NameGerNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.paymode_NameGerColumn)
        End Function
        
        Public Sub Setpaymode_NameGerNull()
            Me(Me.tableisvInvoice.paymode_NameGerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispaymode_NameFrNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.paymode_NameFrColumn)
        End Function
        
        Public Sub Setpaymode_NameFrNull()
            Me(Me.tableisvInvoice.paymode_NameFrColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.curr_SysActiveColumn)
        End Function
        
    End Class
    
End Class
