Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvFlightsPerPartnerRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvFlightsPerPartner As isvFlightsPerPartnerDataTable
        
        Public Property ft_bookingoffice_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_bookingoffice_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_bookingoffice_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ft_class_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_class_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_class_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_qualara_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_qualara_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_qualara_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_cashrecdet_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_cashrecdet_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_cashrecdet_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ft_destcountry_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_destcountry_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_destcountry_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property ft_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_NumberColumn) = value
            End Set
        End Property
        
        Public Property ft_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_PriceColumn) = value
            End Set
        End Property
        
        Public Property ft_Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_DiscountColumn) = value
            End Set
        End Property
        
        Public Property ft_DiscountPercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_DiscountPercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_DiscountPercentColumn) = value
            End Set
        End Property
        
        Public Property ft_TAX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_TAXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_TAXColumn) = value
            End Set
        End Property
        
        Public Property ft_TAXExtra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_TAXExtraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_TAXExtraColumn) = value
            End Set
        End Property
        
        Public Property ft_PassangerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_PassangerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_PassangerNameColumn) = value
            End Set
        End Property
        
        Public Property ft_PassangerType() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_PassangerTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_PassangerTypeColumn) = value
            End Set
        End Property
        
        Public Property ft_Route() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_RouteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_RouteColumn) = value
            End Set
        End Property
        
        Public Property ft_Distance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_DistanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_DistanceColumn) = value
            End Set
        End Property
        
        Public Property ft_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_CommentColumn) = value
            End Set
        End Property
        
        Public Property ft_Segments() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_SegmentsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_SegmentsColumn) = value
            End Set
        End Property
        
        Public Property ft_ImportFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_ImportFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_ImportFileColumn) = value
            End Set
        End Property
        
        Public Property ft_ImportDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_ImportDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_ImportDateColumn) = value
            End Set
        End Property
        
        Public Property ft_NotInvoice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_NotInvoiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_NotInvoiceColumn) = value
            End Set
        End Property
        
        Public Property ft_ExchangeType() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_ExchangeTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_ExchangeTypeColumn) = value
            End Set
        End Property
        
        Public Property ft_RegistrationFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_RegistrationFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_RegistrationFeeColumn) = value
            End Set
        End Property
        
        Public Property ft_DepartureDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_DepartureDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_DepartureDateColumn) = value
            End Set
        End Property
        
        Public Property ft_RecordLocator() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_RecordLocatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_RecordLocatorColumn) = value
            End Set
        End Property
        
        Public Property ft_TransactionNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_TransactionNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_TransactionNumberColumn) = value
            End Set
        End Property
        
        Public Property ft_TourCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_TourCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_TourCodeColumn) = value
            End Set
        End Property
        
        Public Property ft_ElectronicTicket() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_ElectronicTicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_ElectronicTicketColumn) = value
            End Set
        End Property
        
        Public Property ft_ConnectingNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_ConnectingNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_ConnectingNumberColumn) = value
            End Set
        End Property
        
        Public Property ft_Discount2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_Discount2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_Discount2Column) = value
            End Set
        End Property
        
        Public Property ft_ManualPricing() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_ManualPricingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_ManualPricingColumn) = value
            End Set
        End Property
        
        Public Property ft_GlobalFares() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_GlobalFaresColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_GlobalFaresColumn) = value
            End Set
        End Property
        
        Public Property ft_STP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_STPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_STPColumn) = value
            End Set
        End Property
        
        Public Property ft_ExchangeNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_ExchangeNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_ExchangeNumberColumn) = value
            End Set
        End Property
        
        Public Property ft_PriceExtra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_PriceExtraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_PriceExtraColumn) = value
            End Set
        End Property
        
        Public Property ft_HandlingFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_HandlingFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_HandlingFeeColumn) = value
            End Set
        End Property
        
        Public Property ft_FreeText() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_FreeTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_FreeTextColumn) = value
            End Set
        End Property
        
        Public Property ft_GroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_GroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_GroupNameColumn) = value
            End Set
        End Property
        
        Public Property ft_PriceHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_PriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_PriceHUFColumn) = value
            End Set
        End Property
        
        Public Property ft_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property airline_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.airline_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.airline_UniIdColumn) = value
            End Set
        End Property
        
        Public Property airline_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.airline_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.airline_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property airline_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.airline_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.airline_NameColumn) = value
            End Set
        End Property
        
        Public Property airline_BSPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.airline_BSPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.airline_BSPCodeColumn) = value
            End Set
        End Property
        
        Public Property airline_QUALARACode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.airline_QUALARACodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.airline_QUALARACodeColumn) = value
            End Set
        End Property
        
        Public Property airline_Important() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.airline_ImportantColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.airline_ImportantColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
