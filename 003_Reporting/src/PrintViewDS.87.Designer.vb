Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvReservationDebitRow
        Inherits Global.System.Data.DataRow
        
        Public Property res_OnlyTransport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.res_OnlyTransportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.res_OnlyTransportColumn) = value
            End Set
        End Property
        
        Public Property res_StornoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.res_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.res_StornoDateColumn) = value
            End Set
        End Property
        
        Public Property client_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_UniIdColumn) = value
            End Set
        End Property
        
        Public Property client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property client_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property client_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property client_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property client_clienttype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_clienttype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_clienttype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property client_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property client_trag_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_trag_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_trag_UniIdColumn) = value
            End Set
        End Property
        
        Public Property client_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_NameColumn) = value
            End Set
        End Property
        
        Public Property client_CompressedName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_CompressedNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_CompressedNameColumn) = value
            End Set
        End Property
        
        Public Property client_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_CodeColumn) = value
            End Set
        End Property
        
        Public Property client_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_DateColumn) = value
            End Set
        End Property
        
        Public Property client_KeepBookingClientCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_KeepBookingClientCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_KeepBookingClientCodeColumn) = value
            End Set
        End Property
        
        Public Property client_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_ActiveColumn) = value
            End Set
        End Property
        
        Public Property client_TAXNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_TAXNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_TAXNumberColumn) = value
            End Set
        End Property
        
        Public Property client_BankName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_BankNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_BankNameColumn) = value
            End Set
        End Property
        
        Public Property client_Client() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_ClientColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_ClientColumn) = value
            End Set
        End Property
        
        Public Property client_Supplier() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_SupplierColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_SupplierColumn) = value
            End Set
        End Property
        
        Public Property client_ClientBookingCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_ClientBookingCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_ClientBookingCodeColumn) = value
            End Set
        End Property
        
        Public Property client_SupplierBookingCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_SupplierBookingCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_SupplierBookingCodeColumn) = value
            End Set
        End Property
        
        Public Property client_Organizer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_OrganizerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_OrganizerColumn) = value
            End Set
        End Property
        
        Public Property client_Reseller() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_ResellerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_ResellerColumn) = value
            End Set
        End Property
        
        Public Property client_OrganizerAgent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_OrganizerAgentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_OrganizerAgentColumn) = value
            End Set
        End Property
        
        Public Property client_OrganizerConsignee() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_OrganizerConsigneeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_OrganizerConsigneeColumn) = value
            End Set
        End Property
        
        Public Property client_OrganizerMixed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_OrganizerMixedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_OrganizerMixedColumn) = value
            End Set
        End Property
        
        Public Property client_ResellerAgent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_ResellerAgentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_ResellerAgentColumn) = value
            End Set
        End Property
        
        Public Property client_ResellerConsignee() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_ResellerConsigneeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_ResellerConsigneeColumn) = value
            End Set
        End Property
        
        Public Property client_ResellerMixed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_ResellerMixedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_ResellerMixedColumn) = value
            End Set
        End Property
        
        Public Property client_Representation() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_RepresentationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_RepresentationColumn) = value
            End Set
        End Property
        
        Public Property client_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property client_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_CommentColumn) = value
            End Set
        End Property
        
        Public Property client_B2C() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_B2CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_B2CColumn) = value
            End Set
        End Property
        
        Public Property client_B2B() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_B2BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_B2BColumn) = value
            End Set
        End Property
        
        Public Property client_ContactName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_ContactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_ContactNameColumn) = value
            End Set
        End Property
        
        Public Property client_ContactPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_ContactPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_ContactPhoneColumn) = value
            End Set
        End Property
        
        Public Property client_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_DeliveredColumn) = value
            End Set
        End Property
        
        Public Property client_airline_BSPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_airline_BSPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_airline_BSPCodeColumn) = value
            End Set
        End Property
        
        Public Property client_PCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.client_PCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.client_PCCColumn) = value
            End Set
        End Property
        
        Public Property cashrec_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.cashrec_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.cashrec_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property PricePayed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.PricePayedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.PricePayedColumn) = value
            End Set
        End Property
        
        Public Property media_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.media_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.media_UniIdColumn) = value
            End Set
        End Property
        
        Public Property media_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.media_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.media_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property media_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.media_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.media_NameColumn) = value
            End Set
        End Property
        
        Public Property Fizetve() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvReservationDebit.FizetveColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservationDebit.FizetveColumn) = value
            End Set
        End Property
        
        Public Function IsIrodaNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.IrodaColumn)
        End Function
        
        Public Sub SetIrodaNull()
            Me(Me.tableisvReservationDebit.IrodaColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_TechIdColumn)
        End Function
        
        Public Sub Setoffice_TechIdNull()
            Me(Me.tableisvReservationDebit.office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_SysActiveColumn)
        End Function
        
        Public Sub Setoffice_SysActiveNull()
            Me(Me.tableisvReservationDebit.office_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_center_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_center_TechIdColumn)
        End Function
        
        Public Sub Setoffice_center_TechIdNull()
            Me(Me.tableisvReservationDebit.office_center_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_NameColumn)
        End Function
        
        Public Sub Setoffice_NameNull()
            Me(Me.tableisvReservationDebit.office_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvReservationDebit.office_PostCodeColumn)
        End Function
        
    End Class
    
End Class
