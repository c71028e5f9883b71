Partial Public Class FlightTicketDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvFlightTicketBSPlikeRow
        Inherits Global.System.Data.DataRow
        
        Public Property airline_BSPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.airline_BSPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.airline_BSPCodeColumn) = value
            End Set
        End Property
        
        Public Property airline_QUALARACode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.airline_QUALARACodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.airline_QUALARACodeColumn) = value
            End Set
        End Property
        
        Public Property airline_Important() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.airline_ImportantColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.airline_ImportantColumn) = value
            End Set
        End Property
        
        Public Property ft_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property ft_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_TypeColumn) = value
            End Set
        End Property
        
        Public Property ft_paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_airlines_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_airlines_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_airlines_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_inv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_inv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_inv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ft_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ft_bookinguser_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_bookinguser_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_bookinguser_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ft_bookingoffice_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_bookingoffice_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_bookingoffice_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ft_class_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_class_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_class_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_qualara_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_qualara_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_qualara_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_cashrecdet_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_cashrecdet_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_cashrecdet_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ft_destcountry_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_destcountry_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_destcountry_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property ft_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_NumberColumn) = value
            End Set
        End Property
        
        Public Property ft_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_PriceColumn) = value
            End Set
        End Property
        
        Public Property ft_Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_DiscountColumn) = value
            End Set
        End Property
        
        Public Property ft_DiscountPercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_DiscountPercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_DiscountPercentColumn) = value
            End Set
        End Property
        
        Public Property ft_TAX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_TAXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_TAXColumn) = value
            End Set
        End Property
        
        Public Property ft_TAXExtra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_TAXExtraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_TAXExtraColumn) = value
            End Set
        End Property
        
        Public Property ft_PassangerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_PassangerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_PassangerNameColumn) = value
            End Set
        End Property
        
        Public Property ft_PassangerType() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_PassangerTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_PassangerTypeColumn) = value
            End Set
        End Property
        
        Public Property ft_Route() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_RouteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_RouteColumn) = value
            End Set
        End Property
        
        Public Property ft_Distance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_DistanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_DistanceColumn) = value
            End Set
        End Property
        
        Public Property ft_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_CommentColumn) = value
            End Set
        End Property
        
        Public Property ft_Segments() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_SegmentsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_SegmentsColumn) = value
            End Set
        End Property
        
        Public Property ft_ImportFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_ImportFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_ImportFileColumn) = value
            End Set
        End Property
        
        Public Property ft_ImportDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_ImportDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_ImportDateColumn) = value
            End Set
        End Property
        
        Public Property ft_NotInvoice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_NotInvoiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_NotInvoiceColumn) = value
            End Set
        End Property
        
        Public Property ft_ExchangeType() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_ExchangeTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_ExchangeTypeColumn) = value
            End Set
        End Property
        
        Public Property ft_RegistrationFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_RegistrationFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_RegistrationFeeColumn) = value
            End Set
        End Property
        
        Public Property ft_DepartureDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_DepartureDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_DepartureDateColumn) = value
            End Set
        End Property
        
        Public Property ft_RecordLocator() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_RecordLocatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_RecordLocatorColumn) = value
            End Set
        End Property
        
        Public Property ft_TransactionNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_TransactionNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_TransactionNumberColumn) = value
            End Set
        End Property
        
        Public Property ft_TourCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_TourCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_TourCodeColumn) = value
            End Set
        End Property
        
        Public Property ft_ElectronicTicket() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_ElectronicTicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_ElectronicTicketColumn) = value
            End Set
        End Property
        
        Public Property ft_ConnectingNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_ConnectingNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_ConnectingNumberColumn) = value
            End Set
        End Property
        
        Public Property ft_Discount2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_Discount2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_Discount2Column) = value
            End Set
        End Property
        
        Public Property ft_ManualPricing() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_ManualPricingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_ManualPricingColumn) = value
            End Set
        End Property
        
        Public Property ft_GlobalFares() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_GlobalFaresColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_GlobalFaresColumn) = value
            End Set
        End Property
        
        Public Property ft_STP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicketBSPlike.ft_STPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicketBSPlike.ft_STPColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
