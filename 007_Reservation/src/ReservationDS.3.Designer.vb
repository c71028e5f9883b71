Partial Public Class ReservationDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istClientDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event istClientRowChanged As istClientRowChangeEventHandler
        
        Public Event istClientRowDeleted As istClientRowChangeEventHandler
        
        Public Event istClientRowDeleting As istClientRowChangeEventHandler
        
        Public Event istClientRowChanging As istClientRowChangeEventHandler
        
        Private columnclient_TechId As Global.System.Data.DataColumn
        
        Private columnclient_Name As Global.System.Data.DataColumn
        
        Private columnclient_organizer As Global.System.Data.DataColumn
        
        Private columnclient_PostCode As Global.System.Data.DataColumn
        
        Private columnclient_City As Global.System.Data.DataColumn
        
        Private columnclient_Address As Global.System.Data.DataColumn
        
        Private columnclient_Phone As Global.System.Data.DataColumn
        
        Private columnclient_Fax As Global.System.Data.DataColumn
        
        Private columnclient_LicenseNumber As Global.System.Data.DataColumn
        
        Private columnclient_OrganizerAgent As Global.System.Data.DataColumn
        
        Private columnclient_OrganizerConsignee As Global.System.Data.DataColumn
        
        Private columntrag_trag_UniId As Global.System.Data.DataColumn
        
        Private columnclient_trag_UniId As Global.System.Data.DataColumn
        
        Private columnclient_Reseller As Global.System.Data.DataColumn
        
        Private columnclient_Email As Global.System.Data.DataColumn
        
        Private columncenter_Logo As Global.System.Data.DataColumn
        
        Private columnclient_ResellerAgent As Global.System.Data.DataColumn
        
        Private columntrag_UID As Global.System.Data.DataColumn
        
        Private columnclient_country_UniId As Global.System.Data.DataColumn
        
        Private columnclient_contactname As Global.System.Data.DataColumn
        
        Private columnclient_contactphone As Global.System.Data.DataColumn
        
        Private columnclient_UniId As Global.System.Data.DataColumn
        
        Private columnclient_ResellerConsignee As Global.System.Data.DataColumn
        
        Private columnclient_Guide As Global.System.Data.DataColumn
        
        Friend ReadOnly Property client_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_country_UniId
            End Get
        End Property
        
        Friend ReadOnly Property client_contactnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_contactname
            End Get
        End Property
        
        Friend ReadOnly Property client_contactphoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_contactphone
            End Get
        End Property
        
        Friend ReadOnly Property client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_UniId
            End Get
        End Property
        
        Friend ReadOnly Property client_ResellerConsigneeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_ResellerConsignee
            End Get
        End Property
        
        Friend ReadOnly Property client_GuideColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Guide
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istClientRow
            Get
                Return CType(Me.Rows(index),istClientRow)
            End Get
        End Property
        
        Public Overloads Sub AddistClientRow(ByVal row As istClientRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddistClientRow( _
                    ByVal client_TechId As Integer,  _
                    ByVal client_Name As String,  _
                    ByVal client_organizer As Boolean,  _
                    ByVal client_PostCode As String,  _
                    ByVal client_City As String,  _
                    ByVal client_Address As String,  _
                    ByVal client_Phone As String,  _
                    ByVal client_Fax As String,  _
                    ByVal client_LicenseNumber As String,  _
                    ByVal client_OrganizerAgent As Boolean,  _
                    ByVal client_OrganizerConsignee As Boolean,  _
                    ByVal trag_trag_UniId As Integer,  _
                    ByVal client_trag_UniId As Integer,  _
                    ByVal client_Reseller As Boolean,  _
                    ByVal client_Email As String,  _
                    ByVal center_Logo() As Byte,  _
                    ByVal client_ResellerAgent As String,  _
                    ByVal trag_UID As String,  _
                    ByVal client_country_UniId As Integer,  _
                    ByVal client_contactname As String,  _
                    ByVal client_contactphone As String,  _
                    ByVal client_UniId As Integer,  _
                    ByVal client_ResellerConsignee As Boolean,  _
                    ByVal client_Guide As String) As istClientRow
            Dim rowistClientRow As istClientRow = CType(Me.NewRow,istClientRow)
            Dim columnValuesArray() As Object = New Object() {client_TechId, client_Name, client_organizer, client_PostCode, client_City, client_Address, client_Phone, client_Fax, client_LicenseNumber, client_OrganizerAgent, client_OrganizerConsignee, trag_trag_UniId, client_trag_UniId, client_Reseller, client_Email, center_Logo, client_ResellerAgent, trag_UID, client_country_UniId, client_contactname, client_contactphone, client_UniId, client_ResellerConsignee, client_Guide}
            rowistClientRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistClientRow)
            Return rowistClientRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istClientDataTable = CType(MyBase.Clone,istClientDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istClientDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnclient_TechId = MyBase.Columns("client_TechId")
            Me.columnclient_Name = MyBase.Columns("client_Name")
            Me.columnclient_organizer = MyBase.Columns("client_organizer")
            Me.columnclient_PostCode = MyBase.Columns("client_PostCode")
            Me.columnclient_City = MyBase.Columns("client_City")
            Me.columnclient_Address = MyBase.Columns("client_Address")
            Me.columnclient_Phone = MyBase.Columns("client_Phone")
            Me.columnclient_Fax = MyBase.Columns("client_Fax")
            Me.columnclient_LicenseNumber = MyBase.Columns("client_LicenseNumber")
            Me.columnclient_OrganizerAgent = MyBase.Columns("client_OrganizerAgent")
            Me.columnclient_OrganizerConsignee = MyBase.Columns("client_OrganizerConsignee")
            Me.columntrag_trag_UniId = MyBase.Columns("trag_trag_UniId")
            Me.columnclient_trag_UniId = MyBase.Columns("client_trag_UniId")
            Me.columnclient_Reseller = MyBase.Columns("client_Reseller")
            Me.columnclient_Email = MyBase.Columns("client_Email")
            Me.columncenter_Logo = MyBase.Columns("center_Logo")
            Me.columnclient_ResellerAgent = MyBase.Columns("client_ResellerAgent")
            Me.columntrag_UID = MyBase.Columns("trag_UID")
            Me.columnclient_country_UniId = MyBase.Columns("client_country_UniId")
            Me.columnclient_contactname = MyBase.Columns("client_contactname")
            Me.columnclient_contactphone = MyBase.Columns("client_contactphone")
            Me.columnclient_UniId = MyBase.Columns("client_UniId")
            Me.columnclient_ResellerConsignee = MyBase.Columns("client_ResellerConsignee")
            Me.columnclient_Guide = MyBase.Columns("client_Guide")
        End Sub
        
        Private Sub InitClass()
            Me.columnclient_TechId = New Global.System.Data.DataColumn("client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_TechId)
            Me.columnclient_Name = New Global.System.Data.DataColumn("client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
            Me.columnclient_organizer = New Global.System.Data.DataColumn("client_organizer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_organizer)
            Me.columnclient_PostCode = New Global.System.Data.DataColumn("client_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_PostCode)
            Me.columnclient_City = New Global.System.Data.DataColumn("client_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_City)
            Me.columnclient_Address = New Global.System.Data.DataColumn("client_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Address)
            Me.columnclient_Phone = New Global.System.Data.DataColumn("client_Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Phone)
            Me.columnclient_Fax = New Global.System.Data.DataColumn("client_Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Fax)
            Me.columnclient_LicenseNumber = New Global.System.Data.DataColumn("client_LicenseNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_LicenseNumber)
            Me.columnclient_OrganizerAgent = New Global.System.Data.DataColumn("client_OrganizerAgent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_OrganizerAgent)
            Me.columnclient_OrganizerConsignee = New Global.System.Data.DataColumn("client_OrganizerConsignee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_OrganizerConsignee)
            Me.columntrag_trag_UniId = New Global.System.Data.DataColumn("trag_trag_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_trag_UniId)
            Me.columnclient_trag_UniId = New Global.System.Data.DataColumn("client_trag_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_trag_UniId)
            Me.columnclient_Reseller = New Global.System.Data.DataColumn("client_Reseller", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Reseller)
            Me.columnclient_Email = New Global.System.Data.DataColumn("client_Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Email)
            Me.columncenter_Logo = New Global.System.Data.DataColumn("center_Logo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Logo)
            Me.columnclient_ResellerAgent = New Global.System.Data.DataColumn("client_ResellerAgent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ResellerAgent)
            Me.columntrag_UID = New Global.System.Data.DataColumn("trag_UID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_UID)
            Me.columnclient_country_UniId = New Global.System.Data.DataColumn("client_country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_country_UniId)
            Me.columnclient_contactname = New Global.System.Data.DataColumn("client_contactname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_contactname)
            Me.columnclient_contactphone = New Global.System.Data.DataColumn("client_contactphone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_contactphone)
            Me.columnclient_UniId = New Global.System.Data.DataColumn("client_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_UniId)
            Me.columnclient_ResellerConsignee = New Global.System.Data.DataColumn("client_ResellerConsignee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ResellerConsignee)
            Me.columnclient_Guide = New Global.System.Data.DataColumn("client_Guide", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Guide)
        End Sub
        
        Public Function NewistClientRow() As istClientRow
            Return CType(Me.NewRow,istClientRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istClientRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istClientRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istClientRowChangedEvent) Is Nothing) Then
                RaiseEvent istClientRowChanged(Me, New istClientRowChangeEvent(CType(e.Row,istClientRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istClientRowChangingEvent) Is Nothing) Then
                RaiseEvent istClientRowChanging(Me, New istClientRowChangeEvent(CType(e.Row,istClientRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istClientRowDeletedEvent) Is Nothing) Then
                RaiseEvent istClientRowDeleted(Me, New istClientRowChangeEvent(CType(e.Row,istClientRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istClientRowDeletingEvent) Is Nothing) Then
                RaiseEvent istClientRowDeleting(Me, New istClientRowChangeEvent(CType(e.Row,istClientRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistClientRow(ByVal row As istClientRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class istClientRow
        Inherits Global.System.Data.DataRow
        
        Private tableistClient As istClientDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistClient = CType(Me.Table,istClientDataTable)
        End Sub
        
        Public Property client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistClient.client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property client_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistClient.client_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.client_NameColumn) = value
            End Set
        End Property
        
        Public Property client_organizer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistClient.client_organizerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.client_organizerColumn) = value
            End Set
        End Property
        
        Public Property client_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableistClient.client_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.client_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property client_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableistClient.client_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.client_CityColumn) = value
            End Set
        End Property
        
        Public Property client_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableistClient.client_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.client_AddressColumn) = value
            End Set
        End Property
        
        Public Property client_Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableistClient.client_PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.client_PhoneColumn) = value
            End Set
        End Property
        
        Public Property client_Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableistClient.client_FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.client_FaxColumn) = value
            End Set
        End Property
        
        Public Property client_LicenseNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistClient.client_LicenseNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.client_LicenseNumberColumn) = value
            End Set
        End Property
        
        Public Property client_OrganizerAgent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistClient.client_OrganizerAgentColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.client_OrganizerAgentColumn) = value
            End Set
        End Property
        
        Public Property client_OrganizerConsignee() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistClient.client_OrganizerConsigneeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.client_OrganizerConsigneeColumn) = value
            End Set
        End Property
        
        Public Property trag_trag_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistClient.trag_trag_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.trag_trag_UniIdColumn) = value
            End Set
        End Property
        
        Public Property client_trag_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistClient.client_trag_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.client_trag_UniIdColumn) = value
            End Set
        End Property
        
        Public Property client_Reseller() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistClient.client_ResellerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.client_ResellerColumn) = value
            End Set
        End Property
        
        Public Property client_Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableistClient.client_EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.client_EmailColumn) = value
            End Set
        End Property
        
        Public Property center_Logo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableistClient.center_LogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.center_LogoColumn) = value
            End Set
        End Property
        
        Public Property client_ResellerAgent() As String
            Get
                Try 
                    Return CType(Me(Me.tableistClient.client_ResellerAgentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.client_ResellerAgentColumn) = value
            End Set
        End Property
        
        Public Property trag_UID() As String
            Get
                Try 
                    Return CType(Me(Me.tableistClient.trag_UIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.trag_UIDColumn) = value
            End Set
        End Property
        
        Public Property client_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistClient.client_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.client_country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property client_contactname() As String
            Get
                Try 
                    Return CType(Me(Me.tableistClient.client_contactnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.client_contactnameColumn) = value
            End Set
        End Property
        
        Public Property client_contactphone() As String
            Get
                Try 
                    Return CType(Me(Me.tableistClient.client_contactphoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.client_contactphoneColumn) = value
            End Set
        End Property
        
        Public Property client_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistClient.client_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.client_UniIdColumn) = value
            End Set
        End Property
        
        Public Property client_ResellerConsignee() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistClient.client_ResellerConsigneeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.client_ResellerConsigneeColumn) = value
            End Set
        End Property
        
        Public Property client_Guide() As String
            Get
                Try 
                    Return CType(Me(Me.tableistClient.client_GuideColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistClient.client_GuideColumn) = value
            End Set
        End Property
        
        Public Function Isclient_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_TechIdColumn)
        End Function
        
        Public Sub Setclient_TechIdNull()
            Me(Me.tableistClient.client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_NameColumn)
        End Function
        
        Public Sub Setclient_NameNull()
            Me(Me.tableistClient.client_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_organizerNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_organizerColumn)
        End Function
        
        Public Sub Setclient_organizerNull()
            Me(Me.tableistClient.client_organizerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_PostCodeColumn)
        End Function
        
        Public Sub Setclient_PostCodeNull()
            Me(Me.tableistClient.client_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_CityNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_CityColumn)
        End Function
        
        Public Sub Setclient_CityNull()
            Me(Me.tableistClient.client_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_AddressNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_AddressColumn)
        End Function
        
        Public Sub Setclient_AddressNull()
            Me(Me.tableistClient.client_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_PhoneNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_PhoneColumn)
        End Function
        
        Public Sub Setclient_PhoneNull()
            Me(Me.tableistClient.client_PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_FaxNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_FaxColumn)
        End Function
        
        Public Sub Setclient_FaxNull()
            Me(Me.tableistClient.client_FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_LicenseNumberNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_LicenseNumberColumn)
        End Function
        
        Public Sub Setclient_LicenseNumberNull()
            Me(Me.tableistClient.client_LicenseNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_OrganizerAgentNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_OrganizerAgentColumn)
        End Function
        
        Public Sub Setclient_OrganizerAgentNull()
            Me(Me.tableistClient.client_OrganizerAgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_OrganizerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_OrganizerConsigneeColumn)
        End Function
        
        Public Sub Setclient_OrganizerConsigneeNull()
            Me(Me.tableistClient.client_OrganizerConsigneeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istrag_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistClient.trag_trag_UniIdColumn)
        End Function
        
        Public Sub Settrag_trag_UniIdNull()
            Me(Me.tableistClient.trag_trag_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_trag_UniIdColumn)
        End Function
        
        Public Sub Setclient_trag_UniIdNull()
            Me(Me.tableistClient.client_trag_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ResellerNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_ResellerColumn)
        End Function
        
        Public Sub Setclient_ResellerNull()
            Me(Me.tableistClient.client_ResellerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_EmailNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_EmailColumn)
        End Function
        
        Public Sub Setclient_EmailNull()
            Me(Me.tableistClient.client_EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_LogoNull() As Boolean
            Return Me.IsNull(Me.tableistClient.center_LogoColumn)
        End Function
        
        Public Sub Setcenter_LogoNull()
            Me(Me.tableistClient.center_LogoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ResellerAgentNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_ResellerAgentColumn)
        End Function
        
        Public Sub Setclient_ResellerAgentNull()
            Me(Me.tableistClient.client_ResellerAgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istrag_UIDNull() As Boolean
            Return Me.IsNull(Me.tableistClient.trag_UIDColumn)
        End Function
        
    End Class
    
End Class
