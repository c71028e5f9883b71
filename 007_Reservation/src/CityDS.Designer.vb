'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class CityDS
    Inherits Global.System.Data.DataSet
    
    Private tableistCity As istCityDataTable
    
    Private tableistCountry As istCountryDataTable
    
    Private tableistRegion As istRegionDataTable
    
    Private tableistCountyHUN As istCountyHUNDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCity() As istCityDataTable
        Get
            Return Me.tableistCity
        End Get
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCountry() As istCountryDataTable
        Get
            Return Me.tableistCountry
        End Get
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istRegion() As istRegionDataTable
        Get
            Return Me.tableistRegion
        End Get
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCountyHUN() As istCountyHUNDataTable
        Get
            Return Me.tableistCountyHUN
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CityDS = CType(MyBase.Clone,CityDS)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableistCity = CType(Me.Tables("istCity"),istCityDataTable)
        If (Not (Me.tableistCity) Is Nothing) Then
            Me.tableistCity.InitVars
        End If
        Me.tableistCountry = CType(Me.Tables("istCountry"),istCountryDataTable)
        If (Not (Me.tableistCountry) Is Nothing) Then
            Me.tableistCountry.InitVars
        End If
        Me.tableistRegion = CType(Me.Tables("istRegion"),istRegionDataTable)
        If (Not (Me.tableistRegion) Is Nothing) Then
            Me.tableistRegion.InitVars
        End If
        Me.tableistCountyHUN = CType(Me.Tables("istCountyHUN"),istCountyHUNDataTable)
        If (Not (Me.tableistCountyHUN) Is Nothing) Then
            Me.tableistCountyHUN.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "CityDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/CityDS.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        Me.CaseSensitive = false
        Me.EnforceConstraints = true
        Me.tableistCity = New istCityDataTable
        Me.Tables.Add(Me.tableistCity)
        Me.tableistCountry = New istCountryDataTable
        Me.Tables.Add(Me.tableistCountry)
        Me.tableistRegion = New istRegionDataTable
        Me.Tables.Add(Me.tableistRegion)
        Me.tableistCountyHUN = New istCountyHUNDataTable
        Me.Tables.Add(Me.tableistCountyHUN)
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
    Public Class istCityDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncity_UniId As Global.System.Data.DataColumn
        
        Private columncity_SysActive As Global.System.Data.DataColumn
        
        Private columncity_Name As Global.System.Data.DataColumn
        
        Private columncity_PostCode As Global.System.Data.DataColumn
        
        Private columncity_region_UniId As Global.System.Data.DataColumn
        
        Private columncity_county_UniId As Global.System.Data.DataColumn
        
        Private columncity_Hungarian As Global.System.Data.DataColumn
        
        Private columncity_IATA As Global.System.Data.DataColumn
        
        Private columncountry_UniId As Global.System.Data.DataColumn
        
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
        
        Friend ReadOnly Property city_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property city_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_Name
            End Get
        End Property
        
        Friend ReadOnly Property city_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property city_region_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_region_UniId
            End Get
        End Property
        
        Friend ReadOnly Property city_county_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_county_UniId
            End Get
        End Property
        
        Friend ReadOnly Property city_HungarianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_Hungarian
            End Get
        End Property
        
        Friend ReadOnly Property city_IATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_IATA
            End Get
        End Property
        
        Friend ReadOnly Property country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_UniId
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
        
        Public Function FindBycity_UniId(ByVal city_UniId As Integer) As istCityRow
            Return CType(Me.Rows.Find(New Object() {city_UniId}),istCityRow)
        End Function
        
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
            Me.columncity_SysActive = MyBase.Columns("city_SysActive")
            Me.columncity_Name = MyBase.Columns("city_Name")
            Me.columncity_PostCode = MyBase.Columns("city_PostCode")
            Me.columncity_region_UniId = MyBase.Columns("city_region_UniId")
            Me.columncity_county_UniId = MyBase.Columns("city_county_UniId")
            Me.columncity_Hungarian = MyBase.Columns("city_Hungarian")
            Me.columncity_IATA = MyBase.Columns("city_IATA")
            Me.columncountry_UniId = MyBase.Columns("country_UniId")
        End Sub
        
        Private Sub InitClass()
            Me.columncity_UniId = New Global.System.Data.DataColumn("city_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_UniId)
            Me.columncity_SysActive = New Global.System.Data.DataColumn("city_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_SysActive)
            Me.columncity_Name = New Global.System.Data.DataColumn("city_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_Name)
            Me.columncity_PostCode = New Global.System.Data.DataColumn("city_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_PostCode)
            Me.columncity_region_UniId = New Global.System.Data.DataColumn("city_region_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_region_UniId)
            Me.columncity_county_UniId = New Global.System.Data.DataColumn("city_county_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_county_UniId)
            Me.columncity_Hungarian = New Global.System.Data.DataColumn("city_Hungarian", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_Hungarian)
            Me.columncity_IATA = New Global.System.Data.DataColumn("city_IATA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_IATA)
            Me.columncountry_UniId = New Global.System.Data.DataColumn("country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_UniId)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncity_UniId}, true))
            Me.columncity_UniId.AutoIncrement = true
            Me.columncity_UniId.AllowDBNull = false
            Me.columncity_UniId.Unique = true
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
                Return CType(Me(Me.tableistCity.city_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistCity.city_UniIdColumn) = value
            End Set
        End Property
        
        Public Property city_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCity.city_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCity.city_SysActiveColumn) = value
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
        
        Public Property city_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCity.city_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCity.city_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property city_region_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCity.city_region_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCity.city_region_UniIdColumn) = value
            End Set
        End Property
        
        Public Property city_county_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCity.city_county_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCity.city_county_UniIdColumn) = value
            End Set
        End Property
        
        Public Property city_Hungarian() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCity.city_HungarianColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCity.city_HungarianColumn) = value
            End Set
        End Property
        
        Public Property city_IATA() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCity.city_IATAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCity.city_IATAColumn) = value
            End Set
        End Property
        
        Public Property country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCity.country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCity.country_UniIdColumn) = value
            End Set
        End Property
        
        Public Function Iscity_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistCity.city_SysActiveColumn)
        End Function
        
        Public Sub Setcity_SysActiveNull()
            Me(Me.tableistCity.city_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscity_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCity.city_NameColumn)
        End Function
        
        Public Sub Setcity_NameNull()
            Me(Me.tableistCity.city_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscity_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistCity.city_PostCodeColumn)
        End Function
        
        Public Sub Setcity_PostCodeNull()
            Me(Me.tableistCity.city_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscity_region_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCity.city_region_UniIdColumn)
        End Function
        
        Public Sub Setcity_region_UniIdNull()
            Me(Me.tableistCity.city_region_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscity_county_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCity.city_county_UniIdColumn)
        End Function
        
        Public Sub Setcity_county_UniIdNull()
            Me(Me.tableistCity.city_county_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscity_HungarianNull() As Boolean
            Return Me.IsNull(Me.tableistCity.city_HungarianColumn)
        End Function
        
        Public Sub Setcity_HungarianNull()
            Me(Me.tableistCity.city_HungarianColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscity_IATANull() As Boolean
            Return Me.IsNull(Me.tableistCity.city_IATAColumn)
        End Function
        
        Public Sub Setcity_IATANull()
            Me(Me.tableistCity.city_IATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCity.country_UniIdColumn)
        End Function
        
        Public Sub Setcountry_UniIdNull()
            Me(Me.tableistCity.country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCountryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncountry_UniId As Global.System.Data.DataColumn
        
        Private columncountry_NameHun As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istCountry")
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
        
        Friend ReadOnly Property country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_UniId
            End Get
        End Property
        
        Friend ReadOnly Property country_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_NameHun
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istCountryRow
            Get
                Return CType(Me.Rows(index),istCountryRow)
            End Get
        End Property
        
        Public Overloads Sub AddistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCountryDataTable = CType(MyBase.Clone,istCountryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCountryDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columncountry_UniId = MyBase.Columns("country_UniId")
            Me.columncountry_NameHun = MyBase.Columns("country_NameHun")
        End Sub
        
        Private Sub InitClass()
            Me.columncountry_UniId = New Global.System.Data.DataColumn("country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_UniId)
            Me.columncountry_NameHun = New Global.System.Data.DataColumn("country_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_NameHun)
        End Sub
        
        Public Function NewistCountryRow() As istCountryRow
            Return CType(Me.NewRow,istCountryRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCountryRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCountryRow)
        End Function
        
        Public Sub RemoveistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCountryRow
        Inherits Global.System.Data.DataRow
        
        Private tableistCountry As istCountryDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCountry = CType(Me.Table,istCountryDataTable)
        End Sub
        
        Public Property country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCountry.country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCountry.country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property country_NameHun() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCountry.country_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCountry.country_NameHunColumn) = value
            End Set
        End Property
        
        Public Function Iscountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCountry.country_UniIdColumn)
        End Function
        
        Public Sub Setcountry_UniIdNull()
            Me(Me.tableistCountry.country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscountry_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableistCountry.country_NameHunColumn)
        End Function
        
        Public Sub Setcountry_NameHunNull()
            Me(Me.tableistCountry.country_NameHunColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRegionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnregion_UniId As Global.System.Data.DataColumn
        
        Private columnregion_Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istRegion")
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
        
        Friend ReadOnly Property region_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregion_UniId
            End Get
        End Property
        
        Friend ReadOnly Property region_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregion_Name
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istRegionRow
            Get
                Return CType(Me.Rows(index),istRegionRow)
            End Get
        End Property
        
        Public Overloads Sub AddistRegionRow(ByVal row As istRegionRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istRegionDataTable = CType(MyBase.Clone,istRegionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istRegionDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnregion_UniId = MyBase.Columns("region_UniId")
            Me.columnregion_Name = MyBase.Columns("region_Name")
        End Sub
        
        Private Sub InitClass()
            Me.columnregion_UniId = New Global.System.Data.DataColumn("region_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregion_UniId)
            Me.columnregion_Name = New Global.System.Data.DataColumn("region_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregion_Name)
        End Sub
        
        Public Function NewistRegionRow() As istRegionRow
            Return CType(Me.NewRow,istRegionRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istRegionRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istRegionRow)
        End Function
        
        Public Sub RemoveistRegionRow(ByVal row As istRegionRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRegionRow
        Inherits Global.System.Data.DataRow
        
        Private tableistRegion As istRegionDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistRegion = CType(Me.Table,istRegionDataTable)
        End Sub
        
        Public Property region_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistRegion.region_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRegion.region_UniIdColumn) = value
            End Set
        End Property
        
        Public Property region_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistRegion.region_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRegion.region_NameColumn) = value
            End Set
        End Property
        
        Public Function Isregion_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistRegion.region_UniIdColumn)
        End Function
        
        Public Sub Setregion_UniIdNull()
            Me(Me.tableistRegion.region_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isregion_NameNull() As Boolean
            Return Me.IsNull(Me.tableistRegion.region_NameColumn)
        End Function
        
        Public Sub Setregion_NameNull()
            Me(Me.tableistRegion.region_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCountyHUNDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncountyhun_UniId As Global.System.Data.DataColumn
        
        Private columncountyhun_Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istCountyHUN")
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
        
        Friend ReadOnly Property countyhun_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountyhun_UniId
            End Get
        End Property
        
        Friend ReadOnly Property countyhun_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountyhun_Name
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istCountyHUNRow
            Get
                Return CType(Me.Rows(index),istCountyHUNRow)
            End Get
        End Property
        
        Public Overloads Sub AddistCountyHUNRow(ByVal row As istCountyHUNRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCountyHUNDataTable = CType(MyBase.Clone,istCountyHUNDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCountyHUNDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columncountyhun_UniId = MyBase.Columns("countyhun_UniId")
            Me.columncountyhun_Name = MyBase.Columns("countyhun_Name")
        End Sub
        
        Private Sub InitClass()
            Me.columncountyhun_UniId = New Global.System.Data.DataColumn("countyhun_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountyhun_UniId)
            Me.columncountyhun_Name = New Global.System.Data.DataColumn("countyhun_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountyhun_Name)
        End Sub
        
        Public Function NewistCountyHUNRow() As istCountyHUNRow
            Return CType(Me.NewRow,istCountyHUNRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCountyHUNRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCountyHUNRow)
        End Function
        
        Public Sub RemoveistCountyHUNRow(ByVal row As istCountyHUNRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCountyHUNRow
        Inherits Global.System.Data.DataRow
        
        Private tableistCountyHUN As istCountyHUNDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCountyHUN = CType(Me.Table,istCountyHUNDataTable)
        End Sub
        
        Public Property countyhun_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCountyHUN.countyhun_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCountyHUN.countyhun_UniIdColumn) = value
            End Set
        End Property
        
        Public Property countyhun_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCountyHUN.countyhun_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCountyHUN.countyhun_NameColumn) = value
            End Set
        End Property
        
        Public Function Iscountyhun_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCountyHUN.countyhun_UniIdColumn)
        End Function
        
        Public Sub Setcountyhun_UniIdNull()
            Me(Me.tableistCountyHUN.countyhun_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscountyhun_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCountyHUN.countyhun_NameColumn)
        End Function
        
        Public Sub Setcountyhun_NameNull()
            Me(Me.tableistCountyHUN.countyhun_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
