Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvSupplierVATRow
        Inherits Global.System.Data.DataRow
        
        Public Property curr_LongName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.curr_LongNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.curr_LongNameColumn) = value
            End Set
        End Property
        
        Public Property curr_Cent() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.curr_CentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.curr_CentColumn) = value
            End Set
        End Property
        
        Public Property supp_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvSupplierVAT.supp_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_supptype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_supptype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_supptype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_office_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_office_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_office_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_user_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_user_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_user_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_client_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_client_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_client_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property supp_supp_UniId_Storno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_supp_UniId_StornoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_supp_UniId_StornoColumn) = value
            End Set
        End Property
        
        Public Property supp_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_NumberColumn) = value
            End Set
        End Property
        
        Public Property supp_OriginalNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_OriginalNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_OriginalNumberColumn) = value
            End Set
        End Property
        
        Public Property supp_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_NameColumn) = value
            End Set
        End Property
        
        Public Property supp_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property supp_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_CityColumn) = value
            End Set
        End Property
        
        Public Property supp_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_AddressColumn) = value
            End Set
        End Property
        
        Public Property supp_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property supp_OriginalMakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_OriginalMakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_OriginalMakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property supp_FulFilmentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_FulFilmentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_FulFilmentDateColumn) = value
            End Set
        End Property
        
        Public Property supp_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_DeadlineDateColumn) = value
            End Set
        End Property
        
        Public Property supp_PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_PaymentDateColumn) = value
            End Set
        End Property
        
        Public Property supp_TripDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_TripDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_TripDateFromColumn) = value
            End Set
        End Property
        
        Public Property supp_TripDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_TripDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_TripDateToColumn) = value
            End Set
        End Property
        
        Public Property supp_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_PriceColumn) = value
            End Set
        End Property
        
        Public Property supp_PriceHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_PriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_PriceHUFColumn) = value
            End Set
        End Property
        
        Public Property supp_CurrRateFulFill() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_CurrRateFulFillColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_CurrRateFulFillColumn) = value
            End Set
        End Property
        
        Public Property supp_CurrRatePayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_CurrRatePaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_CurrRatePaymentColumn) = value
            End Set
        End Property
        
        Public Property supp_CommentHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_CommentHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_CommentHeaderColumn) = value
            End Set
        End Property
        
        Public Property supp_OriginalInvoicePdfFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_OriginalInvoicePdfFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_OriginalInvoicePdfFileNameColumn) = value
            End Set
        End Property
        
        Public Property supp_Package() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_PackageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_PackageColumn) = value
            End Set
        End Property
        
        Public Property supp_StornoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_StornoDateColumn) = value
            End Set
        End Property
        
        Public Property supp_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_DeliveredColumn) = value
            End Set
        End Property
        
        Public Property supp_DeliveredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_DeliveredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_DeliveredDateColumn) = value
            End Set
        End Property
        
        Public Property supp_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property supp_Generated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_GeneratedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_GeneratedColumn) = value
            End Set
        End Property
        
        Public Property supp_Premium() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_PremiumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_PremiumColumn) = value
            End Set
        End Property
        
        Public Property supp_VATClosed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_VATClosedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_VATClosedColumn) = value
            End Set
        End Property
        
        Public Property supp_VATDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_VATDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_VATDateColumn) = value
            End Set
        End Property
        
        Public Property supp_office_TechId_Cost() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_office_TechId_CostColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_office_TechId_CostColumn) = value
            End Set
        End Property
        
        Public Property supp_Verified() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_VerifiedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_VerifiedColumn) = value
            End Set
        End Property
        
        Public Property supp_pretence_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_pretence_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_pretence_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_Detailed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_DetailedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_DetailedColumn) = value
            End Set
        End Property
        
        Public Property supp_VAT_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_VAT_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_VAT_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_NetPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_NetPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_NetPriceColumn) = value
            End Set
        End Property
        
        Public Property supp_VATPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_VATPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_VATPriceColumn) = value
            End Set
        End Property
        
        Public Property supp_PremiumPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierVAT.supp_PremiumPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierVAT.supp_PremiumPriceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
