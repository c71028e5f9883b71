Option Strict Off
Option Explicit On

Partial Public Class FlightTicketDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvFlightTicketRow
        Inherits Global.System.Data.DataRow
        
        Public Property FizetesiMod() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.FizetesiModColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.FizetesiModColumn) = value
            End Set
        End Property
        
        Public Property Kiallitva() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.KiallitvaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.KiallitvaColumn) = value
            End Set
        End Property
        
        Public Property RepjegyAr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.RepjegyArColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.RepjegyArColumn) = value
            End Set
        End Property
        
        Public Property RepjegyTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.RepjegyTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.RepjegyTaxColumn) = value
            End Set
        End Property
        
        Public Property curr_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvFlightTicket.curr_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvFlightTicket.curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property curr_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.curr_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.curr_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property curr_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.curr_NameColumn) = value
            End Set
        End Property
        
        Public Property curr_LongName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.curr_LongNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.curr_LongNameColumn) = value
            End Set
        End Property
        
        Public Property curr_Cent() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.curr_CentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.curr_CentColumn) = value
            End Set
        End Property
        
        Public Property paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property paymode_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.paymode_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.paymode_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameHun() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.paymode_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.paymode_NameHunColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameEng() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.paymode_NameEngColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.paymode_NameEngColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameGer() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.paymode_NameGerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.paymode_NameGerColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameFr() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.paymode_NameFrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.paymode_NameFrColumn) = value
            End Set
        End Property
        
        Public Property airline_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvFlightTicket.airline_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvFlightTicket.airline_UniIdColumn) = value
            End Set
        End Property
        
        Public Property airline_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.airline_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.airline_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property airline_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.airline_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.airline_NameColumn) = value
            End Set
        End Property
        
        Public Property airline_BSPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.airline_BSPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.airline_BSPCodeColumn) = value
            End Set
        End Property
        
        Public Property airline_QUALARACode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.airline_QUALARACodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.airline_QUALARACodeColumn) = value
            End Set
        End Property
        
        Public Property airline_Important() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.airline_ImportantColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.airline_ImportantColumn) = value
            End Set
        End Property
        
        Public Property ft_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvFlightTicket.ft_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property ft_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_TypeColumn) = value
            End Set
        End Property
        
        Public Property ft_paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_airlines_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_airlines_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_airlines_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_inv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_inv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_inv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ft_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ft_bookinguser_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_bookinguser_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_bookinguser_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ft_bookingoffice_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_bookingoffice_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_bookingoffice_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ft_class_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_class_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_class_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_qualara_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_qualara_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_qualara_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_cashrecdet_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_cashrecdet_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_cashrecdet_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ft_destcountry_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_destcountry_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_destcountry_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property ft_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_NumberColumn) = value
            End Set
        End Property
        
        Public Property ft_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_PriceColumn) = value
            End Set
        End Property
        
        Public Property ft_Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_DiscountColumn) = value
            End Set
        End Property
        
        Public Property ft_DiscountPercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_DiscountPercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_DiscountPercentColumn) = value
            End Set
        End Property
        
        Public Property ft_TAX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_TAXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_TAXColumn) = value
            End Set
        End Property
        
        Public Property ft_TAXExtra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_TAXExtraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_TAXExtraColumn) = value
            End Set
        End Property
        
        Public Property ft_PassangerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_PassangerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_PassangerNameColumn) = value
            End Set
        End Property
        
        Public Property ft_PassangerType() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_PassangerTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_PassangerTypeColumn) = value
            End Set
        End Property
        
        Public Property ft_Route() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_RouteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_RouteColumn) = value
            End Set
        End Property
        
        Public Property ft_Distance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_DistanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_DistanceColumn) = value
            End Set
        End Property
        
        Public Property ft_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_CommentColumn) = value
            End Set
        End Property
        
        Public Property ft_Segments() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_SegmentsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_SegmentsColumn) = value
            End Set
        End Property
        
        Public Property ft_ImportFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_ImportFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_ImportFileColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
