Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet

    Partial Public Class isvBookkeeping_SupplierRow
        Inherits Global.System.Data.DataRow

        Public Property realserv_InvoiceString() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.realserv_InvoiceStringColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.realserv_InvoiceStringColumn) = value
            End Set
        End Property

        Public Property realserv_Comment() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.realserv_CommentColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.realserv_CommentColumn) = value
            End Set
        End Property

        Public Property currrate_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.currrate_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.currrate_UniIdColumn) = value
            End Set
        End Property

        Public Property currrate_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.currrate_SysActiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.currrate_SysActiveColumn) = value
            End Set
        End Property

        Public Property currrate_curr_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.currrate_curr_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.currrate_curr_UniIdColumn) = value
            End Set
        End Property

        Public Property currrate_Date() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.currrate_DateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableisvBookkeeping_Supplier.currrate_DateColumn) = value
            End Set
        End Property

        Public Property currrate_Rate() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.currrate_RateColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableisvBookkeeping_Supplier.currrate_RateColumn) = value
            End Set
        End Property

        Public Property currrate_Amount() As Byte
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.currrate_AmountColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me.tableisvBookkeeping_Supplier.currrate_AmountColumn) = value
            End Set
        End Property

        Public Property vat_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.vat_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.vat_UniIdColumn) = value
            End Set
        End Property

        Public Property vat_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.vat_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.vat_TechIdColumn) = value
            End Set
        End Property

        Public Property vat_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.vat_SysActiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.vat_SysActiveColumn) = value
            End Set
        End Property

        Public Property vat_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.vat_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.vat_NameColumn) = value
            End Set
        End Property

        Public Property vat_Multiply() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.vat_MultiplyColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableisvBookkeeping_Supplier.vat_MultiplyColumn) = value
            End Set
        End Property

        Public Property client_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.client_UniIdColumn) = value
            End Set
        End Property

        Public Property client_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.client_TechIdColumn) = value
            End Set
        End Property

        Public Property client_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_SysActiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.client_SysActiveColumn) = value
            End Set
        End Property

        Public Property client_office_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_office_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.client_office_TechIdColumn) = value
            End Set
        End Property

        Public Property client_user_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_user_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.client_user_TechIdColumn) = value
            End Set
        End Property

        Public Property client_clienttype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_clienttype_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.client_clienttype_UniIdColumn) = value
            End Set
        End Property

        Public Property client_country_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_country_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.client_country_UniIdColumn) = value
            End Set
        End Property

        Public Property client_trag_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_trag_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.client_trag_UniIdColumn) = value
            End Set
        End Property

        Public Property client_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.client_NameColumn) = value
            End Set
        End Property

        Public Property client_CompressedName() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_CompressedNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.client_CompressedNameColumn) = value
            End Set
        End Property

        Public Property client_Code() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_CodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.client_CodeColumn) = value
            End Set
        End Property

        Public Property client_Date() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_DateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableisvBookkeeping_Supplier.client_DateColumn) = value
            End Set
        End Property

        Public Property client_KeepBookingClientCode() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_KeepBookingClientCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.client_KeepBookingClientCodeColumn) = value
            End Set
        End Property

        Public Property client_Active() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_ActiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.client_ActiveColumn) = value
            End Set
        End Property

        Public Property client_TAXNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_TAXNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.client_TAXNumberColumn) = value
            End Set
        End Property

        Public Property client_BankName() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_BankNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.client_BankNameColumn) = value
            End Set
        End Property

        Public Property client_Client() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_ClientColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.client_ClientColumn) = value
            End Set
        End Property

        Public Property client_Supplier() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_SupplierColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.client_SupplierColumn) = value
            End Set
        End Property

        Public Property client_ClientBookingCode() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_ClientBookingCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.client_ClientBookingCodeColumn) = value
            End Set
        End Property

        Public Property client_SupplierBookingCode() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_SupplierBookingCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.client_SupplierBookingCodeColumn) = value
            End Set
        End Property

        Public Property client_Organizer() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_OrganizerColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.client_OrganizerColumn) = value
            End Set
        End Property

        Public Property client_Reseller() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_ResellerColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.client_ResellerColumn) = value
            End Set
        End Property

        Public Property client_OrganizerAgent() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_OrganizerAgentColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.client_OrganizerAgentColumn) = value
            End Set
        End Property

        Public Property client_OrganizerConsignee() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_OrganizerConsigneeColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.client_OrganizerConsigneeColumn) = value
            End Set
        End Property

        Public Property client_OrganizerMixed() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_OrganizerMixedColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.client_OrganizerMixedColumn) = value
            End Set
        End Property

        Public Property client_ResellerAgent() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_ResellerAgentColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.client_ResellerAgentColumn) = value
            End Set
        End Property

        Public Property client_ResellerConsignee() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_ResellerConsigneeColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.client_ResellerConsigneeColumn) = value
            End Set
        End Property

        Public Property client_ResellerMixed() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_ResellerMixedColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.client_ResellerMixedColumn) = value
            End Set
        End Property

        Public Property client_Representation() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_RepresentationColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.client_RepresentationColumn) = value
            End Set
        End Property

        Public Property client_client_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_client_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_Supplier.client_client_TechIdColumn) = value
            End Set
        End Property

        Public Property client_Comment() As String
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_CommentColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_Supplier.client_CommentColumn) = value
            End Set
        End Property

        Public Property client_B2C() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_B2CColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.client_B2CColumn) = value
            End Set
        End Property

        Public Property client_B2B() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_B2BColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvBookkeeping_Supplier.client_B2BColumn) = value
            End Set
        End Property

    End Class

End Class
