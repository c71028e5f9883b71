'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class PositionNumberOptionDS
    Inherits Global.System.Data.DataSet
    
    Private tableistPositionNumberOption As istPositionNumberOptionDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istPositionNumberOption() As istPositionNumberOptionDataTable
        Get
            Return Me.tableistPositionNumberOption
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PositionNumberOptionDS = CType(MyBase.Clone,PositionNumberOptionDS)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableistPositionNumberOption = CType(Me.Tables("istPositionNumberOption"),istPositionNumberOptionDataTable)
        If (Not (Me.tableistPositionNumberOption) Is Nothing) Then
            Me.tableistPositionNumberOption.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "PositionNumberOptionDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/PositionNumberOptionDS.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableistPositionNumberOption = New istPositionNumberOptionDataTable
        Me.Tables.Add(Me.tableistPositionNumberOption)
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
    Public Class istPositionNumberOptionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnposnumop_UniId As Global.System.Data.DataColumn
        
        Private columnposnumop_SysActive As Global.System.Data.DataColumn
        
        Private columnposnumop_Name As Global.System.Data.DataColumn
        
        Private columnposnumop_Value As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istPositionNumberOption")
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
        
        Friend ReadOnly Property posnumop_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnposnumop_UniId
            End Get
        End Property
        
        Friend ReadOnly Property posnumop_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnposnumop_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property posnumop_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnposnumop_Name
            End Get
        End Property
        
        Friend ReadOnly Property posnumop_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnposnumop_Value
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istPositionNumberOptionRow
            Get
                Return CType(Me.Rows(index),istPositionNumberOptionRow)
            End Get
        End Property
        
        Public Overloads Sub AddistPositionNumberOptionRow(ByVal row As istPositionNumberOptionRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function FindByposnumop_UniId(ByVal posnumop_UniId As Integer) As istPositionNumberOptionRow
            Return CType(Me.Rows.Find(New Object() {posnumop_UniId}),istPositionNumberOptionRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istPositionNumberOptionDataTable = CType(MyBase.Clone,istPositionNumberOptionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istPositionNumberOptionDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnposnumop_UniId = MyBase.Columns("posnumop_UniId")
            Me.columnposnumop_SysActive = MyBase.Columns("posnumop_SysActive")
            Me.columnposnumop_Name = MyBase.Columns("posnumop_Name")
            Me.columnposnumop_Value = MyBase.Columns("posnumop_Value")
        End Sub
        
        Private Sub InitClass()
            Me.columnposnumop_UniId = New Global.System.Data.DataColumn("posnumop_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnposnumop_UniId)
            Me.columnposnumop_SysActive = New Global.System.Data.DataColumn("posnumop_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnposnumop_SysActive)
            Me.columnposnumop_Name = New Global.System.Data.DataColumn("posnumop_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnposnumop_Name)
            Me.columnposnumop_Value = New Global.System.Data.DataColumn("posnumop_Value", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnposnumop_Value)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnposnumop_UniId}, true))
            Me.columnposnumop_UniId.AutoIncrement = true
            Me.columnposnumop_UniId.AllowDBNull = false
            Me.columnposnumop_UniId.Unique = true
        End Sub
        
        Public Function NewistPositionNumberOptionRow() As istPositionNumberOptionRow
            Return CType(Me.NewRow,istPositionNumberOptionRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istPositionNumberOptionRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istPositionNumberOptionRow)
        End Function
        
        Public Sub RemoveistPositionNumberOptionRow(ByVal row As istPositionNumberOptionRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istPositionNumberOptionRow
        Inherits Global.System.Data.DataRow
        
        Private tableistPositionNumberOption As istPositionNumberOptionDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPositionNumberOption = CType(Me.Table,istPositionNumberOptionDataTable)
        End Sub
        
        Public Property posnumop_UniId() As Integer
            Get
                Return CType(Me(Me.tableistPositionNumberOption.posnumop_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistPositionNumberOption.posnumop_UniIdColumn) = value
            End Set
        End Property
        
        Public Property posnumop_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistPositionNumberOption.posnumop_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistPositionNumberOption.posnumop_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property posnumop_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistPositionNumberOption.posnumop_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistPositionNumberOption.posnumop_NameColumn) = value
            End Set
        End Property
        
        Public Property posnumop_Value() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistPositionNumberOption.posnumop_ValueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistPositionNumberOption.posnumop_ValueColumn) = value
            End Set
        End Property
        
        Public Function Isposnumop_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistPositionNumberOption.posnumop_SysActiveColumn)
        End Function
        
        Public Sub Setposnumop_SysActiveNull()
            Me(Me.tableistPositionNumberOption.posnumop_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isposnumop_NameNull() As Boolean
            Return Me.IsNull(Me.tableistPositionNumberOption.posnumop_NameColumn)
        End Function
        
        Public Sub Setposnumop_NameNull()
            Me(Me.tableistPositionNumberOption.posnumop_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isposnumop_ValueNull() As Boolean
            Return Me.IsNull(Me.tableistPositionNumberOption.posnumop_ValueColumn)
        End Function
        
        Public Sub Setposnumop_ValueNull()
            Me(Me.tableistPositionNumberOption.posnumop_ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
