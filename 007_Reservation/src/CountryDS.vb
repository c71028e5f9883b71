' Defines a typed DataSet with three tables named istCountry, istContinent and istCurrency, each
' keyed by an auto-increment Integer primary key and read through typed row classes. The outer
' class builds the schema in InitClass, or rebuilds it from a serialized schema string or an XML
' stream. In the rebuild paths it then calls InitVars, so the cached table fields and each table's
' column fields point at the objects actually in the collections. Each nested table class
' overrides row creation so every row is its typed row class, and re-raises the base row events as
' typed events carrying that row. Typed rows read values through their owning table's column
' fields, so those fields must be bound by InitClass or InitVars before any row property is used.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema

''' <summary>
''' DebuggerStepThrough makes the debugger step over this class's code, and DesignerCategory "code"
''' makes the designer open the file as code rather than as a design surface.
''' </summary>
<Serializable(), _
 System.ComponentModel.ToolboxItem(True), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class CountryDS
    Inherits DataSet

    ''' <summary>
    ''' Cached references to the three typed tables. InitClass or InitVars sets them, and InitVars
    ''' leaves a field Nothing when no table of that name is in Tables.
    ''' </summary>
    Private tableistCountry As istCountryDataTable
    Private tableistContinent As istContinentDataTable
    Private tableistCurrency As istCurrencyDataTable

    ''' <summary>
    ''' Builds the fixed schema first and only then subscribes to collection changes, so the table
    ''' additions in InitClass never reach SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
        ' One handler object serves both the Tables and Relations collections; SchemaChanged
        ' itself ignores everything except removals.
        Dim schemaChangedHandler As ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It rebuilds the schema from the stored schema text, then loads
    ''' the row data, then subscribes to schema changes, in that order.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' When the serialized data carries no schema entry, the Else branch falls back to the same
        ' fixed schema the default constructor builds.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (Not strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ' Only the schema is read into a scratch DataSet here; it supplies table names,
            ' columns and dataset settings but no rows.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' A typed table is added only if the stored schema has a table of that name. The copy
            ' constructor takes only table-level settings, so these tables start without columns
            ' until the Merge below fills them.
            If Not ds.Tables("istCountry") Is Nothing Then Tables.Add(New istCountryDataTable(ds.Tables("istCountry")))
            If Not ds.Tables("istContinent") Is Nothing Then Tables.Add(New istContinentDataTable(ds.Tables("istContinent")))
            If Not ds.Tables("istCurrency") Is Nothing Then Tables.Add(New istCurrencyDataTable(ds.Tables("istCurrency")))
            ' The dataset-level settings come from the stored schema, so they may differ from the
            ' InitClass defaults.
            DataSetName = ds.DataSetName
            Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Locale = ds.Locale
            CaseSensitive = ds.CaseSensitive
            EnforceConstraints = ds.EnforceConstraints
            ' Merge matches the typed tables added above by name and, with
            ' MissingSchemaAction.Add, adds the scratch set's columns and constraints to them. The
            ' tables must be added first; otherwise Merge would add plain DataTable objects, and
            ' the casts in InitVars would throw InvalidCastException.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Column fields are bound by name, so InitVars must run after Merge has created the
            ' columns; before that every column field would be Nothing.
            InitVars()
        Else
            InitClass()
        End If
        ' The base class loads the serialized rows into the tables built above, which is why the
        ' schema has to be in place first.
        GetSerializationData(info, context)
        Dim schemaChangedHandler As New ComponentModel.CollectionChangeEventHandler(AddressOf SchemaChanged)
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Returns the cached field. After deserialization it is Nothing if the stored schema had no
    ''' istCountry table.
    ''' </summary>
    <ComponentModel.Browsable(False), _
     ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property istCountry() As istCountryDataTable
        Get
            Return tableistCountry
        End Get
    End Property

    <ComponentModel.Browsable(False), _
     ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property istContinent() As istContinentDataTable
        Get
            Return tableistContinent
        End Get
    End Property

    <ComponentModel.Browsable(False), _
     ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property istCurrency() As istCurrencyDataTable
        Get
            Return tableistCurrency
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies structure but not rows. InitVars then binds the clone's own fields to
    ''' the tables in the clone's Tables collection, by name.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As CountryDS = CType(MyBase.Clone, CountryDS)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False keeps design-time code generation from writing out Tables and Relations,
    ''' because the constructors rebuild them.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Used when the set is read through XML serialization. Reset empties the current tables and
    ''' relations so that both schema and data come only from the reader.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        Reset()
        Dim ds As New DataSet()
        ' ReadXml loads both the schema and the rows from the reader into a scratch set, unlike
        ' the constructor, which reads the schema alone.
        ds.ReadXml(reader)
        ' The same add-then-merge sequence as the deserialization constructor, except that here
        ' Merge brings the rows along with the columns.
        If Not ds.Tables("istCountry") Is Nothing Then Tables.Add(New istCountryDataTable(ds.Tables("istCountry")))
        If Not ds.Tables("istContinent") Is Nothing Then Tables.Add(New istContinentDataTable(ds.Tables("istContinent")))
        If Not ds.Tables("istCurrency") Is Nothing Then Tables.Add(New istCurrencyDataTable(ds.Tables("istCurrency")))
        DataSetName = ds.DataSetName
        Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Locale = ds.Locale
        CaseSensitive = ds.CaseSensitive
        EnforceConstraints = ds.EnforceConstraints
        ' With preserveChanges False, incoming values replace current values for any rows that
        ' match by primary key.
        Merge(ds, False, MissingSchemaAction.Add)
        InitVars()
    End Sub

    ''' <summary>
    ''' Produces the schema object by writing this set's schema as XML into memory and parsing it
    ''' back with XmlSchema.Read.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As XmlSchema
        Dim stream As New System.IO.MemoryStream()
        WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream positioned at its end. Without this rewind the reader would
        ' find no content to parse.
        stream.Position = 0
        Return XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Re-fetches each table field by name from Tables and, for each table found, rebinds that
    ''' table's column fields. A missing table leaves its field Nothing and is skipped. It runs
    ''' after deserialization, ReadXmlSerializable, Clone and every table removal.
    ''' </summary>
    Friend Sub InitVars()
        ' CType of Nothing yields Nothing, but a table named istCountry that is not an
        ' istCountryDataTable makes the cast throw InvalidCastException.
        tableistCountry = CType(Tables("istCountry"), istCountryDataTable)
        If (Not tableistCountry Is Nothing) Then tableistCountry.InitVars()
        tableistContinent = CType(Tables("istContinent"), istContinentDataTable)
        If (Not tableistContinent Is Nothing) Then tableistContinent.InitVars()
        tableistCurrency = CType(Tables("istCurrency"), istCurrencyDataTable)
        If (Not tableistCurrency Is Nothing) Then tableistCurrency.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the fixed schema: dataset settings first, then the three tables, each creating its
    ''' own columns and key in its InitClass.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "CountryDS"
        Prefix = ""
        Me.Namespace = "http://www.tempuri.org/CountryDS.xsd"
        ' This culture governs string comparison and sorting in any table that does not set its
        ' own Locale.
        Locale = New System.Globalization.CultureInfo("hu-HU")
        ' With CaseSensitive False, string comparisons in Select, sorting and unique checks on
        ' string columns ignore case; a table can still override this.
        CaseSensitive = False
        ' Constraints are checked on every change, so a duplicate key raises ConstraintException
        ' at once rather than later.
        EnforceConstraints = True
        tableistCountry = New istCountryDataTable()
        Tables.Add(tableistCountry)
        tableistContinent = New istContinentDataTable()
        Tables.Add(tableistContinent)
        tableistCurrency = New istCurrencyDataTable()
        Tables.Add(tableistCurrency)
    End Sub

    ''' <summary>
    ''' The component model finds this ShouldSerialize pattern by reflection; returning False keeps
    ''' the designer from writing the table property. The two methods below do the same for their
    ''' tables.
    ''' </summary>
    Private Function ShouldSerializeistCountry() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistContinent() As Boolean
        Return False
    End Function

    Private Function ShouldSerializeistCurrency() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only removals refresh the cached fields, so a removed table's field becomes Nothing instead
    ''' of pointing at a table outside the set. The paths in this class that add tables set the
    ''' fields themselves or call InitVars.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As ComponentModel.CollectionChangeEventArgs)
        If (e.Action = ComponentModel.CollectionChangeAction.Remove) Then
            InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Each typed row event hands handlers the table as sender and an argument object holding the
    ''' typed row and its action.
    ''' </summary>
    Public Delegate Sub istCountryRowChangeEventHandler(ByVal sender As Object, ByVal e As istCountryRowChangeEvent)

    Public Delegate Sub istContinentRowChangeEventHandler(ByVal sender As Object, ByVal e As istContinentRowChangeEvent)

    Public Delegate Sub istCurrencyRowChangeEventHandler(ByVal sender As Object, ByVal e As istCurrencyRowChangeEvent)

    ''' <summary>
    ''' Typed table with nine columns, keyed by the auto-increment country_UniId; the Integer
    ''' columns country_cont_UniId and country_curr_UniId carry no relation or constraint in this
    ''' class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCountryDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The four typed events are raised from the On* overrides below, each after the matching
        ''' base event.
        ''' </summary>
        Public Event istCountryRowChanging As istCountryRowChangeEventHandler

        Public Event istCountryRowDeleted As istCountryRowChangeEventHandler

        Public Event istCountryRowDeleting As istCountryRowChangeEventHandler

        Public Event istCountryRowChanged As istCountryRowChangeEventHandler

        ''' <summary>
        ''' Column fields bound in InitClass or InitVars; istCountryRow reads and writes every value
        ''' through them.
        ''' </summary>
        Private columncountry_UniId As DataColumn

        Private columncountry_SysActive As DataColumn

        Private columncountry_NameHun As DataColumn

        Private columncountry_cont_UniId As DataColumn

        Private columncountry_EU As DataColumn

        Private columncountry_TelPrefix As DataColumn

        Private columncountry_IsHungary As DataColumn

        Private columncountry_Code As DataColumn

        Private columncountry_curr_UniId As DataColumn

        ''' <summary>
        ''' The table name istCountry is what InitVars and the deserialization paths look up, so it
        ''' has to match exactly.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istCountry")
            InitClass()
        End Sub

        ''' <summary>
        ''' Copies table-level settings only, never columns or rows. The source table must belong to
        ''' a DataSet, since table.DataSet is read.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. Otherwise the new table keeps inheriting them from whichever
            ' set it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name; two CultureInfo objects named hu-HU count as
            ' equal, so no override is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Prefix = table.Prefix
            MinimumCapacity = table.MinimumCapacity
            DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted but not yet accepted.
        ''' </summary>
        <ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' These column accessors are Friend, because only code in this assembly, mainly the row
        ''' class, needs the column objects.
        ''' </summary>
        Friend ReadOnly Property country_UniIdColumn() As DataColumn
            Get
                Return columncountry_UniId
            End Get
        End Property

        Friend ReadOnly Property country_SysActiveColumn() As DataColumn
            Get
                Return columncountry_SysActive
            End Get
        End Property

        Friend ReadOnly Property country_NameHunColumn() As DataColumn
            Get
                Return columncountry_NameHun
            End Get
        End Property

        Friend ReadOnly Property country_cont_UniIdColumn() As DataColumn
            Get
                Return columncountry_cont_UniId
            End Get
        End Property

        Friend ReadOnly Property country_EUColumn() As DataColumn
            Get
                Return columncountry_EU
            End Get
        End Property

        Friend ReadOnly Property country_TelPrefixColumn() As DataColumn
            Get
                Return columncountry_TelPrefix
            End Get
        End Property

        Friend ReadOnly Property country_IsHungaryColumn() As DataColumn
            Get
                Return columncountry_IsHungary
            End Get
        End Property

        Friend ReadOnly Property country_CodeColumn() As DataColumn
            Get
                Return columncountry_Code
            End Get
        End Property

        Friend ReadOnly Property country_curr_UniIdColumn() As DataColumn
            Get
                Return columncountry_curr_UniId
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given index; an index outside 0 to Count-1 throws from the Rows
        ''' collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCountryRow
            Get
                Return CType(Rows(index), istCountryRow)
            End Get
        End Property

        ''' <summary>
        ''' The row must come from NewistCountryRow on this same table; a row already in a table, or
        ''' built by another table, is rejected by Rows.Add.
        ''' </summary>
        Public Overloads Sub AddistCountryRow(ByVal row As istCountryRow)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one step, with the argument order matching the column order in
        ''' InitClass. The leading Nothing leaves country_UniId to auto-increment: with the default
        ''' seed 0 and step 1, the first row gets 0 and the next gets 1. The typed Changing and
        ''' Changed events fire before the row is returned.
        ''' </summary>
        Public Overloads Function AddistCountryRow(ByVal country_SysActive As Boolean, ByVal country_NameHun As String, ByVal country_cont_UniId As Integer, ByVal country_EU As Boolean, ByVal country_TelPrefix As String, ByVal country_IsHungary As Boolean, ByVal country_Code As String, ByVal country_curr_UniId As Integer) As istCountryRow
            Dim rowistCountryRow As istCountryRow = CType(NewRow, istCountryRow)
            rowistCountryRow.ItemArray = New Object() {Nothing, country_SysActive, country_NameHun, country_cont_UniId, country_EU, country_TelPrefix, country_IsHungary, country_Code, country_curr_UniId}
            Rows.Add(rowistCountryRow)
            Return rowistCountryRow
        End Function

        ''' <summary>
        ''' Rows.Find needs a primary key, which the UniqueConstraint in InitClass supplies. For
        ''' example, FindBycountry_UniId(5) returns the row whose key is 5, or Nothing when no row
        ''' has that key.
        ''' </summary>
        Public Function FindBycountry_UniId(ByVal country_UniId As Integer) As istCountryRow
            Return CType(Rows.Find(New Object() {country_UniId}), istCountryRow)
        End Function

        ''' <summary>
        ''' Lets For Each run over the table itself, yielding each row as Object. Rows marked
        ''' Deleted are included, and reading their current values throws.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' InitVars binds the clone's column fields to the clone's own columns by name.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istCountryDataTable = CType(MyBase.Clone, istCountryDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this when it needs a new instance, for example in Clone, so copies
        ''' are built as this typed class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istCountryDataTable()
        End Function

        ''' <summary>
        ''' Rebinds each column field by name. A name missing from Columns gives Nothing, and any
        ''' row property using that field then fails.
        ''' </summary>
        Friend Sub InitVars()
            columncountry_UniId = Columns("country_UniId")
            columncountry_SysActive = Columns("country_SysActive")
            columncountry_NameHun = Columns("country_NameHun")
            columncountry_cont_UniId = Columns("country_cont_UniId")
            columncountry_EU = Columns("country_EU")
            columncountry_TelPrefix = Columns("country_TelPrefix")
            columncountry_IsHungary = Columns("country_IsHungary")
            columncountry_Code = Columns("country_Code")
            columncountry_curr_UniId = Columns("country_curr_UniId")
        End Sub

        ''' <summary>
        ''' Column order here fixes the ItemArray order that AddistCountryRow relies on: the key
        ''' first, then the eight value columns in parameter order.
        ''' </summary>
        Private Sub InitClass()
            columncountry_UniId = New DataColumn("country_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Columns.Add(columncountry_UniId)
            columncountry_SysActive = New DataColumn("country_SysActive", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Columns.Add(columncountry_SysActive)
            columncountry_NameHun = New DataColumn("country_NameHun", GetType(String), Nothing, System.Data.MappingType.Element)
            Columns.Add(columncountry_NameHun)
            columncountry_cont_UniId = New DataColumn("country_cont_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Columns.Add(columncountry_cont_UniId)
            columncountry_EU = New DataColumn("country_EU", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Columns.Add(columncountry_EU)
            columncountry_TelPrefix = New DataColumn("country_TelPrefix", GetType(String), Nothing, System.Data.MappingType.Element)
            Columns.Add(columncountry_TelPrefix)
            columncountry_IsHungary = New DataColumn("country_IsHungary", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            Columns.Add(columncountry_IsHungary)
            columncountry_Code = New DataColumn("country_Code", GetType(String), Nothing, System.Data.MappingType.Element)
            Columns.Add(columncountry_Code)
            columncountry_curr_UniId = New DataColumn("country_curr_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Columns.Add(columncountry_curr_UniId)
            ' The True argument makes this constraint the table's primary key, which Rows.Find
            ' depends on.
            Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {columncountry_UniId}, True))
            columncountry_UniId.AutoIncrement = True
            columncountry_UniId.AllowDBNull = False
            ' A ReadOnly column rejects changes once the row is in a table, so the country_UniId
            ' setter cannot change the key of an added row.
            columncountry_UniId.ReadOnly = True
            columncountry_UniId.Unique = True
        End Sub

        ''' <summary>
        ''' Returns a detached row whose auto-increment key is already filled in; it joins the table
        ''' only through AddistCountryRow(row).
        ''' </summary>
        Public Function NewistCountryRow() As istCountryRow
            Return CType(NewRow, istCountryRow)
        End Function

        ''' <summary>
        ''' Every NewRow call on this table comes through here, which is what makes all the CType
        ''' casts to istCountryRow in this class succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istCountryRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type this table creates, for example when it builds row
        ''' arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istCountryRow)
        End Function

        ''' <summary>
        ''' The base call raises the plain RowChanged event first, so handlers on it run before
        ''' handlers on the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCountryRowChanged(Me, New istCountryRowChangeEvent(CType(e.Row, istCountryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCountryRowChanging(Me, New istCountryRowChangeEvent(CType(e.Row, istCountryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCountryRowDeleted(Me, New istCountryRowChangeEvent(CType(e.Row, istCountryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCountryRowDeleting(Me, New istCountryRowChangeEvent(CType(e.Row, istCountryRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out immediately instead of marking it Deleted, so no pending
        ''' delete is left for AcceptChanges or an adapter to see.
        ''' </summary>
        Public Sub RemoveistCountryRow(ByVal row As istCountryRow)
            Rows.Remove(row)
        End Sub
    End Class

    ''' <summary>
    ''' Typed row for istCountryDataTable. Each property reads or writes one column through the
    ''' owning table's column fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCountryRow
        Inherits DataRow

        ''' <summary>
        ''' Cached owning table, used to reach the column objects without a lookup by name.
        ''' </summary>
        Private tableistCountry As istCountryDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast always succeeds here, because only istCountryDataTable.NewRowFromBuilder
            ' constructs this row.
            tableistCountry = CType(Table, istCountryDataTable)
        End Sub

        ''' <summary>
        ''' The key column disallows DBNull and auto-increments, so this getter needs no DBNull
        ''' check.
        ''' </summary>
        Public Property country_UniId() As Integer
            Get
                Return CInt(Me(tableistCountry.country_UniIdColumn))
            End Get
            Set(ByVal value As Integer)
                Me(tableistCountry.country_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CBool of DBNull throws InvalidCastException, and the getter rethrows it as
        ''' StrongTypingException. Callers should test Iscountry_SysActiveNull first; the other
        ''' guarded getters below work the same way.
        ''' </summary>
        Public Property country_SysActive() As Boolean
            Get
                Try
                    Return CBool(Me(tableistCountry.country_SysActiveColumn))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(tableistCountry.country_SysActiveColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A country_NameHun that was never set reads as DBNull and throws; only
        ''' Iscountry_NameHunNull tells that apart from an empty string.
        ''' </summary>
        Public Property country_NameHun() As String
            Get
                Try
                    Return CStr(Me(tableistCountry.country_NameHunColumn))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(tableistCountry.country_NameHunColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The setter accepts any Integer; nothing in this class checks it against the keys in
        ''' istContinent.
        ''' </summary>
        Public Property country_cont_UniId() As Integer
            Get
                Try
                    Return CInt(Me(tableistCountry.country_cont_UniIdColumn))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(tableistCountry.country_cont_UniIdColumn) = value
            End Set
        End Property

        Public Property country_EU() As Boolean
            Get
                Try
                    Return CBool(Me(tableistCountry.country_EUColumn))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(tableistCountry.country_EUColumn) = value
            End Set
        End Property

        Public Property country_TelPrefix() As String
            Get
                Try
                    Return CStr(Me(tableistCountry.country_TelPrefixColumn))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(tableistCountry.country_TelPrefixColumn) = value
            End Set
        End Property

        Public Property country_IsHungary() As Boolean
            Get
                Try
                    Return CBool(Me(tableistCountry.country_IsHungaryColumn))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(tableistCountry.country_IsHungaryColumn) = value
            End Set
        End Property

        Public Property country_Code() As String
            Get
                Try
                    Return CStr(Me(tableistCountry.country_CodeColumn))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(tableistCountry.country_CodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' As with country_cont_UniId, nothing in this class checks this value against the keys in
        ''' istCurrency.
        ''' </summary>
        Public Property country_curr_UniId() As Integer
            Get
                Try
                    Return CInt(Me(tableistCountry.country_curr_UniIdColumn))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(tableistCountry.country_curr_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when country_SysActive holds DBNull, which is the case the typed getter cannot
        ''' return.
        ''' </summary>
        Public Function Iscountry_SysActiveNull() As Boolean
            Return IsNull(tableistCountry.country_SysActiveColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, after which the typed getter throws until a value is set again; each
        ''' Set...Null method below works the same way for its column.
        ''' </summary>
        Public Sub Setcountry_SysActiveNull()
            Me(tableistCountry.country_SysActiveColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscountry_NameHunNull() As Boolean
            Return IsNull(tableistCountry.country_NameHunColumn)
        End Function

        Public Sub Setcountry_NameHunNull()
            Me(tableistCountry.country_NameHunColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscountry_cont_UniIdNull() As Boolean
            Return IsNull(tableistCountry.country_cont_UniIdColumn)
        End Function

        Public Sub Setcountry_cont_UniIdNull()
            Me(tableistCountry.country_cont_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscountry_EUNull() As Boolean
            Return IsNull(tableistCountry.country_EUColumn)
        End Function

        Public Sub Setcountry_EUNull()
            Me(tableistCountry.country_EUColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscountry_TelPrefixNull() As Boolean
            Return IsNull(tableistCountry.country_TelPrefixColumn)
        End Function

        Public Sub Setcountry_TelPrefixNull()
            Me(tableistCountry.country_TelPrefixColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscountry_IsHungaryNull() As Boolean
            Return IsNull(tableistCountry.country_IsHungaryColumn)
        End Function

        Public Sub Setcountry_IsHungaryNull()
            Me(tableistCountry.country_IsHungaryColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscountry_CodeNull() As Boolean
            Return IsNull(tableistCountry.country_CodeColumn)
        End Function

        Public Sub Setcountry_CodeNull()
            Me(tableistCountry.country_CodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscountry_curr_UniIdNull() As Boolean
            Return IsNull(tableistCountry.country_curr_UniIdColumn)
        End Function

        Public Sub Setcountry_curr_UniIdNull()
            Me(tableistCountry.country_curr_UniIdColumn) = System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Argument object for the typed country row events. It holds the row and the action passed in,
    ''' and both are read-only afterwards.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCountryRowChangeEvent
        Inherits EventArgs

        Private eventRow As istCountryRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istCountryRow, ByVal action As DataRowAction)
            MyBase.New()
            eventRow = row
            eventAction = action
        End Sub

        Public ReadOnly Property Row() As istCountryRow
            Get
                Return eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Typed table with two columns, keyed by the auto-increment cont_UniId; it follows the same
    ''' pattern as istCountryDataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istContinentDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Raised from the On* overrides below, each after the matching base event.
        ''' </summary>
        Public Event istContinentRowChanged As istContinentRowChangeEventHandler

        Public Event istContinentRowChanging As istContinentRowChangeEventHandler

        Public Event istContinentRowDeleted As istContinentRowChangeEventHandler

        Public Event istContinentRowDeleting As istContinentRowChangeEventHandler

        Private columncont_UniId As DataColumn

        Private columncont_Name As DataColumn

        ''' <summary>
        ''' InitVars and the deserialization paths look the table up by the name istContinent.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istContinent")
            InitClass()
        End Sub

        ''' <summary>
        ''' Copies table-level settings only, inheriting CaseSensitive, Locale and Namespace from
        ''' the owning set unless the source table overrides them.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Prefix = table.Prefix
            MinimumCapacity = table.MinimumCapacity
            DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Counts all rows in Rows, including rows marked Deleted but not yet accepted.
        ''' </summary>
        <ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Friend ReadOnly Property cont_UniIdColumn() As DataColumn
            Get
                Return columncont_UniId
            End Get
        End Property

        Friend ReadOnly Property cont_NameColumn() As DataColumn
            Get
                Return columncont_Name
            End Get
        End Property

        ''' <summary>
        ''' An index outside 0 to Count-1 throws from the Rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istContinentRow
            Get
                Return CType(Rows(index), istContinentRow)
            End Get
        End Property

        Public Overloads Sub AddistContinentRow(ByVal row As istContinentRow)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The ItemArray {Nothing, cont_Name} leaves cont_UniId to auto-increment; with the default
        ''' seed and step, the first row added gets 0.
        ''' </summary>
        Public Overloads Function AddistContinentRow(ByVal cont_Name As String) As istContinentRow
            Dim rowistContinentRow As istContinentRow = CType(NewRow, istContinentRow)
            rowistContinentRow.ItemArray = New Object() {Nothing, cont_Name}
            Rows.Add(rowistContinentRow)
            Return rowistContinentRow
        End Function

        ''' <summary>
        ''' Returns Nothing when no row has that key; the lookup depends on the primary key set in
        ''' InitClass.
        ''' </summary>
        Public Function FindBycont_UniId(ByVal cont_UniId As Integer) As istContinentRow
            Return CType(Rows.Find(New Object() {cont_UniId}), istContinentRow)
        End Function

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Rebinds the clone's column fields to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istContinentDataTable = CType(MyBase.Clone, istContinentDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istContinentDataTable()
        End Function

        ''' <summary>
        ''' A missing column name leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            columncont_UniId = Columns("cont_UniId")
            columncont_Name = Columns("cont_Name")
        End Sub

        ''' <summary>
        ''' Column order here matches the ItemArray order in AddistContinentRow.
        ''' </summary>
        Private Sub InitClass()
            columncont_UniId = New DataColumn("cont_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Columns.Add(columncont_UniId)
            columncont_Name = New DataColumn("cont_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            Columns.Add(columncont_Name)
            ' The True argument makes cont_UniId the primary key, which FindBycont_UniId needs.
            Constraints.Add(New UniqueConstraint("CountryDSKey1", New DataColumn() {columncont_UniId}, True))
            columncont_UniId.AutoIncrement = True
            columncont_UniId.AllowDBNull = False
            columncont_UniId.ReadOnly = True
            columncont_UniId.Unique = True
        End Sub

        Public Function NewistContinentRow() As istContinentRow
            Return CType(NewRow, istContinentRow)
        End Function

        ''' <summary>
        ''' Makes every NewRow on this table an istContinentRow, which the casts in this class rely
        ''' on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istContinentRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istContinentRow)
        End Function

        ''' <summary>
        ''' The plain base event fires first, then the typed one with the cast row.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istContinentRowChanged(Me, New istContinentRowChangeEvent(CType(e.Row, istContinentRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istContinentRowChanging(Me, New istContinentRowChangeEvent(CType(e.Row, istContinentRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istContinentRowDeleted(Me, New istContinentRowChangeEvent(CType(e.Row, istContinentRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istContinentRowDeleting(Me, New istContinentRowChangeEvent(CType(e.Row, istContinentRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveistContinentRow(ByVal row As istContinentRow)
            Rows.Remove(row)
        End Sub
    End Class

    ''' <summary>
    ''' Typed row for istContinentDataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istContinentRow
        Inherits DataRow

        Private tableistContinent As istContinentDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Always succeeds, because only istContinentDataTable.NewRowFromBuilder constructs
            ' this row.
            tableistContinent = CType(Table, istContinentDataTable)
        End Sub

        Public Property cont_UniId() As Integer
            Get
                Return CInt(Me(tableistContinent.cont_UniIdColumn))
            End Get
            Set(ByVal value As Integer)
                Me(tableistContinent.cont_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull name makes CStr throw, and the getter rethrows it as StrongTypingException;
        ''' test Iscont_NameNull first.
        ''' </summary>
        Public Property cont_Name() As String
            Get
                Try
                    Return CStr(Me(tableistContinent.cont_NameColumn))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(tableistContinent.cont_NameColumn) = value
            End Set
        End Property

        Public Function Iscont_NameNull() As Boolean
            Return IsNull(tableistContinent.cont_NameColumn)
        End Function

        ''' <summary>
        ''' After this call, reading cont_Name throws until a name is set.
        ''' </summary>
        Public Sub Setcont_NameNull()
            Me(tableistContinent.cont_NameColumn) = System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Argument object for the typed continent row events, fixed at construction.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istContinentRowChangeEvent
        Inherits EventArgs

        Private eventRow As istContinentRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istContinentRow, ByVal action As DataRowAction)
            MyBase.New()
            eventRow = row
            eventAction = action
        End Sub

        Public ReadOnly Property Row() As istContinentRow
            Get
                Return eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Typed table with two columns, keyed by the auto-increment curr_UniId; it follows the same
    ''' pattern as the other two tables.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCurrencyDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Raised from the On* overrides below, each after the matching base event.
        ''' </summary>
        Public Event istCurrencyRowChanged As istCurrencyRowChangeEventHandler

        Public Event istCurrencyRowDeleted As istCurrencyRowChangeEventHandler

        Public Event istCurrencyRowChanging As istCurrencyRowChangeEventHandler

        Public Event istCurrencyRowDeleting As istCurrencyRowChangeEventHandler

        Private columncurr_UniId As DataColumn

        Private columncurr_LongName As DataColumn

        ''' <summary>
        ''' InitVars and the deserialization paths look the table up by the name istCurrency.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istCurrency")
            InitClass()
        End Sub

        ''' <summary>
        ''' Copies table-level settings only; columns arrive later from InitClass or from Merge.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Prefix = table.Prefix
            MinimumCapacity = table.MinimumCapacity
            DisplayExpression = table.DisplayExpression
        End Sub

        <ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Friend ReadOnly Property curr_UniIdColumn() As DataColumn
            Get
                Return columncurr_UniId
            End Get
        End Property

        Friend ReadOnly Property curr_LongNameColumn() As DataColumn
            Get
                Return columncurr_LongName
            End Get
        End Property

        ''' <summary>
        ''' An index outside 0 to Count-1 throws from the Rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCurrencyRow
            Get
                Return CType(Rows(index), istCurrencyRow)
            End Get
        End Property

        Public Overloads Sub AddistCurrencyRow(ByVal row As istCurrencyRow)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The ItemArray {Nothing, curr_LongName} leaves curr_UniId to auto-increment, in the
        ''' column order set in InitClass.
        ''' </summary>
        Public Overloads Function AddistCurrencyRow(ByVal curr_LongName As String) As istCurrencyRow
            Dim rowistCurrencyRow As istCurrencyRow = CType(NewRow, istCurrencyRow)
            rowistCurrencyRow.ItemArray = New Object() {Nothing, curr_LongName}
            Rows.Add(rowistCurrencyRow)
            Return rowistCurrencyRow
        End Function

        ''' <summary>
        ''' Returns Nothing when no row has that key; the lookup needs the primary key from
        ''' InitClass.
        ''' </summary>
        Public Function FindBycurr_UniId(ByVal curr_UniId As Integer) As istCurrencyRow
            Return CType(Rows.Find(New Object() {curr_UniId}), istCurrencyRow)
        End Function

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Rebinds the clone's column fields to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istCurrencyDataTable = CType(MyBase.Clone, istCurrencyDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istCurrencyDataTable()
        End Function

        ''' <summary>
        ''' A missing column name leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            columncurr_UniId = Columns("curr_UniId")
            columncurr_LongName = Columns("curr_LongName")
        End Sub

        Private Sub InitClass()
            columncurr_UniId = New DataColumn("curr_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Columns.Add(columncurr_UniId)
            columncurr_LongName = New DataColumn("curr_LongName", GetType(String), Nothing, System.Data.MappingType.Element)
            Columns.Add(columncurr_LongName)
            ' The True argument makes curr_UniId the primary key, which FindBycurr_UniId needs.
            Constraints.Add(New UniqueConstraint("CountryDSKey2", New DataColumn() {columncurr_UniId}, True))
            columncurr_UniId.AutoIncrement = True
            columncurr_UniId.AllowDBNull = False
            columncurr_UniId.ReadOnly = True
            columncurr_UniId.Unique = True
        End Sub

        Public Function NewistCurrencyRow() As istCurrencyRow
            Return CType(NewRow, istCurrencyRow)
        End Function

        ''' <summary>
        ''' Makes every NewRow on this table an istCurrencyRow, which the casts in this class rely
        ''' on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istCurrencyRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istCurrencyRow)
        End Function

        ''' <summary>
        ''' The plain base event fires first, then the typed one.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCurrencyRowChanged(Me, New istCurrencyRowChangeEvent(CType(e.Row, istCurrencyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCurrencyRowChanging(Me, New istCurrencyRowChangeEvent(CType(e.Row, istCurrencyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCurrencyRowDeleted(Me, New istCurrencyRowChangeEvent(CType(e.Row, istCurrencyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCurrencyRowDeleting(Me, New istCurrencyRowChangeEvent(CType(e.Row, istCurrencyRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, leaving no pending delete.
        ''' </summary>
        Public Sub RemoveistCurrencyRow(ByVal row As istCurrencyRow)
            Rows.Remove(row)
        End Sub
    End Class

    ''' <summary>
    ''' Typed row for istCurrencyDataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCurrencyRow
        Inherits DataRow

        Private tableistCurrency As istCurrencyDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Always succeeds, because only istCurrencyDataTable.NewRowFromBuilder constructs this
            ' row.
            tableistCurrency = CType(Table, istCurrencyDataTable)
        End Sub

        Public Property curr_UniId() As Integer
            Get
                Return CInt(Me(tableistCurrency.curr_UniIdColumn))
            End Get
            Set(ByVal value As Integer)
                Me(tableistCurrency.curr_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull name is rethrown as StrongTypingException; test Iscurr_LongNameNull first.
        ''' </summary>
        Public Property curr_LongName() As String
            Get
                Try
                    Return CStr(Me(tableistCurrency.curr_LongNameColumn))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(tableistCurrency.curr_LongNameColumn) = value
            End Set
        End Property

        Public Function Iscurr_LongNameNull() As Boolean
            Return IsNull(tableistCurrency.curr_LongNameColumn)
        End Function

        ''' <summary>
        ''' After this call, reading curr_LongName throws until a value is set.
        ''' </summary>
        Public Sub Setcurr_LongNameNull()
            Me(tableistCurrency.curr_LongNameColumn) = System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Argument object for the typed currency row events, holding the row and action fixed at
    ''' construction.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCurrencyRowChangeEvent
        Inherits EventArgs

        Private eventRow As istCurrencyRow

        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istCurrencyRow, ByVal action As DataRowAction)
            MyBase.New()
            eventRow = row
            eventAction = action
        End Sub

        Public ReadOnly Property Row() As istCurrencyRow
            Get
                Return eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return eventAction
            End Get
        End Property
    End Class
End Class
