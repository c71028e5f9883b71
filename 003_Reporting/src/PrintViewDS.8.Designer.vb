Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvSupplierVATRow
        Inherits Global.System.Data.DataRow
        
        Public Property supp_confirmed_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_confirmed_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_confirmed_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property supp_ConfirmedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_ConfirmedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_ConfirmedDateColumn) = value
            End Set
        End Property
        
        Public Property vat_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.vat_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.vat_UniIdColumn) = value
            End Set
        End Property
        
        Public Property vat_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.vat_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.vat_TechIdColumn) = value
            End Set
        End Property
        
        Public Property vat_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.vat_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.vat_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property vat_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.vat_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.vat_NameColumn) = value
            End Set
        End Property
        
        Public Property vat_Multiply() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.vat_MultiplyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.vat_MultiplyColumn) = value
            End Set
        End Property
        
        Public Property suppdet_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.suppdet_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.suppdet_UniIdColumn) = value
            End Set
        End Property
        
        Public Property suppdet_supp_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.suppdet_supp_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.suppdet_supp_UniIdColumn) = value
            End Set
        End Property
        
        Public Property suppdet_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.suppdet_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.suppdet_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property suppdet_VAT_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.suppdet_VAT_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.suppdet_VAT_UniIdColumn) = value
            End Set
        End Property
        
        Public Property suppdet_NetPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.suppdet_NetPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.suppdet_NetPriceColumn) = value
            End Set
        End Property
        
        Public Property suppdet_VATPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.suppdet_VATPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.suppdet_VATPriceColumn) = value
            End Set
        End Property
        
        Public Property suppdet_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.suppdet_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.suppdet_CommentColumn) = value
            End Set
        End Property
        
        Public Property Penznem() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.PenznemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.PenznemColumn) = value
            End Set
        End Property
        
        Public Property SzamlaAzonosito() As Integer
            Get
                Return CType(Me(Me.tableisvSupplierVAT.SzamlaAzonositoColumn),Integer)
            End Get
            Set
                Me(Me.tableisvSupplierVAT.SzamlaAzonositoColumn) = value
            End Set
        End Property
        
        Public Function Iscurr_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.curr_SysActiveColumn)
        End Function
        
        Public Sub Setcurr_SysActiveNull()
            Me(Me.tableisvSupplierVAT.curr_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.curr_NameColumn)
        End Function
        
        Public Sub Setcurr_NameNull()
            Me(Me.tableisvSupplierVAT.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_LongNameNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.curr_LongNameColumn)
        End Function
        
        Public Sub Setcurr_LongNameNull()
            Me(Me.tableisvSupplierVAT.curr_LongNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_CentNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.curr_CentColumn)
        End Function
        
        Public Sub Setcurr_CentNull()
            Me(Me.tableisvSupplierVAT.curr_CentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_supptype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_supptype_UniIdColumn)
        End Function
        
        Public Sub Setsupp_supptype_UniIdNull()
            Me(Me.tableisvSupplierVAT.supp_supptype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_paymode_UniIdColumn)
        End Function
        
        Public Sub Setsupp_paymode_UniIdNull()
            Me(Me.tableisvSupplierVAT.supp_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_curr_UniIdColumn)
        End Function
        
        Public Sub Setsupp_curr_UniIdNull()
            Me(Me.tableisvSupplierVAT.supp_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_office_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_office_UniIdColumn)
        End Function
        
        Public Sub Setsupp_office_UniIdNull()
            Me(Me.tableisvSupplierVAT.supp_office_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_user_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_user_UniIdColumn)
        End Function
        
        Public Sub Setsupp_user_UniIdNull()
            Me(Me.tableisvSupplierVAT.supp_user_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_client_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_client_UniIdColumn)
        End Function
        
        Public Sub Setsupp_client_UniIdNull()
            Me(Me.tableisvSupplierVAT.supp_client_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_res_TechIdColumn)
        End Function
        
        Public Sub Setsupp_res_TechIdNull()
            Me(Me.tableisvSupplierVAT.supp_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_supp_UniId_StornoNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_supp_UniId_StornoColumn)
        End Function
        
        Public Sub Setsupp_supp_UniId_StornoNull()
            Me(Me.tableisvSupplierVAT.supp_supp_UniId_StornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_NumberColumn)
        End Function
        
        Public Sub Setsupp_NumberNull()
            Me(Me.tableisvSupplierVAT.supp_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_OriginalNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_OriginalNumberColumn)
        End Function
        
        Public Sub Setsupp_OriginalNumberNull()
            Me(Me.tableisvSupplierVAT.supp_OriginalNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_NameColumn)
        End Function
        
        Public Sub Setsupp_NameNull()
            Me(Me.tableisvSupplierVAT.supp_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_PostCodeColumn)
        End Function
        
        Public Sub Setsupp_PostCodeNull()
            Me(Me.tableisvSupplierVAT.supp_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_CityColumn)
        End Function
        
        Public Sub Setsupp_CityNull()
            Me(Me.tableisvSupplierVAT.supp_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_AddressColumn)
        End Function
        
        Public Sub Setsupp_AddressNull()
            Me(Me.tableisvSupplierVAT.supp_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_country_UniIdColumn)
        End Function
        
        Public Sub Setsupp_country_UniIdNull()
            Me(Me.tableisvSupplierVAT.supp_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_MakeOutDateColumn)
        End Function
        
        Public Sub Setsupp_MakeOutDateNull()
            Me(Me.tableisvSupplierVAT.supp_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_OriginalMakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_OriginalMakeOutDateColumn)
        End Function
        
        Public Sub Setsupp_OriginalMakeOutDateNull()
            Me(Me.tableisvSupplierVAT.supp_OriginalMakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_FulFilmentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_FulFilmentDateColumn)
        End Function
        
        Public Sub Setsupp_FulFilmentDateNull()
            Me(Me.tableisvSupplierVAT.supp_FulFilmentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_DeadlineDateColumn)
        End Function
        
        Public Sub Setsupp_DeadlineDateNull()
            Me(Me.tableisvSupplierVAT.supp_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_PaymentDateColumn)
        End Function
        
        Public Sub Setsupp_PaymentDateNull()
            Me(Me.tableisvSupplierVAT.supp_PaymentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_TripDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_TripDateFromColumn)
        End Function
        
        Public Sub Setsupp_TripDateFromNull()
            Me(Me.tableisvSupplierVAT.supp_TripDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_TripDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_TripDateToColumn)
        End Function
        
        Public Sub Setsupp_TripDateToNull()
            Me(Me.tableisvSupplierVAT.supp_TripDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_PriceColumn)
        End Function
        
        Public Sub Setsupp_PriceNull()
            Me(Me.tableisvSupplierVAT.supp_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_PriceHUFColumn)
        End Function
        
        Public Sub Setsupp_PriceHUFNull()
            Me(Me.tableisvSupplierVAT.supp_PriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CurrRateFulFillNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_CurrRateFulFillColumn)
        End Function
        
        Public Sub Setsupp_CurrRateFulFillNull()
            Me(Me.tableisvSupplierVAT.supp_CurrRateFulFillColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CurrRatePaymentNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_CurrRatePaymentColumn)
        End Function
        
        Public Sub Setsupp_CurrRatePaymentNull()
            Me(Me.tableisvSupplierVAT.supp_CurrRatePaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CommentHeaderNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_CommentHeaderColumn)
        End Function
        
        Public Sub Setsupp_CommentHeaderNull()
            Me(Me.tableisvSupplierVAT.supp_CommentHeaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_OriginalInvoicePdfFileNameNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_OriginalInvoicePdfFileNameColumn)
        End Function
        
        Public Sub Setsupp_OriginalInvoicePdfFileNameNull()
            Me(Me.tableisvSupplierVAT.supp_OriginalInvoicePdfFileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PackageNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_PackageColumn)
        End Function
        
        Public Sub Setsupp_PackageNull()
            Me(Me.tableisvSupplierVAT.supp_PackageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_StornoDateColumn)
        End Function
        
        Public Sub Setsupp_StornoDateNull()
            Me(Me.tableisvSupplierVAT.supp_StornoDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_DeliveredColumn)
        End Function
        
        Public Sub Setsupp_DeliveredNull()
            Me(Me.tableisvSupplierVAT.supp_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_DeliveredDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_DeliveredDateColumn)
        End Function
        
        Public Sub Setsupp_DeliveredDateNull()
            Me(Me.tableisvSupplierVAT.supp_DeliveredDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_PositionNumberColumn)
        End Function
        
        Public Sub Setsupp_PositionNumberNull()
            Me(Me.tableisvSupplierVAT.supp_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_GeneratedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_GeneratedColumn)
        End Function
        
        Public Sub Setsupp_GeneratedNull()
            Me(Me.tableisvSupplierVAT.supp_GeneratedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PremiumNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_PremiumColumn)
        End Function
        
        Public Sub Setsupp_PremiumNull()
            Me(Me.tableisvSupplierVAT.supp_PremiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_VATClosedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_VATClosedColumn)
        End Function
        
        Public Sub Setsupp_VATClosedNull()
            Me(Me.tableisvSupplierVAT.supp_VATClosedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_VATDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_VATDateColumn)
        End Function
        
        Public Sub Setsupp_VATDateNull()
            Me(Me.tableisvSupplierVAT.supp_VATDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_office_TechId_CostNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_office_TechId_CostColumn)
        End Function
        
        Public Sub Setsupp_office_TechId_CostNull()
            Me(Me.tableisvSupplierVAT.supp_office_TechId_CostColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_VerifiedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_VerifiedColumn)
        End Function
        
        Public Sub Setsupp_VerifiedNull()
            Me(Me.tableisvSupplierVAT.supp_VerifiedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_pretence_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_pretence_UniIdColumn)
        End Function
        
        Public Sub Setsupp_pretence_UniIdNull()
            Me(Me.tableisvSupplierVAT.supp_pretence_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_DetailedNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_DetailedColumn)
        End Function
        
        Public Sub Setsupp_DetailedNull()
            Me(Me.tableisvSupplierVAT.supp_DetailedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_VAT_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_VAT_UniIdColumn)
        End Function
        
        Public Sub Setsupp_VAT_UniIdNull()
            Me(Me.tableisvSupplierVAT.supp_VAT_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_NetPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_NetPriceColumn)
        End Function
        
        Public Sub Setsupp_NetPriceNull()
            Me(Me.tableisvSupplierVAT.supp_NetPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_VATPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_VATPriceColumn)
        End Function
        
        Public Sub Setsupp_VATPriceNull()
            Me(Me.tableisvSupplierVAT.supp_VATPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PremiumPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_PremiumPriceColumn)
        End Function
        
        Public Sub Setsupp_PremiumPriceNull()
            Me(Me.tableisvSupplierVAT.supp_PremiumPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_confirmed_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_confirmed_user_TechIdColumn)
        End Function
        
        Public Sub Setsupp_confirmed_user_TechIdNull()
            Me(Me.tableisvSupplierVAT.supp_confirmed_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_ConfirmedDateNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.supp_ConfirmedDateColumn)
        End Function
        
        Public Sub Setsupp_ConfirmedDateNull()
            Me(Me.tableisvSupplierVAT.supp_ConfirmedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isvat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.vat_UniIdColumn)
        End Function
        
        Public Sub Setvat_UniIdNull()
            Me(Me.tableisvSupplierVAT.vat_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isvat_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.vat_TechIdColumn)
        End Function
        
        Public Sub Setvat_TechIdNull()
            Me(Me.tableisvSupplierVAT.vat_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isvat_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.vat_SysActiveColumn)
        End Function
        
        Public Sub Setvat_SysActiveNull()
            Me(Me.tableisvSupplierVAT.vat_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isvat_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.vat_NameColumn)
        End Function
        
        Public Sub Setvat_NameNull()
            Me(Me.tableisvSupplierVAT.vat_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isvat_MultiplyNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.vat_MultiplyColumn)
        End Function
        
        Public Sub Setvat_MultiplyNull()
            Me(Me.tableisvSupplierVAT.vat_MultiplyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issuppdet_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.suppdet_UniIdColumn)
        End Function
        
        Public Sub Setsuppdet_UniIdNull()
            Me(Me.tableisvSupplierVAT.suppdet_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issuppdet_supp_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvSupplierVAT.suppdet_supp_UniIdColumn)
        End Function
        
        Public Sub Setsuppdet_supp_UniIdNull()
            Me(Me.tableisvSupplierVAT.suppdet_supp_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
