Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvSupplierMediaRow
        Inherits Global.System.Data.DataRow
        
        Public Property res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property res_client_TechId_TourOperator() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_client_TechId_TourOperatorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_client_TechId_TourOperatorColumn) = value
            End Set
        End Property
        
        Public Property res_client_TechId_Sales() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_client_TechId_SalesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_client_TechId_SalesColumn) = value
            End Set
        End Property
        
        Public Property res_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_resstat_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_resstat_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_resstat_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_restype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_restype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_restype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_program_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_program_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_program_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_catalog_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_catalog_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_catalog_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_transtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_transtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_transtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_media_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_media_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_media_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_NumberColumn) = value
            End Set
        End Property
        
        Public Property res_NumberSales() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_NumberSalesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_NumberSalesColumn) = value
            End Set
        End Property
        
        Public Property res_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property res_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_DateFromColumn) = value
            End Set
        End Property
        
        Public Property res_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_DateToColumn) = value
            End Set
        End Property
        
        Public Property res_BookingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_BookingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_BookingDateColumn) = value
            End Set
        End Property
        
        Public Property res_ConditionalDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_ConditionalDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_ConditionalDateColumn) = value
            End Set
        End Property
        
        Public Property res_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_DeadlineDateColumn) = value
            End Set
        End Property
        
        Public Property res_Adult() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_AdultColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_AdultColumn) = value
            End Set
        End Property
        
        Public Property res_Child() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_ChildColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_ChildColumn) = value
            End Set
        End Property
        
        Public Property res_Infant() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_InfantColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_InfantColumn) = value
            End Set
        End Property
        
        Public Property res_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_CommentColumn) = value
            End Set
        End Property
        
        Public Property res_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_PriceColumn) = value
            End Set
        End Property
        
        Public Property res_Margin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_MarginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_MarginColumn) = value
            End Set
        End Property
        
        Public Property res_Brokerage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_BrokerageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_BrokerageColumn) = value
            End Set
        End Property
        
        Public Property res_Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_DiscountColumn) = value
            End Set
        End Property
        
        Public Property res_ContractPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_ContractPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_ContractPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_VoucherPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_VoucherPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_VoucherPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_OrderFormPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_OrderFormPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_OrderFormPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_TravCondPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_TravCondPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_TravCondPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_TravelTicketPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_TravelTicketPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_TravelTicketPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_ClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_ClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_ClientNameColumn) = value
            End Set
        End Property
        
        Public Property res_ClientPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_ClientPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_ClientPostCodeColumn) = value
            End Set
        End Property
        
        Public Property res_ClientCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_ClientCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_ClientCityColumn) = value
            End Set
        End Property
        
        Public Property res_ClientAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_ClientAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_ClientAddressColumn) = value
            End Set
        End Property
        
        Public Property res_ClientCountry_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_ClientCountry_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_ClientCountry_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_ClientPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_ClientPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_ClientPhoneColumn) = value
            End Set
        End Property
        
        Public Property res_ClientMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_ClientMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_ClientMobileColumn) = value
            End Set
        End Property
        
        Public Property res_ClientFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_ClientFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_ClientFaxColumn) = value
            End Set
        End Property
        
        Public Property res_ClientMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_ClientMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_ClientMailColumn) = value
            End Set
        End Property
        
        Public Property res_Program() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_ProgramColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_ProgramColumn) = value
            End Set
        End Property
        
        Public Property res_ConfirmationPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_ConfirmationPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_ConfirmationPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_SubNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_SubNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_SubNumberColumn) = value
            End Set
        End Property
        
        Public Property res_admin_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplierMedia.res_admin_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplierMedia.res_admin_TechIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
