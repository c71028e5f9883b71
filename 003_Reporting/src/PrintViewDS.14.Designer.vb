Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvInvoiceFlightTicketRow
        Inherits Global.System.Data.DataRow
        
        Public Property res_NumberSales() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_NumberSalesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_NumberSalesColumn) = value
            End Set
        End Property
        
        Public Property res_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property res_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_DateFromColumn) = value
            End Set
        End Property
        
        Public Property res_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_DateToColumn) = value
            End Set
        End Property
        
        Public Property res_BookingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_BookingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_BookingDateColumn) = value
            End Set
        End Property
        
        Public Property res_ConditionalDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_ConditionalDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_ConditionalDateColumn) = value
            End Set
        End Property
        
        Public Property res_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_DeadlineDateColumn) = value
            End Set
        End Property
        
        Public Property res_Adult() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_AdultColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_AdultColumn) = value
            End Set
        End Property
        
        Public Property res_Child() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_ChildColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_ChildColumn) = value
            End Set
        End Property
        
        Public Property res_Infant() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_InfantColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_InfantColumn) = value
            End Set
        End Property
        
        Public Property res_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_CommentColumn) = value
            End Set
        End Property
        
        Public Property res_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_PriceColumn) = value
            End Set
        End Property
        
        Public Property res_Margin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_MarginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_MarginColumn) = value
            End Set
        End Property
        
        Public Property res_Brokerage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_BrokerageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_BrokerageColumn) = value
            End Set
        End Property
        
        Public Property res_Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_DiscountColumn) = value
            End Set
        End Property
        
        Public Property res_ContractPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_ContractPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_ContractPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_VoucherPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_VoucherPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_VoucherPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_OrderFormPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_OrderFormPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_OrderFormPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_TravCondPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_TravCondPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_TravCondPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_TravelTicketPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_TravelTicketPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_TravelTicketPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_ClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_ClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_ClientNameColumn) = value
            End Set
        End Property
        
        Public Property res_ClientPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_ClientPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_ClientPostCodeColumn) = value
            End Set
        End Property
        
        Public Property res_ClientCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_ClientCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_ClientCityColumn) = value
            End Set
        End Property
        
        Public Property res_ClientAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_ClientAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_ClientAddressColumn) = value
            End Set
        End Property
        
        Public Property res_ClientCountry_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_ClientCountry_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_ClientCountry_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_ClientPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_ClientPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_ClientPhoneColumn) = value
            End Set
        End Property
        
        Public Property res_ClientMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_ClientMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_ClientMobileColumn) = value
            End Set
        End Property
        
        Public Property res_ClientFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_ClientFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_ClientFaxColumn) = value
            End Set
        End Property
        
        Public Property res_ClientMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_ClientMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_ClientMailColumn) = value
            End Set
        End Property
        
        Public Property res_Accomodation() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_AccomodationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_AccomodationColumn) = value
            End Set
        End Property
        
        Public Property res_Program() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_ProgramColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_ProgramColumn) = value
            End Set
        End Property
        
        Public Property res_ConfirmationPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_ConfirmationPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_ConfirmationPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_SubNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_SubNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_SubNumberColumn) = value
            End Set
        End Property
        
        Public Property res_admin_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.res_admin_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.res_admin_TechIdColumn) = value
            End Set
        End Property
        
        Public Property OsszBe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.OsszBeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.OsszBeColumn) = value
            End Set
        End Property
        
        Public Property OsszKi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.OsszKiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.OsszKiColumn) = value
            End Set
        End Property
        
        Public Property Fizetve() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.FizetveColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.FizetveColumn) = value
            End Set
        End Property
        
        Public Function IsVevoNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.VevoColumn)
        End Function
        
        Public Sub SetVevoNull()
            Me(Me.tableisvInvoiceFlightTicket.VevoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsIrodaNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.IrodaColumn)
        End Function
        
        Public Sub SetIrodaNull()
            Me(Me.tableisvInvoiceFlightTicket.IrodaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepjegySzamNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.RepjegySzamColumn)
        End Function
        
        Public Sub SetRepjegySzamNull()
            Me(Me.tableisvInvoiceFlightTicket.RepjegySzamColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_SysActiveColumn)
        End Function
        
        Public Sub Setft_SysActiveNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_TypeNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_TypeColumn)
        End Function
        
        Public Sub Setft_TypeNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_airlines_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_airlines_UniIdColumn)
        End Function
        
        Public Sub Setft_airlines_UniIdNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_airlines_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_inv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_inv_UniIdColumn)
        End Function
        
        Public Sub Setft_inv_UniIdNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_inv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_user_TechIdColumn)
        End Function
        
        Public Sub Setft_user_TechIdNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_office_TechIdColumn)
        End Function
        
        Public Sub Setft_office_TechIdNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_MakeOutDateColumn)
        End Function
        
        Public Sub Setft_MakeOutDateNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_NumberColumn)
        End Function
        
        Public Sub Setft_NumberNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_PriceColumn)
        End Function
        
        Public Sub Setft_PriceNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_DiscountColumn)
        End Function
        
        Public Sub Setft_DiscountNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_DiscountPercentNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_DiscountPercentColumn)
        End Function
        
        Public Sub Setft_DiscountPercentNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_DiscountPercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_SellPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_SellPriceColumn)
        End Function
        
        Public Sub Setft_SellPriceNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_SellPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_TAXNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_TAXColumn)
        End Function
        
        Public Sub Setft_TAXNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_TAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_TAXExtraNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_TAXExtraColumn)
        End Function
        
        Public Sub Setft_TAXExtraNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_TAXExtraColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_PassangerNameNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_PassangerNameColumn)
        End Function
        
        Public Sub Setft_PassangerNameNull()
            Me(Me.tableisvInvoiceFlightTicket.ft_PassangerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_PassangerTypeNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoiceFlightTicket.ft_PassangerTypeColumn)
        End Function
        
    End Class
    
End Class
