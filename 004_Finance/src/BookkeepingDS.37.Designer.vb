Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_InvoiceRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvBookkeeping_Invoice As isvBookkeeping_InvoiceDataTable
        
        Public Property inv_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_NumberColumn) = value
            End Set
        End Property
        
        Public Property inv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_NameColumn) = value
            End Set
        End Property
        
        Public Property inv_client_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_client_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_client_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_ContractPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_ContractPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_ContractPriceColumn) = value
            End Set
        End Property
        
        Public Property inv_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_PriceColumn) = value
            End Set
        End Property
        
        Public Property inv_PriceHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_PriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_PriceHUFColumn) = value
            End Set
        End Property
        
        Public Property inv_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_invtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_invtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_invtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_office_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_office_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_office_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property inv_inv_UniId_Storno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_inv_UniId_StornoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_inv_UniId_StornoColumn) = value
            End Set
        End Property
        
        Public Property inv_paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_client_UniId_Agent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_client_UniId_AgentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_client_UniId_AgentColumn) = value
            End Set
        End Property
        
        Public Property inv_inv_UniId_Correction() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_inv_UniId_CorrectionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_inv_UniId_CorrectionColumn) = value
            End Set
        End Property
        
        Public Property inv_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property inv_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_CityColumn) = value
            End Set
        End Property
        
        Public Property inv_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_AddressColumn) = value
            End Set
        End Property
        
        Public Property inv_FulFilmentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_FulFilmentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_FulFilmentDateColumn) = value
            End Set
        End Property
        
        Public Property inv_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_DeadlineDateColumn) = value
            End Set
        End Property
        
        Public Property inv_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property inv_PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_PaymentDateColumn) = value
            End Set
        End Property
        
        Public Property inv_CurrRateFulFill() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_CurrRateFulFillColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_CurrRateFulFillColumn) = value
            End Set
        End Property
        
        Public Property inv_CurrRatePayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_CurrRatePaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_CurrRatePaymentColumn) = value
            End Set
        End Property
        
        Public Property inv_CommentHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_CommentHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_CommentHeaderColumn) = value
            End Set
        End Property
        
        Public Property inv_CommentFooter() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_CommentFooterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_CommentFooterColumn) = value
            End Set
        End Property
        
        Public Property inv_Package() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_PackageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_PackageColumn) = value
            End Set
        End Property
        
        Public Property inv_StornoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_StornoDateColumn) = value
            End Set
        End Property
        
        Public Property inv_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_DeliveredColumn) = value
            End Set
        End Property
        
        Public Property inv_DeliveredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_DeliveredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_DeliveredDateColumn) = value
            End Set
        End Property
        
        Public Property inv_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property inv_ReservationNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_ReservationNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_ReservationNumberColumn) = value
            End Set
        End Property
        
        Public Property inv_CreditedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_CreditedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_CreditedDateColumn) = value
            End Set
        End Property
        
        Public Property inv_VATDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_VATDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_VATDateColumn) = value
            End Set
        End Property
        
        Public Property inv_VATClosed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.inv_VATClosedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.inv_VATClosedColumn) = value
            End Set
        End Property
        
        Public Property realserv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.realserv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.realserv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property realserv_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.realserv_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.realserv_TechIdColumn) = value
            End Set
        End Property
        
        Public Property realserv_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.realserv_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.realserv_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property realserv_pretence_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.realserv_pretence_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.realserv_pretence_TechIdColumn) = value
            End Set
        End Property
        
        Public Property realserv_vat_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.realserv_vat_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.realserv_vat_TechIdColumn) = value
            End Set
        End Property
        
        Public Property realserv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.realserv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.realserv_NameColumn) = value
            End Set
        End Property
        
        Public Property realserv_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.realserv_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.realserv_CodeColumn) = value
            End Set
        End Property
        
        Public Property realserv_Sign() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.realserv_SignColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.realserv_SignColumn) = value
            End Set
        End Property
        
        Public Property realserv_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.realserv_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.realserv_ActiveColumn) = value
            End Set
        End Property
        
        Public Property realserv_CenterView() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Invoice.realserv_CenterViewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Invoice.realserv_CenterViewColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
