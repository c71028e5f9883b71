Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvReservationWithoutInvoiceRow
        Inherits Global.System.Data.DataRow
        
        Public Property client_Client() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.client_ClientColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.client_ClientColumn) = value
            End Set
        End Property
        
        Public Property client_Supplier() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.client_SupplierColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.client_SupplierColumn) = value
            End Set
        End Property
        
        Public Property client_ClientBookingCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.client_ClientBookingCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.client_ClientBookingCodeColumn) = value
            End Set
        End Property
        
        Public Property client_SupplierBookingCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.client_SupplierBookingCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.client_SupplierBookingCodeColumn) = value
            End Set
        End Property
        
        Public Property client_Organizer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.client_OrganizerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.client_OrganizerColumn) = value
            End Set
        End Property
        
        Public Property client_Reseller() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.client_ResellerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.client_ResellerColumn) = value
            End Set
        End Property
        
        Public Property client_OrganizerAgent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.client_OrganizerAgentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.client_OrganizerAgentColumn) = value
            End Set
        End Property
        
        Public Property client_OrganizerConsignee() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.client_OrganizerConsigneeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.client_OrganizerConsigneeColumn) = value
            End Set
        End Property
        
        Public Property client_OrganizerMixed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.client_OrganizerMixedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.client_OrganizerMixedColumn) = value
            End Set
        End Property
        
        Public Property client_ResellerAgent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.client_ResellerAgentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.client_ResellerAgentColumn) = value
            End Set
        End Property
        
        Public Property client_ResellerConsignee() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.client_ResellerConsigneeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.client_ResellerConsigneeColumn) = value
            End Set
        End Property
        
        Public Property client_ResellerMixed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.client_ResellerMixedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.client_ResellerMixedColumn) = value
            End Set
        End Property
        
        Public Property client_Representation() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.client_RepresentationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.client_RepresentationColumn) = value
            End Set
        End Property
        
        Public Property client_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.client_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.client_client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property client_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.client_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.client_CommentColumn) = value
            End Set
        End Property
        
        Public Property client_B2C() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.client_B2CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.client_B2CColumn) = value
            End Set
        End Property
        
        Public Property client_B2B() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.client_B2BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.client_B2BColumn) = value
            End Set
        End Property
        
        Public Property client_ContactName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.client_ContactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.client_ContactNameColumn) = value
            End Set
        End Property
        
        Public Property client_ContactPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.client_ContactPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.client_ContactPhoneColumn) = value
            End Set
        End Property
        
        Public Property client_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.client_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.client_DeliveredColumn) = value
            End Set
        End Property
        
        Public Property prog_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.prog_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.prog_UniIdColumn) = value
            End Set
        End Property
        
        Public Property prog_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.prog_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.prog_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property prog_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.prog_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.prog_NameColumn) = value
            End Set
        End Property
        
        Public Property prog_progtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.prog_progtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.prog_progtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property prog_catalog_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.prog_catalog_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.prog_catalog_UniIdColumn) = value
            End Set
        End Property
        
        Public Property prog_B2B() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.prog_B2BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.prog_B2BColumn) = value
            End Set
        End Property
        
        Public Property prog_B2C() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.prog_B2CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.prog_B2CColumn) = value
            End Set
        End Property
        
        Public Property prog_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.prog_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.prog_CodeColumn) = value
            End Set
        End Property
        
        Public Property prog_WebHomePage() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.prog_WebHomePageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.prog_WebHomePageColumn) = value
            End Set
        End Property
        
        Public Property prog_ts() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.prog_tsColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.prog_tsColumn) = value
            End Set
        End Property
        
        Public Property prog_organizer_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.prog_organizer_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.prog_organizer_UniIdColumn) = value
            End Set
        End Property
        
        Public Property prog_Service() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.prog_ServiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.prog_ServiceColumn) = value
            End Set
        End Property
        
        Public Property prog_TurnHandler() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.prog_TurnHandlerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.prog_TurnHandlerColumn) = value
            End Set
        End Property
        
        Public Property prog_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.prog_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.prog_ActiveColumn) = value
            End Set
        End Property
        
        Public Property prog_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.prog_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.prog_CommentColumn) = value
            End Set
        End Property
        
        Public Property prog_AllowMoreTurn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.prog_AllowMoreTurnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.prog_AllowMoreTurnColumn) = value
            End Set
        End Property
        
        Public Property SupplyPriceA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.SupplyPriceAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.SupplyPriceAColumn) = value
            End Set
        End Property
        
        Public Property PriceA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.PriceAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.PriceAColumn) = value
            End Set
        End Property
        
        Public Property SupplyPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.SupplyPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.SupplyPriceColumn) = value
            End Set
        End Property
        
        Public Property Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.PriceColumn) = value
            End Set
        End Property
        
        Public Property media_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.media_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.media_UniIdColumn) = value
            End Set
        End Property
        
        Public Property media_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.media_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.media_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property media_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.media_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.media_NameColumn) = value
            End Set
        End Property
        
        Public Property PayIn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.PayInColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.PayInColumn) = value
            End Set
        End Property
        
        Public Property PayOut() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.PayOutColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.PayOutColumn) = value
            End Set
        End Property
        
        Public Property Ugyintezo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.UgyintezoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.UgyintezoColumn) = value
            End Set
        End Property
        
        Public Property Iroda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationWithoutInvoice.IrodaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationWithoutInvoice.IrodaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
