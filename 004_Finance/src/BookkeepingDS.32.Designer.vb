Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_CashReceiptRow
        Inherits Global.System.Data.DataRow
        
        Public Property supp_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_PriceColumn) = value
            End Set
        End Property
        
        Public Property supp_PriceHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_PriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_PriceHUFColumn) = value
            End Set
        End Property
        
        Public Property supp_CurrRateFulFill() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_CurrRateFulFillColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_CurrRateFulFillColumn) = value
            End Set
        End Property
        
        Public Property supp_CurrRatePayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_CurrRatePaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_CurrRatePaymentColumn) = value
            End Set
        End Property
        
        Public Property supp_CommentHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_CommentHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_CommentHeaderColumn) = value
            End Set
        End Property
        
        Public Property supp_OriginalInvoicePdfFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_OriginalInvoicePdfFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_OriginalInvoicePdfFileNameColumn) = value
            End Set
        End Property
        
        Public Property supp_Package() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_PackageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_PackageColumn) = value
            End Set
        End Property
        
        Public Property supp_StornoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_StornoDateColumn) = value
            End Set
        End Property
        
        Public Property supp_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_DeliveredColumn) = value
            End Set
        End Property
        
        Public Property supp_DeliveredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_DeliveredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_DeliveredDateColumn) = value
            End Set
        End Property
        
        Public Property supp_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property supp_Generated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_GeneratedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_GeneratedColumn) = value
            End Set
        End Property
        
        Public Property supp_Premium() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_PremiumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_PremiumColumn) = value
            End Set
        End Property
        
        Public Property supp_VATClosed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_VATClosedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_VATClosedColumn) = value
            End Set
        End Property
        
        Public Property supp_VATDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_VATDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_VATDateColumn) = value
            End Set
        End Property
        
        Public Property supp_office_TechId_Cost() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_office_TechId_CostColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_office_TechId_CostColumn) = value
            End Set
        End Property
        
        Public Property supp_Verified() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_VerifiedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_VerifiedColumn) = value
            End Set
        End Property
        
        Public Property supp_pretence_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_pretence_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_pretence_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_Detailed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_DetailedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_DetailedColumn) = value
            End Set
        End Property
        
        Public Property supp_VAT_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_VAT_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_VAT_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_NetPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_NetPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_NetPriceColumn) = value
            End Set
        End Property
        
        Public Property supp_VATPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_VATPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_VATPriceColumn) = value
            End Set
        End Property
        
        Public Property supp_PremiumPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_PremiumPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_PremiumPriceColumn) = value
            End Set
        End Property
        
        Public Property supp_confirmed_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_confirmed_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_confirmed_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property supp_ConfirmedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_ConfirmedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_ConfirmedDateColumn) = value
            End Set
        End Property
        
        Public Property supp_MainPassanger() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_MainPassangerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_MainPassangerColumn) = value
            End Set
        End Property
        
        Public Property supp_ContractPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_ContractPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_ContractPriceColumn) = value
            End Set
        End Property
        
        Public Property supp_CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_CustomerNameColumn) = value
            End Set
        End Property
        
        Public Property supp_CustomerPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_CustomerPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_CustomerPostCodeColumn) = value
            End Set
        End Property
        
        Public Property supp_CustomerCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_CustomerCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_CustomerCityColumn) = value
            End Set
        End Property
        
        Public Property supp_CustomerAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_CustomerAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_CustomerAddressColumn) = value
            End Set
        End Property
        
        Public Property supp_CustomerCountry_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_CustomerCountry_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_CustomerCountry_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_Penalty() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.supp_PenaltyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.supp_PenaltyColumn) = value
            End Set
        End Property
        
        Public Property inv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_invtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_invtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_invtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_office_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_office_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_office_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_center_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_center_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_center_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_user_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_user_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_user_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_client_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_client_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_client_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property inv_inv_UniId_Storno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_inv_UniId_StornoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_inv_UniId_StornoColumn) = value
            End Set
        End Property
        
        Public Property inv_inv_UniId_Correction() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_inv_UniId_CorrectionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_inv_UniId_CorrectionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
