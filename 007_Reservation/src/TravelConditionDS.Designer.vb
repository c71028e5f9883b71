'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class TravelConditionDS
    Inherits Global.System.Data.DataSet
    
    Private tableistTravelCondition As istTravelConditionDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTravelCondition() As istTravelConditionDataTable
        Get
            Return Me.tableistTravelCondition
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As TravelConditionDS = CType(MyBase.Clone,TravelConditionDS)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableistTravelCondition = CType(Me.Tables("istTravelCondition"),istTravelConditionDataTable)
        If (Not (Me.tableistTravelCondition) Is Nothing) Then
            Me.tableistTravelCondition.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "TravelConditionDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/TravelConditionDS.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableistTravelCondition = New istTravelConditionDataTable
        Me.Tables.Add(Me.tableistTravelCondition)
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
    Public Class istTravelConditionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columntravcond_UniId As Global.System.Data.DataColumn
        
        Private columntravcond_SysActive As Global.System.Data.DataColumn
        
        Private columntravcond_Name As Global.System.Data.DataColumn
        
        Private columntravcond_TravelCondition As Global.System.Data.DataColumn
        
        Private columntravcond_CancelCondition As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istTravelCondition")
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
        
        Friend ReadOnly Property travcond_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntravcond_UniId
            End Get
        End Property
        
        Friend ReadOnly Property travcond_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntravcond_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property travcond_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntravcond_Name
            End Get
        End Property
        
        Friend ReadOnly Property travcond_TravelConditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntravcond_TravelCondition
            End Get
        End Property
        
        Friend ReadOnly Property travcond_CancelConditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntravcond_CancelCondition
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTravelConditionRow
            Get
                Return CType(Me.Rows(index),istTravelConditionRow)
            End Get
        End Property
        
        Public Overloads Sub AddistTravelConditionRow(ByVal row As istTravelConditionRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function FindBytravcond_UniId(ByVal travcond_UniId As Integer) As istTravelConditionRow
            Return CType(Me.Rows.Find(New Object() {travcond_UniId}),istTravelConditionRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTravelConditionDataTable = CType(MyBase.Clone,istTravelConditionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTravelConditionDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columntravcond_UniId = MyBase.Columns("travcond_UniId")
            Me.columntravcond_SysActive = MyBase.Columns("travcond_SysActive")
            Me.columntravcond_Name = MyBase.Columns("travcond_Name")
            Me.columntravcond_TravelCondition = MyBase.Columns("travcond_TravelCondition")
            Me.columntravcond_CancelCondition = MyBase.Columns("travcond_CancelCondition")
        End Sub
        
        Private Sub InitClass()
            Me.columntravcond_UniId = New Global.System.Data.DataColumn("travcond_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntravcond_UniId)
            Me.columntravcond_SysActive = New Global.System.Data.DataColumn("travcond_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntravcond_SysActive)
            Me.columntravcond_Name = New Global.System.Data.DataColumn("travcond_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntravcond_Name)
            Me.columntravcond_TravelCondition = New Global.System.Data.DataColumn("travcond_TravelCondition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntravcond_TravelCondition)
            Me.columntravcond_CancelCondition = New Global.System.Data.DataColumn("travcond_CancelCondition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntravcond_CancelCondition)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntravcond_UniId}, true))
            Me.columntravcond_UniId.AutoIncrement = true
            Me.columntravcond_UniId.AllowDBNull = false
            Me.columntravcond_UniId.Unique = true
        End Sub
        
        Public Function NewistTravelConditionRow() As istTravelConditionRow
            Return CType(Me.NewRow,istTravelConditionRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTravelConditionRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTravelConditionRow)
        End Function
        
        Public Sub RemoveistTravelConditionRow(ByVal row As istTravelConditionRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTravelConditionRow
        Inherits Global.System.Data.DataRow
        
        Private tableistTravelCondition As istTravelConditionDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTravelCondition = CType(Me.Table,istTravelConditionDataTable)
        End Sub
        
        Public Property travcond_UniId() As Integer
            Get
                Return CType(Me(Me.tableistTravelCondition.travcond_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistTravelCondition.travcond_UniIdColumn) = value
            End Set
        End Property
        
        Public Property travcond_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistTravelCondition.travcond_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTravelCondition.travcond_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property travcond_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTravelCondition.travcond_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTravelCondition.travcond_NameColumn) = value
            End Set
        End Property
        
        Public Property travcond_TravelCondition() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTravelCondition.travcond_TravelConditionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTravelCondition.travcond_TravelConditionColumn) = value
            End Set
        End Property
        
        Public Property travcond_CancelCondition() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTravelCondition.travcond_CancelConditionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTravelCondition.travcond_CancelConditionColumn) = value
            End Set
        End Property
        
        Public Function Istravcond_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistTravelCondition.travcond_SysActiveColumn)
        End Function
        
        Public Sub Settravcond_SysActiveNull()
            Me(Me.tableistTravelCondition.travcond_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istravcond_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTravelCondition.travcond_NameColumn)
        End Function
        
        Public Sub Settravcond_NameNull()
            Me(Me.tableistTravelCondition.travcond_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istravcond_TravelConditionNull() As Boolean
            Return Me.IsNull(Me.tableistTravelCondition.travcond_TravelConditionColumn)
        End Function
        
        Public Sub Settravcond_TravelConditionNull()
            Me(Me.tableistTravelCondition.travcond_TravelConditionColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istravcond_CancelConditionNull() As Boolean
            Return Me.IsNull(Me.tableistTravelCondition.travcond_CancelConditionColumn)
        End Function
        
        Public Sub Settravcond_CancelConditionNull()
            Me(Me.tableistTravelCondition.travcond_CancelConditionColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
