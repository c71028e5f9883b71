'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class PassengerRequiredFieldDS
    Inherits Global.System.Data.DataSet
    
    Private tableistPassengerRequiredField As istPassengerRequiredFieldDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istPassengerRequiredField() As istPassengerRequiredFieldDataTable
        Get
            Return Me.tableistPassengerRequiredField
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PassengerRequiredFieldDS = CType(MyBase.Clone,PassengerRequiredFieldDS)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableistPassengerRequiredField = CType(Me.Tables("istPassengerRequiredField"),istPassengerRequiredFieldDataTable)
        If (Not (Me.tableistPassengerRequiredField) Is Nothing) Then
            Me.tableistPassengerRequiredField.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "PassengerRequiredFieldDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/PassengerRequiredFieldDS.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableistPassengerRequiredField = New istPassengerRequiredFieldDataTable
        Me.Tables.Add(Me.tableistPassengerRequiredField)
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
    Public Class istPassengerRequiredFieldDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnpassreqfield_UniId As Global.System.Data.DataColumn
        
        Private columnpassreqfield_SysActive As Global.System.Data.DataColumn
        
        Private columnpassreqfield_Name As Global.System.Data.DataColumn
        
        Private columnpassreqfield_Value As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istPassengerRequiredField")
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
        
        Friend ReadOnly Property passreqfield_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassreqfield_UniId
            End Get
        End Property
        
        Friend ReadOnly Property passreqfield_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassreqfield_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property passreqfield_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassreqfield_Name
            End Get
        End Property
        
        Friend ReadOnly Property passreqfield_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassreqfield_Value
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istPassengerRequiredFieldRow
            Get
                Return CType(Me.Rows(index),istPassengerRequiredFieldRow)
            End Get
        End Property
        
        Public Overloads Sub AddistPassengerRequiredFieldRow(ByVal row As istPassengerRequiredFieldRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function FindBypassreqfield_UniId(ByVal passreqfield_UniId As Integer) As istPassengerRequiredFieldRow
            Return CType(Me.Rows.Find(New Object() {passreqfield_UniId}),istPassengerRequiredFieldRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istPassengerRequiredFieldDataTable = CType(MyBase.Clone,istPassengerRequiredFieldDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istPassengerRequiredFieldDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnpassreqfield_UniId = MyBase.Columns("passreqfield_UniId")
            Me.columnpassreqfield_SysActive = MyBase.Columns("passreqfield_SysActive")
            Me.columnpassreqfield_Name = MyBase.Columns("passreqfield_Name")
            Me.columnpassreqfield_Value = MyBase.Columns("passreqfield_Value")
        End Sub
        
        Private Sub InitClass()
            Me.columnpassreqfield_UniId = New Global.System.Data.DataColumn("passreqfield_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassreqfield_UniId)
            Me.columnpassreqfield_SysActive = New Global.System.Data.DataColumn("passreqfield_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassreqfield_SysActive)
            Me.columnpassreqfield_Name = New Global.System.Data.DataColumn("passreqfield_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassreqfield_Name)
            Me.columnpassreqfield_Value = New Global.System.Data.DataColumn("passreqfield_Value", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassreqfield_Value)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpassreqfield_UniId}, true))
            Me.columnpassreqfield_UniId.AutoIncrement = true
            Me.columnpassreqfield_UniId.AllowDBNull = false
            Me.columnpassreqfield_UniId.Unique = true
        End Sub
        
        Public Function NewistPassengerRequiredFieldRow() As istPassengerRequiredFieldRow
            Return CType(Me.NewRow,istPassengerRequiredFieldRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istPassengerRequiredFieldRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istPassengerRequiredFieldRow)
        End Function
        
        Public Sub RemoveistPassengerRequiredFieldRow(ByVal row As istPassengerRequiredFieldRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istPassengerRequiredFieldRow
        Inherits Global.System.Data.DataRow
        
        Private tableistPassengerRequiredField As istPassengerRequiredFieldDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPassengerRequiredField = CType(Me.Table,istPassengerRequiredFieldDataTable)
        End Sub
        
        Public Property passreqfield_UniId() As Integer
            Get
                Return CType(Me(Me.tableistPassengerRequiredField.passreqfield_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistPassengerRequiredField.passreqfield_UniIdColumn) = value
            End Set
        End Property
        
        Public Property passreqfield_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistPassengerRequiredField.passreqfield_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistPassengerRequiredField.passreqfield_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property passreqfield_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistPassengerRequiredField.passreqfield_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistPassengerRequiredField.passreqfield_NameColumn) = value
            End Set
        End Property
        
        Public Property passreqfield_Value() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistPassengerRequiredField.passreqfield_ValueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistPassengerRequiredField.passreqfield_ValueColumn) = value
            End Set
        End Property
        
        Public Function Ispassreqfield_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistPassengerRequiredField.passreqfield_SysActiveColumn)
        End Function
        
        Public Sub Setpassreqfield_SysActiveNull()
            Me(Me.tableistPassengerRequiredField.passreqfield_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispassreqfield_NameNull() As Boolean
            Return Me.IsNull(Me.tableistPassengerRequiredField.passreqfield_NameColumn)
        End Function
        
        Public Sub Setpassreqfield_NameNull()
            Me(Me.tableistPassengerRequiredField.passreqfield_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispassreqfield_ValueNull() As Boolean
            Return Me.IsNull(Me.tableistPassengerRequiredField.passreqfield_ValueColumn)
        End Function
        
        Public Sub Setpassreqfield_ValueNull()
            Me(Me.tableistPassengerRequiredField.passreqfield_ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
