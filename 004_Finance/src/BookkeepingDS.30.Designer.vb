Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_CashReceiptRow
        Inherits Global.System.Data.DataRow
        
        Public Property res_Child() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_ChildColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_ChildColumn) = value
            End Set
        End Property
        
        Public Property res_Infant() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_InfantColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_InfantColumn) = value
            End Set
        End Property
        
        Public Property res_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_CommentColumn) = value
            End Set
        End Property
        
        Public Property res_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_PriceColumn) = value
            End Set
        End Property
        
        Public Property res_Margin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_MarginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_MarginColumn) = value
            End Set
        End Property
        
        Public Property res_Brokerage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_BrokerageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_BrokerageColumn) = value
            End Set
        End Property
        
        Public Property res_Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_DiscountColumn) = value
            End Set
        End Property
        
        Public Property res_ContractPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_ContractPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_ContractPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_VoucherPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_VoucherPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_VoucherPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_OrderFormPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_OrderFormPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_OrderFormPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_TravCondPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_TravCondPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_TravCondPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_TravelTicketPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_TravelTicketPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_TravelTicketPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_ClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_ClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_ClientNameColumn) = value
            End Set
        End Property
        
        Public Property res_ClientPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_ClientPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_ClientPostCodeColumn) = value
            End Set
        End Property
        
        Public Property res_ClientCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_ClientCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_ClientCityColumn) = value
            End Set
        End Property
        
        Public Property res_ClientAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_ClientAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_ClientAddressColumn) = value
            End Set
        End Property
        
        Public Property res_ClientCountry_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_ClientCountry_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_ClientCountry_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_ClientPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_ClientPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_ClientPhoneColumn) = value
            End Set
        End Property
        
        Public Property res_ClientMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_ClientMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_ClientMobileColumn) = value
            End Set
        End Property
        
        Public Property res_ClientFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_ClientFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_ClientFaxColumn) = value
            End Set
        End Property
        
        Public Property res_ClientMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_ClientMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_ClientMailColumn) = value
            End Set
        End Property
        
        Public Property res_Program() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_ProgramColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_ProgramColumn) = value
            End Set
        End Property
        
        Public Property res_ConfirmationPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_ConfirmationPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_ConfirmationPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_SubNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_SubNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_SubNumberColumn) = value
            End Set
        End Property
        
        Public Property res_admin_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_admin_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_admin_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_orgstatus_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_orgstatus_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_orgstatus_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_Several() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_SeveralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_SeveralColumn) = value
            End Set
        End Property
        
        Public Property res_Accomodation() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_AccomodationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_AccomodationColumn) = value
            End Set
        End Property
        
        Public Property res_ResellerAgent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_ResellerAgentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_ResellerAgentColumn) = value
            End Set
        End Property
        
        Public Property res_ResellerConsignee() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_ResellerConsigneeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_ResellerConsigneeColumn) = value
            End Set
        End Property
        
        Public Property res_media_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_media_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_media_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_StornoInsurance() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_StornoInsuranceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_StornoInsuranceColumn) = value
            End Set
        End Property
        
        Public Property res_OnlyTransport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_OnlyTransportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_OnlyTransportColumn) = value
            End Set
        End Property
        
        Public Property res_StornoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.res_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.res_StornoDateColumn) = value
            End Set
        End Property
        
        Public Property realserv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.realserv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.realserv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property realserv_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.realserv_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.realserv_TechIdColumn) = value
            End Set
        End Property
        
        Public Property realserv_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.realserv_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.realserv_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property realserv_pretence_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.realserv_pretence_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.realserv_pretence_TechIdColumn) = value
            End Set
        End Property
        
        Public Property realserv_vat_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.realserv_vat_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.realserv_vat_TechIdColumn) = value
            End Set
        End Property
        
        Public Property realserv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.realserv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.realserv_NameColumn) = value
            End Set
        End Property
        
        Public Property realserv_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.realserv_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.realserv_CodeColumn) = value
            End Set
        End Property
        
        Public Property realserv_Sign() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.realserv_SignColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.realserv_SignColumn) = value
            End Set
        End Property
        
        Public Property realserv_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.realserv_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.realserv_ActiveColumn) = value
            End Set
        End Property
        
        Public Property realserv_CenterView() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.realserv_CenterViewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.realserv_CenterViewColumn) = value
            End Set
        End Property
        
        Public Property realserv_Margin() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_CashReceipt.realserv_MarginColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_CashReceipt.realserv_MarginColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
