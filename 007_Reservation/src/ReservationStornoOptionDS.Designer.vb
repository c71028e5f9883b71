'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ReservationStornoOptionDS
    Inherits Global.System.Data.DataSet
    
    Private tableistReservationStornoOption As istReservationStornoOptionDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istReservationStornoOption() As istReservationStornoOptionDataTable
        Get
            Return Me.tableistReservationStornoOption
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ReservationStornoOptionDS = CType(MyBase.Clone,ReservationStornoOptionDS)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableistReservationStornoOption = CType(Me.Tables("istReservationStornoOption"),istReservationStornoOptionDataTable)
        If (Not (Me.tableistReservationStornoOption) Is Nothing) Then
            Me.tableistReservationStornoOption.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ReservationStornoOptionDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/ReservationStornoOptionDS.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableistReservationStornoOption = New istReservationStornoOptionDataTable
        Me.Tables.Add(Me.tableistReservationStornoOption)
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
    Public Class istReservationStornoOptionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnresstopt_UniId As Global.System.Data.DataColumn
        
        Private columnresstopt_SysActive As Global.System.Data.DataColumn
        
        Private columnresstopt_From As Global.System.Data.DataColumn
        
        Private columnresstopt_To As Global.System.Data.DataColumn
        
        Private columnresstopt_Percent As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istReservationStornoOption")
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
        
        Friend ReadOnly Property resstopt_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresstopt_UniId
            End Get
        End Property
        
        Friend ReadOnly Property resstopt_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresstopt_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property resstopt_FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresstopt_From
            End Get
        End Property
        
        Friend ReadOnly Property resstopt_ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresstopt_To
            End Get
        End Property
        
        Friend ReadOnly Property resstopt_PercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresstopt_Percent
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istReservationStornoOptionRow
            Get
                Return CType(Me.Rows(index),istReservationStornoOptionRow)
            End Get
        End Property
        
        Public Overloads Sub AddistReservationStornoOptionRow(ByVal row As istReservationStornoOptionRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function FindByresstopt_UniId(ByVal resstopt_UniId As Integer) As istReservationStornoOptionRow
            Return CType(Me.Rows.Find(New Object() {resstopt_UniId}),istReservationStornoOptionRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istReservationStornoOptionDataTable = CType(MyBase.Clone,istReservationStornoOptionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istReservationStornoOptionDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnresstopt_UniId = MyBase.Columns("resstopt_UniId")
            Me.columnresstopt_SysActive = MyBase.Columns("resstopt_SysActive")
            Me.columnresstopt_From = MyBase.Columns("resstopt_From")
            Me.columnresstopt_To = MyBase.Columns("resstopt_To")
            Me.columnresstopt_Percent = MyBase.Columns("resstopt_Percent")
        End Sub
        
        Private Sub InitClass()
            Me.columnresstopt_UniId = New Global.System.Data.DataColumn("resstopt_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresstopt_UniId)
            Me.columnresstopt_SysActive = New Global.System.Data.DataColumn("resstopt_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresstopt_SysActive)
            Me.columnresstopt_From = New Global.System.Data.DataColumn("resstopt_From", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresstopt_From)
            Me.columnresstopt_To = New Global.System.Data.DataColumn("resstopt_To", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresstopt_To)
            Me.columnresstopt_Percent = New Global.System.Data.DataColumn("resstopt_Percent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresstopt_Percent)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnresstopt_UniId}, true))
            Me.columnresstopt_UniId.AutoIncrement = true
            Me.columnresstopt_UniId.AllowDBNull = false
            Me.columnresstopt_UniId.Unique = true
        End Sub
        
        Public Function NewistReservationStornoOptionRow() As istReservationStornoOptionRow
            Return CType(Me.NewRow,istReservationStornoOptionRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istReservationStornoOptionRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istReservationStornoOptionRow)
        End Function
        
        Public Sub RemoveistReservationStornoOptionRow(ByVal row As istReservationStornoOptionRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationStornoOptionRow
        Inherits Global.System.Data.DataRow
        
        Private tableistReservationStornoOption As istReservationStornoOptionDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistReservationStornoOption = CType(Me.Table,istReservationStornoOptionDataTable)
        End Sub
        
        Public Property resstopt_UniId() As Integer
            Get
                Return CType(Me(Me.tableistReservationStornoOption.resstopt_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistReservationStornoOption.resstopt_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resstopt_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationStornoOption.resstopt_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationStornoOption.resstopt_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property resstopt_From() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationStornoOption.resstopt_FromColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationStornoOption.resstopt_FromColumn) = value
            End Set
        End Property
        
        Public Property resstopt_To() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationStornoOption.resstopt_ToColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationStornoOption.resstopt_ToColumn) = value
            End Set
        End Property
        
        Public Property resstopt_Percent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationStornoOption.resstopt_PercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationStornoOption.resstopt_PercentColumn) = value
            End Set
        End Property
        
        Public Function Isresstopt_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistReservationStornoOption.resstopt_SysActiveColumn)
        End Function
        
        Public Sub Setresstopt_SysActiveNull()
            Me(Me.tableistReservationStornoOption.resstopt_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresstopt_FromNull() As Boolean
            Return Me.IsNull(Me.tableistReservationStornoOption.resstopt_FromColumn)
        End Function
        
        Public Sub Setresstopt_FromNull()
            Me(Me.tableistReservationStornoOption.resstopt_FromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresstopt_ToNull() As Boolean
            Return Me.IsNull(Me.tableistReservationStornoOption.resstopt_ToColumn)
        End Function
        
        Public Sub Setresstopt_ToNull()
            Me(Me.tableistReservationStornoOption.resstopt_ToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresstopt_PercentNull() As Boolean
            Return Me.IsNull(Me.tableistReservationStornoOption.resstopt_PercentColumn)
        End Function
        
        Public Sub Setresstopt_PercentNull()
            Me(Me.tableistReservationStornoOption.resstopt_PercentColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
