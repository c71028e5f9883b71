'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ProfileTypeDS
    Inherits Global.System.Data.DataSet
    
    Private tableistProfileType As istProfileTypeDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istProfileType() As istProfileTypeDataTable
        Get
            Return Me.tableistProfileType
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ProfileTypeDS = CType(MyBase.Clone,ProfileTypeDS)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableistProfileType = CType(Me.Tables("istProfileType"),istProfileTypeDataTable)
        If (Not (Me.tableistProfileType) Is Nothing) Then
            Me.tableistProfileType.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ProfileTypeDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/ProfileTypeDS.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableistProfileType = New istProfileTypeDataTable
        Me.Tables.Add(Me.tableistProfileType)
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
    Public Class istProfileTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnprofiletype_UniId As Global.System.Data.DataColumn
        
        Private columnprofiletype_SysActive As Global.System.Data.DataColumn
        
        Private columnprofiletype_Name As Global.System.Data.DataColumn
        
        Private columnprofiletype_Discount As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istProfileType")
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
        
        Friend ReadOnly Property profiletype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprofiletype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property profiletype_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprofiletype_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property profiletype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprofiletype_Name
            End Get
        End Property
        
        Friend ReadOnly Property profiletype_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprofiletype_Discount
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istProfileTypeRow
            Get
                Return CType(Me.Rows(index),istProfileTypeRow)
            End Get
        End Property
        
        Public Overloads Sub AddistProfileTypeRow(ByVal row As istProfileTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function FindByprofiletype_UniId(ByVal profiletype_UniId As Integer) As istProfileTypeRow
            Return CType(Me.Rows.Find(New Object() {profiletype_UniId}),istProfileTypeRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istProfileTypeDataTable = CType(MyBase.Clone,istProfileTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istProfileTypeDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnprofiletype_UniId = MyBase.Columns("profiletype_UniId")
            Me.columnprofiletype_SysActive = MyBase.Columns("profiletype_SysActive")
            Me.columnprofiletype_Name = MyBase.Columns("profiletype_Name")
            Me.columnprofiletype_Discount = MyBase.Columns("profiletype_Discount")
        End Sub
        
        Private Sub InitClass()
            Me.columnprofiletype_UniId = New Global.System.Data.DataColumn("profiletype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprofiletype_UniId)
            Me.columnprofiletype_SysActive = New Global.System.Data.DataColumn("profiletype_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprofiletype_SysActive)
            Me.columnprofiletype_Name = New Global.System.Data.DataColumn("profiletype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprofiletype_Name)
            Me.columnprofiletype_Discount = New Global.System.Data.DataColumn("profiletype_Discount", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprofiletype_Discount)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnprofiletype_UniId}, true))
            Me.columnprofiletype_UniId.AutoIncrement = true
            Me.columnprofiletype_UniId.AllowDBNull = false
            Me.columnprofiletype_UniId.Unique = true
        End Sub
        
        Public Function NewistProfileTypeRow() As istProfileTypeRow
            Return CType(Me.NewRow,istProfileTypeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istProfileTypeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istProfileTypeRow)
        End Function
        
        Public Sub RemoveistProfileTypeRow(ByVal row As istProfileTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istProfileTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableistProfileType As istProfileTypeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistProfileType = CType(Me.Table,istProfileTypeDataTable)
        End Sub
        
        Public Property profiletype_UniId() As Integer
            Get
                Return CType(Me(Me.tableistProfileType.profiletype_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistProfileType.profiletype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property profiletype_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProfileType.profiletype_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProfileType.profiletype_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property profiletype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProfileType.profiletype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProfileType.profiletype_NameColumn) = value
            End Set
        End Property
        
        Public Property profiletype_Discount() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProfileType.profiletype_DiscountColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProfileType.profiletype_DiscountColumn) = value
            End Set
        End Property
        
        Public Function Isprofiletype_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistProfileType.profiletype_SysActiveColumn)
        End Function
        
        Public Sub Setprofiletype_SysActiveNull()
            Me(Me.tableistProfileType.profiletype_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprofiletype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistProfileType.profiletype_NameColumn)
        End Function
        
        Public Sub Setprofiletype_NameNull()
            Me(Me.tableistProfileType.profiletype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprofiletype_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableistProfileType.profiletype_DiscountColumn)
        End Function
        
        Public Sub Setprofiletype_DiscountNull()
            Me(Me.tableistProfileType.profiletype_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
