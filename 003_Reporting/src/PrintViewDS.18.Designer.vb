Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvListForm_ClientRow
        Inherits Global.System.Data.DataRow
        
        Public Property client_BankName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_BankNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_BankNameColumn) = value
            End Set
        End Property
        
        Public Property client_Client() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_ClientColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_ClientColumn) = value
            End Set
        End Property
        
        Public Property client_Supplier() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_SupplierColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_SupplierColumn) = value
            End Set
        End Property
        
        Public Property client_ClientBookingCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_ClientBookingCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_ClientBookingCodeColumn) = value
            End Set
        End Property
        
        Public Property client_SupplierBookingCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_SupplierBookingCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_SupplierBookingCodeColumn) = value
            End Set
        End Property
        
        Public Property client_Organizer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_OrganizerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_OrganizerColumn) = value
            End Set
        End Property
        
        Public Property client_Reseller() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_ResellerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_ResellerColumn) = value
            End Set
        End Property
        
        Public Property client_OrganizerAgent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_OrganizerAgentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_OrganizerAgentColumn) = value
            End Set
        End Property
        
        Public Property client_OrganizerConsignee() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_OrganizerConsigneeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_OrganizerConsigneeColumn) = value
            End Set
        End Property
        
        Public Property client_OrganizerMixed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_OrganizerMixedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_OrganizerMixedColumn) = value
            End Set
        End Property
        
        Public Property client_ResellerAgent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_ResellerAgentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_ResellerAgentColumn) = value
            End Set
        End Property
        
        Public Property client_ResellerConsignee() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_ResellerConsigneeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_ResellerConsigneeColumn) = value
            End Set
        End Property
        
        Public Property client_ResellerMixed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_ResellerMixedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_ResellerMixedColumn) = value
            End Set
        End Property
        
        Public Property client_Representation() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_RepresentationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_RepresentationColumn) = value
            End Set
        End Property
        
        Public Property client_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property client_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_CommentColumn) = value
            End Set
        End Property
        
        Public Property client_B2C() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_B2CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_B2CColumn) = value
            End Set
        End Property
        
        Public Property client_B2B() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_B2BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_B2BColumn) = value
            End Set
        End Property
        
        Public Property clienttype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.clienttype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.clienttype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property clienttype_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.clienttype_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.clienttype_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property clienttype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.clienttype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.clienttype_NameColumn) = value
            End Set
        End Property
        
        Public Property avail_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.avail_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.avail_UniIdColumn) = value
            End Set
        End Property
        
        Public Property avail_AvailType() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.avail_AvailTypeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.avail_AvailTypeColumn) = value
            End Set
        End Property
        
        Public Property avail_ForeignTable() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.avail_ForeignTableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.avail_ForeignTableColumn) = value
            End Set
        End Property
        
        Public Property avail_ForeignId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.avail_ForeignIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.avail_ForeignIdColumn) = value
            End Set
        End Property
        
        Public Property avail_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.avail_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.avail_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property avail_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.avail_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.avail_CityColumn) = value
            End Set
        End Property
        
        Public Property avail_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.avail_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.avail_AddressColumn) = value
            End Set
        End Property
        
        Public Property avail_Country_BackUp() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.avail_Country_BackUpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.avail_Country_BackUpColumn) = value
            End Set
        End Property
        
        Public Property avail_Country() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.avail_CountryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.avail_CountryColumn) = value
            End Set
        End Property
        
        Public Property avail_Prefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.avail_PrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.avail_PrefixColumn) = value
            End Set
        End Property
        
        Public Property avail_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.avail_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.avail_NumberColumn) = value
            End Set
        End Property
        
        Public Property avail_Internet() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.avail_InternetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.avail_InternetColumn) = value
            End Set
        End Property
        
        Public Property avail_Contact() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.avail_ContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.avail_ContactColumn) = value
            End Set
        End Property
        
        Public Property avail_Spam() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.avail_SpamColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.avail_SpamColumn) = value
            End Set
        End Property
        
        Public Property avail_Home() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.avail_HomeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.avail_HomeColumn) = value
            End Set
        End Property
        
        Public Property avail_Work() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.avail_WorkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.avail_WorkColumn) = value
            End Set
        End Property
        
        Public Property avail_Invoice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.avail_InvoiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.avail_InvoiceColumn) = value
            End Set
        End Property
        
        Public Property avail_Post() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.avail_PostColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.avail_PostColumn) = value
            End Set
        End Property
        
        Public Property avail_Mobile() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.avail_MobileColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.avail_MobileColumn) = value
            End Set
        End Property
        
        Public Property avail_Fax() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.avail_FaxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.avail_FaxColumn) = value
            End Set
        End Property
        
        Public Property avail_WebPage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.avail_WebPageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.avail_WebPageColumn) = value
            End Set
        End Property
        
        Public Property avail_Mail() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.avail_MailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.avail_MailColumn) = value
            End Set
        End Property
        
        Public Property SzamlazasiCim() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.SzamlazasiCimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.SzamlazasiCimColumn) = value
            End Set
        End Property
        
        Public Property UtazasiIroda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.UtazasiIrodaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.UtazasiIrodaColumn) = value
            End Set
        End Property
        
        Public Property Nev() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.NevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.NevColumn) = value
            End Set
        End Property
        
        Public Function Iscountry_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Client.country_SysActiveColumn)
        End Function
        
        Public Sub Setcountry_SysActiveNull()
            Me(Me.tableisvListForm_Client.country_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscountry_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Client.country_NameHunColumn)
        End Function
        
        Public Sub Setcountry_NameHunNull()
            Me(Me.tableisvListForm_Client.country_NameHunColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscountry_cont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Client.country_cont_UniIdColumn)
        End Function
        
        Public Sub Setcountry_cont_UniIdNull()
            Me(Me.tableisvListForm_Client.country_cont_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscountry_EUNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Client.country_EUColumn)
        End Function
        
        Public Sub Setcountry_EUNull()
            Me(Me.tableisvListForm_Client.country_EUColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscountry_TelPrefixNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Client.country_TelPrefixColumn)
        End Function
        
        Public Sub Setcountry_TelPrefixNull()
            Me(Me.tableisvListForm_Client.country_TelPrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscountry_IsHungaryNull() As Boolean
            Return Me.IsNull(Me.tableisvListForm_Client.country_IsHungaryColumn)
        End Function
        
    End Class
    
End Class
