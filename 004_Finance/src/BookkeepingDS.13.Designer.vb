Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_InvoiceCreditedRow
        Inherits Global.System.Data.DataRow
        
        Public Property inv_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_DeadlineDateColumn) = value
            End Set
        End Property
        
        Public Property inv_PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PaymentDateColumn) = value
            End Set
        End Property
        
        Public Property inv_TripDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_TripDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_TripDateFromColumn) = value
            End Set
        End Property
        
        Public Property inv_TripDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_TripDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_TripDateToColumn) = value
            End Set
        End Property
        
        Public Property inv_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PriceColumn) = value
            End Set
        End Property
        
        Public Property inv_PriceHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PriceHUFColumn) = value
            End Set
        End Property
        
        Public Property inv_CurrRateFulFill() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_CurrRateFulFillColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_CurrRateFulFillColumn) = value
            End Set
        End Property
        
        Public Property inv_CurrRatePayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_CurrRatePaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_CurrRatePaymentColumn) = value
            End Set
        End Property
        
        Public Property inv_CommentHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_CommentHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_CommentHeaderColumn) = value
            End Set
        End Property
        
        Public Property inv_CommentFooter() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_CommentFooterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_CommentFooterColumn) = value
            End Set
        End Property
        
        Public Property inv_Printed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PrintedColumn) = value
            End Set
        End Property
        
        Public Property inv_PrintCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PrintCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PrintCountColumn) = value
            End Set
        End Property
        
        Public Property inv_Package() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PackageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PackageColumn) = value
            End Set
        End Property
        
        Public Property inv_StornoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_StornoDateColumn) = value
            End Set
        End Property
        
        Public Property inv_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_DeliveredColumn) = value
            End Set
        End Property
        
        Public Property inv_DeliveredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_DeliveredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_DeliveredDateColumn) = value
            End Set
        End Property
        
        Public Property inv_ContractPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_ContractPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_ContractPriceColumn) = value
            End Set
        End Property
        
        Public Property inv_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property inv_Generated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_GeneratedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_GeneratedColumn) = value
            End Set
        End Property
        
        Public Property inv_ReportFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_ReportFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_ReportFileColumn) = value
            End Set
        End Property
        
        Public Property inv_Premium() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PremiumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PremiumColumn) = value
            End Set
        End Property
        
        Public Property inv_lang_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_lang_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_lang_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_client_UniId_Agent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_client_UniId_AgentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_client_UniId_AgentColumn) = value
            End Set
        End Property
        
        Public Property inv_VATClosed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_VATClosedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_VATClosedColumn) = value
            End Set
        End Property
        
        Public Property inv_VATDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_VATDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_VATDateColumn) = value
            End Set
        End Property
        
        Public Property inv_ReservationNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_ReservationNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_ReservationNumberColumn) = value
            End Set
        End Property
        
        Public Property inv_PremiumInvoiceReceived() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PremiumInvoiceReceivedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PremiumInvoiceReceivedColumn) = value
            End Set
        End Property
        
        Public Property inv_Report() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_ReportColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_ReportColumn) = value
            End Set
        End Property
        
        Public Property inv_ts() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_tsColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_tsColumn) = value
            End Set
        End Property
        
        Public Property inv_AdvanceSum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_AdvanceSumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_AdvanceSumColumn) = value
            End Set
        End Property
        
        Public Property inv_Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_DiscountColumn) = value
            End Set
        End Property
        
        Public Property inv_Exported() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_ExportedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_ExportedColumn) = value
            End Set
        End Property
        
        Public Property inv_bankacc_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_bankacc_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_bankacc_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_Penalty() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PenaltyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_PenaltyColumn) = value
            End Set
        End Property
        
        Public Property inv_CreditedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.inv_CreditedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.inv_CreditedDateColumn) = value
            End Set
        End Property
        
        Public Property invdet_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_UniIdColumn) = value
            End Set
        End Property
        
        Public Property invdet_inv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_inv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_inv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property invdet_stock_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_stock_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_stock_UniIdColumn) = value
            End Set
        End Property
        
        Public Property invdet_realserv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_realserv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_realserv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property invdet_vat_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_vat_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_vat_UniIdColumn) = value
            End Set
        End Property
        
        Public Property invdet_Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_AmountColumn) = value
            End Set
        End Property
        
        Public Property invdet_NetPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_NetPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_NetPriceColumn) = value
            End Set
        End Property
        
        Public Property invdet_NetPriceHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_NetPriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_NetPriceHUFColumn) = value
            End Set
        End Property
        
        Public Property invdet_GrossPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_GrossPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.invdet_GrossPriceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
