Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istReservationRow
        Inherits Global.System.Data.DataRow
        
        Public Property res_Brokerage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_BrokerageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_BrokerageColumn) = value
            End Set
        End Property
        
        Public Property res_Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_DiscountColumn) = value
            End Set
        End Property
        
        Public Property res_ContractPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ContractPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_ContractPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_VoucherPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_VoucherPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_VoucherPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_OrderFormPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_OrderFormPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_OrderFormPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_TravCondPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_TravCondPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_TravCondPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_TravelTicketPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_TravelTicketPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_TravelTicketPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_ClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_ClientNameColumn) = value
            End Set
        End Property
        
        Public Property res_ClientPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ClientPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_ClientPostCodeColumn) = value
            End Set
        End Property
        
        Public Property res_ClientCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ClientCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_ClientCityColumn) = value
            End Set
        End Property
        
        Public Property res_ClientAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ClientAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_ClientAddressColumn) = value
            End Set
        End Property
        
        Public Property res_ClientCountry_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ClientCountry_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_ClientCountry_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_ClientPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ClientPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_ClientPhoneColumn) = value
            End Set
        End Property
        
        Public Property res_ClientMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ClientMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_ClientMobileColumn) = value
            End Set
        End Property
        
        Public Property res_ClientFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ClientFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_ClientFaxColumn) = value
            End Set
        End Property
        
        Public Property res_ClientMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ClientMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_ClientMailColumn) = value
            End Set
        End Property
        
        Public Property res_Program() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ProgramColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_ProgramColumn) = value
            End Set
        End Property
        
        Public Property res_ConfirmationPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ConfirmationPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_ConfirmationPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_SubNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_SubNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_SubNumberColumn) = value
            End Set
        End Property
        
        Public Property res_admin_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_admin_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_admin_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_orgstatus_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_orgstatus_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_orgstatus_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_Several() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_SeveralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_SeveralColumn) = value
            End Set
        End Property
        
        Public Property res_Accomodation() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_AccomodationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_AccomodationColumn) = value
            End Set
        End Property
        
        Public Property res_ResellerAgent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ResellerAgentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_ResellerAgentColumn) = value
            End Set
        End Property
        
        Public Property res_ResellerConsignee() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_ResellerConsigneeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_ResellerConsigneeColumn) = value
            End Set
        End Property
        
        Public Property res_media_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_media_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_media_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_StornoInsurance() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_StornoInsuranceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_StornoInsuranceColumn) = value
            End Set
        End Property
        
        Public Property res_OnlyTransport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservation.res_OnlyTransportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservation.res_OnlyTransportColumn) = value
            End Set
        End Property
        
        Public Function Isres_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_TechIdColumn)
        End Function
        
        Public Sub Setres_TechIdNull()
            Me(Me.tableistReservation.res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_SysActiveColumn)
        End Function
        
        Public Sub Setres_SysActiveNull()
            Me(Me.tableistReservation.res_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechId_TourOperatorNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_client_TechId_TourOperatorColumn)
        End Function
        
        Public Sub Setres_client_TechId_TourOperatorNull()
            Me(Me.tableistReservation.res_client_TechId_TourOperatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechId_SalesNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_client_TechId_SalesColumn)
        End Function
        
        Public Sub Setres_client_TechId_SalesNull()
            Me(Me.tableistReservation.res_client_TechId_SalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_user_TechIdColumn)
        End Function
        
        Public Sub Setres_user_TechIdNull()
            Me(Me.tableistReservation.res_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_office_TechIdColumn)
        End Function
        
        Public Sub Setres_office_TechIdNull()
            Me(Me.tableistReservation.res_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_curr_UniIdColumn)
        End Function
        
        Public Sub Setres_curr_UniIdNull()
            Me(Me.tableistReservation.res_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_client_TechIdColumn)
        End Function
        
        Public Sub Setres_client_TechIdNull()
            Me(Me.tableistReservation.res_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_resstat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_resstat_UniIdColumn)
        End Function
        
        Public Sub Setres_resstat_UniIdNull()
            Me(Me.tableistReservation.res_resstat_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_restype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_restype_UniIdColumn)
        End Function
        
        Public Sub Setres_restype_UniIdNull()
            Me(Me.tableistReservation.res_restype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_program_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_program_UniIdColumn)
        End Function
        
        Public Sub Setres_program_UniIdNull()
            Me(Me.tableistReservation.res_program_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_catalog_UniIdColumn)
        End Function
        
        Public Sub Setres_catalog_UniIdNull()
            Me(Me.tableistReservation.res_catalog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_transtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_transtype_UniIdColumn)
        End Function
        
        Public Sub Setres_transtype_UniIdNull()
            Me(Me.tableistReservation.res_transtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_NumberColumn)
        End Function
        
        Public Sub Setres_NumberNull()
            Me(Me.tableistReservation.res_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_NumberSalesNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_NumberSalesColumn)
        End Function
        
        Public Sub Setres_NumberSalesNull()
            Me(Me.tableistReservation.res_NumberSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_PositionNumberColumn)
        End Function
        
        Public Sub Setres_PositionNumberNull()
            Me(Me.tableistReservation.res_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_DateFromColumn)
        End Function
        
        Public Sub Setres_DateFromNull()
            Me(Me.tableistReservation.res_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DateToNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_DateToColumn)
        End Function
        
        Public Sub Setres_DateToNull()
            Me(Me.tableistReservation.res_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_BookingDateNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_BookingDateColumn)
        End Function
        
        Public Sub Setres_BookingDateNull()
            Me(Me.tableistReservation.res_BookingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ConditionalDateNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ConditionalDateColumn)
        End Function
        
        Public Sub Setres_ConditionalDateNull()
            Me(Me.tableistReservation.res_ConditionalDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_DeadlineDateColumn)
        End Function
        
        Public Sub Setres_DeadlineDateNull()
            Me(Me.tableistReservation.res_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_AdultNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_AdultColumn)
        End Function
        
        Public Sub Setres_AdultNull()
            Me(Me.tableistReservation.res_AdultColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ChildNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ChildColumn)
        End Function
        
        Public Sub Setres_ChildNull()
            Me(Me.tableistReservation.res_ChildColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_InfantNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_InfantColumn)
        End Function
        
        Public Sub Setres_InfantNull()
            Me(Me.tableistReservation.res_InfantColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_CommentNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_CommentColumn)
        End Function
        
        Public Sub Setres_CommentNull()
            Me(Me.tableistReservation.res_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_PriceNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_PriceColumn)
        End Function
        
        Public Sub Setres_PriceNull()
            Me(Me.tableistReservation.res_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_MarginNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_MarginColumn)
        End Function
        
        Public Sub Setres_MarginNull()
            Me(Me.tableistReservation.res_MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_BrokerageColumn)
        End Function
        
        Public Sub Setres_BrokerageNull()
            Me(Me.tableistReservation.res_BrokerageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_DiscountColumn)
        End Function
        
        Public Sub Setres_DiscountNull()
            Me(Me.tableistReservation.res_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ContractPrintedNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ContractPrintedColumn)
        End Function
        
        Public Sub Setres_ContractPrintedNull()
            Me(Me.tableistReservation.res_ContractPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_VoucherPrintedNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_VoucherPrintedColumn)
        End Function
        
        Public Sub Setres_VoucherPrintedNull()
            Me(Me.tableistReservation.res_VoucherPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_OrderFormPrintedNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_OrderFormPrintedColumn)
        End Function
        
        Public Sub Setres_OrderFormPrintedNull()
            Me(Me.tableistReservation.res_OrderFormPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravCondPrintedNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_TravCondPrintedColumn)
        End Function
        
        Public Sub Setres_TravCondPrintedNull()
            Me(Me.tableistReservation.res_TravCondPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_TravelTicketPrintedNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_TravelTicketPrintedColumn)
        End Function
        
        Public Sub Setres_TravelTicketPrintedNull()
            Me(Me.tableistReservation.res_TravelTicketPrintedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientNameNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientNameColumn)
        End Function
        
        Public Sub Setres_ClientNameNull()
            Me(Me.tableistReservation.res_ClientNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientPostCodeColumn)
        End Function
        
        Public Sub Setres_ClientPostCodeNull()
            Me(Me.tableistReservation.res_ClientPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientCityNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientCityColumn)
        End Function
        
        Public Sub Setres_ClientCityNull()
            Me(Me.tableistReservation.res_ClientCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientAddressNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientAddressColumn)
        End Function
        
        Public Sub Setres_ClientAddressNull()
            Me(Me.tableistReservation.res_ClientAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientCountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientCountry_UniIdColumn)
        End Function
        
        Public Sub Setres_ClientCountry_UniIdNull()
            Me(Me.tableistReservation.res_ClientCountry_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientPhoneNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientPhoneColumn)
        End Function
        
        Public Sub Setres_ClientPhoneNull()
            Me(Me.tableistReservation.res_ClientPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_ClientMobileNull() As Boolean
            Return Me.IsNull(Me.tableistReservation.res_ClientMobileColumn)
        End Function
        
        Public Sub Setres_ClientMobileNull()
            Me(Me.tableistReservation.res_ClientMobileColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
