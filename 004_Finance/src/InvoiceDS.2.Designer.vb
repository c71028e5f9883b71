Option Strict Off
Option Explicit On

Partial Public Class InvoiceDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istInvoiceRow
        Inherits Global.System.Data.DataRow
        
        Public Property inv_CurrRateFulFill() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_CurrRateFulFillColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_CurrRateFulFillColumn) = value
            End Set
        End Property
        
        Public Property inv_CurrRatePayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_CurrRatePaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_CurrRatePaymentColumn) = value
            End Set
        End Property
        
        Public Property inv_CommentHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_CommentHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_CommentHeaderColumn) = value
            End Set
        End Property
        
        Public Property inv_CommentFooter() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_CommentFooterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_CommentFooterColumn) = value
            End Set
        End Property
        
        Public Property inv_Printed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_PrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_PrintedColumn) = value
            End Set
        End Property
        
        Public Property inv_PrintCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_PrintCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_PrintCountColumn) = value
            End Set
        End Property
        
        Public Property inv_Package() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_PackageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_PackageColumn) = value
            End Set
        End Property
        
        Public Property inv_StornoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_StornoDateColumn) = value
            End Set
        End Property
        
        Public Property inv_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_DeliveredColumn) = value
            End Set
        End Property
        
        Public Property inv_DeliveredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_DeliveredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_DeliveredDateColumn) = value
            End Set
        End Property
        
        Public Property inv_ContractPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_ContractPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_ContractPriceColumn) = value
            End Set
        End Property
        
        Public Property inv_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property inv_Generated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_GeneratedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_GeneratedColumn) = value
            End Set
        End Property
        
        Public Property inv_ReportFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_ReportFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_ReportFileColumn) = value
            End Set
        End Property
        
        Public Property inv_Premium() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_PremiumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_PremiumColumn) = value
            End Set
        End Property
        
        Public Property inv_lang_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_lang_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_lang_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_client_UniId_Agent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_client_UniId_AgentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_client_UniId_AgentColumn) = value
            End Set
        End Property
        
        Public Property inv_VATClosed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_VATClosedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_VATClosedColumn) = value
            End Set
        End Property
        
        Public Property inv_ReservationNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_ReservationNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_ReservationNumberColumn) = value
            End Set
        End Property
        
        Public Property inv_PremiumInvoiceReceived() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_PremiumInvoiceReceivedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_PremiumInvoiceReceivedColumn) = value
            End Set
        End Property
        
        Public Property ClientAgentName() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.ClientAgentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.ClientAgentNameColumn) = value
            End Set
        End Property
        
        Public Property inv_VATDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_VATDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_VATDateColumn) = value
            End Set
        End Property
        
        Public Property inv_Ts() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_TsColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_TsColumn) = value
            End Set
        End Property
        
        Public Property KiallitoNeve() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.KiallitoNeveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.KiallitoNeveColumn) = value
            End Set
        End Property
        
        Public Property inv_AdvanceSum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_AdvanceSumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_AdvanceSumColumn) = value
            End Set
        End Property
        
        Public Property inv_Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_DiscountColumn) = value
            End Set
        End Property
        
        Public Property inv_Exported() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_ExportedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_ExportedColumn) = value
            End Set
        End Property
        
        Public Property inv_bankacc_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_bankacc_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_bankacc_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_Penalty() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_PenaltyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_PenaltyColumn) = value
            End Set
        End Property
        
        Public Property inv_GrossMargin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_GrossMarginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_GrossMarginColumn) = value
            End Set
        End Property
        
        Public Function Isinv_invtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_invtype_UniIdColumn)
        End Function
        
        Public Sub Setinv_invtype_UniIdNull()
            Me(Me.tableistInvoice.inv_invtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_paymode_UniIdColumn)
        End Function
        
        Public Sub Setinv_paymode_UniIdNull()
            Me(Me.tableistInvoice.inv_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_curr_UniIdColumn)
        End Function
        
        Public Sub Setinv_curr_UniIdNull()
            Me(Me.tableistInvoice.inv_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_office_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_office_UniIdColumn)
        End Function
        
        Public Sub Setinv_office_UniIdNull()
            Me(Me.tableistInvoice.inv_office_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_user_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_user_UniIdColumn)
        End Function
        
        Public Sub Setinv_user_UniIdNull()
            Me(Me.tableistInvoice.inv_user_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_client_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_client_UniIdColumn)
        End Function
        
        Public Sub Setinv_client_UniIdNull()
            Me(Me.tableistInvoice.inv_client_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_res_TechIdColumn)
        End Function
        
        Public Sub Setinv_res_TechIdNull()
            Me(Me.tableistInvoice.inv_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_inv_UniId_StornoNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_inv_UniId_StornoColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_StornoNull()
            Me(Me.tableistInvoice.inv_inv_UniId_StornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_inv_UniId_CorrectionNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_inv_UniId_CorrectionColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_CorrectionNull()
            Me(Me.tableistInvoice.inv_inv_UniId_CorrectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_country_UniIdColumn)
        End Function
        
        Public Sub Setinv_country_UniIdNull()
            Me(Me.tableistInvoice.inv_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_NumberColumn)
        End Function
        
        Public Sub Setinv_NumberNull()
            Me(Me.tableistInvoice.inv_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_NameNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_NameColumn)
        End Function
        
        Public Sub Setinv_NameNull()
            Me(Me.tableistInvoice.inv_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_PostCodeColumn)
        End Function
        
        Public Sub Setinv_PostCodeNull()
            Me(Me.tableistInvoice.inv_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CityNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_CityColumn)
        End Function
        
        Public Sub Setinv_CityNull()
            Me(Me.tableistInvoice.inv_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_AddressNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_AddressColumn)
        End Function
        
        Public Sub Setinv_AddressNull()
            Me(Me.tableistInvoice.inv_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_MakeOutDateColumn)
        End Function
        
        Public Sub Setinv_MakeOutDateNull()
            Me(Me.tableistInvoice.inv_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_FulFilmentDateNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_FulFilmentDateColumn)
        End Function
        
        Public Sub Setinv_FulFilmentDateNull()
            Me(Me.tableistInvoice.inv_FulFilmentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_DeadlineDateColumn)
        End Function
        
        Public Sub Setinv_DeadlineDateNull()
            Me(Me.tableistInvoice.inv_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_PaymentDateColumn)
        End Function
        
        Public Sub Setinv_PaymentDateNull()
            Me(Me.tableistInvoice.inv_PaymentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_TripDateFromNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_TripDateFromColumn)
        End Function
        
        Public Sub Setinv_TripDateFromNull()
            Me(Me.tableistInvoice.inv_TripDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_TripDateToNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_TripDateToColumn)
        End Function
        
        Public Sub Setinv_TripDateToNull()
            Me(Me.tableistInvoice.inv_TripDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PriceNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_PriceColumn)
        End Function
        
        Public Sub Setinv_PriceNull()
            Me(Me.tableistInvoice.inv_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_PriceHUFColumn)
        End Function
        
        Public Sub Setinv_PriceHUFNull()
            Me(Me.tableistInvoice.inv_PriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CurrRateFulFillNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_CurrRateFulFillColumn)
        End Function
        
        Public Sub Setinv_CurrRateFulFillNull()
            Me(Me.tableistInvoice.inv_CurrRateFulFillColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CurrRatePaymentNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_CurrRatePaymentColumn)
        End Function
        
        Public Sub Setinv_CurrRatePaymentNull()
            Me(Me.tableistInvoice.inv_CurrRatePaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CommentHeaderNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_CommentHeaderColumn)
        End Function
        
        Public Sub Setinv_CommentHeaderNull()
            Me(Me.tableistInvoice.inv_CommentHeaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CommentFooterNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_CommentFooterColumn)
        End Function
        
        Public Sub Setinv_CommentFooterNull()
            Me(Me.tableistInvoice.inv_CommentFooterColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PrintedNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_PrintedColumn)
        End Function
        
        Public Sub Setinv_PrintedNull()
            Me(Me.tableistInvoice.inv_PrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PrintCountNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_PrintCountColumn)
        End Function
        
        Public Sub Setinv_PrintCountNull()
            Me(Me.tableistInvoice.inv_PrintCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PackageNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_PackageColumn)
        End Function
        
        Public Sub Setinv_PackageNull()
            Me(Me.tableistInvoice.inv_PackageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_StornoDateColumn)
        End Function
        
        Public Sub Setinv_StornoDateNull()
            Me(Me.tableistInvoice.inv_StornoDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_DeliveredColumn)
        End Function
        
        Public Sub Setinv_DeliveredNull()
            Me(Me.tableistInvoice.inv_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeliveredDateNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_DeliveredDateColumn)
        End Function
        
        Public Sub Setinv_DeliveredDateNull()
            Me(Me.tableistInvoice.inv_DeliveredDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_ContractPriceNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_ContractPriceColumn)
        End Function
        
        Public Sub Setinv_ContractPriceNull()
            Me(Me.tableistInvoice.inv_ContractPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_PositionNumberColumn)
        End Function
        
        Public Sub Setinv_PositionNumberNull()
            Me(Me.tableistInvoice.inv_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
