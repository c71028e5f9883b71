Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvInvoiceFlightTicketDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event isvInvoiceFlightTicketRowChanged As isvInvoiceFlightTicketRowChangeEventHandler
        
        Public Event isvInvoiceFlightTicketRowChanging As isvInvoiceFlightTicketRowChangeEventHandler
        
        Public Event isvInvoiceFlightTicketRowDeleted As isvInvoiceFlightTicketRowChangeEventHandler
        
        Public Event isvInvoiceFlightTicketRowDeleting As isvInvoiceFlightTicketRowChangeEventHandler
        
        Public Overloads Function NewisvInvoiceFlightTicketRow() As isvInvoiceFlightTicketRow
            Return CType(Me.NewRow,isvInvoiceFlightTicketRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvInvoiceFlightTicketRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvInvoiceFlightTicketRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvInvoiceFlightTicketRowChanged(Me, New isvInvoiceFlightTicketRowChangeEvent(CType(e.Row,isvInvoiceFlightTicketRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvInvoiceFlightTicketRowChanging(Me, New isvInvoiceFlightTicketRowChangeEvent(CType(e.Row,isvInvoiceFlightTicketRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvInvoiceFlightTicketRowDeleted(Me, New isvInvoiceFlightTicketRowChangeEvent(CType(e.Row,isvInvoiceFlightTicketRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvInvoiceFlightTicketRowDeleting(Me, New isvInvoiceFlightTicketRowChangeEvent(CType(e.Row,isvInvoiceFlightTicketRow), e.Action))
        End Sub
        
        Public Sub RemoveisvInvoiceFlightTicketRow(ByVal row As isvInvoiceFlightTicketRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvInvoiceFlightTicketRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvInvoiceFlightTicket As isvInvoiceFlightTicketDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvInvoiceFlightTicket = CType(Me.Table,isvInvoiceFlightTicketDataTable)
        End Sub
        
        Public Property Legitarsasag() As Integer
            Get
                Return CType(Me(Me.tableisvInvoiceFlightTicket.LegitarsasagColumn),Integer)
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.LegitarsasagColumn) = value
            End Set
        End Property
        
        Public Property Vevo() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.VevoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.VevoColumn) = value
            End Set
        End Property
        
        Public Property Valuta() As Integer
            Get
                Return CType(Me(Me.tableisvInvoiceFlightTicket.ValutaColumn),Integer)
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ValutaColumn) = value
            End Set
        End Property
        
        Public Property Iroda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.IrodaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.IrodaColumn) = value
            End Set
        End Property
        
        Public Property RepjegySzam() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.RepjegySzamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.RepjegySzamColumn) = value
            End Set
        End Property
        
        Public Property ft_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property ft_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_TypeColumn) = value
            End Set
        End Property
        
        Public Property ft_airlines_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_airlines_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_airlines_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_inv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_inv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_inv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ft_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ft_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property ft_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_NumberColumn) = value
            End Set
        End Property
        
        Public Property ft_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_PriceColumn) = value
            End Set
        End Property
        
        Public Property ft_Discount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_DiscountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_DiscountColumn) = value
            End Set
        End Property
        
        Public Property ft_DiscountPercent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_DiscountPercentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_DiscountPercentColumn) = value
            End Set
        End Property
        
        Public Property ft_SellPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_SellPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_SellPriceColumn) = value
            End Set
        End Property
        
        Public Property ft_TAX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_TAXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_TAXColumn) = value
            End Set
        End Property
        
        Public Property ft_TAXExtra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_TAXExtraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_TAXExtraColumn) = value
            End Set
        End Property
        
        Public Property ft_PassangerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_PassangerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_PassangerNameColumn) = value
            End Set
        End Property
        
        Public Property ft_PassangerType() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_PassangerTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_PassangerTypeColumn) = value
            End Set
        End Property
        
        Public Property ft_Route() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_RouteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_RouteColumn) = value
            End Set
        End Property
        
        Public Property ft_destcountry_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_destcountry_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_destcountry_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_Distance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_DistanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_DistanceColumn) = value
            End Set
        End Property
        
        Public Property ft_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_CommentColumn) = value
            End Set
        End Property
        
        Public Property ft_ExtraPrice() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_ExtraPriceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_ExtraPriceColumn) = value
            End Set
        End Property
        
        Public Property ft_cashrecdet_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_cashrecdet_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_cashrecdet_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ft_Segments() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_SegmentsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_SegmentsColumn) = value
            End Set
        End Property
        
        Public Property ft_ComissionPercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_ComissionPercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_ComissionPercentColumn) = value
            End Set
        End Property
        
        Public Property ft_ImportFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_ImportFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_ImportFileColumn) = value
            End Set
        End Property
        
        Public Property ft_ImportDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_ImportDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_ImportDateColumn) = value
            End Set
        End Property
        
        Public Property ft_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_qualara_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_qualara_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_qualara_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_NotInvoice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_NotInvoiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_NotInvoiceColumn) = value
            End Set
        End Property
        
        Public Property ft_ExchangeType() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_ExchangeTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_ExchangeTypeColumn) = value
            End Set
        End Property
        
        Public Property ft_RegistrationFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.ft_RegistrationFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.ft_RegistrationFeeColumn) = value
            End Set
        End Property
        
        Public Property airline_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvInvoiceFlightTicket.airline_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.airline_UniIdColumn) = value
            End Set
        End Property
        
        Public Property airline_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.airline_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.airline_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property airline_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.airline_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.airline_NameColumn) = value
            End Set
        End Property
        
        Public Property airline_BSPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.airline_BSPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.airline_BSPCodeColumn) = value
            End Set
        End Property
        
        Public Property airline_QUALARACode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoiceFlightTicket.airline_QUALARACodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.airline_QUALARACodeColumn) = value
            End Set
        End Property
        
        Public Property office_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvInvoiceFlightTicket.office_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvInvoiceFlightTicket.office_UniIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
