'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class DiscountTypeDS
    Inherits Global.System.Data.DataSet
    
    Private tableistDiscountType As istDiscountTypeDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istDiscountType() As istDiscountTypeDataTable
        Get
            Return Me.tableistDiscountType
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DiscountTypeDS = CType(MyBase.Clone,DiscountTypeDS)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableistDiscountType = CType(Me.Tables("istDiscountType"),istDiscountTypeDataTable)
        If (Not (Me.tableistDiscountType) Is Nothing) Then
            Me.tableistDiscountType.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "DiscountTypeDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DiscountTypeDS.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableistDiscountType = New istDiscountTypeDataTable
        Me.Tables.Add(Me.tableistDiscountType)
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
    Public Class istDiscountTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columndisctype_UniId As Global.System.Data.DataColumn
        
        Private columndisctype_SysActive As Global.System.Data.DataColumn
        
        Private columndisctype_Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istDiscountType")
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
        
        Friend ReadOnly Property disctype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndisctype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property disctype_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndisctype_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property disctype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndisctype_Name
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istDiscountTypeRow
            Get
                Return CType(Me.Rows(index),istDiscountTypeRow)
            End Get
        End Property
        
        Public Overloads Sub AddistDiscountTypeRow(ByVal row As istDiscountTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function FindBydisctype_UniId(ByVal disctype_UniId As Integer) As istDiscountTypeRow
            Return CType(Me.Rows.Find(New Object() {disctype_UniId}),istDiscountTypeRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istDiscountTypeDataTable = CType(MyBase.Clone,istDiscountTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istDiscountTypeDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columndisctype_UniId = MyBase.Columns("disctype_UniId")
            Me.columndisctype_SysActive = MyBase.Columns("disctype_SysActive")
            Me.columndisctype_Name = MyBase.Columns("disctype_Name")
        End Sub
        
        Private Sub InitClass()
            Me.columndisctype_UniId = New Global.System.Data.DataColumn("disctype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisctype_UniId)
            Me.columndisctype_SysActive = New Global.System.Data.DataColumn("disctype_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisctype_SysActive)
            Me.columndisctype_Name = New Global.System.Data.DataColumn("disctype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisctype_Name)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columndisctype_UniId}, true))
            Me.columndisctype_UniId.AutoIncrement = true
            Me.columndisctype_UniId.AllowDBNull = false
            Me.columndisctype_UniId.Unique = true
        End Sub
        
        Public Function NewistDiscountTypeRow() As istDiscountTypeRow
            Return CType(Me.NewRow,istDiscountTypeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istDiscountTypeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istDiscountTypeRow)
        End Function
        
        Public Sub RemoveistDiscountTypeRow(ByVal row As istDiscountTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istDiscountTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableistDiscountType As istDiscountTypeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistDiscountType = CType(Me.Table,istDiscountTypeDataTable)
        End Sub
        
        Public Property disctype_UniId() As Integer
            Get
                Return CType(Me(Me.tableistDiscountType.disctype_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistDiscountType.disctype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property disctype_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistDiscountType.disctype_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistDiscountType.disctype_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property disctype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistDiscountType.disctype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistDiscountType.disctype_NameColumn) = value
            End Set
        End Property
        
        Public Function Isdisctype_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistDiscountType.disctype_SysActiveColumn)
        End Function
        
        Public Sub Setdisctype_SysActiveNull()
            Me(Me.tableistDiscountType.disctype_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isdisctype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistDiscountType.disctype_NameColumn)
        End Function
        
        Public Sub Setdisctype_NameNull()
            Me(Me.tableistDiscountType.disctype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
