'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class CatalogDS
    Inherits Global.System.Data.DataSet
    
    Private tableistCatalog As istCatalogDataTable
    
    Private tableistTravelCondition As istTravelConditionDataTable
    
    Private tableistCatalogType As istCatalogTypeDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCatalog() As istCatalogDataTable
        Get
            Return Me.tableistCatalog
        End Get
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTravelCondition() As istTravelConditionDataTable
        Get
            Return Me.tableistTravelCondition
        End Get
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCatalogType() As istCatalogTypeDataTable
        Get
            Return Me.tableistCatalogType
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CatalogDS = CType(MyBase.Clone,CatalogDS)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableistCatalog = CType(Me.Tables("istCatalog"),istCatalogDataTable)
        If (Not (Me.tableistCatalog) Is Nothing) Then
            Me.tableistCatalog.InitVars
        End If
        Me.tableistTravelCondition = CType(Me.Tables("istTravelCondition"),istTravelConditionDataTable)
        If (Not (Me.tableistTravelCondition) Is Nothing) Then
            Me.tableistTravelCondition.InitVars
        End If
        Me.tableistCatalogType = CType(Me.Tables("istCatalogType"),istCatalogTypeDataTable)
        If (Not (Me.tableistCatalogType) Is Nothing) Then
            Me.tableistCatalogType.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "CatalogDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/CatalogDS.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableistCatalog = New istCatalogDataTable
        Me.Tables.Add(Me.tableistCatalog)
        Me.tableistTravelCondition = New istTravelConditionDataTable
        Me.Tables.Add(Me.tableistTravelCondition)
        Me.tableistCatalogType = New istCatalogTypeDataTable
        Me.Tables.Add(Me.tableistCatalogType)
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
    Public Class istCatalogDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncatalog_UniId As Global.System.Data.DataColumn
        
        Private columncatalog_SysActive As Global.System.Data.DataColumn
        
        Private columncatalog_Name As Global.System.Data.DataColumn
        
        Private columncatalog_Image As Global.System.Data.DataColumn
        
        Private columncatalog_Code As Global.System.Data.DataColumn
        
        Private columncatalog_DateFrom As Global.System.Data.DataColumn
        
        Private columncatalog_DateTo As Global.System.Data.DataColumn
        
        Private columncatalog_travcond_UniId As Global.System.Data.DataColumn
        
        Private columncatalog_Active As Global.System.Data.DataColumn
        
        Private columncatalog_B2B As Global.System.Data.DataColumn
        
        Private columncatalog_B2C As Global.System.Data.DataColumn
        
        Private columncatalog_cattype_UniId As Global.System.Data.DataColumn
        
        Private columncatalog_Realizable As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istCatalog")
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
        
        Friend ReadOnly Property catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncatalog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property catalog_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncatalog_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property catalog_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncatalog_Name
            End Get
        End Property
        
        Friend ReadOnly Property catalog_ImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncatalog_Image
            End Get
        End Property
        
        Friend ReadOnly Property catalog_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncatalog_Code
            End Get
        End Property
        
        Friend ReadOnly Property catalog_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncatalog_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property catalog_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncatalog_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property catalog_travcond_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncatalog_travcond_UniId
            End Get
        End Property
        
        Friend ReadOnly Property catalog_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncatalog_Active
            End Get
        End Property
        
        Friend ReadOnly Property catalog_B2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncatalog_B2B
            End Get
        End Property
        
        Friend ReadOnly Property catalog_B2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncatalog_B2C
            End Get
        End Property
        
        Friend ReadOnly Property catalog_cattype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncatalog_cattype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property catalog_RealizableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncatalog_Realizable
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istCatalogRow
            Get
                Return CType(Me.Rows(index),istCatalogRow)
            End Get
        End Property
        
        Public Overloads Sub AddistCatalogRow(ByVal row As istCatalogRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function FindBycatalog_UniId(ByVal catalog_UniId As Integer) As istCatalogRow
            Return CType(Me.Rows.Find(New Object() {catalog_UniId}),istCatalogRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCatalogDataTable = CType(MyBase.Clone,istCatalogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCatalogDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columncatalog_UniId = MyBase.Columns("catalog_UniId")
            Me.columncatalog_SysActive = MyBase.Columns("catalog_SysActive")
            Me.columncatalog_Name = MyBase.Columns("catalog_Name")
            Me.columncatalog_Image = MyBase.Columns("catalog_Image")
            Me.columncatalog_Code = MyBase.Columns("catalog_Code")
            Me.columncatalog_DateFrom = MyBase.Columns("catalog_DateFrom")
            Me.columncatalog_DateTo = MyBase.Columns("catalog_DateTo")
            Me.columncatalog_travcond_UniId = MyBase.Columns("catalog_travcond_UniId")
            Me.columncatalog_Active = MyBase.Columns("catalog_Active")
            Me.columncatalog_B2B = MyBase.Columns("catalog_B2B")
            Me.columncatalog_B2C = MyBase.Columns("catalog_B2C")
            Me.columncatalog_cattype_UniId = MyBase.Columns("catalog_cattype_UniId")
            Me.columncatalog_Realizable = MyBase.Columns("catalog_Realizable")
        End Sub
        
        Private Sub InitClass()
            Me.columncatalog_UniId = New Global.System.Data.DataColumn("catalog_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncatalog_UniId)
            Me.columncatalog_SysActive = New Global.System.Data.DataColumn("catalog_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncatalog_SysActive)
            Me.columncatalog_Name = New Global.System.Data.DataColumn("catalog_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncatalog_Name)
            Me.columncatalog_Image = New Global.System.Data.DataColumn("catalog_Image", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncatalog_Image)
            Me.columncatalog_Code = New Global.System.Data.DataColumn("catalog_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncatalog_Code)
            Me.columncatalog_DateFrom = New Global.System.Data.DataColumn("catalog_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncatalog_DateFrom)
            Me.columncatalog_DateTo = New Global.System.Data.DataColumn("catalog_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncatalog_DateTo)
            Me.columncatalog_travcond_UniId = New Global.System.Data.DataColumn("catalog_travcond_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncatalog_travcond_UniId)
            Me.columncatalog_Active = New Global.System.Data.DataColumn("catalog_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncatalog_Active)
            Me.columncatalog_B2B = New Global.System.Data.DataColumn("catalog_B2B", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncatalog_B2B)
            Me.columncatalog_B2C = New Global.System.Data.DataColumn("catalog_B2C", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncatalog_B2C)
            Me.columncatalog_cattype_UniId = New Global.System.Data.DataColumn("catalog_cattype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncatalog_cattype_UniId)
            Me.columncatalog_Realizable = New Global.System.Data.DataColumn("catalog_Realizable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncatalog_Realizable)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncatalog_UniId}, true))
            Me.columncatalog_UniId.AutoIncrement = true
            Me.columncatalog_UniId.AllowDBNull = false
            Me.columncatalog_UniId.Unique = true
        End Sub
        
        Public Function NewistCatalogRow() As istCatalogRow
            Return CType(Me.NewRow,istCatalogRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCatalogRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCatalogRow)
        End Function
        
        Public Sub RemoveistCatalogRow(ByVal row As istCatalogRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCatalogRow
        Inherits Global.System.Data.DataRow
        
        Private tableistCatalog As istCatalogDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCatalog = CType(Me.Table,istCatalogDataTable)
        End Sub
        
        Public Property catalog_UniId() As Integer
            Get
                Return CType(Me(Me.tableistCatalog.catalog_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistCatalog.catalog_UniIdColumn) = value
            End Set
        End Property
        
        Public Property catalog_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCatalog.catalog_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCatalog.catalog_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property catalog_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCatalog.catalog_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCatalog.catalog_NameColumn) = value
            End Set
        End Property
        
        Public Property catalog_Image() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableistCatalog.catalog_ImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCatalog.catalog_ImageColumn) = value
            End Set
        End Property
        
        Public Property catalog_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCatalog.catalog_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCatalog.catalog_CodeColumn) = value
            End Set
        End Property
        
        Public Property catalog_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistCatalog.catalog_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCatalog.catalog_DateFromColumn) = value
            End Set
        End Property
        
        Public Property catalog_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistCatalog.catalog_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCatalog.catalog_DateToColumn) = value
            End Set
        End Property
        
        Public Property catalog_travcond_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCatalog.catalog_travcond_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCatalog.catalog_travcond_UniIdColumn) = value
            End Set
        End Property
        
        Public Property catalog_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCatalog.catalog_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCatalog.catalog_ActiveColumn) = value
            End Set
        End Property
        
        Public Property catalog_B2B() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCatalog.catalog_B2BColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCatalog.catalog_B2BColumn) = value
            End Set
        End Property
        
        Public Property catalog_B2C() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCatalog.catalog_B2CColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCatalog.catalog_B2CColumn) = value
            End Set
        End Property
        
        Public Property catalog_cattype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCatalog.catalog_cattype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCatalog.catalog_cattype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property catalog_Realizable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCatalog.catalog_RealizableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCatalog.catalog_RealizableColumn) = value
            End Set
        End Property
        
        Public Function Iscatalog_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistCatalog.catalog_SysActiveColumn)
        End Function
        
        Public Sub Setcatalog_SysActiveNull()
            Me(Me.tableistCatalog.catalog_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscatalog_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCatalog.catalog_NameColumn)
        End Function
        
        Public Sub Setcatalog_NameNull()
            Me(Me.tableistCatalog.catalog_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscatalog_ImageNull() As Boolean
            Return Me.IsNull(Me.tableistCatalog.catalog_ImageColumn)
        End Function
        
        Public Sub Setcatalog_ImageNull()
            Me(Me.tableistCatalog.catalog_ImageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscatalog_CodeNull() As Boolean
            Return Me.IsNull(Me.tableistCatalog.catalog_CodeColumn)
        End Function
        
        Public Sub Setcatalog_CodeNull()
            Me(Me.tableistCatalog.catalog_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscatalog_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableistCatalog.catalog_DateFromColumn)
        End Function
        
        Public Sub Setcatalog_DateFromNull()
            Me(Me.tableistCatalog.catalog_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscatalog_DateToNull() As Boolean
            Return Me.IsNull(Me.tableistCatalog.catalog_DateToColumn)
        End Function
        
        Public Sub Setcatalog_DateToNull()
            Me(Me.tableistCatalog.catalog_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscatalog_travcond_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCatalog.catalog_travcond_UniIdColumn)
        End Function
        
        Public Sub Setcatalog_travcond_UniIdNull()
            Me(Me.tableistCatalog.catalog_travcond_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscatalog_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableistCatalog.catalog_ActiveColumn)
        End Function
        
        Public Sub Setcatalog_ActiveNull()
            Me(Me.tableistCatalog.catalog_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscatalog_B2BNull() As Boolean
            Return Me.IsNull(Me.tableistCatalog.catalog_B2BColumn)
        End Function
        
        Public Sub Setcatalog_B2BNull()
            Me(Me.tableistCatalog.catalog_B2BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscatalog_B2CNull() As Boolean
            Return Me.IsNull(Me.tableistCatalog.catalog_B2CColumn)
        End Function
        
        Public Sub Setcatalog_B2CNull()
            Me(Me.tableistCatalog.catalog_B2CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscatalog_cattype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCatalog.catalog_cattype_UniIdColumn)
        End Function
        
        Public Sub Setcatalog_cattype_UniIdNull()
            Me(Me.tableistCatalog.catalog_cattype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscatalog_RealizableNull() As Boolean
            Return Me.IsNull(Me.tableistCatalog.catalog_RealizableColumn)
        End Function
        
        Public Sub Setcatalog_RealizableNull()
            Me(Me.tableistCatalog.catalog_RealizableColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTravelConditionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columntravcond_UniId As Global.System.Data.DataColumn
        
        Private columntravcond_Name As Global.System.Data.DataColumn
        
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
        
        Friend ReadOnly Property travcond_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntravcond_Name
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
            Me.columntravcond_Name = MyBase.Columns("travcond_Name")
        End Sub
        
        Private Sub InitClass()
            Me.columntravcond_UniId = New Global.System.Data.DataColumn("travcond_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntravcond_UniId)
            Me.columntravcond_Name = New Global.System.Data.DataColumn("travcond_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntravcond_Name)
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
                Try 
                    Return CType(Me(Me.tableistTravelCondition.travcond_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTravelCondition.travcond_UniIdColumn) = value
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
        
        Public Function Istravcond_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTravelCondition.travcond_UniIdColumn)
        End Function
        
        Public Sub Settravcond_UniIdNull()
            Me(Me.tableistTravelCondition.travcond_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istravcond_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTravelCondition.travcond_NameColumn)
        End Function
        
        Public Sub Settravcond_NameNull()
            Me(Me.tableistTravelCondition.travcond_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCatalogTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncattype_UniId As Global.System.Data.DataColumn
        
        Private columncattype_Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istCatalogType")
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
        
        Friend ReadOnly Property cattype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncattype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property cattype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncattype_Name
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istCatalogTypeRow
            Get
                Return CType(Me.Rows(index),istCatalogTypeRow)
            End Get
        End Property
        
        Public Overloads Sub AddistCatalogTypeRow(ByVal row As istCatalogTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCatalogTypeDataTable = CType(MyBase.Clone,istCatalogTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCatalogTypeDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columncattype_UniId = MyBase.Columns("cattype_UniId")
            Me.columncattype_Name = MyBase.Columns("cattype_Name")
        End Sub
        
        Private Sub InitClass()
            Me.columncattype_UniId = New Global.System.Data.DataColumn("cattype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncattype_UniId)
            Me.columncattype_Name = New Global.System.Data.DataColumn("cattype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncattype_Name)
        End Sub
        
        Public Function NewistCatalogTypeRow() As istCatalogTypeRow
            Return CType(Me.NewRow,istCatalogTypeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCatalogTypeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCatalogTypeRow)
        End Function
        
        Public Sub RemoveistCatalogTypeRow(ByVal row As istCatalogTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCatalogTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableistCatalogType As istCatalogTypeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCatalogType = CType(Me.Table,istCatalogTypeDataTable)
        End Sub
        
        Public Property cattype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCatalogType.cattype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCatalogType.cattype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property cattype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCatalogType.cattype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCatalogType.cattype_NameColumn) = value
            End Set
        End Property
        
        Public Function Iscattype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCatalogType.cattype_UniIdColumn)
        End Function
        
        Public Sub Setcattype_UniIdNull()
            Me(Me.tableistCatalogType.cattype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscattype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCatalogType.cattype_NameColumn)
        End Function
        
        Public Sub Setcattype_NameNull()
            Me(Me.tableistCatalogType.cattype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
