Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvReservationPassengerRow
        Inherits Global.System.Data.DataRow
        
        Public Property prog_WebHomePage() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.prog_WebHomePageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.prog_WebHomePageColumn) = value
            End Set
        End Property
        
        Public Property prog_ts() As Date
            Get
                Return CType(Me(Me.tableisvReservationPassenger.prog_tsColumn),Date)
            End Get
            Set
                Me(Me.tableisvReservationPassenger.prog_tsColumn) = value
            End Set
        End Property
        
        Public Property prog_organizer_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.prog_organizer_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.prog_organizer_UniIdColumn) = value
            End Set
        End Property
        
        Public Property prog_Service() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.prog_ServiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.prog_ServiceColumn) = value
            End Set
        End Property
        
        Public Property prog_TurnHandler() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.prog_TurnHandlerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.prog_TurnHandlerColumn) = value
            End Set
        End Property
        
        Public Property prog_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.prog_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.prog_ActiveColumn) = value
            End Set
        End Property
        
        Public Property prog_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.prog_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.prog_CommentColumn) = value
            End Set
        End Property
        
        Public Property prog_AllowMoreTurn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.prog_AllowMoreTurnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.prog_AllowMoreTurnColumn) = value
            End Set
        End Property
        
        Public Property prog_Roundtour() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.prog_RoundtourColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.prog_RoundtourColumn) = value
            End Set
        End Property
        
        Public Property prog_IsB2B() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.prog_IsB2BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.prog_IsB2BColumn) = value
            End Set
        End Property
        
        Public Property prog_trag_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.prog_trag_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.prog_trag_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvReservationPassenger.res_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property res_client_TechId_TourOperator() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_client_TechId_TourOperatorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_client_TechId_TourOperatorColumn) = value
            End Set
        End Property
        
        Public Property res_client_TechId_Sales() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_client_TechId_SalesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_client_TechId_SalesColumn) = value
            End Set
        End Property
        
        Public Property res_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_resstat_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_resstat_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_resstat_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_restype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_restype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_restype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_program_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_program_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_program_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_catalog_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_catalog_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_catalog_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_transtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_transtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_transtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_NumberColumn) = value
            End Set
        End Property
        
        Public Property res_NumberSales() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_NumberSalesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_NumberSalesColumn) = value
            End Set
        End Property
        
        Public Property res_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property res_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_DateFromColumn) = value
            End Set
        End Property
        
        Public Property res_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_DateToColumn) = value
            End Set
        End Property
        
        Public Property res_BookingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_BookingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_BookingDateColumn) = value
            End Set
        End Property
        
        Public Property res_ConditionalDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_ConditionalDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_ConditionalDateColumn) = value
            End Set
        End Property
        
        Public Property res_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_DeadlineDateColumn) = value
            End Set
        End Property
        
        Public Property res_Adult() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_AdultColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_AdultColumn) = value
            End Set
        End Property
        
        Public Property res_Child() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_ChildColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_ChildColumn) = value
            End Set
        End Property
        
        Public Property res_Infant() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_InfantColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_InfantColumn) = value
            End Set
        End Property
        
        Public Property res_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_CommentColumn) = value
            End Set
        End Property
        
        Public Property res_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_PriceColumn) = value
            End Set
        End Property
        
        Public Property res_Margin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_MarginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_MarginColumn) = value
            End Set
        End Property
        
        Public Property res_Brokerage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_BrokerageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_BrokerageColumn) = value
            End Set
        End Property
        
        Public Property res_Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_DiscountColumn) = value
            End Set
        End Property
        
        Public Property res_ContractPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_ContractPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_ContractPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_VoucherPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_VoucherPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_VoucherPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_OrderFormPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_OrderFormPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_OrderFormPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_TravCondPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_TravCondPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_TravCondPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_TravelTicketPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_TravelTicketPrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_TravelTicketPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_ClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_ClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_ClientNameColumn) = value
            End Set
        End Property
        
        Public Property res_ClientPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_ClientPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_ClientPostCodeColumn) = value
            End Set
        End Property
        
        Public Property res_ClientCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationPassenger.res_ClientCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationPassenger.res_ClientCityColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
