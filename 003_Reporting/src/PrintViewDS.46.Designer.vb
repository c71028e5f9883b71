Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvFlightTicketStatRow
        Inherits Global.System.Data.DataRow
        
        Public Property ft_destcountry_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_destcountry_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_destcountry_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property ft_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_NumberColumn) = value
            End Set
        End Property
        
        Public Property ft_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_PriceColumn) = value
            End Set
        End Property
        
        Public Property ft_Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_DiscountColumn) = value
            End Set
        End Property
        
        Public Property ft_DiscountPercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_DiscountPercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_DiscountPercentColumn) = value
            End Set
        End Property
        
        Public Property ft_TAX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_TAXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_TAXColumn) = value
            End Set
        End Property
        
        Public Property ft_TAXExtra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_TAXExtraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_TAXExtraColumn) = value
            End Set
        End Property
        
        Public Property ft_PassangerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_PassangerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_PassangerNameColumn) = value
            End Set
        End Property
        
        Public Property ft_PassangerType() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_PassangerTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_PassangerTypeColumn) = value
            End Set
        End Property
        
        Public Property ft_Route() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_RouteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_RouteColumn) = value
            End Set
        End Property
        
        Public Property ft_Distance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_DistanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_DistanceColumn) = value
            End Set
        End Property
        
        Public Property ft_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_CommentColumn) = value
            End Set
        End Property
        
        Public Property ft_Segments() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_SegmentsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_SegmentsColumn) = value
            End Set
        End Property
        
        Public Property ft_ImportFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_ImportFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_ImportFileColumn) = value
            End Set
        End Property
        
        Public Property ft_ImportDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_ImportDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_ImportDateColumn) = value
            End Set
        End Property
        
        Public Property ft_NotInvoice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_NotInvoiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_NotInvoiceColumn) = value
            End Set
        End Property
        
        Public Property ft_ExchangeType() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_ExchangeTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_ExchangeTypeColumn) = value
            End Set
        End Property
        
        Public Property ft_RegistrationFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_RegistrationFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_RegistrationFeeColumn) = value
            End Set
        End Property
        
        Public Property ft_DepartureDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_DepartureDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_DepartureDateColumn) = value
            End Set
        End Property
        
        Public Property ft_RecordLocator() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_RecordLocatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_RecordLocatorColumn) = value
            End Set
        End Property
        
        Public Property ft_TransactionNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_TransactionNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_TransactionNumberColumn) = value
            End Set
        End Property
        
        Public Property ft_TourCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_TourCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_TourCodeColumn) = value
            End Set
        End Property
        
        Public Property ft_ElectronicTicket() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_ElectronicTicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_ElectronicTicketColumn) = value
            End Set
        End Property
        
        Public Property ft_ConnectingNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_ConnectingNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_ConnectingNumberColumn) = value
            End Set
        End Property
        
        Public Property ft_Discount2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_Discount2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_Discount2Column) = value
            End Set
        End Property
        
        Public Property ft_ManualPricing() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_ManualPricingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_ManualPricingColumn) = value
            End Set
        End Property
        
        Public Property ft_GlobalFares() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_GlobalFaresColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_GlobalFaresColumn) = value
            End Set
        End Property
        
        Public Property ft_STP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_STPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_STPColumn) = value
            End Set
        End Property
        
        Public Property ft_ExchangeNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_ExchangeNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_ExchangeNumberColumn) = value
            End Set
        End Property
        
        Public Property ft_PriceExtra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_PriceExtraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_PriceExtraColumn) = value
            End Set
        End Property
        
        Public Property ft_HandlingFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_HandlingFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_HandlingFeeColumn) = value
            End Set
        End Property
        
        Public Property ft_FreeText() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_FreeTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_FreeTextColumn) = value
            End Set
        End Property
        
        Public Property ft_GroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.ft_GroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.ft_GroupNameColumn) = value
            End Set
        End Property
        
        Public Property inv_office_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketStat.inv_office_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketStat.inv_office_UniIdColumn) = value
            End Set
        End Property
        
        Public Function IsLegitarsasagNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.LegitarsasagColumn)
        End Function
        
        Public Sub SetLegitarsasagNull()
            Me(Me.tableisvFlightTicketStat.LegitarsasagColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsValutaNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.ValutaColumn)
        End Function
        
        Public Sub SetValutaNull()
            Me(Me.tableisvFlightTicketStat.ValutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRepjegySzamNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.RepjegySzamColumn)
        End Function
        
        Public Sub SetRepjegySzamNull()
            Me(Me.tableisvFlightTicketStat.RepjegySzamColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.ft_SysActiveColumn)
        End Function
        
        Public Sub Setft_SysActiveNull()
            Me(Me.tableisvFlightTicketStat.ft_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_TypeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.ft_TypeColumn)
        End Function
        
        Public Sub Setft_TypeNull()
            Me(Me.tableisvFlightTicketStat.ft_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.ft_paymode_UniIdColumn)
        End Function
        
        Public Sub Setft_paymode_UniIdNull()
            Me(Me.tableisvFlightTicketStat.ft_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_airlines_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.ft_airlines_UniIdColumn)
        End Function
        
        Public Sub Setft_airlines_UniIdNull()
            Me(Me.tableisvFlightTicketStat.ft_airlines_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_inv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.ft_inv_UniIdColumn)
        End Function
        
        Public Sub Setft_inv_UniIdNull()
            Me(Me.tableisvFlightTicketStat.ft_inv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.ft_user_TechIdColumn)
        End Function
        
        Public Sub Setft_user_TechIdNull()
            Me(Me.tableisvFlightTicketStat.ft_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.ft_office_TechIdColumn)
        End Function
        
        Public Sub Setft_office_TechIdNull()
            Me(Me.tableisvFlightTicketStat.ft_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_bookinguser_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.ft_bookinguser_TechIdColumn)
        End Function
        
        Public Sub Setft_bookinguser_TechIdNull()
            Me(Me.tableisvFlightTicketStat.ft_bookinguser_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_bookingoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.ft_bookingoffice_TechIdColumn)
        End Function
        
        Public Sub Setft_bookingoffice_TechIdNull()
            Me(Me.tableisvFlightTicketStat.ft_bookingoffice_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_class_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.ft_class_UniIdColumn)
        End Function
        
        Public Sub Setft_class_UniIdNull()
            Me(Me.tableisvFlightTicketStat.ft_class_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.ft_curr_UniIdColumn)
        End Function
        
        Public Sub Setft_curr_UniIdNull()
            Me(Me.tableisvFlightTicketStat.ft_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_qualara_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.ft_qualara_UniIdColumn)
        End Function
        
        Public Sub Setft_qualara_UniIdNull()
            Me(Me.tableisvFlightTicketStat.ft_qualara_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_cashrecdet_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.ft_cashrecdet_TechIdColumn)
        End Function
        
        Public Sub Setft_cashrecdet_TechIdNull()
            Me(Me.tableisvFlightTicketStat.ft_cashrecdet_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_destcountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.ft_destcountry_UniIdColumn)
        End Function
        
        Public Sub Setft_destcountry_UniIdNull()
            Me(Me.tableisvFlightTicketStat.ft_destcountry_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.ft_MakeOutDateColumn)
        End Function
        
        Public Sub Setft_MakeOutDateNull()
            Me(Me.tableisvFlightTicketStat.ft_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.ft_NumberColumn)
        End Function
        
        Public Sub Setft_NumberNull()
            Me(Me.tableisvFlightTicketStat.ft_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.ft_PriceColumn)
        End Function
        
        Public Sub Setft_PriceNull()
            Me(Me.tableisvFlightTicketStat.ft_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.ft_DiscountColumn)
        End Function
        
        Public Sub Setft_DiscountNull()
            Me(Me.tableisvFlightTicketStat.ft_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_DiscountPercentNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.ft_DiscountPercentColumn)
        End Function
        
        Public Sub Setft_DiscountPercentNull()
            Me(Me.tableisvFlightTicketStat.ft_DiscountPercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isft_TAXNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicketStat.ft_TAXColumn)
        End Function
        
    End Class
    
End Class
