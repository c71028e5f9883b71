Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_InvoiceRow
        Inherits Global.System.Data.DataRow
        
        Public Property client_CustomDeadlineDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.client_CustomDeadlineDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.client_CustomDeadlineDaysColumn) = value
            End Set
        End Property
        
        Public Property client_Guide() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.client_GuideColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.client_GuideColumn) = value
            End Set
        End Property
        
        Public Property paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property cashreg_cashregtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.cashreg_cashregtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.cashreg_cashregtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameHun() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.paymode_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.paymode_NameHunColumn) = value
            End Set
        End Property
        
        Public Property inv_Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_DiscountColumn) = value
            End Set
        End Property
        
        Public Function Isinv_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_NumberColumn)
        End Function
        
        Public Sub Setinv_NumberNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_NameColumn)
        End Function
        
        Public Sub Setinv_NameNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_client_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_client_UniIdColumn)
        End Function
        
        Public Sub Setinv_client_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_client_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ContractPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_ContractPriceColumn)
        End Function
        
        Public Sub Setinv_ContractPriceNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_ContractPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_PriceColumn)
        End Function
        
        Public Sub Setinv_PriceNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_PriceHUFColumn)
        End Function
        
        Public Sub Setinv_PriceHUFNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_PriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_curr_UniIdColumn)
        End Function
        
        Public Sub Setinv_curr_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_invtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_invtype_UniIdColumn)
        End Function
        
        Public Sub Setinv_invtype_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_invtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_office_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_office_UniIdColumn)
        End Function
        
        Public Sub Setinv_office_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_office_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_res_TechIdColumn)
        End Function
        
        Public Sub Setinv_res_TechIdNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_inv_UniId_StornoNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_inv_UniId_StornoColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_StornoNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_inv_UniId_StornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_paymode_UniIdColumn)
        End Function
        
        Public Sub Setinv_paymode_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_client_UniId_AgentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_client_UniId_AgentColumn)
        End Function
        
        Public Sub Setinv_client_UniId_AgentNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_client_UniId_AgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_inv_UniId_CorrectionNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_inv_UniId_CorrectionColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_CorrectionNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_inv_UniId_CorrectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_country_UniIdColumn)
        End Function
        
        Public Sub Setinv_country_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_PostCodeColumn)
        End Function
        
        Public Sub Setinv_PostCodeNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_CityColumn)
        End Function
        
        Public Sub Setinv_CityNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_AddressColumn)
        End Function
        
        Public Sub Setinv_AddressNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_FulFilmentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_FulFilmentDateColumn)
        End Function
        
        Public Sub Setinv_FulFilmentDateNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_FulFilmentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_DeadlineDateColumn)
        End Function
        
        Public Sub Setinv_DeadlineDateNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_MakeOutDateColumn)
        End Function
        
        Public Sub Setinv_MakeOutDateNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_PaymentDateColumn)
        End Function
        
        Public Sub Setinv_PaymentDateNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_PaymentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CurrRateFulFillNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_CurrRateFulFillColumn)
        End Function
        
        Public Sub Setinv_CurrRateFulFillNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_CurrRateFulFillColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CurrRatePaymentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_CurrRatePaymentColumn)
        End Function
        
        Public Sub Setinv_CurrRatePaymentNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_CurrRatePaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CommentHeaderNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_CommentHeaderColumn)
        End Function
        
        Public Sub Setinv_CommentHeaderNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_CommentHeaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CommentFooterNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_CommentFooterColumn)
        End Function
        
        Public Sub Setinv_CommentFooterNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_CommentFooterColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PackageNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_PackageColumn)
        End Function
        
        Public Sub Setinv_PackageNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_PackageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_StornoDateColumn)
        End Function
        
        Public Sub Setinv_StornoDateNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_StornoDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_DeliveredColumn)
        End Function
        
        Public Sub Setinv_DeliveredNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeliveredDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_DeliveredDateColumn)
        End Function
        
        Public Sub Setinv_DeliveredDateNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_DeliveredDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_PositionNumberColumn)
        End Function
        
        Public Sub Setinv_PositionNumberNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ReservationNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_ReservationNumberColumn)
        End Function
        
        Public Sub Setinv_ReservationNumberNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_ReservationNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CreditedDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_CreditedDateColumn)
        End Function
        
        Public Sub Setinv_CreditedDateNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_CreditedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_VATDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_VATDateColumn)
        End Function
        
        Public Sub Setinv_VATDateNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_VATDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_VATClosedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_VATClosedColumn)
        End Function
        
        Public Sub Setinv_VATClosedNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_VATClosedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.realserv_UniIdColumn)
        End Function
        
        Public Sub Setrealserv_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.realserv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.realserv_TechIdColumn)
        End Function
        
        Public Sub Setrealserv_TechIdNull()
            Me(Me.tableisvBookkeeping_Invoice.realserv_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.realserv_SysActiveColumn)
        End Function
        
        Public Sub Setrealserv_SysActiveNull()
            Me(Me.tableisvBookkeeping_Invoice.realserv_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_pretence_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.realserv_pretence_TechIdColumn)
        End Function
        
        Public Sub Setrealserv_pretence_TechIdNull()
            Me(Me.tableisvBookkeeping_Invoice.realserv_pretence_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_vat_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.realserv_vat_TechIdColumn)
        End Function
        
        Public Sub Setrealserv_vat_TechIdNull()
            Me(Me.tableisvBookkeeping_Invoice.realserv_vat_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.realserv_NameColumn)
        End Function
        
        Public Sub Setrealserv_NameNull()
            Me(Me.tableisvBookkeeping_Invoice.realserv_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.realserv_CodeColumn)
        End Function
        
        Public Sub Setrealserv_CodeNull()
            Me(Me.tableisvBookkeeping_Invoice.realserv_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_SignNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.realserv_SignColumn)
        End Function
        
        Public Sub Setrealserv_SignNull()
            Me(Me.tableisvBookkeeping_Invoice.realserv_SignColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.realserv_ActiveColumn)
        End Function
        
        Public Sub Setrealserv_ActiveNull()
            Me(Me.tableisvBookkeeping_Invoice.realserv_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_CenterViewNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.realserv_CenterViewColumn)
        End Function
        
        Public Sub Setrealserv_CenterViewNull()
            Me(Me.tableisvBookkeeping_Invoice.realserv_CenterViewColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_MarginNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.realserv_MarginColumn)
        End Function
        
        Public Sub Setrealserv_MarginNull()
            Me(Me.tableisvBookkeeping_Invoice.realserv_MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_ProtectedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.realserv_ProtectedColumn)
        End Function
        
        Public Sub Setrealserv_ProtectedNull()
            Me(Me.tableisvBookkeeping_Invoice.realserv_ProtectedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_ServiceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.realserv_ServiceColumn)
        End Function
        
        Public Sub Setrealserv_ServiceNull()
            Me(Me.tableisvBookkeeping_Invoice.realserv_ServiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_InteriorNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.realserv_InteriorColumn)
        End Function
        
        Public Sub Setrealserv_InteriorNull()
            Me(Me.tableisvBookkeeping_Invoice.realserv_InteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_EUNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.realserv_EUColumn)
        End Function
        
        Public Sub Setrealserv_EUNull()
            Me(Me.tableisvBookkeeping_Invoice.realserv_EUColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_NonEUNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.realserv_NonEUColumn)
        End Function
        
        Public Sub Setrealserv_NonEUNull()
            Me(Me.tableisvBookkeeping_Invoice.realserv_NonEUColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_FlightTicketNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.realserv_FlightTicketColumn)
        End Function
        
        Public Sub Setrealserv_FlightTicketNull()
            Me(Me.tableisvBookkeeping_Invoice.realserv_FlightTicketColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_TaxNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.realserv_TaxColumn)
        End Function
        
        Public Sub Setrealserv_TaxNull()
            Me(Me.tableisvBookkeeping_Invoice.realserv_TaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_InvoiceStringNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.realserv_InvoiceStringColumn)
        End Function
        
        Public Sub Setrealserv_InvoiceStringNull()
            Me(Me.tableisvBookkeeping_Invoice.realserv_InvoiceStringColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.realserv_CommentColumn)
        End Function
        
        Public Sub Setrealserv_CommentNull()
            Me(Me.tableisvBookkeeping_Invoice.realserv_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_tsNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.realserv_tsColumn)
        End Function
        
        Public Sub Setrealserv_tsNull()
            Me(Me.tableisvBookkeeping_Invoice.realserv_tsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvdet_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.invdet_UniIdColumn)
        End Function
        
        Public Sub Setinvdet_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.invdet_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvdet_inv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.invdet_inv_UniIdColumn)
        End Function
        
        Public Sub Setinvdet_inv_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.invdet_inv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvdet_stock_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.invdet_stock_UniIdColumn)
        End Function
        
        Public Sub Setinvdet_stock_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.invdet_stock_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvdet_realserv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.invdet_realserv_UniIdColumn)
        End Function
        
        Public Sub Setinvdet_realserv_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.invdet_realserv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvdet_vat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.invdet_vat_UniIdColumn)
        End Function
        
        Public Sub Setinvdet_vat_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.invdet_vat_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvdet_AmountNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.invdet_AmountColumn)
        End Function
        
        Public Sub Setinvdet_AmountNull()
            Me(Me.tableisvBookkeeping_Invoice.invdet_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvdet_NetPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.invdet_NetPriceColumn)
        End Function
        
        Public Sub Setinvdet_NetPriceNull()
            Me(Me.tableisvBookkeeping_Invoice.invdet_NetPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvdet_NetPriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.invdet_NetPriceHUFColumn)
        End Function
        
        Public Sub Setinvdet_NetPriceHUFNull()
            Me(Me.tableisvBookkeeping_Invoice.invdet_NetPriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvdet_GrossPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.invdet_GrossPriceColumn)
        End Function
        
        Public Sub Setinvdet_GrossPriceNull()
            Me(Me.tableisvBookkeeping_Invoice.invdet_GrossPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvdet_GrossPriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.invdet_GrossPriceHUFColumn)
        End Function
        
        Public Sub Setinvdet_GrossPriceHUFNull()
            Me(Me.tableisvBookkeeping_Invoice.invdet_GrossPriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvdet_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.invdet_NameColumn)
        End Function
        
        Public Sub Setinvdet_NameNull()
            Me(Me.tableisvBookkeeping_Invoice.invdet_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvdet_ft_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.invdet_ft_UniIdColumn)
        End Function
        
        Public Sub Setinvdet_ft_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.invdet_ft_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvdet_fp_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.invdet_fp_UniIdColumn)
        End Function
        
        Public Sub Setinvdet_fp_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.invdet_fp_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.pretence_UniIdColumn)
        End Function
        
    End Class
    
End Class
