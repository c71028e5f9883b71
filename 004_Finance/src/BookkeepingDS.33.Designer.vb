Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_CashReceiptRow
        Inherits Global.System.Data.DataRow
        
        Public Property inv_inv_UniId_Advance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_inv_UniId_AdvanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_inv_UniId_AdvanceColumn) = value
            End Set
        End Property
        
        Public Property inv_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_NumberColumn) = value
            End Set
        End Property
        
        Public Property inv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_NameColumn) = value
            End Set
        End Property
        
        Public Property inv_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property inv_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_CityColumn) = value
            End Set
        End Property
        
        Public Property inv_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_AddressColumn) = value
            End Set
        End Property
        
        Public Property inv_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property inv_FulFilmentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_FulFilmentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_FulFilmentDateColumn) = value
            End Set
        End Property
        
        Public Property inv_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_DeadlineDateColumn) = value
            End Set
        End Property
        
        Public Property inv_PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_PaymentDateColumn) = value
            End Set
        End Property
        
        Public Property inv_TripDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_TripDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_TripDateFromColumn) = value
            End Set
        End Property
        
        Public Property inv_TripDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_TripDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_TripDateToColumn) = value
            End Set
        End Property
        
        Public Property inv_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_PriceColumn) = value
            End Set
        End Property
        
        Public Property inv_PriceHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_PriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_PriceHUFColumn) = value
            End Set
        End Property
        
        Public Property inv_CurrRateFulFill() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_CurrRateFulFillColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_CurrRateFulFillColumn) = value
            End Set
        End Property
        
        Public Property inv_CurrRatePayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_CurrRatePaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_CurrRatePaymentColumn) = value
            End Set
        End Property
        
        Public Property inv_CommentHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_CommentHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_CommentHeaderColumn) = value
            End Set
        End Property
        
        Public Property inv_CommentFooter() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_CommentFooterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_CommentFooterColumn) = value
            End Set
        End Property
        
        Public Property inv_Printed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_PrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_PrintedColumn) = value
            End Set
        End Property
        
        Public Property inv_PrintCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_PrintCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_PrintCountColumn) = value
            End Set
        End Property
        
        Public Property inv_Package() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_PackageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_PackageColumn) = value
            End Set
        End Property
        
        Public Property inv_StornoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_StornoDateColumn) = value
            End Set
        End Property
        
        Public Property inv_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_DeliveredColumn) = value
            End Set
        End Property
        
        Public Property inv_DeliveredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_DeliveredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_DeliveredDateColumn) = value
            End Set
        End Property
        
        Public Property inv_ContractPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_ContractPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_ContractPriceColumn) = value
            End Set
        End Property
        
        Public Property inv_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property inv_Generated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_GeneratedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_GeneratedColumn) = value
            End Set
        End Property
        
        Public Property inv_ReportFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_ReportFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_ReportFileColumn) = value
            End Set
        End Property
        
        Public Property inv_Premium() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_PremiumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_PremiumColumn) = value
            End Set
        End Property
        
        Public Property inv_lang_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_lang_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_lang_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_client_UniId_Agent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_client_UniId_AgentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_client_UniId_AgentColumn) = value
            End Set
        End Property
        
        Public Property inv_VATClosed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_VATClosedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_VATClosedColumn) = value
            End Set
        End Property
        
        Public Property inv_VATDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_VATDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_VATDateColumn) = value
            End Set
        End Property
        
        Public Property inv_ReservationNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_ReservationNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_ReservationNumberColumn) = value
            End Set
        End Property
        
        Public Property inv_PremiumInvoiceReceived() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_PremiumInvoiceReceivedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_PremiumInvoiceReceivedColumn) = value
            End Set
        End Property
        
        Public Property inv_Report() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_ReportColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_ReportColumn) = value
            End Set
        End Property
        
        Public Property inv_ts() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_tsColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_tsColumn) = value
            End Set
        End Property
        
        Public Property inv_AdvanceSum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_AdvanceSumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_AdvanceSumColumn) = value
            End Set
        End Property
        
        Public Property inv_Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_DiscountColumn) = value
            End Set
        End Property
        
        Public Property inv_Exported() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_ExportedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_ExportedColumn) = value
            End Set
        End Property
        
        Public Property inv_bankacc_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_bankacc_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_bankacc_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_Penalty() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_PenaltyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_PenaltyColumn) = value
            End Set
        End Property
        
        Public Property inv_CreditedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.inv_CreditedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.inv_CreditedDateColumn) = value
            End Set
        End Property
        
        Public Property insinv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.insinv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.insinv_UniIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
