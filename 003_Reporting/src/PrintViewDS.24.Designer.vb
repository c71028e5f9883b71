Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvSupplierRow
        Inherits Global.System.Data.DataRow
        
        Public Property res_ResellerConsignee() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplier.res_ResellerConsigneeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.res_ResellerConsigneeColumn) = value
            End Set
        End Property
        
        Public Property OsszBe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplier.OsszBeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.OsszBeColumn) = value
            End Set
        End Property
        
        Public Property OsszKi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplier.OsszKiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.OsszKiColumn) = value
            End Set
        End Property
        
        Public Property Fizetve() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplier.FizetveColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.FizetveColumn) = value
            End Set
        End Property
        
        Public Function IsSzallitoNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.SzallitoColumn)
        End Function
        
        Public Sub SetSzallitoNull()
            Me(Me.tableisvSupplier.SzallitoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsValutaNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.ValutaColumn)
        End Function
        
        Public Sub SetValutaNull()
            Me(Me.tableisvSupplier.ValutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIrodaNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.IrodaColumn)
        End Function
        
        Public Sub SetIrodaNull()
            Me(Me.tableisvSupplier.IrodaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_TechIdColumn)
        End Function
        
        Public Sub Setoffice_TechIdNull()
            Me(Me.tableisvSupplier.office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_SysActiveColumn)
        End Function
        
        Public Sub Setoffice_SysActiveNull()
            Me(Me.tableisvSupplier.office_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_center_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_center_TechIdColumn)
        End Function
        
        Public Sub Setoffice_center_TechIdNull()
            Me(Me.tableisvSupplier.office_center_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_NameColumn)
        End Function
        
        Public Sub Setoffice_NameNull()
            Me(Me.tableisvSupplier.office_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_PostCodeColumn)
        End Function
        
        Public Sub Setoffice_PostCodeNull()
            Me(Me.tableisvSupplier.office_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_CityColumn)
        End Function
        
        Public Sub Setoffice_CityNull()
            Me(Me.tableisvSupplier.office_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_AddressColumn)
        End Function
        
        Public Sub Setoffice_AddressNull()
            Me(Me.tableisvSupplier.office_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_TelephoneNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_TelephoneColumn)
        End Function
        
        Public Sub Setoffice_TelephoneNull()
            Me(Me.tableisvSupplier.office_TelephoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_FaxNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_FaxColumn)
        End Function
        
        Public Sub Setoffice_FaxNull()
            Me(Me.tableisvSupplier.office_FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_EmailNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_EmailColumn)
        End Function
        
        Public Sub Setoffice_EmailNull()
            Me(Me.tableisvSupplier.office_EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_ContactNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_ContactColumn)
        End Function
        
        Public Sub Setoffice_ContactNull()
            Me(Me.tableisvSupplier.office_ContactColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NUCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_NUCodeColumn)
        End Function
        
        Public Sub Setoffice_NUCodeNull()
            Me(Me.tableisvSupplier.office_NUCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_IATANull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_IATAColumn)
        End Function
        
        Public Sub Setoffice_IATANull()
            Me(Me.tableisvSupplier.office_IATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_ActiveColumn)
        End Function
        
        Public Sub Setoffice_ActiveNull()
            Me(Me.tableisvSupplier.office_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_QUALARA_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_QUALARA_UniIdColumn)
        End Function
        
        Public Sub Setoffice_QUALARA_UniIdNull()
            Me(Me.tableisvSupplier.office_QUALARA_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_trag_UniIdColumn)
        End Function
        
        Public Sub Setoffice_trag_UniIdNull()
            Me(Me.tableisvSupplier.office_trag_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_PCCNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_PCCColumn)
        End Function
        
        Public Sub Setoffice_PCCNull()
            Me(Me.tableisvSupplier.office_PCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_FilterFlightTicketsNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_FilterFlightTicketsColumn)
        End Function
        
        Public Sub Setoffice_FilterFlightTicketsNull()
            Me(Me.tableisvSupplier.office_FilterFlightTicketsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DefaultDiscountPercentNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_DefaultDiscountPercentColumn)
        End Function
        
        Public Sub Setoffice_DefaultDiscountPercentNull()
            Me(Me.tableisvSupplier.office_DefaultDiscountPercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_DiscountModifiableNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_DiscountModifiableColumn)
        End Function
        
        Public Sub Setoffice_DiscountModifiableNull()
            Me(Me.tableisvSupplier.office_DiscountModifiableColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpHostNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_SmtpHostColumn)
        End Function
        
        Public Sub Setoffice_SmtpHostNull()
            Me(Me.tableisvSupplier.office_SmtpHostColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpPortNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_SmtpPortColumn)
        End Function
        
        Public Sub Setoffice_SmtpPortNull()
            Me(Me.tableisvSupplier.office_SmtpPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpLoginNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_SmtpLoginColumn)
        End Function
        
        Public Sub Setoffice_SmtpLoginNull()
            Me(Me.tableisvSupplier.office_SmtpLoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpPasswordNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_SmtpPasswordColumn)
        End Function
        
        Public Sub Setoffice_SmtpPasswordNull()
            Me(Me.tableisvSupplier.office_SmtpPasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpSubjectNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_SmtpSubjectColumn)
        End Function
        
        Public Sub Setoffice_SmtpSubjectNull()
            Me(Me.tableisvSupplier.office_SmtpSubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SmtpToNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.office_SmtpToColumn)
        End Function
        
        Public Sub Setoffice_SmtpToNull()
            Me(Me.tableisvSupplier.office_SmtpToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_supptype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_supptype_UniIdColumn)
        End Function
        
        Public Sub Setsupp_supptype_UniIdNull()
            Me(Me.tableisvSupplier.supp_supptype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_paymode_UniIdColumn)
        End Function
        
        Public Sub Setsupp_paymode_UniIdNull()
            Me(Me.tableisvSupplier.supp_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_curr_UniIdColumn)
        End Function
        
        Public Sub Setsupp_curr_UniIdNull()
            Me(Me.tableisvSupplier.supp_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_office_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_office_UniIdColumn)
        End Function
        
        Public Sub Setsupp_office_UniIdNull()
            Me(Me.tableisvSupplier.supp_office_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_user_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_user_UniIdColumn)
        End Function
        
        Public Sub Setsupp_user_UniIdNull()
            Me(Me.tableisvSupplier.supp_user_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_client_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_client_UniIdColumn)
        End Function
        
        Public Sub Setsupp_client_UniIdNull()
            Me(Me.tableisvSupplier.supp_client_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_res_TechIdColumn)
        End Function
        
        Public Sub Setsupp_res_TechIdNull()
            Me(Me.tableisvSupplier.supp_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_supp_UniId_StornoNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_supp_UniId_StornoColumn)
        End Function
        
        Public Sub Setsupp_supp_UniId_StornoNull()
            Me(Me.tableisvSupplier.supp_supp_UniId_StornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_NumberColumn)
        End Function
        
        Public Sub Setsupp_NumberNull()
            Me(Me.tableisvSupplier.supp_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_OriginalNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_OriginalNumberColumn)
        End Function
        
        Public Sub Setsupp_OriginalNumberNull()
            Me(Me.tableisvSupplier.supp_OriginalNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_NameColumn)
        End Function
        
        Public Sub Setsupp_NameNull()
            Me(Me.tableisvSupplier.supp_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_PostCodeColumn)
        End Function
        
        Public Sub Setsupp_PostCodeNull()
            Me(Me.tableisvSupplier.supp_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_CityColumn)
        End Function
        
        Public Sub Setsupp_CityNull()
            Me(Me.tableisvSupplier.supp_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_AddressColumn)
        End Function
        
        Public Sub Setsupp_AddressNull()
            Me(Me.tableisvSupplier.supp_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_country_UniIdColumn)
        End Function
        
        Public Sub Setsupp_country_UniIdNull()
            Me(Me.tableisvSupplier.supp_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_MakeOutDateColumn)
        End Function
        
        Public Sub Setsupp_MakeOutDateNull()
            Me(Me.tableisvSupplier.supp_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_OriginalMakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_OriginalMakeOutDateColumn)
        End Function
        
        Public Sub Setsupp_OriginalMakeOutDateNull()
            Me(Me.tableisvSupplier.supp_OriginalMakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_FulFilmentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_FulFilmentDateColumn)
        End Function
        
        Public Sub Setsupp_FulFilmentDateNull()
            Me(Me.tableisvSupplier.supp_FulFilmentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_DeadlineDateColumn)
        End Function
        
        Public Sub Setsupp_DeadlineDateNull()
            Me(Me.tableisvSupplier.supp_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_PaymentDateColumn)
        End Function
        
        Public Sub Setsupp_PaymentDateNull()
            Me(Me.tableisvSupplier.supp_PaymentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_TripDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_TripDateFromColumn)
        End Function
        
        Public Sub Setsupp_TripDateFromNull()
            Me(Me.tableisvSupplier.supp_TripDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_TripDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_TripDateToColumn)
        End Function
        
        Public Sub Setsupp_TripDateToNull()
            Me(Me.tableisvSupplier.supp_TripDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_PriceColumn)
        End Function
        
        Public Sub Setsupp_PriceNull()
            Me(Me.tableisvSupplier.supp_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_PriceHUFColumn)
        End Function
        
        Public Sub Setsupp_PriceHUFNull()
            Me(Me.tableisvSupplier.supp_PriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CurrRateFulFillNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_CurrRateFulFillColumn)
        End Function
        
        Public Sub Setsupp_CurrRateFulFillNull()
            Me(Me.tableisvSupplier.supp_CurrRateFulFillColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CurrRatePaymentNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_CurrRatePaymentColumn)
        End Function
        
        Public Sub Setsupp_CurrRatePaymentNull()
            Me(Me.tableisvSupplier.supp_CurrRatePaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CommentHeaderNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_CommentHeaderColumn)
        End Function
        
        Public Sub Setsupp_CommentHeaderNull()
            Me(Me.tableisvSupplier.supp_CommentHeaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_OriginalInvoicePdfFileNameNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_OriginalInvoicePdfFileNameColumn)
        End Function
        
        Public Sub Setsupp_OriginalInvoicePdfFileNameNull()
            Me(Me.tableisvSupplier.supp_OriginalInvoicePdfFileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PackageNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_PackageColumn)
        End Function
        
        Public Sub Setsupp_PackageNull()
            Me(Me.tableisvSupplier.supp_PackageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_StornoDateColumn)
        End Function
        
        Public Sub Setsupp_StornoDateNull()
            Me(Me.tableisvSupplier.supp_StornoDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_DeliveredColumn)
        End Function
        
        Public Sub Setsupp_DeliveredNull()
            Me(Me.tableisvSupplier.supp_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_DeliveredDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_DeliveredDateColumn)
        End Function
        
        Public Sub Setsupp_DeliveredDateNull()
            Me(Me.tableisvSupplier.supp_DeliveredDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_PositionNumberColumn)
        End Function
        
        Public Sub Setsupp_PositionNumberNull()
            Me(Me.tableisvSupplier.supp_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_GeneratedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_GeneratedColumn)
        End Function
        
        Public Sub Setsupp_GeneratedNull()
            Me(Me.tableisvSupplier.supp_GeneratedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PremiumNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_PremiumColumn)
        End Function
        
        Public Sub Setsupp_PremiumNull()
            Me(Me.tableisvSupplier.supp_PremiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_VATClosedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_VATClosedColumn)
        End Function
        
        Public Sub Setsupp_VATClosedNull()
            Me(Me.tableisvSupplier.supp_VATClosedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_VATDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_VATDateColumn)
        End Function
        
        Public Sub Setsupp_VATDateNull()
            Me(Me.tableisvSupplier.supp_VATDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_office_TechId_CostNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_office_TechId_CostColumn)
        End Function
        
        Public Sub Setsupp_office_TechId_CostNull()
            Me(Me.tableisvSupplier.supp_office_TechId_CostColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_VerifiedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_VerifiedColumn)
        End Function
        
        Public Sub Setsupp_VerifiedNull()
            Me(Me.tableisvSupplier.supp_VerifiedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_pretence_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_pretence_UniIdColumn)
        End Function
        
        Public Sub Setsupp_pretence_UniIdNull()
            Me(Me.tableisvSupplier.supp_pretence_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_DetailedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_DetailedColumn)
        End Function
        
        Public Sub Setsupp_DetailedNull()
            Me(Me.tableisvSupplier.supp_DetailedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_VAT_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_VAT_UniIdColumn)
        End Function
        
        Public Sub Setsupp_VAT_UniIdNull()
            Me(Me.tableisvSupplier.supp_VAT_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_NetPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_NetPriceColumn)
        End Function
        
        Public Sub Setsupp_NetPriceNull()
            Me(Me.tableisvSupplier.supp_NetPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_VATPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_VATPriceColumn)
        End Function
        
        Public Sub Setsupp_VATPriceNull()
            Me(Me.tableisvSupplier.supp_VATPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PremiumPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_PremiumPriceColumn)
        End Function
        
        Public Sub Setsupp_PremiumPriceNull()
            Me(Me.tableisvSupplier.supp_PremiumPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_confirmed_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_confirmed_user_TechIdColumn)
        End Function
        
        Public Sub Setsupp_confirmed_user_TechIdNull()
            Me(Me.tableisvSupplier.supp_confirmed_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_ConfirmedDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.supp_ConfirmedDateColumn)
        End Function
        
        Public Sub Setsupp_ConfirmedDateNull()
            Me(Me.tableisvSupplier.supp_ConfirmedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSzamlaszamNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.SzamlaszamColumn)
        End Function
        
        Public Sub SetSzamlaszamNull()
            Me(Me.tableisvSupplier.SzamlaszamColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsPartnerNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.PartnerColumn)
        End Function
        
        Public Sub SetPartnerNull()
            Me(Me.tableisvSupplier.PartnerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSzamlaKelteNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.SzamlaKelteColumn)
        End Function
        
        Public Sub SetSzamlaKelteNull()
            Me(Me.tableisvSupplier.SzamlaKelteColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTeljesitesDatumaNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.TeljesitesDatumaColumn)
        End Function
        
        Public Sub SetTeljesitesDatumaNull()
            Me(Me.tableisvSupplier.TeljesitesDatumaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFoglalasszamNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.FoglalasszamColumn)
        End Function
        
        Public Sub SetFoglalasszamNull()
            Me(Me.tableisvSupplier.FoglalasszamColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispaymode_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.paymode_SysActiveColumn)
        End Function
        
        Public Sub Setpaymode_SysActiveNull()
            Me(Me.tableisvSupplier.paymode_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispaymode_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.paymode_NameHunColumn)
        End Function
        
        Public Sub Setpaymode_NameHunNull()
            Me(Me.tableisvSupplier.paymode_NameHunColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispaymode_NameEngNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplier.paymode_NameEngColumn)
        End Function
        
    End Class
    
End Class
