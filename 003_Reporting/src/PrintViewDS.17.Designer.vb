Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvListForm_ClientDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columncountry_UniId = New Global.System.Data.DataColumn("country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_UniId)
            Me.columncountry_SysActive = New Global.System.Data.DataColumn("country_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_SysActive)
            Me.columncountry_NameHun = New Global.System.Data.DataColumn("country_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_NameHun)
            Me.columncountry_cont_UniId = New Global.System.Data.DataColumn("country_cont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_cont_UniId)
            Me.columncountry_EU = New Global.System.Data.DataColumn("country_EU", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_EU)
            Me.columncountry_TelPrefix = New Global.System.Data.DataColumn("country_TelPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_TelPrefix)
            Me.columncountry_IsHungary = New Global.System.Data.DataColumn("country_IsHungary", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_IsHungary)
            Me.columncountry_Code = New Global.System.Data.DataColumn("country_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_Code)
            Me.columncountry_curr_UniId = New Global.System.Data.DataColumn("country_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_curr_UniId)
            Me.columnclient_UniId = New Global.System.Data.DataColumn("client_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_UniId)
            Me.columnclient_TechId = New Global.System.Data.DataColumn("client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_TechId)
            Me.columnclient_SysActive = New Global.System.Data.DataColumn("client_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_SysActive)
            Me.columnclient_office_TechId = New Global.System.Data.DataColumn("client_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_office_TechId)
            Me.columnclient_user_TechId = New Global.System.Data.DataColumn("client_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_user_TechId)
            Me.columnclient_clienttype_UniId = New Global.System.Data.DataColumn("client_clienttype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_clienttype_UniId)
            Me.columnclient_country_UniId = New Global.System.Data.DataColumn("client_country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_country_UniId)
            Me.columnclient_trag_UniId = New Global.System.Data.DataColumn("client_trag_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_trag_UniId)
            Me.columnclient_Name = New Global.System.Data.DataColumn("client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
            Me.columnclient_CompressedName = New Global.System.Data.DataColumn("client_CompressedName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_CompressedName)
            Me.columnclient_Code = New Global.System.Data.DataColumn("client_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Code)
            Me.columnclient_Date = New Global.System.Data.DataColumn("client_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Date)
            Me.columnclient_KeepBookingClientCode = New Global.System.Data.DataColumn("client_KeepBookingClientCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_KeepBookingClientCode)
            Me.columnclient_Active = New Global.System.Data.DataColumn("client_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Active)
            Me.columnclient_TAXNumber = New Global.System.Data.DataColumn("client_TAXNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_TAXNumber)
            Me.columnclient_BankName = New Global.System.Data.DataColumn("client_BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_BankName)
            Me.columnclient_Client = New Global.System.Data.DataColumn("client_Client", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Client)
            Me.columnclient_Supplier = New Global.System.Data.DataColumn("client_Supplier", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Supplier)
            Me.columnclient_ClientBookingCode = New Global.System.Data.DataColumn("client_ClientBookingCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ClientBookingCode)
            Me.columnclient_SupplierBookingCode = New Global.System.Data.DataColumn("client_SupplierBookingCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_SupplierBookingCode)
            Me.columnclient_Organizer = New Global.System.Data.DataColumn("client_Organizer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Organizer)
            Me.columnclient_Reseller = New Global.System.Data.DataColumn("client_Reseller", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Reseller)
            Me.columnclient_OrganizerAgent = New Global.System.Data.DataColumn("client_OrganizerAgent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_OrganizerAgent)
            Me.columnclient_OrganizerConsignee = New Global.System.Data.DataColumn("client_OrganizerConsignee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_OrganizerConsignee)
            Me.columnclient_OrganizerMixed = New Global.System.Data.DataColumn("client_OrganizerMixed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_OrganizerMixed)
            Me.columnclient_ResellerAgent = New Global.System.Data.DataColumn("client_ResellerAgent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ResellerAgent)
            Me.columnclient_ResellerConsignee = New Global.System.Data.DataColumn("client_ResellerConsignee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ResellerConsignee)
            Me.columnclient_ResellerMixed = New Global.System.Data.DataColumn("client_ResellerMixed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ResellerMixed)
            Me.columnclient_Representation = New Global.System.Data.DataColumn("client_Representation", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Representation)
            Me.columnclient_client_TechId = New Global.System.Data.DataColumn("client_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_client_TechId)
            Me.columnclient_Comment = New Global.System.Data.DataColumn("client_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Comment)
            Me.columnclient_B2C = New Global.System.Data.DataColumn("client_B2C", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_B2C)
            Me.columnclient_B2B = New Global.System.Data.DataColumn("client_B2B", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_B2B)
            Me.columnclienttype_UniId = New Global.System.Data.DataColumn("clienttype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclienttype_UniId)
            Me.columnclienttype_SysActive = New Global.System.Data.DataColumn("clienttype_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclienttype_SysActive)
            Me.columnclienttype_Name = New Global.System.Data.DataColumn("clienttype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclienttype_Name)
            Me.columnavail_UniId = New Global.System.Data.DataColumn("avail_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavail_UniId)
            Me.columnavail_AvailType = New Global.System.Data.DataColumn("avail_AvailType", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavail_AvailType)
            Me.columnavail_ForeignTable = New Global.System.Data.DataColumn("avail_ForeignTable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavail_ForeignTable)
            Me.columnavail_ForeignId = New Global.System.Data.DataColumn("avail_ForeignId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavail_ForeignId)
            Me.columnavail_PostCode = New Global.System.Data.DataColumn("avail_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavail_PostCode)
            Me.columnavail_City = New Global.System.Data.DataColumn("avail_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavail_City)
            Me.columnavail_Address = New Global.System.Data.DataColumn("avail_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavail_Address)
            Me.columnavail_Country_BackUp = New Global.System.Data.DataColumn("avail_Country_BackUp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavail_Country_BackUp)
            Me.columnavail_Country = New Global.System.Data.DataColumn("avail_Country", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavail_Country)
            Me.columnavail_Prefix = New Global.System.Data.DataColumn("avail_Prefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavail_Prefix)
            Me.columnavail_Number = New Global.System.Data.DataColumn("avail_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavail_Number)
            Me.columnavail_Internet = New Global.System.Data.DataColumn("avail_Internet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavail_Internet)
            Me.columnavail_Contact = New Global.System.Data.DataColumn("avail_Contact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavail_Contact)
            Me.columnavail_Spam = New Global.System.Data.DataColumn("avail_Spam", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavail_Spam)
            Me.columnavail_Home = New Global.System.Data.DataColumn("avail_Home", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavail_Home)
            Me.columnavail_Work = New Global.System.Data.DataColumn("avail_Work", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavail_Work)
            Me.columnavail_Invoice = New Global.System.Data.DataColumn("avail_Invoice", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavail_Invoice)
            Me.columnavail_Post = New Global.System.Data.DataColumn("avail_Post", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavail_Post)
            Me.columnavail_Mobile = New Global.System.Data.DataColumn("avail_Mobile", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavail_Mobile)
            Me.columnavail_Fax = New Global.System.Data.DataColumn("avail_Fax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavail_Fax)
            Me.columnavail_WebPage = New Global.System.Data.DataColumn("avail_WebPage", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavail_WebPage)
            Me.columnavail_Mail = New Global.System.Data.DataColumn("avail_Mail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavail_Mail)
            Me.columnSzamlazasiCim = New Global.System.Data.DataColumn("SzamlazasiCim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSzamlazasiCim)
            Me.columnUtazasiIroda = New Global.System.Data.DataColumn("UtazasiIroda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtazasiIroda)
            Me.columnNev = New Global.System.Data.DataColumn("Nev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNev)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PrintViewDSKey8", New Global.System.Data.DataColumn() {Me.columncountry_UniId, Me.columnclient_UniId, Me.columnclienttype_UniId, Me.columnavail_UniId}, false))
            Me.columncountry_UniId.AutoIncrement = true
            Me.columncountry_UniId.AllowDBNull = false
            Me.columncountry_UniId.ReadOnly = true
            Me.columnclient_UniId.AutoIncrement = true
            Me.columnclient_UniId.AllowDBNull = false
            Me.columnclient_UniId.ReadOnly = true
            Me.columnclienttype_UniId.AutoIncrement = true
            Me.columnclienttype_UniId.ReadOnly = true
            Me.columnavail_UniId.AutoIncrement = true
            Me.columnavail_UniId.ReadOnly = true
            Me.columnSzamlazasiCim.ReadOnly = true
            Me.columnUtazasiIroda.ReadOnly = true
        End Sub
        
        Public Function NewisvListForm_ClientRow() As isvListForm_ClientRow
            Return CType(Me.NewRow,isvListForm_ClientRow)
        End Function  'NewisvListForm_ClientRow
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvListForm_ClientRow(builder)
        End Function  'NewRowFromBuilder
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvListForm_ClientRow)
        End Function  'GetRowType
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvListForm_ClientRowChanged(Me, New isvListForm_ClientRowChangeEvent(CType(e.Row,isvListForm_ClientRow), e.Action))
        End Sub  'OnRowChanged
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvListForm_ClientRowChanging(Me, New isvListForm_ClientRowChangeEvent(CType(e.Row,isvListForm_ClientRow), e.Action))
        End Sub  'OnRowChanging
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvListForm_ClientRowDeleted(Me, New isvListForm_ClientRowChangeEvent(CType(e.Row,isvListForm_ClientRow), e.Action))
        End Sub  'OnRowDeleted
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvListForm_ClientRowDeleting(Me, New isvListForm_ClientRowChangeEvent(CType(e.Row,isvListForm_ClientRow), e.Action))
        End Sub  'OnRowDeleting
        
        Public Sub RemoveisvListForm_ClientRow(ByVal row As isvListForm_ClientRow)
            Me.Rows.Remove(row)
        End Sub  'RemoveisvListForm_ClientRow
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvListForm_ClientRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvListForm_Client As isvListForm_ClientDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvListForm_Client = CType(Me.Table,isvListForm_ClientDataTable)
        End Sub  'New
        
        Public Property country_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvListForm_Client.country_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvListForm_Client.country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property country_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.country_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.country_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property country_NameHun() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.country_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.country_NameHunColumn) = value
            End Set
        End Property
        
        Public Property country_cont_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.country_cont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.country_cont_UniIdColumn) = value
            End Set
        End Property
        
        Public Property country_EU() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.country_EUColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.country_EUColumn) = value
            End Set
        End Property
        
        Public Property country_TelPrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.country_TelPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.country_TelPrefixColumn) = value
            End Set
        End Property
        
        Public Property country_IsHungary() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.country_IsHungaryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.country_IsHungaryColumn) = value
            End Set
        End Property
        
        Public Property country_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.country_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.country_CodeColumn) = value
            End Set
        End Property
        
        Public Property country_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.country_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.country_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property client_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvListForm_Client.client_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_UniIdColumn) = value
            End Set
        End Property
        
        Public Property client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property client_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property client_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property client_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property client_clienttype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_clienttype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_clienttype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property client_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property client_trag_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_trag_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_trag_UniIdColumn) = value
            End Set
        End Property
        
        Public Property client_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_NameColumn) = value
            End Set
        End Property
        
        Public Property client_CompressedName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_CompressedNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_CompressedNameColumn) = value
            End Set
        End Property
        
        Public Property client_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_CodeColumn) = value
            End Set
        End Property
        
        Public Property client_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_DateColumn) = value
            End Set
        End Property
        
        Public Property client_KeepBookingClientCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_KeepBookingClientCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_KeepBookingClientCodeColumn) = value
            End Set
        End Property
        
        Public Property client_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_ActiveColumn) = value
            End Set
        End Property
        
        Public Property client_TAXNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvListForm_Client.client_TAXNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvListForm_Client.client_TAXNumberColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
