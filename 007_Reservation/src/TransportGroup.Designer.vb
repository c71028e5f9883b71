'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class TransportGroup
    Inherits Global.System.Data.DataSet
    
    Private tableistTransportGroup As istTransportGroupDataTable
    
    Private tableistTransportLineGroup As istTransportLineGroupDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTransportGroup() As istTransportGroupDataTable
        Get
            Return Me.tableistTransportGroup
        End Get
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTransportLineGroup() As istTransportLineGroupDataTable
        Get
            Return Me.tableistTransportLineGroup
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As TransportGroup = CType(MyBase.Clone,TransportGroup)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableistTransportGroup = CType(Me.Tables("istTransportGroup"),istTransportGroupDataTable)
        If (Not (Me.tableistTransportGroup) Is Nothing) Then
            Me.tableistTransportGroup.InitVars
        End If
        Me.tableistTransportLineGroup = CType(Me.Tables("istTransportLineGroup"),istTransportLineGroupDataTable)
        If (Not (Me.tableistTransportLineGroup) Is Nothing) Then
            Me.tableistTransportLineGroup.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "TransportGroup"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/TransportGroup.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableistTransportGroup = New istTransportGroupDataTable
        Me.Tables.Add(Me.tableistTransportGroup)
        Me.tableistTransportLineGroup = New istTransportLineGroupDataTable
        Me.Tables.Add(Me.tableistTransportLineGroup)
    End Sub
    
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportGroupDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columntransgroup_UniId As Global.System.Data.DataColumn
        
        Private columntransgroup_SysActive As Global.System.Data.DataColumn
        
        Private columntransgroup_Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istTransportGroup")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property transgroup_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransgroup_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transgroup_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransgroup_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property transgroup_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransgroup_Name
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportGroupRow
            Get
                Return CType(Me.Rows(index),istTransportGroupRow)
            End Get
        End Property
        
        Public Overloads Sub AddistTransportGroupRow(ByVal row As istTransportGroupRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function FindBytransgroup_UniId(ByVal transgroup_UniId As Integer) As istTransportGroupRow
            Return CType(Me.Rows.Find(New Object() {transgroup_UniId}),istTransportGroupRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTransportGroupDataTable = CType(MyBase.Clone,istTransportGroupDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTransportGroupDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columntransgroup_UniId = MyBase.Columns("transgroup_UniId")
            Me.columntransgroup_SysActive = MyBase.Columns("transgroup_SysActive")
            Me.columntransgroup_Name = MyBase.Columns("transgroup_Name")
        End Sub
        
        Private Sub InitClass()
            Me.columntransgroup_UniId = New Global.System.Data.DataColumn("transgroup_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransgroup_UniId)
            Me.columntransgroup_SysActive = New Global.System.Data.DataColumn("transgroup_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransgroup_SysActive)
            Me.columntransgroup_Name = New Global.System.Data.DataColumn("transgroup_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransgroup_Name)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntransgroup_UniId}, true))
            Me.columntransgroup_UniId.AutoIncrement = true
            Me.columntransgroup_UniId.AutoIncrementSeed = -1
            Me.columntransgroup_UniId.AutoIncrementStep = -1
            Me.columntransgroup_UniId.AllowDBNull = false
            Me.columntransgroup_UniId.Unique = true
        End Sub
        
        Public Function NewistTransportGroupRow() As istTransportGroupRow
            Return CType(Me.NewRow,istTransportGroupRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTransportGroupRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTransportGroupRow)
        End Function
        
        Public Sub RemoveistTransportGroupRow(ByVal row As istTransportGroupRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportGroupRow
        Inherits Global.System.Data.DataRow
        
        Private tableistTransportGroup As istTransportGroupDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTransportGroup = CType(Me.Table,istTransportGroupDataTable)
        End Sub
        
        Public Property transgroup_UniId() As Integer
            Get
                Return CType(Me(Me.tableistTransportGroup.transgroup_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistTransportGroup.transgroup_UniIdColumn) = value
            End Set
        End Property
        
        Public Property transgroup_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistTransportGroup.transgroup_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportGroup.transgroup_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property transgroup_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportGroup.transgroup_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportGroup.transgroup_NameColumn) = value
            End Set
        End Property
        
        Public Function Istransgroup_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistTransportGroup.transgroup_SysActiveColumn)
        End Function
        
        Public Sub Settransgroup_SysActiveNull()
            Me(Me.tableistTransportGroup.transgroup_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransgroup_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTransportGroup.transgroup_NameColumn)
        End Function
        
        Public Sub Settransgroup_NameNull()
            Me(Me.tableistTransportGroup.transgroup_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportLineGroupDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columntranslinegroup_UniId As Global.System.Data.DataColumn
        
        Private columntranslinegroup_SysActive As Global.System.Data.DataColumn
        
        Private columntranslinegroup_transline_UniId As Global.System.Data.DataColumn
        
        Private columntranslinegroup_transgroup_UniId As Global.System.Data.DataColumn
        
        Private columntranslinegroup_Number As Global.System.Data.DataColumn
        
        Private columntranslinegroup_OrderNumber As Global.System.Data.DataColumn
        
        Private columntransline_Number As Global.System.Data.DataColumn
        
        Private columntranstype_Name As Global.System.Data.DataColumn
        
        Private columntransline_Active As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istTransportLineGroup")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property translinegroup_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranslinegroup_UniId
            End Get
        End Property
        
        Friend ReadOnly Property translinegroup_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranslinegroup_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property translinegroup_transline_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranslinegroup_transline_UniId
            End Get
        End Property
        
        Friend ReadOnly Property translinegroup_transgroup_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranslinegroup_transgroup_UniId
            End Get
        End Property
        
        Friend ReadOnly Property translinegroup_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranslinegroup_Number
            End Get
        End Property
        
        Friend ReadOnly Property translinegroup_OrderNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranslinegroup_OrderNumber
            End Get
        End Property
        
        Friend ReadOnly Property transline_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_Number
            End Get
        End Property
        
        Friend ReadOnly Property transtype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranstype_Name
            End Get
        End Property
        
        Friend ReadOnly Property transline_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_Active
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportLineGroupRow
            Get
                Return CType(Me.Rows(index),istTransportLineGroupRow)
            End Get
        End Property
        
        Public Overloads Sub AddistTransportLineGroupRow(ByVal row As istTransportLineGroupRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function FindBytranslinegroup_UniId(ByVal translinegroup_UniId As Integer) As istTransportLineGroupRow
            Return CType(Me.Rows.Find(New Object() {translinegroup_UniId}),istTransportLineGroupRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTransportLineGroupDataTable = CType(MyBase.Clone,istTransportLineGroupDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTransportLineGroupDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columntranslinegroup_UniId = MyBase.Columns("translinegroup_UniId")
            Me.columntranslinegroup_SysActive = MyBase.Columns("translinegroup_SysActive")
            Me.columntranslinegroup_transline_UniId = MyBase.Columns("translinegroup_transline_UniId")
            Me.columntranslinegroup_transgroup_UniId = MyBase.Columns("translinegroup_transgroup_UniId")
            Me.columntranslinegroup_Number = MyBase.Columns("translinegroup_Number")
            Me.columntranslinegroup_OrderNumber = MyBase.Columns("translinegroup_OrderNumber")
            Me.columntransline_Number = MyBase.Columns("transline_Number")
            Me.columntranstype_Name = MyBase.Columns("transtype_Name")
            Me.columntransline_Active = MyBase.Columns("transline_Active")
        End Sub
        
        Private Sub InitClass()
            Me.columntranslinegroup_UniId = New Global.System.Data.DataColumn("translinegroup_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranslinegroup_UniId)
            Me.columntranslinegroup_SysActive = New Global.System.Data.DataColumn("translinegroup_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranslinegroup_SysActive)
            Me.columntranslinegroup_transline_UniId = New Global.System.Data.DataColumn("translinegroup_transline_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranslinegroup_transline_UniId)
            Me.columntranslinegroup_transgroup_UniId = New Global.System.Data.DataColumn("translinegroup_transgroup_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranslinegroup_transgroup_UniId)
            Me.columntranslinegroup_Number = New Global.System.Data.DataColumn("translinegroup_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranslinegroup_Number)
            Me.columntranslinegroup_OrderNumber = New Global.System.Data.DataColumn("translinegroup_OrderNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranslinegroup_OrderNumber)
            Me.columntransline_Number = New Global.System.Data.DataColumn("transline_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_Number)
            Me.columntranstype_Name = New Global.System.Data.DataColumn("transtype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranstype_Name)
            Me.columntransline_Active = New Global.System.Data.DataColumn("transline_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_Active)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntranslinegroup_UniId}, true))
            Me.columntranslinegroup_UniId.AutoIncrement = true
            Me.columntranslinegroup_UniId.AutoIncrementSeed = -1
            Me.columntranslinegroup_UniId.AutoIncrementStep = -1
            Me.columntranslinegroup_UniId.AllowDBNull = false
            Me.columntranslinegroup_UniId.Unique = true
        End Sub
        
        Public Function NewistTransportLineGroupRow() As istTransportLineGroupRow
            Return CType(Me.NewRow,istTransportLineGroupRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTransportLineGroupRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTransportLineGroupRow)
        End Function
        
        Public Sub RemoveistTransportLineGroupRow(ByVal row As istTransportLineGroupRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportLineGroupRow
        Inherits Global.System.Data.DataRow
        
        Private tableistTransportLineGroup As istTransportLineGroupDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTransportLineGroup = CType(Me.Table,istTransportLineGroupDataTable)
        End Sub
        
        Public Property translinegroup_UniId() As Integer
            Get
                Return CType(Me(Me.tableistTransportLineGroup.translinegroup_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistTransportLineGroup.translinegroup_UniIdColumn) = value
            End Set
        End Property
        
        Public Property translinegroup_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistTransportLineGroup.translinegroup_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportLineGroup.translinegroup_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property translinegroup_transline_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportLineGroup.translinegroup_transline_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportLineGroup.translinegroup_transline_UniIdColumn) = value
            End Set
        End Property
        
        Public Property translinegroup_transgroup_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportLineGroup.translinegroup_transgroup_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportLineGroup.translinegroup_transgroup_UniIdColumn) = value
            End Set
        End Property
        
        Public Property translinegroup_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportLineGroup.translinegroup_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportLineGroup.translinegroup_NumberColumn) = value
            End Set
        End Property
        
        Public Property translinegroup_OrderNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportLineGroup.translinegroup_OrderNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportLineGroup.translinegroup_OrderNumberColumn) = value
            End Set
        End Property
        
        Public Property transline_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportLineGroup.transline_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportLineGroup.transline_NumberColumn) = value
            End Set
        End Property
        
        Public Property transtype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportLineGroup.transtype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportLineGroup.transtype_NameColumn) = value
            End Set
        End Property
        
        Public Property transline_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistTransportLineGroup.transline_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportLineGroup.transline_ActiveColumn) = value
            End Set
        End Property
        
        Public Function Istranslinegroup_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistTransportLineGroup.translinegroup_SysActiveColumn)
        End Function
        
        Public Sub Settranslinegroup_SysActiveNull()
            Me(Me.tableistTransportLineGroup.translinegroup_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istranslinegroup_transline_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportLineGroup.translinegroup_transline_UniIdColumn)
        End Function
        
        Public Sub Settranslinegroup_transline_UniIdNull()
            Me(Me.tableistTransportLineGroup.translinegroup_transline_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istranslinegroup_transgroup_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportLineGroup.translinegroup_transgroup_UniIdColumn)
        End Function
        
        Public Sub Settranslinegroup_transgroup_UniIdNull()
            Me(Me.tableistTransportLineGroup.translinegroup_transgroup_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istranslinegroup_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistTransportLineGroup.translinegroup_NumberColumn)
        End Function
        
        Public Sub Settranslinegroup_NumberNull()
            Me(Me.tableistTransportLineGroup.translinegroup_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istranslinegroup_OrderNumberNull() As Boolean
            Return Me.IsNull(Me.tableistTransportLineGroup.translinegroup_OrderNumberColumn)
        End Function
        
        Public Sub Settranslinegroup_OrderNumberNull()
            Me(Me.tableistTransportLineGroup.translinegroup_OrderNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransline_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistTransportLineGroup.transline_NumberColumn)
        End Function
        
        Public Sub Settransline_NumberNull()
            Me(Me.tableistTransportLineGroup.transline_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istranstype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTransportLineGroup.transtype_NameColumn)
        End Function
        
        Public Sub Settranstype_NameNull()
            Me(Me.tableistTransportLineGroup.transtype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransline_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableistTransportLineGroup.transline_ActiveColumn)
        End Function
        
        Public Sub Settransline_ActiveNull()
            Me(Me.tableistTransportLineGroup.transline_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
