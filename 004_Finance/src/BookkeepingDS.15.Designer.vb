Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_InvoiceCreditedRow
        Inherits Global.System.Data.DataRow
        
        Public Property client_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_NameColumn) = value
            End Set
        End Property
        
        Public Property client_CompressedName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_CompressedNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_CompressedNameColumn) = value
            End Set
        End Property
        
        Public Property client_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_CodeColumn) = value
            End Set
        End Property
        
        Public Property client_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_DateColumn) = value
            End Set
        End Property
        
        Public Property client_KeepBookingClientCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_KeepBookingClientCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_KeepBookingClientCodeColumn) = value
            End Set
        End Property
        
        Public Property client_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_ActiveColumn) = value
            End Set
        End Property
        
        Public Property client_TAXNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_TAXNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_TAXNumberColumn) = value
            End Set
        End Property
        
        Public Property client_BankName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_BankNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_BankNameColumn) = value
            End Set
        End Property
        
        Public Property client_Client() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_ClientColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_ClientColumn) = value
            End Set
        End Property
        
        Public Property client_Supplier() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_SupplierColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_SupplierColumn) = value
            End Set
        End Property
        
        Public Property client_ClientBookingCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_ClientBookingCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_ClientBookingCodeColumn) = value
            End Set
        End Property
        
        Public Property client_SupplierBookingCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_SupplierBookingCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_SupplierBookingCodeColumn) = value
            End Set
        End Property
        
        Public Property client_Organizer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_OrganizerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_OrganizerColumn) = value
            End Set
        End Property
        
        Public Property client_Reseller() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_ResellerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_ResellerColumn) = value
            End Set
        End Property
        
        Public Property client_OrganizerAgent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_OrganizerAgentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_OrganizerAgentColumn) = value
            End Set
        End Property
        
        Public Property client_OrganizerConsignee() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_OrganizerConsigneeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_OrganizerConsigneeColumn) = value
            End Set
        End Property
        
        Public Property client_OrganizerMixed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_OrganizerMixedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_OrganizerMixedColumn) = value
            End Set
        End Property
        
        Public Property client_ResellerAgent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_ResellerAgentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_ResellerAgentColumn) = value
            End Set
        End Property
        
        Public Property client_ResellerConsignee() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_ResellerConsigneeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_ResellerConsigneeColumn) = value
            End Set
        End Property
        
        Public Property client_ResellerMixed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_ResellerMixedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_ResellerMixedColumn) = value
            End Set
        End Property
        
        Public Property client_Representation() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_RepresentationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_RepresentationColumn) = value
            End Set
        End Property
        
        Public Property client_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property client_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_CommentColumn) = value
            End Set
        End Property
        
        Public Property client_B2C() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_B2CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_B2CColumn) = value
            End Set
        End Property
        
        Public Property client_B2B() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_B2BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_B2BColumn) = value
            End Set
        End Property
        
        Public Property client_ContactName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_ContactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_ContactNameColumn) = value
            End Set
        End Property
        
        Public Property client_ContactPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_ContactPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_ContactPhoneColumn) = value
            End Set
        End Property
        
        Public Property client_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_DeliveredColumn) = value
            End Set
        End Property
        
        Public Property client_airline_BSPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_airline_BSPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_airline_BSPCodeColumn) = value
            End Set
        End Property
        
        Public Property client_PCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.client_PCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.client_PCCColumn) = value
            End Set
        End Property
        
        Public Property paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property cashreg_cashregtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InvoiceCredited.cashreg_cashregtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_InvoiceCredited.cashreg_cashregtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Function Isrealserv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.realserv_UniIdColumn)
        End Function
        
        Public Sub Setrealserv_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.realserv_TechIdColumn)
        End Function
        
        Public Sub Setrealserv_TechIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.realserv_SysActiveColumn)
        End Function
        
        Public Sub Setrealserv_SysActiveNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_pretence_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.realserv_pretence_TechIdColumn)
        End Function
        
        Public Sub Setrealserv_pretence_TechIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_pretence_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_vat_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.realserv_vat_TechIdColumn)
        End Function
        
        Public Sub Setrealserv_vat_TechIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_vat_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.realserv_NameColumn)
        End Function
        
        Public Sub Setrealserv_NameNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.realserv_CodeColumn)
        End Function
        
        Public Sub Setrealserv_CodeNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_SignNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.realserv_SignColumn)
        End Function
        
        Public Sub Setrealserv_SignNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_SignColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.realserv_ActiveColumn)
        End Function
        
        Public Sub Setrealserv_ActiveNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_CenterViewNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.realserv_CenterViewColumn)
        End Function
        
        Public Sub Setrealserv_CenterViewNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_CenterViewColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_MarginNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.realserv_MarginColumn)
        End Function
        
        Public Sub Setrealserv_MarginNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_ProtectedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.realserv_ProtectedColumn)
        End Function
        
        Public Sub Setrealserv_ProtectedNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_ProtectedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_ServiceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.realserv_ServiceColumn)
        End Function
        
        Public Sub Setrealserv_ServiceNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_ServiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_InteriorNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.realserv_InteriorColumn)
        End Function
        
        Public Sub Setrealserv_InteriorNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_InteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_EUNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.realserv_EUColumn)
        End Function
        
        Public Sub Setrealserv_EUNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_EUColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_NonEUNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.realserv_NonEUColumn)
        End Function
        
        Public Sub Setrealserv_NonEUNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_NonEUColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_FlightTicketNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.realserv_FlightTicketColumn)
        End Function
        
        Public Sub Setrealserv_FlightTicketNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_FlightTicketColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_TaxNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.realserv_TaxColumn)
        End Function
        
        Public Sub Setrealserv_TaxNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_TaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_InvoiceStringNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.realserv_InvoiceStringColumn)
        End Function
        
        Public Sub Setrealserv_InvoiceStringNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_InvoiceStringColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.realserv_CommentColumn)
        End Function
        
        Public Sub Setrealserv_CommentNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.realserv_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_invtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InvoiceCredited.inv_invtype_UniIdColumn)
        End Function
        
        Public Sub Setinv_invtype_UniIdNull()
            Me(Me.tableisvBookkeeping_InvoiceCredited.inv_invtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
