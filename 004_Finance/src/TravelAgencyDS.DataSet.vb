Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class TravelAgencyDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed handles to the four member tables. InitClass sets them when the DataSet is built, and
    ''' InitVars sets them again after Clone. The typed properties below return whatever these
    ''' fields hold at that moment and do no lookup of their own.
    ''' </summary>
    Private tableistTravelAgency As istTravelAgencyDataTable
    Private tableistCountry As istCountryDataTable
    Private tableistTravelAgencys As istTravelAgencysDataTable
    Private tableistClientProgType As istClientProgTypeDataTable

    ''' <summary>
    ''' The parameterless constructor builds the whole schema in memory: the four tables, their
    ''' columns and the key constraint on istTravelAgency. No rows are loaded here; callers fill the
    ''' tables afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        ' InitClass runs between BeginInit and EndInit, so adding the tables and setting the
        ' DataSet properties counts as one initialization pass that EndInit closes.
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Content visibility makes serializers write the table's contents instead of treating the
    ''' property as one replaceable value. This fits a read-only property whose table object is
    ''' fixed for the life of the DataSet.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTravelAgency() As istTravelAgencyDataTable
        Get
            ' No lookup by name happens here. On a cloned DataSet this returns the clone's own
            ' table only because Clone has already called InitVars.
            Return Me.tableistTravelAgency
        End Get
    End Property

    ''' <summary>
    ''' Same pattern as istTravelAgency: it returns the cached field that InitClass or InitVars set.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCountry() As istCountryDataTable
        Get
            Return Me.tableistCountry
        End Get
    End Property

    ''' <summary>
    ''' istTravelAgencys is a separate table from istTravelAgency. It has its own two columns and
    ''' its own rows, even though the column names overlap.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTravelAgencys() As istTravelAgencysDataTable
        Get
            Return Me.tableistTravelAgencys
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istClientProgType() As istClientProgTypeDataTable
        Get
            Return Me.tableistClientProgType
        End Get
    End Property

    ''' <summary>
    ''' Clone copies the structure only (tables, columns and constraints) and copies no rows. It
    ''' then rebinds the typed fields so the clone's properties point at the clone's tables.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' MyBase.Clone creates the new instance through the typed class, so the result can be cast
        ' to TravelAgencyDS. Its private fields are not yet trustworthy, which is why the next
        ' step rebinds them.
        Dim cln As TravelAgencyDS = CType(MyBase.Clone,TravelAgencyDS)
        ' Without this call, istTravelAgency and the other properties of the clone could return
        ' tables that are not in the clone's Tables collection.
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Rebinds each typed table field by table name and then lets each table rebind its own column
    ''' fields. Clone relies on this to keep typed access consistent with the Tables collection.
    ''' </summary>
    Friend Sub InitVars()
        ' The table name string has to match the TableName that each table's constructor sets. A
        ' wrong name gives Nothing here, and every later use of that property then sees Nothing.
        Me.tableistTravelAgency = CType(MyBase.Tables("istTravelAgency"),istTravelAgencyDataTable)
        ' The guard lets a DataSet that lacks this table keep the field as Nothing instead of
        ' failing on a call through Nothing. The same check repeats for each of the four tables.
        If (Not (Me.tableistTravelAgency) Is Nothing) Then
            Me.tableistTravelAgency.InitVars
        End If
        Me.tableistCountry = CType(MyBase.Tables("istCountry"),istCountryDataTable)
        If (Not (Me.tableistCountry) Is Nothing) Then
            Me.tableistCountry.InitVars
        End If
        Me.tableistTravelAgencys = CType(MyBase.Tables("istTravelAgencys"),istTravelAgencysDataTable)
        If (Not (Me.tableistTravelAgencys) Is Nothing) Then
            Me.tableistTravelAgencys.InitVars
        End If
        Me.tableistClientProgType = CType(MyBase.Tables("istClientProgType"),istClientProgTypeDataTable)
        If (Not (Me.tableistClientProgType) Is Nothing) Then
            Me.tableistClientProgType.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet-wide settings first and then creates and registers each table. The order of
    ''' the Tables.Add calls fixes the index positions 0 to 3 in the Tables collection.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName, Prefix and Namespace decide the root element name and namespace when the
        ' DataSet is written to or read from XML.
        Me.DataSetName = "TravelAgencyDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/TravelAgencyDS.xsd"
        ' The hu-HU culture governs string comparison, sorting and filter expressions in this
        ' DataSet. The tables inherit it because none of them sets a locale of its own.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With constraints enforced, the primary key on istTravelAgency.trag_UniId is checked on
        ' each add or key change. A duplicate raises a ConstraintException straight away instead
        ' of being accepted.
        Me.EnforceConstraints = true
        ' The table is created with its columns and key already in place, and only then added.
        ' After this call the istTravelAgency property can be used.
        Me.tableistTravelAgency = New istTravelAgencyDataTable
        MyBase.Tables.Add(Me.tableistTravelAgency)
        Me.tableistCountry = New istCountryDataTable
        MyBase.Tables.Add(Me.tableistCountry)
        Me.tableistTravelAgencys = New istTravelAgencysDataTable
        MyBase.Tables.Add(Me.tableistTravelAgencys)
        Me.tableistClientProgType = New istClientProgTypeDataTable
        MyBase.Tables.Add(Me.tableistClientProgType)
    End Sub

    Partial Public Class istTravelAgencyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column handles in the same order that InitClass adds the columns. That order is the
        ''' ordinal layout that the ItemArray in AddistTravelAgencyRow must follow.
        ''' </summary>
        Private columntrag_UniId As Global.System.Data.DataColumn
        Private columntrag_SysActive As Global.System.Data.DataColumn
        Private columntrag_country_UniId As Global.System.Data.DataColumn
        Private columntrag_Name As Global.System.Data.DataColumn
        Private columntrag_Active As Global.System.Data.DataColumn
        Private columntrag_TAXNumber As Global.System.Data.DataColumn
        Private columntrag_BankName As Global.System.Data.DataColumn
        Private columntrag_UID As Global.System.Data.DataColumn
        Private columntrag_Organizer As Global.System.Data.DataColumn
        Private columntrag_Reseller As Global.System.Data.DataColumn
        Private columntrag_Selectable As Global.System.Data.DataColumn
        Private columntrag_trag_UniId As Global.System.Data.DataColumn
        Private columntrag_MITENIA As Global.System.Data.DataColumn
        Private columntrag_center_UniId As Global.System.Data.DataColumn
        Private columntrag_LicenceNumber As Global.System.Data.DataColumn
        Private columntrag_cprogtype_UniId As Global.System.Data.DataColumn
        Private columntrag_ForeignId As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass because the DataSet's InitVars finds this table by
        ''' that exact name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istTravelAgency"
            Me.BeginInit
            ' InitClass runs inside BeginInit/EndInit, so the seventeen columns and the key
            ' constraint are set up as one initialization.
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Each row property indexes by this DataColumn object instead of by name. This skips a
        ''' name lookup on every access.
        ''' </summary>
        Public ReadOnly Property trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrag_UniId
            End Get
        End Property

        Public ReadOnly Property trag_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrag_SysActive
            End Get
        End Property

        Public ReadOnly Property trag_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrag_country_UniId
            End Get
        End Property

        Public ReadOnly Property trag_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrag_Name
            End Get
        End Property

        Public ReadOnly Property trag_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrag_Active
            End Get
        End Property

        Public ReadOnly Property trag_TAXNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrag_TAXNumber
            End Get
        End Property

        Public ReadOnly Property trag_BankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrag_BankName
            End Get
        End Property

        Public ReadOnly Property trag_UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrag_UID
            End Get
        End Property

        Public ReadOnly Property trag_OrganizerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrag_Organizer
            End Get
        End Property

        Public ReadOnly Property trag_ResellerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrag_Reseller
            End Get
        End Property

        Public ReadOnly Property trag_SelectableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrag_Selectable
            End Get
        End Property

        Public ReadOnly Property trag_trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrag_trag_UniId
            End Get
        End Property

        Public ReadOnly Property trag_MITENIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrag_MITENIA
            End Get
        End Property

        Public ReadOnly Property trag_center_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrag_center_UniId
            End Get
        End Property

        Public ReadOnly Property trag_LicenceNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrag_LicenceNumber
            End Get
        End Property

        Public ReadOnly Property trag_cprogtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrag_cprogtype_UniId
            End Get
        End Property

        Public ReadOnly Property trag_ForeignIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrag_ForeignId
            End Get
        End Property

        ''' <summary>
        ''' Browsable(false) hides Count from property grids. The value is simply the number of rows
        ''' in the Rows collection, including rows marked Deleted that have not been accepted yet.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access with a cast to the typed row. An index outside 0 to Count-1 fails in
        ''' the Rows collection before the cast runs.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istTravelAgencyRow
            Get
                Return CType(Me.Rows(index),istTravelAgencyRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row the caller has already filled. The row must come from this table's
        ''' NewistTravelAgencyRow, and the unique key check applies as it is added.
        ''' </summary>
        Public Overloads Sub AddistTravelAgencyRow(ByVal row As istTravelAgencyRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one call. The sixteen parameters fill columns 1 through 16 in
        ''' declaration order, and the key column 0 is left to auto-increment.
        ''' </summary>
        Public Overloads Function AddistTravelAgencyRow(ByVal trag_SysActive As Boolean, ByVal trag_country_UniId As Integer, ByVal trag_Name As String, ByVal trag_Active As Boolean, ByVal trag_TAXNumber As String, ByVal trag_BankName As String, ByVal trag_UID As String, ByVal trag_Organizer As Boolean, ByVal trag_Reseller As Boolean, ByVal trag_Selectable As Boolean, ByVal trag_trag_UniId As Integer, ByVal trag_MITENIA As Boolean, ByVal trag_center_UniId As Integer, ByVal trag_LicenceNumber As String, ByVal trag_cprogtype_UniId As Integer, ByVal trag_ForeignId As String) As istTravelAgencyRow
            ' NewRow already gives the detached row its auto-increment key and column defaults
            ' before any value from the parameters is applied.
            Dim rowistTravelAgencyRow As istTravelAgencyRow = CType(Me.NewRow,istTravelAgencyRow)
            ' The Nothing in slot 0 makes the ItemArray assignment skip the key column, so the
            ' value NewRow generated stays. For example, the first call on an empty table leaves
            ' trag_UniId at -1. Any reordering of this array must match the column order in
            ' InitClass.
            Dim columnValuesArray() As Object = New Object() {Nothing, trag_SysActive, trag_country_UniId, trag_Name, trag_Active, trag_TAXNumber, trag_BankName, trag_UID, trag_Organizer, trag_Reseller, trag_Selectable, trag_trag_UniId, trag_MITENIA, trag_center_UniId, trag_LicenceNumber, trag_cprogtype_UniId, trag_ForeignId}
            rowistTravelAgencyRow.ItemArray = columnValuesArray
            ' Adding runs the unique primary-key check. A clash is not expected here because the
            ' key comes from the table's own auto-increment counter.
            Me.Rows.Add(rowistTravelAgencyRow)
            Return rowistTravelAgencyRow
        End Function

        ''' <summary>
        ''' Looks up one agency by its key. Because the column is the primary key, the search uses
        ''' the key index instead of scanning the rows.
        ''' </summary>
        Public Function FindBytrag_UniId(ByVal trag_UniId As Integer) As istTravelAgencyRow
            ' Rows.Find works only because Constraint1 was created as a primary key. It returns
            ' Nothing when no row has the key. For example, FindBytrag_UniId(-2) returns the
            ' second row added locally.
            Return CType(Me.Rows.Find(New Object() {trag_UniId}),istTravelAgencyRow)
        End Function

        ''' <summary>
        ''' Makes For Each over the table yield its rows directly. Each item is an
        ''' istTravelAgencyRow because NewRowFromBuilder creates that type.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Cloned tables carry the same columns and key but no rows. InitVars then points the
        ''' column fields at the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTravelAgencyDataTable = CType(MyBase.Clone,istTravelAgencyDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' DataTable.Clone and Copy call this to get an empty instance of the typed class instead
        ''' of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTravelAgencyDataTable
        End Function

        ''' <summary>
        ''' Rebinds every column field by column name after cloning. A name that the table lacks
        ''' leaves its field as Nothing, and the matching row property then cannot be used.
        ''' </summary>
        Friend Sub InitVars()
            Me.columntrag_UniId = MyBase.Columns("trag_UniId")
            Me.columntrag_SysActive = MyBase.Columns("trag_SysActive")
            Me.columntrag_country_UniId = MyBase.Columns("trag_country_UniId")
            Me.columntrag_Name = MyBase.Columns("trag_Name")
            Me.columntrag_Active = MyBase.Columns("trag_Active")
            Me.columntrag_TAXNumber = MyBase.Columns("trag_TAXNumber")
            Me.columntrag_BankName = MyBase.Columns("trag_BankName")
            Me.columntrag_UID = MyBase.Columns("trag_UID")
            Me.columntrag_Organizer = MyBase.Columns("trag_Organizer")
            Me.columntrag_Reseller = MyBase.Columns("trag_Reseller")
            Me.columntrag_Selectable = MyBase.Columns("trag_Selectable")
            Me.columntrag_trag_UniId = MyBase.Columns("trag_trag_UniId")
            Me.columntrag_MITENIA = MyBase.Columns("trag_MITENIA")
            Me.columntrag_center_UniId = MyBase.Columns("trag_center_UniId")
            Me.columntrag_LicenceNumber = MyBase.Columns("trag_LicenceNumber")
            Me.columntrag_cprogtype_UniId = MyBase.Columns("trag_cprogtype_UniId")
            Me.columntrag_ForeignId = MyBase.Columns("trag_ForeignId")
        End Sub

        ''' <summary>
        ''' Defines the schema. Column order sets the ordinals, the types set what each row property
        ''' casts to, and Constraint1 with the auto-increment settings governs the key.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element writes each column as a child XML element of the row when the
            ' DataSet is serialized.
            Me.columntrag_UniId = New Global.System.Data.DataColumn("trag_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_UniId)
            Me.columntrag_SysActive = New Global.System.Data.DataColumn("trag_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_SysActive)
            Me.columntrag_country_UniId = New Global.System.Data.DataColumn("trag_country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_country_UniId)
            Me.columntrag_Name = New Global.System.Data.DataColumn("trag_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_Name)
            Me.columntrag_Active = New Global.System.Data.DataColumn("trag_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_Active)
            Me.columntrag_TAXNumber = New Global.System.Data.DataColumn("trag_TAXNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_TAXNumber)
            Me.columntrag_BankName = New Global.System.Data.DataColumn("trag_BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_BankName)
            Me.columntrag_UID = New Global.System.Data.DataColumn("trag_UID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_UID)
            Me.columntrag_Organizer = New Global.System.Data.DataColumn("trag_Organizer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_Organizer)
            Me.columntrag_Reseller = New Global.System.Data.DataColumn("trag_Reseller", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_Reseller)
            Me.columntrag_Selectable = New Global.System.Data.DataColumn("trag_Selectable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_Selectable)
            Me.columntrag_trag_UniId = New Global.System.Data.DataColumn("trag_trag_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_trag_UniId)
            Me.columntrag_MITENIA = New Global.System.Data.DataColumn("trag_MITENIA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_MITENIA)
            Me.columntrag_center_UniId = New Global.System.Data.DataColumn("trag_center_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_center_UniId)
            Me.columntrag_LicenceNumber = New Global.System.Data.DataColumn("trag_LicenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_LicenceNumber)
            Me.columntrag_cprogtype_UniId = New Global.System.Data.DataColumn("trag_cprogtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_cprogtype_UniId)
            Me.columntrag_ForeignId = New Global.System.Data.DataColumn("trag_ForeignId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_ForeignId)
            ' The final argument True makes this unique constraint the table's primary key.
            ' FindBytrag_UniId depends on it, and it is the only key constraint declared in the
            ' DataSet.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntrag_UniId}, true))
            ' The auto-increment settings on the key work together. Seed -1 with step -1 numbers
            ' locally created rows -1, -2, -3 and so on, so they cannot collide with any
            ' non-negative key that is already loaded.
            Me.columntrag_UniId.AutoIncrement = true
            Me.columntrag_UniId.AutoIncrementSeed = -1
            Me.columntrag_UniId.AutoIncrementStep = -1
            ' The key can never be DBNull. This is why the trag_UniId getter has no DBNull
            ' handling, unlike every other property of the row.
            Me.columntrag_UniId.AllowDBNull = false
            ' Repeats the uniqueness that Constraint1 already gives the column.
            Me.columntrag_UniId.Unique = true
        End Sub

        ''' <summary>
        ''' Returns a detached row whose key is already taken from the auto-increment counter. A row
        ''' that is created and never added still uses up that negative number.
        ''' </summary>
        Public Function NewistTravelAgencyRow() As istTravelAgencyRow
            Return CType(Me.NewRow,istTravelAgencyRow)
        End Function

        ''' <summary>
        ''' The DataTable calls this whenever it creates a row, so every row of the table is an
        ''' istTravelAgencyRow and the casts in Item and FindBytrag_UniId hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTravelAgencyRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class, so the base table sizes and types its internal row arrays
        ''' to match.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTravelAgencyRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the table completely instead of marking it Deleted. No
        ''' deleted row is left behind for a later update to send.
        ''' </summary>
        Public Sub RemoveistTravelAgencyRow(ByVal row As istTravelAgencyRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istTravelAgencyRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, cached once in the constructor so every property can reach its column
        ''' handles without casting Table each time.
        ''' </summary>
        Private tableistTravelAgency As istTravelAgencyDataTable

        ''' <summary>
        ''' Friend access means only this assembly can call this constructor, which
        ''' NewRowFromBuilder does. Outside code gets rows through NewRow or NewistTravelAgencyRow.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTravelAgency = CType(Me.Table,istTravelAgencyDataTable)
        End Sub

        ''' <summary>
        ''' The key property. No Try block is needed because the column disallows DBNull and gets
        ''' its value from auto-increment.
        ''' </summary>
        Public Property trag_UniId() As Integer
            Get
                Return CType(Me(Me.tableistTravelAgency.trag_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistTravelAgency.trag_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable Boolean column. Reading it while the cell holds DBNull fails, so callers should
        ''' test Istrag_SysActiveNull first.
        ''' </summary>
        Public Property trag_SysActive() As Boolean
            Get
                ' CType from DBNull to a value type raises InvalidCastException. This Try turns
                ' that into the DataSet's own exception type.
                Try
                    Return CType(Me(Me.tableistTravelAgency.trag_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException keeps the InvalidCastException as its inner exception.
                    ' Every nullable getter in these row classes uses this same message.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Assigning through the column handle checks the value against the column type and
                ' records the change in the row's current version.
                Me(Me.tableistTravelAgency.trag_SysActiveColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The plain Integer return type cannot express a missing country. When no country is set,
        ''' Istrag_country_UniIdNull is the only way to find out.
        ''' </summary>
        Public Property trag_country_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistTravelAgency.trag_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistTravelAgency.trag_country_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String columns follow the same rule as the value types. A DBNull name makes the getter
        ''' throw; it does not return Nothing or an empty string.
        ''' </summary>
        Public Property trag_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistTravelAgency.trag_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistTravelAgency.trag_NameColumn) = value
            End Set
        End Property

        Public Property trag_Active() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistTravelAgency.trag_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistTravelAgency.trag_ActiveColumn) = value
            End Set
        End Property

        Public Property trag_TAXNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistTravelAgency.trag_TAXNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistTravelAgency.trag_TAXNumberColumn) = value
            End Set
        End Property

        Public Property trag_BankName() As String
            Get
                Try
                    Return CType(Me(Me.tableistTravelAgency.trag_BankNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistTravelAgency.trag_BankNameColumn) = value
            End Set
        End Property

        Public Property trag_UID() As String
            Get
                Try
                    Return CType(Me(Me.tableistTravelAgency.trag_UIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistTravelAgency.trag_UIDColumn) = value
            End Set
        End Property

        Public Property trag_Organizer() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistTravelAgency.trag_OrganizerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistTravelAgency.trag_OrganizerColumn) = value
            End Set
        End Property

        Public Property trag_Reseller() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistTravelAgency.trag_ResellerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistTravelAgency.trag_ResellerColumn) = value
            End Set
        End Property

        Public Property trag_Selectable() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistTravelAgency.trag_SelectableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistTravelAgency.trag_SelectableColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Holds another trag_UniId-style integer in the same table. The DataSet declares no
        ''' relation, so nothing checks that the value matches an existing row.
        ''' </summary>
        Public Property trag_trag_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistTravelAgency.trag_trag_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistTravelAgency.trag_trag_UniIdColumn) = value
            End Set
        End Property

        Public Property trag_MITENIA() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistTravelAgency.trag_MITENIAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistTravelAgency.trag_MITENIAColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Like trag_country_UniId and trag_cprogtype_UniId, this integer is not tied by any
        ''' relation or constraint in the DataSet to another table's key.
        ''' </summary>
        Public Property trag_center_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistTravelAgency.trag_center_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistTravelAgency.trag_center_UniIdColumn) = value
            End Set
        End Property

        Public Property trag_LicenceNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistTravelAgency.trag_LicenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistTravelAgency.trag_LicenceNumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The DataSet defines no relation to istClientProgType. A value with no matching
        ''' cprogtype_UniId row is accepted without error.
        ''' </summary>
        Public Property trag_cprogtype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistTravelAgency.trag_cprogtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistTravelAgency.trag_cprogtype_UniIdColumn) = value
            End Set
        End Property

        Public Property trag_ForeignId() As String
            Get
                Try
                    Return CType(Me(Me.tableistTravelAgency.trag_ForeignIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistTravelAgency.trag_ForeignIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests the cell for DBNull without casting. This is the safe check to run before reading
        ''' trag_SysActive.
        ''' </summary>
        Public Function Istrag_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistTravelAgency.trag_SysActiveColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into the cell. After this the trag_SysActive getter throws until a real
        ''' value is assigned again.
        ''' </summary>
        Public Sub Settrag_SysActiveNull()
            Me(Me.tableistTravelAgency.trag_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The same Is/Set pair repeats for every nullable column. The key column has no such pair
        ''' because it cannot hold DBNull.
        ''' </summary>
        Public Function Istrag_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTravelAgency.trag_country_UniIdColumn)
        End Function

        Public Sub Settrag_country_UniIdNull()
            Me(Me.tableistTravelAgency.trag_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istrag_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTravelAgency.trag_NameColumn)
        End Function

        Public Sub Settrag_NameNull()
            Me(Me.tableistTravelAgency.trag_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istrag_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableistTravelAgency.trag_ActiveColumn)
        End Function

        Public Sub Settrag_ActiveNull()
            Me(Me.tableistTravelAgency.trag_ActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istrag_TAXNumberNull() As Boolean
            Return Me.IsNull(Me.tableistTravelAgency.trag_TAXNumberColumn)
        End Function

        Public Sub Settrag_TAXNumberNull()
            Me(Me.tableistTravelAgency.trag_TAXNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istrag_BankNameNull() As Boolean
            Return Me.IsNull(Me.tableistTravelAgency.trag_BankNameColumn)
        End Function

        Public Sub Settrag_BankNameNull()
            Me(Me.tableistTravelAgency.trag_BankNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istrag_UIDNull() As Boolean
            Return Me.IsNull(Me.tableistTravelAgency.trag_UIDColumn)
        End Function

        Public Sub Settrag_UIDNull()
            Me(Me.tableistTravelAgency.trag_UIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istrag_OrganizerNull() As Boolean
            Return Me.IsNull(Me.tableistTravelAgency.trag_OrganizerColumn)
        End Function

        Public Sub Settrag_OrganizerNull()
            Me(Me.tableistTravelAgency.trag_OrganizerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istrag_ResellerNull() As Boolean
            Return Me.IsNull(Me.tableistTravelAgency.trag_ResellerColumn)
        End Function

        Public Sub Settrag_ResellerNull()
            Me(Me.tableistTravelAgency.trag_ResellerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istrag_SelectableNull() As Boolean
            Return Me.IsNull(Me.tableistTravelAgency.trag_SelectableColumn)
        End Function

        Public Sub Settrag_SelectableNull()
            Me(Me.tableistTravelAgency.trag_SelectableColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istrag_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTravelAgency.trag_trag_UniIdColumn)
        End Function

        Public Sub Settrag_trag_UniIdNull()
            Me(Me.tableistTravelAgency.trag_trag_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istrag_MITENIANull() As Boolean
            Return Me.IsNull(Me.tableistTravelAgency.trag_MITENIAColumn)
        End Function

        Public Sub Settrag_MITENIANull()
            Me(Me.tableistTravelAgency.trag_MITENIAColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istrag_center_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTravelAgency.trag_center_UniIdColumn)
        End Function

        Public Sub Settrag_center_UniIdNull()
            Me(Me.tableistTravelAgency.trag_center_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istrag_LicenceNumberNull() As Boolean
            Return Me.IsNull(Me.tableistTravelAgency.trag_LicenceNumberColumn)
        End Function

        Public Sub Settrag_LicenceNumberNull()
            Me(Me.tableistTravelAgency.trag_LicenceNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istrag_cprogtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTravelAgency.trag_cprogtype_UniIdColumn)
        End Function

        Public Sub Settrag_cprogtype_UniIdNull()
            Me(Me.tableistTravelAgency.trag_cprogtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istrag_ForeignIdNull() As Boolean
            Return Me.IsNull(Me.tableistTravelAgency.trag_ForeignIdColumn)
        End Function

        Public Sub Settrag_ForeignIdNull()
            Me(Me.tableistTravelAgency.trag_ForeignIdColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istCountryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Country lookup table with two columns. Its schema has no key, no uniqueness and no
        ''' auto-increment.
        ''' </summary>
        Private columncountry_UniId As Global.System.Data.DataColumn
        Private columncountry_NameHun As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName istCountry must match the name the DataSet's InitVars uses to find this table
        ''' after Clone.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istCountry"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_UniId
            End Get
        End Property

        Public ReadOnly Property country_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_NameHun
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in the Rows collection. Without a key, several rows can hold the same
        ''' country_UniId.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istCountryRow
            Get
                Return CType(Me.Rows(index),istCountryRow)
            End Get
        End Property

        Public Overloads Sub AddistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Both values come from the caller. With no auto-increment and no unique constraint,
        ''' adding a duplicate country_UniId succeeds.
        ''' </summary>
        Public Overloads Function AddistCountryRow(ByVal country_UniId As Integer, ByVal country_NameHun As String) As istCountryRow
            Dim rowistCountryRow As istCountryRow = CType(Me.NewRow,istCountryRow)
            ' The array order must follow the column order in InitClass: country_UniId first, then
            ' country_NameHun.
            Dim columnValuesArray() As Object = New Object() {country_UniId, country_NameHun}
            rowistCountryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCountryRow)
            Return rowistCountryRow
        End Function

        ''' <summary>
        ''' Lets For Each go over the country rows. Each item can be cast to istCountryRow because
        ''' of NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the two-column structure without rows, then rebinds the column fields to the
        ''' clone's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCountryDataTable = CType(MyBase.Clone,istCountryDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCountryDataTable
        End Function

        ''' <summary>
        ''' Finds both columns by name. A column missing from a cloned table leaves its field as
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncountry_UniId = MyBase.Columns("country_UniId")
            Me.columncountry_NameHun = MyBase.Columns("country_NameHun")
        End Sub

        ''' <summary>
        ''' Only two columns are defined and no constraint is added. This table therefore has no
        ''' Find method, and Rows.Find on it would fail for lack of a primary key.
        ''' </summary>
        Private Sub InitClass()
            Me.columncountry_UniId = New Global.System.Data.DataColumn("country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_UniId)
            Me.columncountry_NameHun = New Global.System.Data.DataColumn("country_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_NameHun)
        End Sub

        ''' <summary>
        ''' Returns a detached country row with both columns at their default. It stays out of the
        ''' table until it is passed to AddistCountryRow.
        ''' </summary>
        Public Function NewistCountryRow() As istCountryRow
            Return CType(Me.NewRow,istCountryRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCountryRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCountryRow)
        End Function

        ''' <summary>
        ''' Removes the row outright. No key check or relation stands in the way, because none are
        ''' defined.
        ''' </summary>
        Public Sub RemoveistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCountryRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed table that the country_UniId and country_NameHun properties use to reach
        ''' their column handles.
        ''' </summary>
        Private tableistCountry As istCountryDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCountry = CType(Me.Table,istCountryDataTable)
        End Sub

        ''' <summary>
        ''' Unlike istTravelAgency.trag_UniId, this id column allows DBNull, so its getter needs the
        ''' same DBNull guard as the other nullable properties.
        ''' </summary>
        Public Property country_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCountry.country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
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
            Set(ByVal value As String)
                Me(Me.tableistCountry.country_NameHunColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Use this before reading country_UniId on rows whose id may not be set.
        ''' </summary>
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

    Partial Public Class istTravelAgencysDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Two-column table whose names match columns in istTravelAgency. The two tables share no
        ''' rows and no constraint, and a change in one does not affect the other.
        ''' </summary>
        Private columntrag_UniId As Global.System.Data.DataColumn
        Private columntrag_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' The constructor sets TableName istTravelAgencys, with the trailing s, which keeps it
        ''' apart from istTravelAgency in the Tables collection.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istTravelAgencys"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrag_UniId
            End Get
        End Property

        Public ReadOnly Property trag_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrag_Name
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istTravelAgencysRow
            Get
                Return CType(Me.Rows(index),istTravelAgencysRow)
            End Get
        End Property

        Public Overloads Sub AddistTravelAgencysRow(ByVal row As istTravelAgencysRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The caller supplies trag_UniId here, because this table has no auto-increment.
        ''' Duplicates are allowed since no unique constraint exists.
        ''' </summary>
        Public Overloads Function AddistTravelAgencysRow(ByVal trag_UniId As Integer, ByVal trag_Name As String) As istTravelAgencysRow
            Dim rowistTravelAgencysRow As istTravelAgencysRow = CType(Me.NewRow,istTravelAgencysRow)
            Dim columnValuesArray() As Object = New Object() {trag_UniId, trag_Name}
            rowistTravelAgencysRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistTravelAgencysRow)
            Return rowistTravelAgencysRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTravelAgencysDataTable = CType(MyBase.Clone,istTravelAgencysDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTravelAgencysDataTable
        End Function

        Friend Sub InitVars()
            Me.columntrag_UniId = MyBase.Columns("trag_UniId")
            Me.columntrag_Name = MyBase.Columns("trag_Name")
        End Sub

        ''' <summary>
        ''' Only the two columns are created. With no primary key, rows can only be found by
        ''' scanning or filtering.
        ''' </summary>
        Private Sub InitClass()
            Me.columntrag_UniId = New Global.System.Data.DataColumn("trag_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_UniId)
            Me.columntrag_Name = New Global.System.Data.DataColumn("trag_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_Name)
        End Sub

        Public Function NewistTravelAgencysRow() As istTravelAgencysRow
            Return CType(Me.NewRow,istTravelAgencysRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTravelAgencysRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTravelAgencysRow)
        End Function

        Public Sub RemoveistTravelAgencysRow(ByVal row As istTravelAgencysRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istTravelAgencysRow
        Inherits Global.System.Data.DataRow

        Private tableistTravelAgencys As istTravelAgencysDataTable

        ''' <summary>
        ''' Rows are built only through the table's row builder, so the Table cast here always finds
        ''' an istTravelAgencysRow table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTravelAgencys = CType(Me.Table,istTravelAgencysDataTable)
        End Sub

        ''' <summary>
        ''' In this table trag_UniId is nullable, so reading an unset id throws a
        ''' StrongTypingException instead of returning a number.
        ''' </summary>
        Public Property trag_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistTravelAgencys.trag_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistTravelAgencys.trag_UniIdColumn) = value
            End Set
        End Property

        Public Property trag_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistTravelAgencys.trag_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistTravelAgencys.trag_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DBNull check for the id column, which this table permits, unlike istTravelAgency.
        ''' </summary>
        Public Function Istrag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTravelAgencys.trag_UniIdColumn)
        End Function

        Public Sub Settrag_UniIdNull()
            Me(Me.tableistTravelAgencys.trag_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istrag_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTravelAgencys.trag_NameColumn)
        End Function

        Public Sub Settrag_NameNull()
            Me(Me.tableistTravelAgencys.trag_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istClientProgTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Two-column lookup table keyed in name only by cprogtype_UniId. Nothing enforces
        ''' uniqueness or non-null values.
        ''' </summary>
        Private columncprogtype_UniId As Global.System.Data.DataColumn
        Private columncprogtype_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName istClientProgType must match the name used by the DataSet's InitVars.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istClientProgType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property cprogtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncprogtype_UniId
            End Get
        End Property

        Public ReadOnly Property cprogtype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncprogtype_Name
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istClientProgTypeRow
            Get
                Return CType(Me.Rows(index),istClientProgTypeRow)
            End Get
        End Property

        Public Overloads Sub AddistClientProgTypeRow(ByVal row As istClientProgTypeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The caller provides both values directly. Nothing links them to trag_cprogtype_UniId
        ''' values stored in istTravelAgency.
        ''' </summary>
        Public Overloads Function AddistClientProgTypeRow(ByVal cprogtype_UniId As Integer, ByVal cprogtype_Name As String) As istClientProgTypeRow
            Dim rowistClientProgTypeRow As istClientProgTypeRow = CType(Me.NewRow,istClientProgTypeRow)
            Dim columnValuesArray() As Object = New Object() {cprogtype_UniId, cprogtype_Name}
            rowistClientProgTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistClientProgTypeRow)
            Return rowistClientProgTypeRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istClientProgTypeDataTable = CType(MyBase.Clone,istClientProgTypeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istClientProgTypeDataTable
        End Function

        Friend Sub InitVars()
            Me.columncprogtype_UniId = MyBase.Columns("cprogtype_UniId")
            Me.columncprogtype_Name = MyBase.Columns("cprogtype_Name")
        End Sub

        ''' <summary>
        ''' Defines just the id and name columns, with no constraint, no auto-increment and no key
        ''' for Find.
        ''' </summary>
        Private Sub InitClass()
            Me.columncprogtype_UniId = New Global.System.Data.DataColumn("cprogtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncprogtype_UniId)
            Me.columncprogtype_Name = New Global.System.Data.DataColumn("cprogtype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncprogtype_Name)
        End Sub

        Public Function NewistClientProgTypeRow() As istClientProgTypeRow
            Return CType(Me.NewRow,istClientProgTypeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istClientProgTypeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istClientProgTypeRow)
        End Function

        Public Sub RemoveistClientProgTypeRow(ByVal row As istClientProgTypeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istClientProgTypeRow
        Inherits Global.System.Data.DataRow

        Private tableistClientProgType As istClientProgTypeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistClientProgType = CType(Me.Table,istClientProgTypeDataTable)
        End Sub

        ''' <summary>
        ''' The getter throws a StrongTypingException when the id cell is DBNull, which the schema
        ''' allows here.
        ''' </summary>
        Public Property cprogtype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistClientProgType.cprogtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistClientProgType.cprogtype_UniIdColumn) = value
            End Set
        End Property

        Public Property cprogtype_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistClientProgType.cprogtype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClientProgType.cprogtype_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tells whether the id is missing without triggering the getter's exception.
        ''' </summary>
        Public Function Iscprogtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistClientProgType.cprogtype_UniIdColumn)
        End Function

        Public Sub Setcprogtype_UniIdNull()
            Me(Me.tableistClientProgType.cprogtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscprogtype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistClientProgType.cprogtype_NameColumn)
        End Function

        ''' <summary>
        ''' Clears the name to DBNull. A later read of cprogtype_Name throws until a value is set
        ''' again.
        ''' </summary>
        Public Sub Setcprogtype_NameNull()
            Me(Me.tableistClientProgType.cprogtype_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
