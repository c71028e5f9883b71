Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istSupplierRow
        Inherits Global.System.Data.DataRow
        
        Public Property supp_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property supp_OriginalMakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_OriginalMakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_OriginalMakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property supp_FulFilmentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_FulFilmentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_FulFilmentDateColumn) = value
            End Set
        End Property
        
        Public Property supp_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_DeadlineDateColumn) = value
            End Set
        End Property
        
        Public Property supp_PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_PaymentDateColumn) = value
            End Set
        End Property
        
        Public Property supp_TripDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_TripDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_TripDateFromColumn) = value
            End Set
        End Property
        
        Public Property supp_TripDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_TripDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_TripDateToColumn) = value
            End Set
        End Property
        
        Public Property supp_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_PriceColumn) = value
            End Set
        End Property
        
        Public Property supp_PriceHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_PriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_PriceHUFColumn) = value
            End Set
        End Property
        
        Public Property supp_CurrRateFulFill() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_CurrRateFulFillColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_CurrRateFulFillColumn) = value
            End Set
        End Property
        
        Public Property supp_CurrRatePayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_CurrRatePaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_CurrRatePaymentColumn) = value
            End Set
        End Property
        
        Public Property supp_CommentHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_CommentHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_CommentHeaderColumn) = value
            End Set
        End Property
        
        Public Property supp_OriginalInvoicePdfFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_OriginalInvoicePdfFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_OriginalInvoicePdfFileNameColumn) = value
            End Set
        End Property
        
        Public Property supp_Package() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_PackageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_PackageColumn) = value
            End Set
        End Property
        
        Public Property supp_StornoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_StornoDateColumn) = value
            End Set
        End Property
        
        Public Property supp_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_DeliveredColumn) = value
            End Set
        End Property
        
        Public Property supp_DeliveredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_DeliveredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_DeliveredDateColumn) = value
            End Set
        End Property
        
        Public Property supp_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property supp_Generated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_GeneratedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_GeneratedColumn) = value
            End Set
        End Property
        
        Public Property supp_Premium() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_PremiumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_PremiumColumn) = value
            End Set
        End Property
        
        Public Property supp_VATClosed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_VATClosedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_VATClosedColumn) = value
            End Set
        End Property
        
        Public Property supp_VATDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_VATDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_VATDateColumn) = value
            End Set
        End Property
        
        Public Property supp_office_TechId_Cost() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_office_TechId_CostColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_office_TechId_CostColumn) = value
            End Set
        End Property
        
        Public Property supp_Verified() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_VerifiedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_VerifiedColumn) = value
            End Set
        End Property
        
        Public Property supp_pretence_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_pretence_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_pretence_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_Detailed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_DetailedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_DetailedColumn) = value
            End Set
        End Property
        
        Public Property supp_VAT_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_VAT_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_VAT_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_NetPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_NetPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_NetPriceColumn) = value
            End Set
        End Property
        
        Public Property supp_VATPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_VATPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_VATPriceColumn) = value
            End Set
        End Property
        
        Public Property supp_PremiumPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_PremiumPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_PremiumPriceColumn) = value
            End Set
        End Property
        
        Public Property supp_confirmed_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_confirmed_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_confirmed_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property supp_ConfirmedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_ConfirmedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_ConfirmedDateColumn) = value
            End Set
        End Property
        
        Public Function Issupp_supptype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_supptype_UniIdColumn)
        End Function
        
        Public Sub Setsupp_supptype_UniIdNull()
            Me(Me.tableistSupplier.supp_supptype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_paymode_UniIdColumn)
        End Function
        
        Public Sub Setsupp_paymode_UniIdNull()
            Me(Me.tableistSupplier.supp_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_curr_UniIdColumn)
        End Function
        
        Public Sub Setsupp_curr_UniIdNull()
            Me(Me.tableistSupplier.supp_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_office_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_office_UniIdColumn)
        End Function
        
        Public Sub Setsupp_office_UniIdNull()
            Me(Me.tableistSupplier.supp_office_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_user_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_user_UniIdColumn)
        End Function
        
        Public Sub Setsupp_user_UniIdNull()
            Me(Me.tableistSupplier.supp_user_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_client_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_client_UniIdColumn)
        End Function
        
        Public Sub Setsupp_client_UniIdNull()
            Me(Me.tableistSupplier.supp_client_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_res_TechIdColumn)
        End Function
        
        Public Sub Setsupp_res_TechIdNull()
            Me(Me.tableistSupplier.supp_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_supp_UniId_StornoNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_supp_UniId_StornoColumn)
        End Function
        
        Public Sub Setsupp_supp_UniId_StornoNull()
            Me(Me.tableistSupplier.supp_supp_UniId_StornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_NumberColumn)
        End Function
        
        Public Sub Setsupp_NumberNull()
            Me(Me.tableistSupplier.supp_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_OriginalNumberNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_OriginalNumberColumn)
        End Function
        
        Public Sub Setsupp_OriginalNumberNull()
            Me(Me.tableistSupplier.supp_OriginalNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_NameNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_NameColumn)
        End Function
        
        Public Sub Setsupp_NameNull()
            Me(Me.tableistSupplier.supp_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_PostCodeColumn)
        End Function
        
        Public Sub Setsupp_PostCodeNull()
            Me(Me.tableistSupplier.supp_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CityNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_CityColumn)
        End Function
        
        Public Sub Setsupp_CityNull()
            Me(Me.tableistSupplier.supp_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_AddressNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_AddressColumn)
        End Function
        
        Public Sub Setsupp_AddressNull()
            Me(Me.tableistSupplier.supp_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_country_UniIdColumn)
        End Function
        
        Public Sub Setsupp_country_UniIdNull()
            Me(Me.tableistSupplier.supp_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_MakeOutDateColumn)
        End Function
        
        Public Sub Setsupp_MakeOutDateNull()
            Me(Me.tableistSupplier.supp_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_OriginalMakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_OriginalMakeOutDateColumn)
        End Function
        
        Public Sub Setsupp_OriginalMakeOutDateNull()
            Me(Me.tableistSupplier.supp_OriginalMakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_FulFilmentDateNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_FulFilmentDateColumn)
        End Function
        
        Public Sub Setsupp_FulFilmentDateNull()
            Me(Me.tableistSupplier.supp_FulFilmentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_DeadlineDateColumn)
        End Function
        
        Public Sub Setsupp_DeadlineDateNull()
            Me(Me.tableistSupplier.supp_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_PaymentDateColumn)
        End Function
        
        Public Sub Setsupp_PaymentDateNull()
            Me(Me.tableistSupplier.supp_PaymentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_TripDateFromNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_TripDateFromColumn)
        End Function
        
        Public Sub Setsupp_TripDateFromNull()
            Me(Me.tableistSupplier.supp_TripDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_TripDateToNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_TripDateToColumn)
        End Function
        
        Public Sub Setsupp_TripDateToNull()
            Me(Me.tableistSupplier.supp_TripDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PriceNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_PriceColumn)
        End Function
        
        Public Sub Setsupp_PriceNull()
            Me(Me.tableistSupplier.supp_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_PriceHUFColumn)
        End Function
        
        Public Sub Setsupp_PriceHUFNull()
            Me(Me.tableistSupplier.supp_PriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CurrRateFulFillNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_CurrRateFulFillColumn)
        End Function
        
        Public Sub Setsupp_CurrRateFulFillNull()
            Me(Me.tableistSupplier.supp_CurrRateFulFillColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CurrRatePaymentNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_CurrRatePaymentColumn)
        End Function
        
        Public Sub Setsupp_CurrRatePaymentNull()
            Me(Me.tableistSupplier.supp_CurrRatePaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CommentHeaderNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_CommentHeaderColumn)
        End Function
        
        Public Sub Setsupp_CommentHeaderNull()
            Me(Me.tableistSupplier.supp_CommentHeaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_OriginalInvoicePdfFileNameNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_OriginalInvoicePdfFileNameColumn)
        End Function
        
        Public Sub Setsupp_OriginalInvoicePdfFileNameNull()
            Me(Me.tableistSupplier.supp_OriginalInvoicePdfFileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PackageNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_PackageColumn)
        End Function
        
        Public Sub Setsupp_PackageNull()
            Me(Me.tableistSupplier.supp_PackageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableistSupplier.supp_StornoDateColumn)
        End Function
        
        Public Sub Setsupp_StornoDateNull()
            Me(Me.tableistSupplier.supp_StornoDateColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
