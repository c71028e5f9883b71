'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class AirportDS
    Inherits Global.System.Data.DataSet
    
    Private tableistAirport As istAirportDataTable
    
    Private tableistCity As istCityDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAirport() As istAirportDataTable
        Get
            Return Me.tableistAirport
        End Get
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCity() As istCityDataTable
        Get
            Return Me.tableistCity
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AirportDS = CType(MyBase.Clone,AirportDS)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableistAirport = CType(Me.Tables("istAirport"),istAirportDataTable)
        If (Not (Me.tableistAirport) Is Nothing) Then
            Me.tableistAirport.InitVars
        End If
        Me.tableistCity = CType(Me.Tables("istCity"),istCityDataTable)
        If (Not (Me.tableistCity) Is Nothing) Then
            Me.tableistCity.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "AirportDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/AirportDS.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableistAirport = New istAirportDataTable
        Me.Tables.Add(Me.tableistAirport)
        Me.tableistCity = New istCityDataTable
        Me.Tables.Add(Me.tableistCity)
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
    Public Class istAirportDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnairport_UniId As Global.System.Data.DataColumn
        
        Private columnairport_SysActive As Global.System.Data.DataColumn
        
        Private columnairport_city_UniId As Global.System.Data.DataColumn
        
        Private columnairport_Name As Global.System.Data.DataColumn
        
        Private columnairport_Code As Global.System.Data.DataColumn
        
        Private columnairport_Important As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istAirport")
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
        
        Friend ReadOnly Property airport_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairport_UniId
            End Get
        End Property
        
        Friend ReadOnly Property airport_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairport_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property airport_city_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairport_city_UniId
            End Get
        End Property
        
        Friend ReadOnly Property airport_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairport_Name
            End Get
        End Property
        
        Friend ReadOnly Property airport_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairport_Code
            End Get
        End Property
        
        Friend ReadOnly Property airport_ImportantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnairport_Important
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAirportRow
            Get
                Return CType(Me.Rows(index),istAirportRow)
            End Get
        End Property
        
        Public Overloads Sub AddistAirportRow(ByVal row As istAirportRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function FindByairport_UniId(ByVal airport_UniId As Integer) As istAirportRow
            Return CType(Me.Rows.Find(New Object() {airport_UniId}),istAirportRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAirportDataTable = CType(MyBase.Clone,istAirportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAirportDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnairport_UniId = MyBase.Columns("airport_UniId")
            Me.columnairport_SysActive = MyBase.Columns("airport_SysActive")
            Me.columnairport_city_UniId = MyBase.Columns("airport_city_UniId")
            Me.columnairport_Name = MyBase.Columns("airport_Name")
            Me.columnairport_Code = MyBase.Columns("airport_Code")
            Me.columnairport_Important = MyBase.Columns("airport_Important")
        End Sub
        
        Private Sub InitClass()
            Me.columnairport_UniId = New Global.System.Data.DataColumn("airport_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairport_UniId)
            Me.columnairport_SysActive = New Global.System.Data.DataColumn("airport_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairport_SysActive)
            Me.columnairport_city_UniId = New Global.System.Data.DataColumn("airport_city_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairport_city_UniId)
            Me.columnairport_Name = New Global.System.Data.DataColumn("airport_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairport_Name)
            Me.columnairport_Code = New Global.System.Data.DataColumn("airport_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairport_Code)
            Me.columnairport_Important = New Global.System.Data.DataColumn("airport_Important", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairport_Important)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnairport_UniId}, true))
            Me.columnairport_UniId.AutoIncrement = true
            Me.columnairport_UniId.AllowDBNull = false
            Me.columnairport_UniId.Unique = true
        End Sub
        
        Public Function NewistAirportRow() As istAirportRow
            Return CType(Me.NewRow,istAirportRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAirportRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAirportRow)
        End Function
        
        Public Sub RemoveistAirportRow(ByVal row As istAirportRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAirportRow
        Inherits Global.System.Data.DataRow
        
        Private tableistAirport As istAirportDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAirport = CType(Me.Table,istAirportDataTable)
        End Sub
        
        Public Property airport_UniId() As Integer
            Get
                Return CType(Me(Me.tableistAirport.airport_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistAirport.airport_UniIdColumn) = value
            End Set
        End Property
        
        Public Property airport_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistAirport.airport_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAirport.airport_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property airport_city_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAirport.airport_city_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAirport.airport_city_UniIdColumn) = value
            End Set
        End Property
        
        Public Property airport_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistAirport.airport_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAirport.airport_NameColumn) = value
            End Set
        End Property
        
        Public Property airport_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableistAirport.airport_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAirport.airport_CodeColumn) = value
            End Set
        End Property
        
        Public Property airport_Important() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistAirport.airport_ImportantColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAirport.airport_ImportantColumn) = value
            End Set
        End Property
        
        Public Function Isairport_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistAirport.airport_SysActiveColumn)
        End Function
        
        Public Sub Setairport_SysActiveNull()
            Me(Me.tableistAirport.airport_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isairport_city_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAirport.airport_city_UniIdColumn)
        End Function
        
        Public Sub Setairport_city_UniIdNull()
            Me(Me.tableistAirport.airport_city_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isairport_NameNull() As Boolean
            Return Me.IsNull(Me.tableistAirport.airport_NameColumn)
        End Function
        
        Public Sub Setairport_NameNull()
            Me(Me.tableistAirport.airport_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isairport_CodeNull() As Boolean
            Return Me.IsNull(Me.tableistAirport.airport_CodeColumn)
        End Function
        
        Public Sub Setairport_CodeNull()
            Me(Me.tableistAirport.airport_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isairport_ImportantNull() As Boolean
            Return Me.IsNull(Me.tableistAirport.airport_ImportantColumn)
        End Function
        
        Public Sub Setairport_ImportantNull()
            Me(Me.tableistAirport.airport_ImportantColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCityDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncity_UniId As Global.System.Data.DataColumn
        
        Private columncity_Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istCity")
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
        
        Friend ReadOnly Property city_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_UniId
            End Get
        End Property
        
        Friend ReadOnly Property city_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_Name
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istCityRow
            Get
                Return CType(Me.Rows(index),istCityRow)
            End Get
        End Property
        
        Public Overloads Sub AddistCityRow(ByVal row As istCityRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCityDataTable = CType(MyBase.Clone,istCityDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCityDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columncity_UniId = MyBase.Columns("city_UniId")
            Me.columncity_Name = MyBase.Columns("city_Name")
        End Sub
        
        Private Sub InitClass()
            Me.columncity_UniId = New Global.System.Data.DataColumn("city_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_UniId)
            Me.columncity_Name = New Global.System.Data.DataColumn("city_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_Name)
        End Sub
        
        Public Function NewistCityRow() As istCityRow
            Return CType(Me.NewRow,istCityRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCityRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCityRow)
        End Function
        
        Public Sub RemoveistCityRow(ByVal row As istCityRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCityRow
        Inherits Global.System.Data.DataRow
        
        Private tableistCity As istCityDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCity = CType(Me.Table,istCityDataTable)
        End Sub
        
        Public Property city_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCity.city_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCity.city_UniIdColumn) = value
            End Set
        End Property
        
        Public Property city_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCity.city_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCity.city_NameColumn) = value
            End Set
        End Property
        
        Public Function Iscity_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCity.city_UniIdColumn)
        End Function
        
        Public Sub Setcity_UniIdNull()
            Me(Me.tableistCity.city_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscity_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCity.city_NameColumn)
        End Function
        
        Public Sub Setcity_NameNull()
            Me(Me.tableistCity.city_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
