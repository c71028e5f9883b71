Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvPassengerEmailsRow
        Inherits Global.System.Data.DataRow
        
        Public Property res_client_TechId_Sales() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_client_TechId_SalesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_client_TechId_SalesColumn) = value
            End Set
        End Property
        
        Public Property res_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_resstat_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_resstat_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_resstat_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_restype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_restype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_restype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_program_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_program_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_program_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_catalog_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_catalog_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_catalog_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_transtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_transtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_transtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_media_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_media_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_media_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_NumberColumn) = value
            End Set
        End Property
        
        Public Property res_NumberSales() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_NumberSalesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_NumberSalesColumn) = value
            End Set
        End Property
        
        Public Property res_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property res_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_DateFromColumn) = value
            End Set
        End Property
        
        Public Property res_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_DateToColumn) = value
            End Set
        End Property
        
        Public Property res_BookingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_BookingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_BookingDateColumn) = value
            End Set
        End Property
        
        Public Property res_ConditionalDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_ConditionalDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_ConditionalDateColumn) = value
            End Set
        End Property
        
        Public Property res_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_DeadlineDateColumn) = value
            End Set
        End Property
        
        Public Property res_Adult() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_AdultColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_AdultColumn) = value
            End Set
        End Property
        
        Public Property res_Child() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_ChildColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_ChildColumn) = value
            End Set
        End Property
        
        Public Property res_Infant() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_InfantColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_InfantColumn) = value
            End Set
        End Property
        
        Public Property res_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_CommentColumn) = value
            End Set
        End Property
        
        Public Property res_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_PriceColumn) = value
            End Set
        End Property
        
        Public Property res_Margin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_MarginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_MarginColumn) = value
            End Set
        End Property
        
        Public Property res_Brokerage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_BrokerageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_BrokerageColumn) = value
            End Set
        End Property
        
        Public Property res_Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_DiscountColumn) = value
            End Set
        End Property
        
        Public Property res_ContractPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_ContractPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_ContractPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_VoucherPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_VoucherPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_VoucherPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_OrderFormPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_OrderFormPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_OrderFormPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_TravCondPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_TravCondPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_TravCondPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_TravelTicketPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_TravelTicketPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_TravelTicketPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_ClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_ClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_ClientNameColumn) = value
            End Set
        End Property
        
        Public Property res_ClientPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_ClientPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_ClientPostCodeColumn) = value
            End Set
        End Property
        
        Public Property res_ClientCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_ClientCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_ClientCityColumn) = value
            End Set
        End Property
        
        Public Property res_ClientAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_ClientAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_ClientAddressColumn) = value
            End Set
        End Property
        
        Public Property res_ClientCountry_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_ClientCountry_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_ClientCountry_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_ClientPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_ClientPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_ClientPhoneColumn) = value
            End Set
        End Property
        
        Public Property res_ClientMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_ClientMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_ClientMobileColumn) = value
            End Set
        End Property
        
        Public Property res_ClientFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_ClientFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_ClientFaxColumn) = value
            End Set
        End Property
        
        Public Property res_ClientMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_ClientMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_ClientMailColumn) = value
            End Set
        End Property
        
        Public Property res_Program() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_ProgramColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_ProgramColumn) = value
            End Set
        End Property
        
        Public Property res_ConfirmationPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_ConfirmationPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_ConfirmationPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_SubNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_SubNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_SubNumberColumn) = value
            End Set
        End Property
        
        Public Property res_admin_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_admin_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_admin_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_orgstatus_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_orgstatus_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_orgstatus_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_Several() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_SeveralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_SeveralColumn) = value
            End Set
        End Property
        
        Public Property res_Accomodation() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerEmails.res_AccomodationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerEmails.res_AccomodationColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
