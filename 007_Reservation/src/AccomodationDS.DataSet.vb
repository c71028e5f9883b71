Partial Public Class AccomodationDS
    ''' <summary>
    ''' Each table field caches the typed table that InitClass creates and adds to Tables, and the
    ''' public properties hand these fields out. The fields are copies of what Tables holds under
    ''' each name, so whenever Tables changes (a clone, a removal) InitVars must re-read them;
    ''' otherwise a property would keep returning a table that no longer belongs to this DataSet.
    ''' </summary>
    Private tableistAccomAttribute As istAccomAttributeDataTable
    Private tableistAccomAttributeType As istAccomAttributeTypeDataTable
    Private tableistAccomCategory As istAccomCategoryDataTable
    Private tableistAccomRoomType As istAccomRoomTypeDataTable
    Private tableistAccomType As istAccomTypeDataTable
    ''' <summary>
    ''' The accommodation table's InitClass puts a primary key on accom_UniId and gives most columns
    ''' default values; its FindByaccom_UniId lookup relies on that key.
    ''' </summary>
    Private tableistAccomodation As istAccomodationDataTable
    Private tableistAccomodationPicture As istAccomodationPictureDataTable
    ''' <summary>
    ''' City, region and country rows carry the ids of larger areas as plain Integer columns (city:
    ''' region_UniId, country_UniId and cont_UniId; region: country_UniId and cont_UniId; country:
    ''' cont_UniId). The continent table has only an id and a name.
    ''' </summary>
    Private tableistCity As istCityDataTable
    Private tableistContinent As istContinentDataTable
    Private tableistCountry As istCountryDataTable
    Private tableistRegion As istRegionDataTable
    Private tableistRoomType As istRoomTypeDataTable

    ''' <summary>
    ''' InitClass builds the whole schema before any caller can touch it, creating and adding all
    ''' twelve tables. Only afterwards are the schema-change handlers attached, so the twelve
    ''' Tables.Add calls made during construction never reach SchemaChanged. Even if they did,
    ''' SchemaChanged ignores every action except removals.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.InitClass
        ' One delegate serves both collections. CollectionChangeEventHandler is the event type of
        ' both DataTableCollection.CollectionChanged and DataRelationCollection.CollectionChanged,
        ' so the same SchemaChanged method reacts to the removal of a table or of a relation.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        ' A removed relation also re-runs InitVars. That is harmless when no table changed,
        ' because InitVars only re-reads the same tables by name.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' BrowsableAttribute(false) hides the table from design-time property grids.
    ''' DesignerSerializationVisibility.Content tells the designer to serialize the table's contents
    ''' rather than the property reference. The same pair of attributes sits on each of the twelve
    ''' table properties.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAccomAttribute() As istAccomAttributeDataTable
        Get
            ' Returns the cached field rather than looking the name up in Tables, so the result is
            ' only as current as the last InitClass or InitVars. After a table of this name is
            ' removed and InitVars has run, this property returns Nothing.
            Return Me.tableistAccomAttribute
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAccomAttributeType() As istAccomAttributeTypeDataTable
        Get
            Return Me.tableistAccomAttributeType
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAccomCategory() As istAccomCategoryDataTable
        Get
            Return Me.tableistAccomCategory
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAccomRoomType() As istAccomRoomTypeDataTable
        Get
            ' The typed room-type link table offers FindByaccomroomtype_UniId, which can only work
            ' while that table has a primary key on accomroomtype_UniId.
            Return Me.tableistAccomRoomType
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAccomType() As istAccomTypeDataTable
        Get
            Return Me.tableistAccomType
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAccomodation() As istAccomodationDataTable
        Get
            ' Accommodation rows have a primary key (accom_UniId), so this table supports
            ' FindByaccom_UniId. A lookup for an id that is not present returns Nothing instead of
            ' throwing.
            Return Me.tableistAccomodation
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAccomodationPicture() As istAccomodationPictureDataTable
        Get
            Return Me.tableistAccomodationPicture
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCity() As istCityDataTable
        Get
            Return Me.tableistCity
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istContinent() As istContinentDataTable
        Get
            Return Me.tableistContinent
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
    Public ReadOnly Property istRoomType() As istRoomTypeDataTable
        Get
            Return Me.tableistRoomType
        End Get
    End Property

    ''' <summary>
    ''' Overrides DataSet.Clone so that the copy stays typed. The base method builds a copy with
    ''' this set's structure but without rows and returns it as a plain DataSet, which is then cast
    ''' back to AccomodationDS.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone creates its copy from the runtime type of this instance, which is why the
        ' cast to AccomodationDS holds.
        Dim cln As AccomodationDS = CType(MyBase.Clone,AccomodationDS)
        ' Re-binds the clone's cached fields by name, so each typed property on the clone returns
        ' the table its own Tables collection holds under that name.
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Re-reads every cached table field from Tables by name, then lets each table that was found
    ''' re-read its own column fields. It runs after Clone and from SchemaChanged when a table or
    ''' relation is removed. A name missing from Tables leaves Nothing in that field and skips the
    ''' table-level InitVars, so after a removal the matching property returns Nothing instead of a
    ''' detached table.
    ''' </summary>
    Friend Sub InitVars()
        ' The string must match the name the table passes to its base constructor. Tables(name)
        ' returns Nothing for an unknown name and CType of Nothing stays Nothing, so a mismatch
        ' leaves the field empty without an error. A plain DataTable stored under this name would
        ' instead make the CType throw InvalidCastException.
        Me.tableistAccomAttribute = CType(Me.Tables("istAccomAttribute"),istAccomAttributeDataTable)
        ' Only a table that is actually present re-binds its columns. The check keeps a removed
        ' table from causing a NullReferenceException here.
        If (Not (Me.tableistAccomAttribute) Is Nothing) Then
            Me.tableistAccomAttribute.InitVars
        End If
        Me.tableistAccomAttributeType = CType(Me.Tables("istAccomAttributeType"),istAccomAttributeTypeDataTable)
        If (Not (Me.tableistAccomAttributeType) Is Nothing) Then
            Me.tableistAccomAttributeType.InitVars
        End If
        Me.tableistAccomCategory = CType(Me.Tables("istAccomCategory"),istAccomCategoryDataTable)
        If (Not (Me.tableistAccomCategory) Is Nothing) Then
            Me.tableistAccomCategory.InitVars
        End If
        Me.tableistAccomRoomType = CType(Me.Tables("istAccomRoomType"),istAccomRoomTypeDataTable)
        If (Not (Me.tableistAccomRoomType) Is Nothing) Then
            Me.tableistAccomRoomType.InitVars
        End If
        Me.tableistAccomType = CType(Me.Tables("istAccomType"),istAccomTypeDataTable)
        If (Not (Me.tableistAccomType) Is Nothing) Then
            Me.tableistAccomType.InitVars
        End If
        Me.tableistAccomodation = CType(Me.Tables("istAccomodation"),istAccomodationDataTable)
        If (Not (Me.tableistAccomodation) Is Nothing) Then
            Me.tableistAccomodation.InitVars
        End If
        Me.tableistAccomodationPicture = CType(Me.Tables("istAccomodationPicture"),istAccomodationPictureDataTable)
        If (Not (Me.tableistAccomodationPicture) Is Nothing) Then
            Me.tableistAccomodationPicture.InitVars
        End If
        Me.tableistCity = CType(Me.Tables("istCity"),istCityDataTable)
        If (Not (Me.tableistCity) Is Nothing) Then
            Me.tableistCity.InitVars
        End If
        Me.tableistContinent = CType(Me.Tables("istContinent"),istContinentDataTable)
        If (Not (Me.tableistContinent) Is Nothing) Then
            Me.tableistContinent.InitVars
        End If
        Me.tableistCountry = CType(Me.Tables("istCountry"),istCountryDataTable)
        If (Not (Me.tableistCountry) Is Nothing) Then
            Me.tableistCountry.InitVars
        End If
        Me.tableistRegion = CType(Me.Tables("istRegion"),istRegionDataTable)
        If (Not (Me.tableistRegion) Is Nothing) Then
            Me.tableistRegion.InitVars
        End If
        Me.tableistRoomType = CType(Me.Tables("istRoomType"),istRoomTypeDataTable)
        If (Not (Me.tableistRoomType) Is Nothing) Then
            Me.tableistRoomType.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet-wide options first, then creates one typed table per property and adds each
    ''' to Tables. The order of the Add calls fixes each table's index, so istAccomAttribute ends up
    ''' as Tables(0) and istRoomType as Tables(11).
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName is the root element name used when the set is written to or read from XML.
        Me.DataSetName = "AccomodationDS"
        Me.Prefix = ""
        ' Namespace applies to the XML this set reads and writes. The table copy constructors
        ' compare their table's Namespace with this value and copy it only when it differs.
        Me.Namespace = "http://www.tempuri.org/AccomodationDS.xsd"
        ' hu-HU becomes the Locale of every table that does not set its own. String comparisons in
        ' Select, sorting, Find and unique checks therefore follow that culture's rules.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With CaseSensitive false, string comparisons in the set ignore case. A Select on
        ' accom_Name = 'abc' also matches 'ABC', and a unique constraint on a string column would
        ' treat the two values as equal.
        Me.CaseSensitive = false
        ' With EnforceConstraints true, a row that breaks a constraint raises a
        ' ConstraintException when it is added or changed. An example is a second istAccomodation
        ' row carrying an accom_UniId that already exists.
        Me.EnforceConstraints = true
        ' The parameterless table constructors shown here run their table's InitClass, so each
        ' table arrives with its columns already created. Tables.Add then attaches the table to
        ' this DataSet. A second table with the same name would make Tables.Add throw
        ' DuplicateNameException.
        Me.tableistAccomAttribute = New istAccomAttributeDataTable
        Me.Tables.Add(Me.tableistAccomAttribute)
        Me.tableistAccomAttributeType = New istAccomAttributeTypeDataTable
        Me.Tables.Add(Me.tableistAccomAttributeType)
        Me.tableistAccomCategory = New istAccomCategoryDataTable
        Me.Tables.Add(Me.tableistAccomCategory)
        Me.tableistAccomRoomType = New istAccomRoomTypeDataTable
        Me.Tables.Add(Me.tableistAccomRoomType)
        Me.tableistAccomType = New istAccomTypeDataTable
        Me.Tables.Add(Me.tableistAccomType)
        ' The accommodation table's unique constraint is created inside its own InitClass before
        ' the table joins the set. Because EnforceConstraints is already true, the constraint is
        ' checked from the first row on.
        Me.tableistAccomodation = New istAccomodationDataTable
        Me.Tables.Add(Me.tableistAccomodation)
        Me.tableistAccomodationPicture = New istAccomodationPictureDataTable
        Me.Tables.Add(Me.tableistAccomodationPicture)
        Me.tableistCity = New istCityDataTable
        Me.Tables.Add(Me.tableistCity)
        Me.tableistContinent = New istContinentDataTable
        Me.Tables.Add(Me.tableistContinent)
        Me.tableistCountry = New istCountryDataTable
        Me.Tables.Add(Me.tableistCountry)
        Me.tableistRegion = New istRegionDataTable
        Me.Tables.Add(Me.tableistRegion)
        Me.tableistRoomType = New istRoomTypeDataTable
        Me.Tables.Add(Me.tableistRoomType)
    End Sub

    ''' <summary>
    ''' Keeps the cached table fields in step with Tables. Only removals matter: an added table is
    ''' not bound to any typed property, while a removed one must stop being returned, and InitVars
    ''' achieves that by re-reading every field by name.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Add and Refresh actions fall through and leave the fields as they are.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    Partial Public Class istAccomAttributeDataTable
        Implements Global.System.Collections.IEnumerable
        ''' <summary>
        ''' The column fields are bound in two ways. InitClass creates them for a brand-new table,
        ''' and InitVars re-reads them by name from Columns after a clone. The Friend ...Column
        ''' properties return these fields, and the row class reads every value through them.
        ''' </summary>
        Private columnaccomattr_ts As Global.System.Data.DataColumn
        ''' <summary>
        ''' Used by the DataSet's InitClass and by CreateInstance. The name passed to the base must
        ''' stay "istAccomAttribute", because AccomodationDS.InitVars finds the table under that
        ''' name.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istAccomAttribute")
            Me.InitClass
        End Sub
        ''' <summary>
        ''' Copy constructor that takes over table-level settings but no columns and no rows.
        ''' InitClass is not called, so the column fields stay Nothing until InitVars binds them.
        ''' The source table must belong to a DataSet, since table.DataSet is read without a check.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. A value the source merely inherits is not pinned, so the new
            ' table keeps following the set it is added to.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name through ToString. A table at "hu-HU" inside a set at
            ' "hu-HU" counts as equal, and its locale is not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression have no DataSet-level counterpart to
            ' compare against, so they are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked Deleted, which stay in the
                ' collection until AcceptChanges. Browsable(false) keeps the count out of property
                ' grids.
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' The Friend column accessors let the row class address a column by its DataColumn object
        ''' instead of a name string, so no name lookup happens on each value access.
        ''' </summary>
        Friend ReadOnly Property accomattr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomattr_UniId
            End Get
        End Property
        Friend ReadOnly Property accomattr_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomattr_SysActive
            End Get
        End Property
        Friend ReadOnly Property accomattr_accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomattr_accom_UniId
            End Get
        End Property
        Friend ReadOnly Property accomattr_accomattype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomattr_accomattype_UniId
            End Get
        End Property
        Friend ReadOnly Property accomattr_tsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomattr_ts
            End Get
        End Property
        ''' <summary>
        ''' accomattype_Name is a String column held in the attribute row itself, next to the
        ''' accomattr_accomattype_UniId id. InitClass ties it to no other table.
        ''' </summary>
        Friend ReadOnly Property accomattype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomattype_Name
            End Get
        End Property
        ''' <summary>
        ''' Default indexer: table(i) returns the row at position i, cast to the typed row. The
        ''' index must be between 0 and Count - 1, otherwise Rows(i) throws. Rows also holds Deleted
        ''' rows, and reading fields of such a row throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAccomAttributeRow
            Get
                Return CType(Me.Rows(index),istAccomAttributeRow)
            End Get
        End Property
        ''' <summary>
        ''' Typed events carry an istAccomAttributeRowChangeEvent, so handlers get the row already
        ''' cast. They are raised from the OnRow... overrides below, after the base DataTable
        ''' events.
        ''' </summary>
        Public Event istAccomAttributeRowDeleted As istAccomAttributeRowChangeEventHandler
        Public Event istAccomAttributeRowChanging As istAccomAttributeRowChangeEventHandler
        ''' <summary>
        ''' Adds a row obtained from NewistAccomAttributeRow. Rows.Add throws if the row already
        ''' belongs to a table, and with EnforceConstraints on for the set it also runs the
        ''' constraint checks.
        ''' </summary>
        Public Overloads Sub AddistAccomAttributeRow(ByVal row As istAccomAttributeRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Lets For Each iterate the table directly. The items come straight from Rows as DataRow
        ''' objects, so each needs a cast to istAccomAttributeRow, and Deleted rows are included.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' Typed clone. The base Clone copies structure but no rows and builds the copy through
        ''' CreateInstance. InitVars then points the copy's column fields at the copy's own columns
        ''' instead of this table's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAccomAttributeDataTable = CType(MyBase.Clone,istAccomAttributeDataTable)
            cln.InitVars
            Return cln
        End Function
        ''' <summary>
        ''' DataTable.Clone and other base operations call this to get a new table of the same
        ''' class, so a copy stays an istAccomAttributeDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAccomAttributeDataTable
        End Function
        ''' <summary>
        ''' Looks each column up by name. A name missing from Columns leaves its field Nothing, and
        ''' the matching row property then fails on its first access.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnaccomattr_UniId = MyBase.Columns("accomattr_UniId")
            Me.columnaccomattr_SysActive = MyBase.Columns("accomattr_SysActive")
            Me.columnaccomattr_accom_UniId = MyBase.Columns("accomattr_accom_UniId")
            Me.columnaccomattr_accomattype_UniId = MyBase.Columns("accomattr_accomattype_UniId")
            Me.columnaccomattr_ts = MyBase.Columns("accomattr_ts")
            Me.columnaccomattype_Name = MyBase.Columns("accomattype_Name")
        End Sub
        ''' <summary>
        ''' Creates the six columns in a fixed order, so index 0 is accomattr_UniId and index 5 is
        ''' accomattype_Name. MappingType.Element writes each column as a child element in XML. No
        ''' key, constraint or default is set, so every column of a new row starts as DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnaccomattr_UniId = New Global.System.Data.DataColumn("accomattr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomattr_UniId)
            Me.columnaccomattr_SysActive = New Global.System.Data.DataColumn("accomattr_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomattr_SysActive)
            Me.columnaccomattr_accom_UniId = New Global.System.Data.DataColumn("accomattr_accom_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomattr_accom_UniId)
            Me.columnaccomattr_accomattype_UniId = New Global.System.Data.DataColumn("accomattr_accomattype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomattr_accomattype_UniId)
            ' accomattr_ts holds a Byte() value. Like the other columns here it starts as DBNull,
            ' and its getter throws until a value is stored.
            Me.columnaccomattr_ts = New Global.System.Data.DataColumn("accomattr_ts", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomattr_ts)
            Me.columnaccomattype_Name = New Global.System.Data.DataColumn("accomattype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomattype_Name)
        End Sub
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the returned object is already an
        ''' istAccomAttributeRow with this table's columns. It stays detached until
        ''' AddistAccomAttributeRow is called.
        ''' </summary>
        Public Function NewistAccomAttributeRow() As istAccomAttributeRow
            Return CType(Me.NewRow,istAccomAttributeRow)
        End Function
        ''' <summary>
        ''' DataTable creates every row through this hook. Returning the typed row here is what lets
        ''' the CType in NewistAccomAttributeRow and in the indexer succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAccomAttributeRow(builder)
        End Function
        ''' <summary>
        ''' Tells the base class which row type to use when it allocates arrays of this table's
        ''' rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAccomAttributeRow)
        End Function
        ''' <summary>
        ''' Calls the base method first, so subscribers of the plain RowChanged event hear about the
        ''' change before the typed istAccomAttributeRowChanged event fires.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' istAccomAttributeRowChangedEvent is the hidden delegate field Visual Basic generates
            ' for that event. Testing it for Nothing skips building the event arguments when no
            ' handler is attached.
            If (Not (Me.istAccomAttributeRowChangedEvent) Is Nothing) Then
                RaiseEvent istAccomAttributeRowChanged(Me, New istAccomAttributeRowChangeEvent(CType(e.Row,istAccomAttributeRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Typed counterpart of RowChanging. e.Action reports the kind of change, such as Add or
        ''' Change, and is passed on unchanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istAccomAttributeRowChangingEvent) Is Nothing) Then
                RaiseEvent istAccomAttributeRowChanging(Me, New istAccomAttributeRowChangeEvent(CType(e.Row,istAccomAttributeRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' After a delete the row is in the Deleted state. Typed handlers still receive the row
        ''' object, but reading its current values throws DeletedRowInaccessibleException.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istAccomAttributeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istAccomAttributeRowDeleted(Me, New istAccomAttributeRowChangeEvent(CType(e.Row,istAccomAttributeRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Deleting fires while the row's values are still readable, before the row is marked
        ''' Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istAccomAttributeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istAccomAttributeRowDeleting(Me, New istAccomAttributeRowChangeEvent(CType(e.Row,istAccomAttributeRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, unlike DataRow.Delete, which
        ''' only marks it. A removed row is therefore not sent as a deletion by a later DataAdapter
        ''' update.
        ''' </summary>
        Public Sub RemoveistAccomAttributeRow(ByVal row As istAccomAttributeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomAttributeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed parent table, set once in the constructor. Every property reads its column
        ''' through this field instead of casting Me.Table on each access.
        ''' </summary>
        Private tableistAccomAttribute As istAccomAttributeDataTable
        
        ''' <summary>
        ''' Only the table's NewRowFromBuilder creates rows, passing in the builder that the base
        ''' DataRow constructor needs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor has already set Me.Table by this point, so the cast yields this
            ' row's istAccomAttributeDataTable.
            Me.tableistAccomAttribute = CType(Me.Table,istAccomAttributeDataTable)
        End Sub
        
        ''' <summary>
        ''' Typed view of accomattr_UniId. A DBNull value makes CType throw InvalidCastException,
        ''' which the getter re-throws as StrongTypingException with the original as its inner
        ''' exception. Check Isaccomattr_UniIdNull first when the column may be empty.
        ''' </summary>
        Public Property accomattr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomAttribute.accomattr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the DataRow indexer converts the value to the column's type. For
                ' a row already in the table, the write also raises the RowChanging and RowChanged
                ' events and, through the overrides above, their typed counterparts.
                Me(Me.tableistAccomAttribute.accomattr_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This table sets no defaults, so a newly created row holds DBNull here, and the getter
        ''' throws until accomattr_SysActive has been assigned.
        ''' </summary>
        Public Property accomattr_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistAccomAttribute.accomattr_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomAttribute.accomattr_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property accomattr_accom_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomAttribute.accomattr_accom_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomAttribute.accomattr_accom_UniIdColumn) = value
            End Set
        End Property
        
        Public Property accomattr_accomattype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomAttribute.accomattr_accomattype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomAttribute.accomattr_accomattype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same DBNull rule as the other getters. A row filled without this column
        ''' throws on read, so test Isaccomattr_tsNull first.
        ''' </summary>
        Public Property accomattr_ts() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableistAccomAttribute.accomattr_tsColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomAttribute.accomattr_tsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the name stored in this row; it is not looked up from the attribute type table.
        ''' </summary>
        Public Property accomattype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistAccomAttribute.accomattype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomAttribute.accomattype_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull tests the current value of the column. The row class has one IsXNull/SetXNull
        ''' pair for each of its six columns.
        ''' </summary>
        Public Function Isaccomattr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomAttribute.accomattr_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull back into the column. Afterwards the accomattr_UniId getter throws
        ''' StrongTypingException until a value is assigned again.
        ''' </summary>
        Public Sub Setaccomattr_UniIdNull()
            Me(Me.tableistAccomAttribute.accomattr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomattr_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistAccomAttribute.accomattr_SysActiveColumn)
        End Function
        
        Public Sub Setaccomattr_SysActiveNull()
            Me(Me.tableistAccomAttribute.accomattr_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomattr_accom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomAttribute.accomattr_accom_UniIdColumn)
        End Function
        
        Public Sub Setaccomattr_accom_UniIdNull()
            Me(Me.tableistAccomAttribute.accomattr_accom_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomattr_accomattype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomAttribute.accomattr_accomattype_UniIdColumn)
        End Function
        
        Public Sub Setaccomattr_accomattype_UniIdNull()
            Me(Me.tableistAccomAttribute.accomattr_accomattype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomattr_tsNull() As Boolean
            Return Me.IsNull(Me.tableistAccomAttribute.accomattr_tsColumn)
        End Function
        
        Public Sub Setaccomattr_tsNull()
            Me(Me.tableistAccomAttribute.accomattr_tsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomattype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistAccomAttribute.accomattype_NameColumn)
        End Function
        
        Public Sub Setaccomattype_NameNull()
            Me(Me.tableistAccomAttribute.accomattype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
        '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomAttributeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Event argument classes carry the row already cast to its typed class, together with the
        ''' DataRowAction that the base event reported.
        ''' </summary>
        Private eventRow As istAccomAttributeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Only the table's OnRow... overrides build these objects. The row and the action are
        ''' fixed for the object's whole lifetime.
        ''' </summary>
        Public Sub New(ByVal row As istAccomAttributeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istAccomAttributeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        ''' <summary>
        ''' Handler signature for the four typed row events of the attribute table. e.Row is the
        ''' affected row and e.Action the kind of change.
        ''' </summary>
        Public Delegate Sub istAccomAttributeRowChangeEventHandler(ByVal sender As Object, ByVal e As istAccomAttributeRowChangeEvent)

    Partial Public Class istAccomAttributeTypeDataTable
        Implements Global.System.Collections.IEnumerable
    End Class

    Partial Public Class istAccomAttributeTypeRow
    End Class

    ''' <summary>
    ''' Handler signature for the attribute type table's typed row events, with the same sender and
    ''' e shape as the other tables' handlers.
    ''' </summary>
    Public Delegate Sub istAccomAttributeTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As istAccomAttributeTypeRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomCategoryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' acccat_UniId and acccat_Name are the category table's only columns. InitClass sets no
        ''' key or default on them, so the class offers no FindBy lookup and both values start as
        ''' DBNull in a new row.
        ''' </summary>
        Private columnacccat_UniId As Global.System.Data.DataColumn
        
        Private columnacccat_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name "istAccomCategory" is the key AccomodationDS.InitVars uses to find this table
        ''' again, so it must not change on its own.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istAccomCategory")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies only the table settings that differ from the source's DataSet, plus Prefix,
        ''' MinimumCapacity and DisplayExpression. It creates no columns, and it requires the source
        ''' table to be inside a DataSet.
        ''' </summary>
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
        
        ''' <summary>
        ''' Equals Rows.Count, so rows marked Deleted but not yet accepted are counted too.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property acccat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacccat_UniId
            End Get
        End Property
        
        Friend ReadOnly Property acccat_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacccat_Name
            End Get
        End Property
        
        ''' <summary>
        ''' Position-based access. With no primary key on this table, looking up a category by id
        ''' means scanning the rows or using Select.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAccomCategoryRow
            Get
                Return CType(Me.Rows(index),istAccomCategoryRow)
            End Get
        End Property
        
        ''' <summary>
        ''' All four typed events are raised from the OnRow... overrides below, after the matching
        ''' base DataTable event and only when a handler is attached.
        ''' </summary>
        Public Event istAccomCategoryRowDeleting As istAccomCategoryRowChangeEventHandler
        
        Public Event istAccomCategoryRowDeleted As istAccomCategoryRowChangeEventHandler
        
        Public Event istAccomCategoryRowChanging As istAccomCategoryRowChangeEventHandler
        
        Public Event istAccomCategoryRowChanged As istAccomCategoryRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add stamps the row as Added. It fails if the row was created by another table or
        ''' has already been added.
        ''' </summary>
        Public Overloads Sub AddistAccomCategoryRow(ByVal row As istAccomCategoryRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The copy gets the structure but no rows. InitVars must run on the copy, or its column
        ''' fields would be Nothing and every row property on it would fail.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAccomCategoryDataTable = CType(MyBase.Clone,istAccomCategoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a fresh table of this exact class, for
        ''' example while cloning.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAccomCategoryDataTable
        End Function
        
        ''' <summary>
        ''' Re-binds the two column fields by name. This has to follow anything that replaces the
        ''' Columns contents, such as a clone.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnacccat_UniId = MyBase.Columns("acccat_UniId")
            Me.columnacccat_Name = MyBase.Columns("acccat_Name")
        End Sub
        
        ''' <summary>
        ''' acccat_UniId becomes column 0 and acccat_Name column 1. Both are XML elements without
        ''' defaults or constraints.
        ''' </summary>
        Private Sub InitClass()
            Me.columnacccat_UniId = New Global.System.Data.DataColumn("acccat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacccat_UniId)
            Me.columnacccat_Name = New Global.System.Data.DataColumn("acccat_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacccat_Name)
        End Sub
        
        ''' <summary>
        ''' The returned row is detached; nothing is stored until AddistAccomCategoryRow adds it.
        ''' </summary>
        Public Function NewistAccomCategoryRow() As istAccomCategoryRow
            Return CType(Me.NewRow,istAccomCategoryRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAccomCategoryRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAccomCategoryRow)
        End Function
        
        ''' <summary>
        ''' The plain RowChanged subscribers run first, then the typed istAccomCategoryRowChanged
        ''' handlers with the row already cast.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istAccomCategoryRowChangedEvent) Is Nothing) Then
                RaiseEvent istAccomCategoryRowChanged(Me, New istAccomCategoryRowChangeEvent(CType(e.Row,istAccomCategoryRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istAccomCategoryRowChangingEvent) Is Nothing) Then
                RaiseEvent istAccomCategoryRowChanging(Me, New istAccomCategoryRowChangeEvent(CType(e.Row,istAccomCategoryRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istAccomCategoryRowDeletedEvent) Is Nothing) Then
                RaiseEvent istAccomCategoryRowDeleted(Me, New istAccomCategoryRowChangeEvent(CType(e.Row,istAccomCategoryRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istAccomCategoryRowDeletingEvent) Is Nothing) Then
                RaiseEvent istAccomCategoryRowDeleting(Me, New istAccomCategoryRowChangeEvent(CType(e.Row,istAccomCategoryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted, so no pending deletion remains
        ''' for it.
        ''' </summary>
        Public Sub RemoveistAccomCategoryRow(ByVal row As istAccomCategoryRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomCategoryRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the typed table cast once at construction, which all accessors of this row go
        ''' through.
        ''' </summary>
        Private tableistAccomCategory As istAccomCategoryDataTable
        
        ''' <summary>
        ''' Called from the table's NewRowFromBuilder whenever NewRow runs, including while rows are
        ''' loaded.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAccomCategory = CType(Me.Table,istAccomCategoryDataTable)
        End Sub
        
        ''' <summary>
        ''' A DBNull id surfaces as StrongTypingException. Call Isacccat_UniIdNull first to tell an
        ''' empty value from a real id.
        ''' </summary>
        Public Property acccat_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomCategory.acccat_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomCategory.acccat_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A category name assigned as Nothing is stored as DBNull by DataRow, so reading it back
        ''' also throws StrongTypingException.
        ''' </summary>
        Public Property acccat_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistAccomCategory.acccat_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomCategory.acccat_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True for a freshly created row, because the column has no default value.
        ''' </summary>
        Public Function Isacccat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomCategory.acccat_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Assigning Convert.DBNull is the only way these rows mark a column as empty; the typed
        ''' setters cannot do it, because their parameter is an Integer.
        ''' </summary>
        Public Sub Setacccat_UniIdNull()
            Me(Me.tableistAccomCategory.acccat_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isacccat_NameNull() As Boolean
            Return Me.IsNull(Me.tableistAccomCategory.acccat_NameColumn)
        End Function
        
        Public Sub Setacccat_NameNull()
            Me(Me.tableistAccomCategory.acccat_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomCategoryRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row reference kept here is the same object that lives in the table, so changes made
        ''' through e.Row affect the table directly.
        ''' </summary>
        Private eventRow As istAccomCategoryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built only in the table's four OnRow... overrides, from the base DataRowChangeEventArgs.
        ''' </summary>
        Public Sub New(ByVal row As istAccomCategoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istAccomCategoryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        ''' <summary>
        ''' Handler signature shared by the category table's four typed row events.
        ''' </summary>
        Public Delegate Sub istAccomCategoryRowChangeEventHandler(ByVal sender As Object, ByVal e As istAccomCategoryRowChangeEvent)

    Partial Public Class istAccomRoomTypeDataTable
        Implements Global.System.Collections.IEnumerable
        ''' <summary>
        ''' Passes "istAccomRoomType", the name AccomodationDS.InitVars uses to find this table, and
        ''' then runs InitClass to create the columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istAccomRoomType")
            Me.InitClass
        End Sub
        ''' <summary>
        ''' Copies table-level settings only. The source table must sit inside a DataSet, because
        ''' its DataSet's CaseSensitive, Locale and Namespace are read for the comparisons.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        ''' <summary>
        ''' Counts Deleted rows too, because it simply reports Rows.Count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Column accessors for ten columns. accomroomtype_Accom_UniId and
        ''' accomroomtype_RoomType_UniId hold the ids of an accommodation and a room type in the
        ''' same row, and roomtype_Name is stored beside them.
        ''' </summary>
        Friend ReadOnly Property accomroomtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_UniId
            End Get
        End Property
        Friend ReadOnly Property accomroomtype_Accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_Accom_UniId
            End Get
        End Property
        Friend ReadOnly Property accomroomtype_RoomType_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_RoomType_UniId
            End Get
        End Property
        ''' <summary>
        ''' Returns the field bound by the table's InitClass or InitVars; it stays Nothing if no
        ''' column of that name exists.
        ''' </summary>
        Friend ReadOnly Property accomroomtype_AttributeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_Attribute
            End Get
        End Property
        Friend ReadOnly Property roomtype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroomtype_Name
            End Get
        End Property
        Friend ReadOnly Property accomroomtype_BedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_Bed
            End Get
        End Property
        Friend ReadOnly Property accomroomtype_ExtraBedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_ExtraBed
            End Get
        End Property
        Friend ReadOnly Property accomroomtype_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_SysActive
            End Get
        End Property
        Friend ReadOnly Property accomroomtype_DateHandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_DateHandler
            End Get
        End Property
        Friend ReadOnly Property accomroomtype_ForeignAttributeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_ForeignAttribute
            End Get
        End Property
        ''' <summary>
        ''' Index-based access. For lookup by id, FindByaccomroomtype_UniId is the keyed
        ''' alternative.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAccomRoomTypeRow
            Get
                Return CType(Me.Rows(index),istAccomRoomTypeRow)
            End Get
        End Property
        ''' <summary>
        ''' Typed events for this table, raised with an istAccomRoomTypeRowChangeEvent carrying the
        ''' typed row and the action.
        ''' </summary>
        Public Event istAccomRoomTypeRowDeleting As istAccomRoomTypeRowChangeEventHandler
        Public Event istAccomRoomTypeRowDeleted As istAccomRoomTypeRowChangeEventHandler
        Public Event istAccomRoomTypeRowChanging As istAccomRoomTypeRowChangeEventHandler
        Public Event istAccomRoomTypeRowChanged As istAccomRoomTypeRowChangeEventHandler
        ''' <summary>
        ''' Adding a row whose accomroomtype_UniId is already used fails with a ConstraintException
        ''' once a primary key on that column is in force.
        ''' </summary>
        Public Overloads Sub AddistAccomRoomTypeRow(ByVal row As istAccomRoomTypeRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Looks a row up by key through Rows.Find, which searches the table's PrimaryKey. This
        ''' needs the primary key to be set on accomroomtype_UniId: with no primary key, Find throws
        ''' MissingPrimaryKeyException. A key with no matching row returns Nothing, and the CType
        ''' passes that through.
        ''' </summary>
        Public Function FindByaccomroomtype_UniId(ByVal accomroomtype_UniId As Integer) As istAccomRoomTypeRow
            ' The key is wrapped in a one-element Object array because Rows.Find takes one value
            ' per primary-key column.
            Return CType(Me.Rows.Find(New Object() {accomroomtype_UniId}),istAccomRoomTypeRow)
        End Function
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' The clone has no rows. InitVars binds the clone's column fields so that its typed rows
        ''' read the clone's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAccomRoomTypeDataTable = CType(MyBase.Clone,istAccomRoomTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        ''' <summary>
        ''' Lets DataTable.Clone produce an istAccomRoomTypeDataTable instead of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAccomRoomTypeDataTable
        End Function
    End Class

    Partial Public Class istAccomRoomTypeRow
    End Class

    ''' <summary>
    ''' Handler signature for the room-type link table's typed row events.
    ''' </summary>
    Public Delegate Sub istAccomRoomTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As istAccomRoomTypeRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' acctype_UniId and acctype_Name are the accommodation type table's two columns, in that
        ''' order. Neither has a default, key or constraint.
        ''' </summary>
        Private columnacctype_UniId As Global.System.Data.DataColumn
        
        Private columnacctype_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name "istAccomType" ties this table to the istAccomType property through
        ''' AccomodationDS.InitVars.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istAccomType")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Only CaseSensitive, Locale and Namespace values that differ from the source's DataSet
        ''' are taken over, so inherited settings keep following the owning set.
        ''' </summary>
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
        
        ''' <summary>
        ''' Includes rows in the Deleted state until the changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property acctype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacctype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property acctype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacctype_Name
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given position. The cast cannot fail for rows created through this
        ''' table, because NewRowFromBuilder always builds istAccomTypeRow objects.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAccomTypeRow
            Get
                Return CType(Me.Rows(index),istAccomTypeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events, each raised after the base event and only if something has subscribed.
        ''' </summary>
        Public Event istAccomTypeRowDeleting As istAccomTypeRowChangeEventHandler
        
        Public Event istAccomTypeRowDeleted As istAccomTypeRowChangeEventHandler
        
        Public Event istAccomTypeRowChanging As istAccomTypeRowChangeEventHandler
        
        Public Event istAccomTypeRowChanged As istAccomTypeRowChangeEventHandler
        
        ''' <summary>
        ''' Runs the DataRowCollection add, which throws when the row is already in a table.
        ''' </summary>
        Public Overloads Sub AddistAccomTypeRow(ByVal row As istAccomTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The structure is copied without data, and InitVars rebinds the two column fields on the
        ''' copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAccomTypeDataTable = CType(MyBase.Clone,istAccomTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAccomTypeDataTable
        End Function
        
        ''' <summary>
        ''' Called after cloning. A name no longer present leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnacctype_UniId = MyBase.Columns("acctype_UniId")
            Me.columnacctype_Name = MyBase.Columns("acctype_Name")
        End Sub
        
        ''' <summary>
        ''' Creates acctype_UniId at index 0 and acctype_Name at index 1, both written as XML
        ''' elements.
        ''' </summary>
        Private Sub InitClass()
            Me.columnacctype_UniId = New Global.System.Data.DataColumn("acctype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacctype_UniId)
            Me.columnacctype_Name = New Global.System.Data.DataColumn("acctype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacctype_Name)
        End Sub
        
        ''' <summary>
        ''' The new row holds DBNull in both columns until they are assigned, so reading
        ''' acctype_Name before that throws StrongTypingException.
        ''' </summary>
        Public Function NewistAccomTypeRow() As istAccomTypeRow
            Return CType(Me.NewRow,istAccomTypeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAccomTypeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAccomTypeRow)
        End Function
        
        ''' <summary>
        ''' The base RowChanged event goes first, then the typed event built from the same row and
        ''' action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istAccomTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent istAccomTypeRowChanged(Me, New istAccomTypeRowChangeEvent(CType(e.Row,istAccomTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istAccomTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent istAccomTypeRowChanging(Me, New istAccomTypeRowChangeEvent(CType(e.Row,istAccomTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istAccomTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istAccomTypeRowDeleted(Me, New istAccomTypeRowChangeEvent(CType(e.Row,istAccomTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istAccomTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istAccomTypeRowDeleting(Me, New istAccomTypeRowChangeEvent(CType(e.Row,istAccomTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row leaves the collection immediately instead of being kept as a pending deletion.
        ''' </summary>
        Public Sub RemoveistAccomTypeRow(ByVal row As istAccomTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomTypeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed parent table cached at construction for the two column accessors.
        ''' </summary>
        Private tableistAccomType As istAccomTypeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAccomType = CType(Me.Table,istAccomTypeDataTable)
        End Sub
        
        ''' <summary>
        ''' Rethrows the InvalidCastException caused by DBNull as StrongTypingException.
        ''' Isacctype_UniIdNull tests for this case without an exception.
        ''' </summary>
        Public Property acctype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomType.acctype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomType.acctype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the type name as a String; DBNull is handled the same way as in the id getter.
        ''' </summary>
        Public Property acctype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistAccomType.acctype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomType.acctype_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull checks the current version of the row's value.
        ''' </summary>
        Public Function Isacctype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomType.acctype_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull. A later read through acctype_UniId throws until a new id is assigned.
        ''' </summary>
        Public Sub Setacctype_UniIdNull()
            Me(Me.tableistAccomType.acctype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isacctype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistAccomType.acctype_NameColumn)
        End Function
        
        Public Sub Setacctype_NameNull()
            Me(Me.tableistAccomType.acctype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row stored here is typed, so handlers can read acctype_Name without casting.
        ''' </summary>
        Private eventRow As istAccomTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istAccomTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istAccomTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        ''' <summary>
        ''' Handler signature for the accommodation type table's typed row events.
        ''' </summary>
        Public Delegate Sub istAccomTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As istAccomTypeRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomodationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' accom_UniId is the key column. InitClass makes it auto-increment, non-null and unique,
        ''' and registers it as the primary key.
        ''' </summary>
        Private columnaccom_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' accom_SysActive is the one column besides accom_UniId that InitClass's default loop
        ''' skips. It therefore holds DBNull in a new row until it is set.
        ''' </summary>
        Private columnaccom_SysActive As Global.System.Data.DataColumn
        
        Private columnaccom_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' accom_accomcat_UniId, accom_accomtype_UniId and accom_city_UniId are Integer columns
        ''' whose values default to 0 in a new row.
        ''' </summary>
        Private columnaccom_accomcat_UniId As Global.System.Data.DataColumn
        
        Private columnaccom_accomtype_UniId As Global.System.Data.DataColumn
        
        Private columnaccom_city_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' accom_client_TechId is Integer and also defaults to 0.
        ''' </summary>
        Private columnaccom_client_TechId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' accom_Code, accom_Comment, accom_PostCode, accom_Address and accom_Phone are String
        ''' columns. The default loop gives each of them a default value, so they are not DBNull in
        ''' a new row.
        ''' </summary>
        Private columnaccom_Code As Global.System.Data.DataColumn
        
        Private columnaccom_Comment As Global.System.Data.DataColumn
        
        Private columnaccom_PostCode As Global.System.Data.DataColumn
        
        Private columnaccom_Address As Global.System.Data.DataColumn
        
        Private columnaccom_Phone As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' accom_DayGuarantee is Integer and starts at 0 in a new row.
        ''' </summary>
        Private columnaccom_DayGuarantee As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' accom_ts is a Byte() column. The default loop only handles Integer, String and Boolean,
        ''' so this column keeps DBNull as its initial value.
        ''' </summary>
        Private columnaccom_ts As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' client_Name is a String column of its own here, with the same default as the other
        ''' strings.
        ''' </summary>
        Private columnclient_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' accomcont_accomroomtype_UniId is Integer with a default of 0.
        ''' </summary>
        Private columnaccomcont_accomroomtype_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Runs InitClass, so the columns, the primary key and the defaults exist before the table
        ''' is added to the set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istAccomodation")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copy constructor. It creates no columns, no constraint and no defaults, so the key and
        ''' the default values come only from InitClass or from whatever schema is loaded into the
        ''' table later.
        ''' </summary>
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
        
        ''' <summary>
        ''' Counts Deleted rows as well, because it reports Rows.Count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Gives the row class direct access to the key column without a name lookup.
        ''' </summary>
        Friend ReadOnly Property accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_UniId
            End Get
        End Property
        
        Friend ReadOnly Property accom_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property accom_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_Name
            End Get
        End Property
        
        Friend ReadOnly Property accom_accomcat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_accomcat_UniId
            End Get
        End Property
        
        Friend ReadOnly Property accom_accomtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_accomtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property accom_city_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_city_UniId
            End Get
        End Property
        
        Friend ReadOnly Property accom_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_client_TechId
            End Get
        End Property
        
        Friend ReadOnly Property accom_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_Code
            End Get
        End Property
        
        Friend ReadOnly Property accom_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_Comment
            End Get
        End Property
        
        Friend ReadOnly Property accom_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_PostCode
            End Get
        End Property
        
        Friend ReadOnly Property accom_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_Address
            End Get
        End Property
        
        Friend ReadOnly Property accom_PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_Phone
            End Get
        End Property
        
        Friend ReadOnly Property accom_DayGuaranteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_DayGuarantee
            End Get
        End Property
        
        Friend ReadOnly Property accom_tsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_ts
            End Get
        End Property
        
        Friend ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property
        
        ''' <summary>
        ''' Accessor for the accomcont_accomroomtype_UniId column, bound in InitClass or InitVars.
        ''' </summary>
        Friend ReadOnly Property accomcont_accomroomtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_accomroomtype_UniId
            End Get
        End Property
        
        ''' <summary>
        ''' Position-based access. FindByaccom_UniId is the keyed alternative.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAccomodationRow
            Get
                Return CType(Me.Rows(index),istAccomodationRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised after the matching base events, only when handlers are
        ''' attached.
        ''' </summary>
        Public Event istAccomodationRowDeleting As istAccomodationRowChangeEventHandler
        
        Public Event istAccomodationRowDeleted As istAccomodationRowChangeEventHandler
        
        Public Event istAccomodationRowChanging As istAccomodationRowChangeEventHandler
        
        Public Event istAccomodationRowChanged As istAccomodationRowChangeEventHandler
        
        ''' <summary>
        ''' Adding a row whose accom_UniId already exists in the table throws ConstraintException,
        ''' because the key column is unique and the set enforces constraints.
        ''' </summary>
        Public Overloads Sub AddistAccomodationRow(ByVal row As istAccomodationRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Keyed lookup through the primary key set in InitClass. With rows whose ids are 0, 1 and
        ''' 2, FindByaccom_UniId(1) returns the second row and FindByaccom_UniId(5) returns Nothing.
        ''' </summary>
        Public Function FindByaccom_UniId(ByVal accom_UniId As Integer) As istAccomodationRow
            ' Rows.Find takes an Object array with one value per key column; here the key has a
            ' single column.
            Return CType(Me.Rows.Find(New Object() {accom_UniId}),istAccomodationRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the DataRow objects of Rows, Deleted ones included.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The copy keeps the columns and, through the base Clone, the constraints, but no rows.
        ''' InitVars then binds the sixteen column fields on the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAccomodationDataTable = CType(MyBase.Clone,istAccomodationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' DataTable.Clone calls this to get a new istAccomodationDataTable instead of a plain
        ''' table.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAccomodationDataTable
        End Function
        
        ''' <summary>
        ''' Re-reads all sixteen column fields by name after a clone. Any name missing from Columns
        ''' leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnaccom_UniId = MyBase.Columns("accom_UniId")
            Me.columnaccom_SysActive = MyBase.Columns("accom_SysActive")
            Me.columnaccom_Name = MyBase.Columns("accom_Name")
            Me.columnaccom_accomcat_UniId = MyBase.Columns("accom_accomcat_UniId")
            Me.columnaccom_accomtype_UniId = MyBase.Columns("accom_accomtype_UniId")
            Me.columnaccom_city_UniId = MyBase.Columns("accom_city_UniId")
            Me.columnaccom_client_TechId = MyBase.Columns("accom_client_TechId")
            Me.columnaccom_Code = MyBase.Columns("accom_Code")
            Me.columnaccom_Comment = MyBase.Columns("accom_Comment")
            Me.columnaccom_PostCode = MyBase.Columns("accom_PostCode")
            Me.columnaccom_Address = MyBase.Columns("accom_Address")
            Me.columnaccom_Phone = MyBase.Columns("accom_Phone")
            Me.columnaccom_DayGuarantee = MyBase.Columns("accom_DayGuarantee")
            Me.columnaccom_ts = MyBase.Columns("accom_ts")
            Me.columnclient_Name = MyBase.Columns("client_Name")
            Me.columnaccomcont_accomroomtype_UniId = MyBase.Columns("accomcont_accomroomtype_UniId")
        End Sub
        
        ''' <summary>
        ''' Builds the sixteen columns in order (accom_UniId at index 0 through
        ''' accomcont_accomroomtype_UniId at index 15). It then adds the key constraint, configures
        ''' the key column, and finally sets defaults on the remaining columns.
        ''' </summary>
        Private Sub InitClass()
            ' The key column is created first, so it is column 0 and is already there when the
            ' constraint below refers to it.
            Me.columnaccom_UniId = New Global.System.Data.DataColumn("accom_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_UniId)
            Me.columnaccom_SysActive = New Global.System.Data.DataColumn("accom_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_SysActive)
            Me.columnaccom_Name = New Global.System.Data.DataColumn("accom_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_Name)
            Me.columnaccom_accomcat_UniId = New Global.System.Data.DataColumn("accom_accomcat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_accomcat_UniId)
            Me.columnaccom_accomtype_UniId = New Global.System.Data.DataColumn("accom_accomtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_accomtype_UniId)
            Me.columnaccom_city_UniId = New Global.System.Data.DataColumn("accom_city_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_city_UniId)
            Me.columnaccom_client_TechId = New Global.System.Data.DataColumn("accom_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_client_TechId)
            Me.columnaccom_Code = New Global.System.Data.DataColumn("accom_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_Code)
            Me.columnaccom_Comment = New Global.System.Data.DataColumn("accom_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_Comment)
            Me.columnaccom_PostCode = New Global.System.Data.DataColumn("accom_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_PostCode)
            Me.columnaccom_Address = New Global.System.Data.DataColumn("accom_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_Address)
            Me.columnaccom_Phone = New Global.System.Data.DataColumn("accom_Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_Phone)
            Me.columnaccom_DayGuarantee = New Global.System.Data.DataColumn("accom_DayGuarantee", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_DayGuarantee)
            ' The Byte() column gets no default from the loop below, because its type matches none
            ' of the three types the loop checks.
            Me.columnaccom_ts = New Global.System.Data.DataColumn("accom_ts", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_ts)
            Me.columnclient_Name = New Global.System.Data.DataColumn("client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
            ' The last column, index 15, holds an Integer and defaults to 0.
            Me.columnaccomcont_accomroomtype_UniId = New Global.System.Data.DataColumn("accomcont_accomroomtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_accomroomtype_UniId)
            ' The third argument, true, makes this unique constraint the table's primary key,
            ' which is what FindByaccom_UniId and Rows.Find depend on. "Constraint1" is the
            ' constraint's name within the table.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnaccom_UniId}, true))
            ' Ids are drawn from AutoIncrementSeed and AutoIncrementStep, which stay at their
            ' defaults of 0 and 1. In an empty table, the first NewistAccomodationRow therefore
            ' gets accom_UniId 0 and the next gets 1.
            Me.columnaccom_UniId.AutoIncrement = true
            ' A row whose accom_UniId is DBNull is rejected with NoNullAllowedException, which is
            ' why the accom_UniId getter needs no DBNull handling.
            Me.columnaccom_UniId.AllowDBNull = false
            ' Repeats, at column level, the uniqueness that the primary-key constraint already
            ' enforces.
            Me.columnaccom_UniId.Unique = true
            ' A new accommodation starts with no partner, type, place or text (the screen compares them with 0 and "").
            For Each c As Global.System.Data.DataColumn In MyBase.Columns
                ' The key column keeps its auto-increment value, and accom_SysActive is excluded,
                ' so neither receives a default.
                If c Is Me.columnaccom_UniId OrElse c Is Me.columnaccom_SysActive Then Continue For
                ' Integer columns get 0. With the key column skipped, this covers
                ' accom_accomcat_UniId, accom_accomtype_UniId, accom_city_UniId,
                ' accom_client_TechId, accom_DayGuarantee and accomcont_accomroomtype_UniId.
                If c.DataType Is GetType(Integer) Then c.DefaultValue = 0
                ' String columns receive their default here, so getters such as accom_Name return
                ' a value on a fresh row instead of throwing StrongTypingException.
                If c.DataType Is GetType(String) Then c.DefaultValue = ""
                If c.DataType Is GetType(Boolean) Then c.DefaultValue = False
            Next
        End Sub
        
        ''' <summary>
        ''' The returned row is detached but already holds its auto-increment id and the defaults
        ''' set in InitClass. accom_SysActive and accom_ts are still DBNull.
        ''' </summary>
        Public Function NewistAccomodationRow() As istAccomodationRow
            Return CType(Me.NewRow,istAccomodationRow)
        End Function
        
        ''' <summary>
        ''' Building typed rows here is what lets the indexer, FindByaccom_UniId and
        ''' NewistAccomodationRow cast to istAccomodationRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAccomodationRow(builder)
        End Function
        
        ''' <summary>
        ''' Row arrays the base class allocates for this table use istAccomodationRow as their
        ''' element type.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAccomodationRow)
        End Function
        
        ''' <summary>
        ''' Base subscribers are notified first, then the typed istAccomodationRowChanged handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istAccomodationRowChangedEvent) Is Nothing) Then
                RaiseEvent istAccomodationRowChanged(Me, New istAccomodationRowChangeEvent(CType(e.Row,istAccomodationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' e.Action tells typed handlers whether the row is being added or changed.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istAccomodationRowChangingEvent) Is Nothing) Then
                RaiseEvent istAccomodationRowChanging(Me, New istAccomodationRowChangeEvent(CType(e.Row,istAccomodationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised once the row is marked Deleted. Its current values are no longer readable,
        ''' although its key still identifies it.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istAccomodationRowDeletedEvent) Is Nothing) Then
                RaiseEvent istAccomodationRowDeleted(Me, New istAccomodationRowChangeEvent(CType(e.Row,istAccomodationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked Deleted, while all its values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istAccomodationRowDeletingEvent) Is Nothing) Then
                RaiseEvent istAccomodationRowDeleting(Me, New istAccomodationRowChangeEvent(CType(e.Row,istAccomodationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row leaves the collection at once, so its id no longer counts toward the unique key
        ''' and can be used by another row.
        ''' </summary>
        Public Sub RemoveistAccomodationRow(ByVal row As istAccomodationRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomodationRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed parent table cached once; all sixteen accessors go through it.
        ''' </summary>
        Private tableistAccomodation As istAccomodationDataTable
        
        ''' <summary>
        ''' Only created through the table's NewRowFromBuilder, after which Me.Table already refers
        ''' to the typed table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAccomodation = CType(Me.Table,istAccomodationDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the other getters, this one has no DBNull handling. The key column does not allow
        ''' DBNull and receives its auto-increment value when the row is created, so the cast has a
        ''' value to convert.
        ''' </summary>
        Public Property accom_UniId() As Integer
            Get
                Return CType(Me(Me.tableistAccomodation.accom_UniIdColumn),Integer)
            End Get
            Set
                ' Assigning an id that another row of the table already has throws
                ' ConstraintException, because the column is the unique primary key.
                Me(Me.tableistAccomodation.accom_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' accom_SysActive gets no default in InitClass, so on a fresh row this getter throws
        ''' StrongTypingException until the flag is set. Isaccom_SysActiveNull tests for that case.
        ''' </summary>
        Public Property accom_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodation.accom_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodation.accom_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Has a default, so a fresh row reads without an exception. After Setaccom_NameNull, the
        ''' read throws StrongTypingException.
        ''' </summary>
        Public Property accom_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodation.accom_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodation.accom_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Starts at 0 in a new row, because InitClass gives every Integer column except the key a
        ''' default of 0.
        ''' </summary>
        Public Property accom_accomcat_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodation.accom_accomcat_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodation.accom_accomcat_UniIdColumn) = value
            End Set
        End Property
        
        Public Property accom_accomtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodation.accom_accomtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodation.accom_accomtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property accom_city_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodation.accom_city_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodation.accom_city_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also defaults to 0 for a new row.
        ''' </summary>
        Public Property accom_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodation.accom_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodation.accom_client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property accom_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodation.accom_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodation.accom_CodeColumn) = value
            End Set
        End Property
        
        Public Property accom_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodation.accom_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodation.accom_CommentColumn) = value
            End Set
        End Property
        
        Public Property accom_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodation.accom_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodation.accom_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property accom_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodation.accom_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodation.accom_AddressColumn) = value
            End Set
        End Property
        
        Public Property accom_Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodation.accom_PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodation.accom_PhoneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer value with a default of 0; DBNull only appears after Setaccom_DayGuaranteeNull
        ''' or when a load stores it.
        ''' </summary>
        Public Property accom_DayGuarantee() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodation.accom_DayGuaranteeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodation.accom_DayGuaranteeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Has no default, so a new row throws here until a Byte() value has been stored. Check
        ''' Isaccom_tsNull before reading.
        ''' </summary>
        Public Property accom_ts() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodation.accom_tsColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodation.accom_tsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read from this table's own String column, with the same DBNull handling as the other
        ''' text fields.
        ''' </summary>
        Public Property client_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodation.client_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodation.client_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer with a default of 0, like the other id columns apart from the key.
        ''' </summary>
        Public Property accomcont_accomroomtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodation.accomcont_accomroomtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodation.accomcont_accomroomtype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The row class has no IsNull/SetNull pair for accom_UniId, because that column refuses
        ''' DBNull. Every other column has one.
        ''' </summary>
        Public Function Isaccom_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodation.accom_SysActiveColumn)
        End Function
        
        Public Sub Setaccom_SysActiveNull()
            Me(Me.tableistAccomodation.accom_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_NameNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodation.accom_NameColumn)
        End Function
        
        ''' <summary>
        ''' Replaces the column's default with DBNull, after which the accom_Name getter throws
        ''' until a new value is set.
        ''' </summary>
        Public Sub Setaccom_NameNull()
            Me(Me.tableistAccomodation.accom_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_accomcat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodation.accom_accomcat_UniIdColumn)
        End Function
        
        Public Sub Setaccom_accomcat_UniIdNull()
            Me(Me.tableistAccomodation.accom_accomcat_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_accomtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodation.accom_accomtype_UniIdColumn)
        End Function
        
        Public Sub Setaccom_accomtype_UniIdNull()
            Me(Me.tableistAccomodation.accom_accomtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_city_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodation.accom_city_UniIdColumn)
        End Function
        
        Public Sub Setaccom_city_UniIdNull()
            Me(Me.tableistAccomodation.accom_city_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodation.accom_client_TechIdColumn)
        End Function
        
        Public Sub Setaccom_client_TechIdNull()
            Me(Me.tableistAccomodation.accom_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_CodeNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodation.accom_CodeColumn)
        End Function
        
        Public Sub Setaccom_CodeNull()
            Me(Me.tableistAccomodation.accom_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_CommentNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodation.accom_CommentColumn)
        End Function
        
        Public Sub Setaccom_CommentNull()
            Me(Me.tableistAccomodation.accom_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodation.accom_PostCodeColumn)
        End Function
        
        Public Sub Setaccom_PostCodeNull()
            Me(Me.tableistAccomodation.accom_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_AddressNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodation.accom_AddressColumn)
        End Function
        
        Public Sub Setaccom_AddressNull()
            Me(Me.tableistAccomodation.accom_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_PhoneNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodation.accom_PhoneColumn)
        End Function
        
        Public Sub Setaccom_PhoneNull()
            Me(Me.tableistAccomodation.accom_PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_DayGuaranteeNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodation.accom_DayGuaranteeColumn)
        End Function
        
        Public Sub Setaccom_DayGuaranteeNull()
            Me(Me.tableistAccomodation.accom_DayGuaranteeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_tsNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodation.accom_tsColumn)
        End Function
        
        ''' <summary>
        ''' Puts accom_ts back into the state it has on every new row.
        ''' </summary>
        Public Sub Setaccom_tsNull()
            Me(Me.tableistAccomodation.accom_tsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodation.client_NameColumn)
        End Function
        
        Public Sub Setclient_NameNull()
            Me(Me.tableistAccomodation.client_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomcont_accomroomtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodation.accomcont_accomroomtype_UniIdColumn)
        End Function
        
        Public Sub Setaccomcont_accomroomtype_UniIdNull()
            Me(Me.tableistAccomodation.accomcont_accomroomtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomodationRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the typed accommodation row, so handlers can read accom_UniId and the other fields
        ''' directly.
        ''' </summary>
        Private eventRow As istAccomodationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The table's OnRow... overrides pass in the cast row together with the base action.
        ''' </summary>
        Public Sub New(ByVal row As istAccomodationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istAccomodationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        ''' <summary>
        ''' Handler signature for the accommodation table's typed row events.
        ''' </summary>
        Public Delegate Sub istAccomodationRowChangeEventHandler(ByVal sender As Object, ByVal e As istAccomodationRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomodationPictureDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The picture table has only two columns, accompic_UniId and accompic_Url, with no key,
        ''' constraint or default.
        ''' </summary>
        Private columnaccompic_UniId As Global.System.Data.DataColumn
        
        Private columnaccompic_Url As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name "istAccomodationPicture" is how AccomodationDS.InitVars finds this table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istAccomodationPicture")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies table settings only; the source table must be part of a DataSet for the
        ''' comparisons to run.
        ''' </summary>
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
        
        ''' <summary>
        ''' Reports Rows.Count, which includes rows marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property accompic_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccompic_UniId
            End Get
        End Property
        
        Friend ReadOnly Property accompic_UrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccompic_Url
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the row at a given position. There is no key-based lookup on this table.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAccomodationPictureRow
            Get
                Return CType(Me.Rows(index),istAccomodationPictureRow)
            End Get
        End Property
        
        Public Event istAccomodationPictureRowDeleting As istAccomodationPictureRowChangeEventHandler
        
        Public Event istAccomodationPictureRowDeleted As istAccomodationPictureRowChangeEventHandler
        
        Public Event istAccomodationPictureRowChanging As istAccomodationPictureRowChangeEventHandler
        
        Public Event istAccomodationPictureRowChanged As istAccomodationPictureRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add checks the row's ownership and state before storing it.
        ''' </summary>
        Public Overloads Sub AddistAccomodationPictureRow(ByVal row As istAccomodationPictureRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The copy has the two columns and no rows. InitVars rebinds both column fields on the
        ''' copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAccomodationPictureDataTable = CType(MyBase.Clone,istAccomodationPictureDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAccomodationPictureDataTable
        End Function
        
        ''' <summary>
        ''' Looks both columns up by name; either field becomes Nothing if its column is absent.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnaccompic_UniId = MyBase.Columns("accompic_UniId")
            Me.columnaccompic_Url = MyBase.Columns("accompic_Url")
        End Sub
        
        ''' <summary>
        ''' accompic_UniId becomes column 0 and accompic_Url column 1. Both start as DBNull in a new
        ''' row.
        ''' </summary>
        Private Sub InitClass()
            Me.columnaccompic_UniId = New Global.System.Data.DataColumn("accompic_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccompic_UniId)
            Me.columnaccompic_Url = New Global.System.Data.DataColumn("accompic_Url", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccompic_Url)
        End Sub
        
        ''' <summary>
        ''' The row is detached, and both columns stay DBNull until assigned.
        ''' </summary>
        Public Function NewistAccomodationPictureRow() As istAccomodationPictureRow
            Return CType(Me.NewRow,istAccomodationPictureRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAccomodationPictureRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAccomodationPictureRow)
        End Function
        
        ''' <summary>
        ''' Base RowChanged handlers run before the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istAccomodationPictureRowChangedEvent) Is Nothing) Then
                RaiseEvent istAccomodationPictureRowChanged(Me, New istAccomodationPictureRowChangeEvent(CType(e.Row,istAccomodationPictureRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istAccomodationPictureRowChangingEvent) Is Nothing) Then
                RaiseEvent istAccomodationPictureRowChanging(Me, New istAccomodationPictureRowChangeEvent(CType(e.Row,istAccomodationPictureRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istAccomodationPictureRowDeletedEvent) Is Nothing) Then
                RaiseEvent istAccomodationPictureRowDeleted(Me, New istAccomodationPictureRowChangeEvent(CType(e.Row,istAccomodationPictureRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istAccomodationPictureRowDeletingEvent) Is Nothing) Then
                RaiseEvent istAccomodationPictureRowDeleting(Me, New istAccomodationPictureRowChangeEvent(CType(e.Row,istAccomodationPictureRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row immediately instead of marking it Deleted.
        ''' </summary>
        Public Sub RemoveistAccomodationPictureRow(ByVal row As istAccomodationPictureRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomodationPictureRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed parent table used by both accessors.
        ''' </summary>
        Private tableistAccomodationPicture As istAccomodationPictureDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAccomodationPicture = CType(Me.Table,istAccomodationPictureDataTable)
        End Sub
        
        ''' <summary>
        ''' DBNull in the id column surfaces as StrongTypingException with the InvalidCastException
        ''' as its inner exception.
        ''' </summary>
        Public Property accompic_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodationPicture.accompic_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodationPicture.accompic_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Url value is returned as stored, with the same DBNull handling as the id.
        ''' </summary>
        Public Property accompic_Url() As String
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodationPicture.accompic_UrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodationPicture.accompic_UrlColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True for every new row, because the column has no default.
        ''' </summary>
        Public Function Isaccompic_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationPicture.accompic_UniIdColumn)
        End Function
        
        Public Sub Setaccompic_UniIdNull()
            Me(Me.tableistAccomodationPicture.accompic_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccompic_UrlNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationPicture.accompic_UrlColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, so a later read of accompic_Url throws until a new value is set.
        ''' </summary>
        Public Sub Setaccompic_UrlNull()
            Me(Me.tableistAccomodationPicture.accompic_UrlColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomodationPictureRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed row carried to picture table event handlers.
        ''' </summary>
        Private eventRow As istAccomodationPictureRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istAccomodationPictureRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istAccomodationPictureRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        ''' <summary>
        ''' Handler signature for the picture table's typed row events.
        ''' </summary>
        Public Delegate Sub istAccomodationPictureRowChangeEventHandler(ByVal sender As Object, ByVal e As istAccomodationPictureRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCityDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' city_UniId and city_Name describe the city. region_UniId, country_UniId and cont_UniId
        ''' are plain Integer columns with no constraint, and none of the five columns has a
        ''' default.
        ''' </summary>
        Private columncity_UniId As Global.System.Data.DataColumn
        
        Private columncity_Name As Global.System.Data.DataColumn
        
        Private columnregion_UniId As Global.System.Data.DataColumn
        
        Private columncountry_UniId As Global.System.Data.DataColumn
        
        Private columncont_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name passed here must match the lookup in AccomodationDS.InitVars.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istCity")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Settings the source only inherits from its DataSet are not copied, so this table follows
        ''' whichever set it joins.
        ''' </summary>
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
        
        ''' <summary>
        ''' Includes Deleted rows until AcceptChanges removes them from Rows.
        ''' </summary>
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
        
        Friend ReadOnly Property region_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregion_UniId
            End Get
        End Property
        
        Friend ReadOnly Property country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_UniId
            End Get
        End Property
        
        Friend ReadOnly Property cont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncont_UniId
            End Get
        End Property
        
        ''' <summary>
        ''' Position-based access. Cities have no key lookup here, so finding one by city_UniId
        ''' means scanning or using Select.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istCityRow
            Get
                Return CType(Me.Rows(index),istCityRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events, each raised after the base event when a handler is attached.
        ''' </summary>
        Public Event istCityRowDeleting As istCityRowChangeEventHandler
        
        Public Event istCityRowDeleted As istCityRowChangeEventHandler
        
        Public Event istCityRowChanging As istCityRowChangeEventHandler
        
        Public Event istCityRowChanged As istCityRowChangeEventHandler
        
        ''' <summary>
        ''' Stores a row created by NewistCityRow; the row must not already belong to a table.
        ''' </summary>
        Public Overloads Sub AddistCityRow(ByVal row As istCityRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Structure without rows; the five column fields are rebound on the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCityDataTable = CType(MyBase.Clone,istCityDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCityDataTable
        End Function
        
        ''' <summary>
        ''' Re-reads the five column fields by name. A missing name leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncity_UniId = MyBase.Columns("city_UniId")
            Me.columncity_Name = MyBase.Columns("city_Name")
            Me.columnregion_UniId = MyBase.Columns("region_UniId")
            Me.columncountry_UniId = MyBase.Columns("country_UniId")
            Me.columncont_UniId = MyBase.Columns("cont_UniId")
        End Sub
        
        ''' <summary>
        ''' The columns are created in the order city_UniId, city_Name, region_UniId, country_UniId,
        ''' cont_UniId, at indexes 0 to 4, all without defaults.
        ''' </summary>
        Private Sub InitClass()
            Me.columncity_UniId = New Global.System.Data.DataColumn("city_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_UniId)
            Me.columncity_Name = New Global.System.Data.DataColumn("city_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_Name)
            Me.columnregion_UniId = New Global.System.Data.DataColumn("region_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregion_UniId)
            Me.columncountry_UniId = New Global.System.Data.DataColumn("country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_UniId)
            Me.columncont_UniId = New Global.System.Data.DataColumn("cont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_UniId)
        End Sub
        
        ''' <summary>
        ''' Every column of the new row is DBNull until it is assigned.
        ''' </summary>
        Public Function NewistCityRow() As istCityRow
            Return CType(Me.NewRow,istCityRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCityRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCityRow)
        End Function
        
        ''' <summary>
        ''' Plain subscribers run before the typed istCityRowChanged handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istCityRowChangedEvent) Is Nothing) Then
                RaiseEvent istCityRowChanged(Me, New istCityRowChangeEvent(CType(e.Row,istCityRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istCityRowChangingEvent) Is Nothing) Then
                RaiseEvent istCityRowChanging(Me, New istCityRowChangeEvent(CType(e.Row,istCityRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istCityRowDeletedEvent) Is Nothing) Then
                RaiseEvent istCityRowDeleted(Me, New istCityRowChangeEvent(CType(e.Row,istCityRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istCityRowDeletingEvent) Is Nothing) Then
                RaiseEvent istCityRowDeleting(Me, New istCityRowChangeEvent(CType(e.Row,istCityRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is taken out of Rows immediately.
        ''' </summary>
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
        
        ''' <summary>
        ''' Typed parent table, cached once for the five accessors.
        ''' </summary>
        Private tableistCity As istCityDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCity = CType(Me.Table,istCityDataTable)
        End Sub
        
        ''' <summary>
        ''' Throws StrongTypingException when the id is DBNull. Iscity_UniIdNull avoids the
        ''' exception.
        ''' </summary>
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
        
        ''' <summary>
        ''' Returns the region id stored in the city row itself; nothing here checks it against
        ''' istRegion.
        ''' </summary>
        Public Property region_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCity.region_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCity.region_UniIdColumn) = value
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
        
        ''' <summary>
        ''' The continent id stored directly in the city row, next to its region and country ids.
        ''' </summary>
        Public Property cont_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCity.cont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCity.cont_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests the current value; every new city row starts with DBNull in all columns.
        ''' </summary>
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
        
        Public Function Isregion_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCity.region_UniIdColumn)
        End Function
        
        Public Sub Setregion_UniIdNull()
            Me(Me.tableistCity.region_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCity.country_UniIdColumn)
        End Function
        
        Public Sub Setcountry_UniIdNull()
            Me(Me.tableistCity.country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCity.cont_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears the continent id to DBNull; the cont_UniId getter then throws until it is set
        ''' again.
        ''' </summary>
        Public Sub Setcont_UniIdNull()
            Me(Me.tableistCity.cont_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCityRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed city row passed to handlers.
        ''' </summary>
        Private eventRow As istCityRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istCityRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istCityRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        ''' <summary>
        ''' Handler signature for the city table's typed row events.
        ''' </summary>
        Public Delegate Sub istCityRowChangeEventHandler(ByVal sender As Object, ByVal e As istCityRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istContinentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The continent table holds cont_UniId and cont_Name, with neither a default nor a key.
        ''' </summary>
        Private columncont_UniId As Global.System.Data.DataColumn
        
        Private columncont_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' "istContinent" is the name AccomodationDS.InitVars looks this table up by.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istContinent")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies only the overridden table settings; the source table's DataSet is read, so it
        ''' must exist.
        ''' </summary>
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
        
        ''' <summary>
        ''' Counts Deleted rows too.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property cont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncont_UniId
            End Get
        End Property
        
        Friend ReadOnly Property cont_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncont_Name
            End Get
        End Property
        
        ''' <summary>
        ''' Index-based row access cast to istContinentRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istContinentRow
            Get
                Return CType(Me.Rows(index),istContinentRow)
            End Get
        End Property
        
        Public Event istContinentRowDeleting As istContinentRowChangeEventHandler
        
        Public Event istContinentRowDeleted As istContinentRowChangeEventHandler
        
        Public Event istContinentRowChanging As istContinentRowChangeEventHandler
        
        Public Event istContinentRowChanged As istContinentRowChangeEventHandler
        
        ''' <summary>
        ''' Adds the row to Rows; an already attached row is refused.
        ''' </summary>
        Public Overloads Sub AddistContinentRow(ByVal row As istContinentRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' A structure-only copy; InitVars binds its two column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istContinentDataTable = CType(MyBase.Clone,istContinentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istContinentDataTable
        End Function
        
        ''' <summary>
        ''' Binds cont_UniId and cont_Name by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncont_UniId = MyBase.Columns("cont_UniId")
            Me.columncont_Name = MyBase.Columns("cont_Name")
        End Sub
        
        ''' <summary>
        ''' cont_UniId is column 0 and cont_Name column 1, both empty in a new row.
        ''' </summary>
        Private Sub InitClass()
            Me.columncont_UniId = New Global.System.Data.DataColumn("cont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_UniId)
            Me.columncont_Name = New Global.System.Data.DataColumn("cont_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_Name)
        End Sub
        
        Public Function NewistContinentRow() As istContinentRow
            Return CType(Me.NewRow,istContinentRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istContinentRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istContinentRow)
        End Function
        
        ''' <summary>
        ''' The base event first, then the typed one.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istContinentRowChangedEvent) Is Nothing) Then
                RaiseEvent istContinentRowChanged(Me, New istContinentRowChangeEvent(CType(e.Row,istContinentRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istContinentRowChangingEvent) Is Nothing) Then
                RaiseEvent istContinentRowChanging(Me, New istContinentRowChangeEvent(CType(e.Row,istContinentRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istContinentRowDeletedEvent) Is Nothing) Then
                RaiseEvent istContinentRowDeleted(Me, New istContinentRowChangeEvent(CType(e.Row,istContinentRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istContinentRowDeletingEvent) Is Nothing) Then
                RaiseEvent istContinentRowDeleting(Me, New istContinentRowChangeEvent(CType(e.Row,istContinentRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Drops the row from Rows without leaving a pending deletion.
        ''' </summary>
        Public Sub RemoveistContinentRow(ByVal row As istContinentRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istContinentRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed parent table reference for the two accessors.
        ''' </summary>
        Private tableistContinent As istContinentDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistContinent = CType(Me.Table,istContinentDataTable)
        End Sub
        
        ''' <summary>
        ''' DBNull in cont_UniId surfaces as StrongTypingException.
        ''' </summary>
        Public Property cont_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistContinent.cont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistContinent.cont_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the continent name; an unset name throws StrongTypingException.
        ''' </summary>
        Public Property cont_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistContinent.cont_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistContinent.cont_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True for a new continent row until cont_UniId is set.
        ''' </summary>
        Public Function Iscont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistContinent.cont_UniIdColumn)
        End Function
        
        Public Sub Setcont_UniIdNull()
            Me(Me.tableistContinent.cont_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscont_NameNull() As Boolean
            Return Me.IsNull(Me.tableistContinent.cont_NameColumn)
        End Function
        
        ''' <summary>
        ''' Resets the name to DBNull.
        ''' </summary>
        Public Sub Setcont_NameNull()
            Me(Me.tableistContinent.cont_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istContinentRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed continent row passed to handlers.
        ''' </summary>
        Private eventRow As istContinentRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istContinentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istContinentRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        ''' <summary>
        ''' Handler signature for the continent table's typed row events.
        ''' </summary>
        Public Delegate Sub istContinentRowChangeEventHandler(ByVal sender As Object, ByVal e As istContinentRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCountryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The country table has country_UniId, country_NameHUN and cont_UniId. The continent id is
        ''' a plain Integer with no constraint linking it to istContinent.
        ''' </summary>
        Private columncountry_UniId As Global.System.Data.DataColumn
        
        Private columncountry_NameHUN As Global.System.Data.DataColumn
        
        Private columncont_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name must agree with the lookup in AccomodationDS.InitVars.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istCountry")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Table settings are copied only where the source overrides its DataSet.
        ''' </summary>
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
        
        ''' <summary>
        ''' Reports Rows.Count, Deleted rows included.
        ''' </summary>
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
        
        Friend ReadOnly Property country_NameHUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_NameHUN
            End Get
        End Property
        
        Friend ReadOnly Property cont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncont_UniId
            End Get
        End Property
        
        ''' <summary>
        ''' Returns a country row by position; there is no key-based lookup for countries.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istCountryRow
            Get
                Return CType(Me.Rows(index),istCountryRow)
            End Get
        End Property
        
        Public Event istCountryRowDeleting As istCountryRowChangeEventHandler
        
        Public Event istCountryRowDeleted As istCountryRowChangeEventHandler
        
        Public Event istCountryRowChanging As istCountryRowChangeEventHandler
        
        Public Event istCountryRowChanged As istCountryRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a detached country row; a row that already belongs to a table is rejected.
        ''' </summary>
        Public Overloads Sub AddistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The clone carries columns but no rows; InitVars rebinds the three fields.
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
        ''' Binds the three column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncountry_UniId = MyBase.Columns("country_UniId")
            Me.columncountry_NameHUN = MyBase.Columns("country_NameHUN")
            Me.columncont_UniId = MyBase.Columns("cont_UniId")
        End Sub
        
        ''' <summary>
        ''' Creates country_UniId, country_NameHUN and cont_UniId at indexes 0, 1 and 2, with no
        ''' defaults.
        ''' </summary>
        Private Sub InitClass()
            Me.columncountry_UniId = New Global.System.Data.DataColumn("country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_UniId)
            Me.columncountry_NameHUN = New Global.System.Data.DataColumn("country_NameHUN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_NameHUN)
            Me.columncont_UniId = New Global.System.Data.DataColumn("cont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_UniId)
        End Sub
        
        ''' <summary>
        ''' All three columns of the new row are DBNull until assigned.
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
        ''' Typed handlers fire after the base RowChanged subscribers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istCountryRowChangedEvent) Is Nothing) Then
                RaiseEvent istCountryRowChanged(Me, New istCountryRowChangeEvent(CType(e.Row,istCountryRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istCountryRowChangingEvent) Is Nothing) Then
                RaiseEvent istCountryRowChanging(Me, New istCountryRowChangeEvent(CType(e.Row,istCountryRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istCountryRowDeletedEvent) Is Nothing) Then
                RaiseEvent istCountryRowDeleted(Me, New istCountryRowChangeEvent(CType(e.Row,istCountryRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istCountryRowDeletingEvent) Is Nothing) Then
                RaiseEvent istCountryRowDeleting(Me, New istCountryRowChangeEvent(CType(e.Row,istCountryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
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
        
        ''' <summary>
        ''' Typed parent table for the three accessors.
        ''' </summary>
        Private tableistCountry As istCountryDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCountry = CType(Me.Table,istCountryDataTable)
        End Sub
        
        ''' <summary>
        ''' A DBNull id makes this getter throw StrongTypingException.
        ''' </summary>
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
        
        ''' <summary>
        ''' Returns country_NameHUN as stored, with the same DBNull rule as the id.
        ''' </summary>
        Public Property country_NameHUN() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCountry.country_NameHUNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCountry.country_NameHUNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The continent id stored in the country row.
        ''' </summary>
        Public Property cont_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCountry.cont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCountry.cont_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests the country id for DBNull without throwing.
        ''' </summary>
        Public Function Iscountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCountry.country_UniIdColumn)
        End Function
        
        Public Sub Setcountry_UniIdNull()
            Me(Me.tableistCountry.country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscountry_NameHUNNull() As Boolean
            Return Me.IsNull(Me.tableistCountry.country_NameHUNColumn)
        End Function
        
        Public Sub Setcountry_NameHUNNull()
            Me(Me.tableistCountry.country_NameHUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCountry.cont_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears the continent id; reading cont_UniId then throws until it is set again.
        ''' </summary>
        Public Sub Setcont_UniIdNull()
            Me(Me.tableistCountry.cont_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCountryRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed country row passed to handlers.
        ''' </summary>
        Private eventRow As istCountryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istCountryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istCountryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        ''' <summary>
        ''' Handler signature for the country table's typed row events.
        ''' </summary>
        Public Delegate Sub istCountryRowChangeEventHandler(ByVal sender As Object, ByVal e As istCountryRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRegionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Region rows hold region_UniId and region_Name plus country_UniId and cont_UniId, all
        ''' without defaults or constraints.
        ''' </summary>
        Private columnregion_UniId As Global.System.Data.DataColumn
        
        Private columnregion_Name As Global.System.Data.DataColumn
        
        Private columncountry_UniId As Global.System.Data.DataColumn
        
        Private columncont_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' "istRegion" must stay in line with the lookup in AccomodationDS.InitVars.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istRegion")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Inherited settings are left alone; only values differing from the source's DataSet are
        ''' copied.
        ''' </summary>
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
        
        ''' <summary>
        ''' Counts every entry in Rows, Deleted ones included.
        ''' </summary>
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
        
        Friend ReadOnly Property country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_UniId
            End Get
        End Property
        
        Friend ReadOnly Property cont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncont_UniId
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the position to istRegionRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istRegionRow
            Get
                Return CType(Me.Rows(index),istRegionRow)
            End Get
        End Property
        
        Public Event istRegionRowDeleting As istRegionRowChangeEventHandler
        
        Public Event istRegionRowDeleted As istRegionRowChangeEventHandler
        
        Public Event istRegionRowChanging As istRegionRowChangeEventHandler
        
        Public Event istRegionRowChanged As istRegionRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by NewistRegionRow.
        ''' </summary>
        Public Overloads Sub AddistRegionRow(ByVal row As istRegionRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Rows are not copied; InitVars binds the four fields on the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istRegionDataTable = CType(MyBase.Clone,istRegionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istRegionDataTable
        End Function
        
        ''' <summary>
        ''' Binds the four column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnregion_UniId = MyBase.Columns("region_UniId")
            Me.columnregion_Name = MyBase.Columns("region_Name")
            Me.columncountry_UniId = MyBase.Columns("country_UniId")
            Me.columncont_UniId = MyBase.Columns("cont_UniId")
        End Sub
        
        ''' <summary>
        ''' Column order is region_UniId, region_Name, country_UniId, cont_UniId, at indexes 0 to 3.
        ''' </summary>
        Private Sub InitClass()
            Me.columnregion_UniId = New Global.System.Data.DataColumn("region_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregion_UniId)
            Me.columnregion_Name = New Global.System.Data.DataColumn("region_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregion_Name)
            Me.columncountry_UniId = New Global.System.Data.DataColumn("country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_UniId)
            Me.columncont_UniId = New Global.System.Data.DataColumn("cont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_UniId)
        End Sub
        
        ''' <summary>
        ''' Every column of the new region row starts as DBNull.
        ''' </summary>
        Public Function NewistRegionRow() As istRegionRow
            Return CType(Me.NewRow,istRegionRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istRegionRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istRegionRow)
        End Function
        
        ''' <summary>
        ''' Base subscribers first, then the typed istRegionRowChanged handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istRegionRowChangedEvent) Is Nothing) Then
                RaiseEvent istRegionRowChanged(Me, New istRegionRowChangeEvent(CType(e.Row,istRegionRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istRegionRowChangingEvent) Is Nothing) Then
                RaiseEvent istRegionRowChanging(Me, New istRegionRowChangeEvent(CType(e.Row,istRegionRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istRegionRowDeletedEvent) Is Nothing) Then
                RaiseEvent istRegionRowDeleted(Me, New istRegionRowChangeEvent(CType(e.Row,istRegionRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istRegionRowDeletingEvent) Is Nothing) Then
                RaiseEvent istRegionRowDeleting(Me, New istRegionRowChangeEvent(CType(e.Row,istRegionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the region row from Rows at once.
        ''' </summary>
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
        
        ''' <summary>
        ''' Typed parent table for the four accessors.
        ''' </summary>
        Private tableistRegion As istRegionDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistRegion = CType(Me.Table,istRegionDataTable)
        End Sub
        
        ''' <summary>
        ''' Throws StrongTypingException when region_UniId is DBNull.
        ''' </summary>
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
        
        ''' <summary>
        ''' The country id stored in the region row.
        ''' </summary>
        Public Property country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistRegion.country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRegion.country_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The continent id stored in the region row.
        ''' </summary>
        Public Property cont_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistRegion.cont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRegion.cont_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True for a fresh row, because region_UniId has no default.
        ''' </summary>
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
        
        Public Function Iscountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistRegion.country_UniIdColumn)
        End Function
        
        Public Sub Setcountry_UniIdNull()
            Me(Me.tableistRegion.country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistRegion.cont_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in cont_UniId.
        ''' </summary>
        Public Sub Setcont_UniIdNull()
            Me(Me.tableistRegion.cont_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRegionRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed region row passed to handlers.
        ''' </summary>
        Private eventRow As istRegionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istRegionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istRegionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        ''' <summary>
        ''' Handler signature for the region table's typed row events.
        ''' </summary>
        Public Delegate Sub istRegionRowChangeEventHandler(ByVal sender As Object, ByVal e As istRegionRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRoomTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The room type table has roomtype_UniId, roomtype_Name, roomtype_Code and roomtype_Bed.
        ''' InitClass gives none of them a key or default.
        ''' </summary>
        Private columnroomtype_UniId As Global.System.Data.DataColumn
        
        Private columnroomtype_Name As Global.System.Data.DataColumn
        
        Private columnroomtype_Code As Global.System.Data.DataColumn
        
        Private columnroomtype_Bed As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name "istRoomType" links this table to the istRoomType property.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istRoomType")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies only the overridden CaseSensitive, Locale and Namespace settings, plus the three
        ''' settings that are always copied.
        ''' </summary>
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
        
        ''' <summary>
        ''' Deleted rows are still counted until changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property roomtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroomtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property roomtype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroomtype_Name
            End Get
        End Property
        
        Friend ReadOnly Property roomtype_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroomtype_Code
            End Get
        End Property
        
        Friend ReadOnly Property roomtype_BedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroomtype_Bed
            End Get
        End Property
        
        ''' <summary>
        ''' Returns a room type row by position; there is no key lookup on this table.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istRoomTypeRow
            Get
                Return CType(Me.Rows(index),istRoomTypeRow)
            End Get
        End Property
        
        Public Event istRoomTypeRowDeleting As istRoomTypeRowChangeEventHandler
        
        Public Event istRoomTypeRowDeleted As istRoomTypeRowChangeEventHandler
        
        Public Event istRoomTypeRowChanging As istRoomTypeRowChangeEventHandler
        
        Public Event istRoomTypeRowChanged As istRoomTypeRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a detached room type row.
        ''' </summary>
        Public Overloads Sub AddistRoomTypeRow(ByVal row As istRoomTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Structure-only copy; InitVars binds the four column fields on it.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istRoomTypeDataTable = CType(MyBase.Clone,istRoomTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istRoomTypeDataTable
        End Function
        
        ''' <summary>
        ''' Binds the four column fields by name after a clone.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnroomtype_UniId = MyBase.Columns("roomtype_UniId")
            Me.columnroomtype_Name = MyBase.Columns("roomtype_Name")
            Me.columnroomtype_Code = MyBase.Columns("roomtype_Code")
            Me.columnroomtype_Bed = MyBase.Columns("roomtype_Bed")
        End Sub
        
        ''' <summary>
        ''' Creates roomtype_UniId, roomtype_Name, roomtype_Code and roomtype_Bed at indexes 0 to 3.
        ''' roomtype_Bed is an Integer column without a default.
        ''' </summary>
        Private Sub InitClass()
            Me.columnroomtype_UniId = New Global.System.Data.DataColumn("roomtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroomtype_UniId)
            Me.columnroomtype_Name = New Global.System.Data.DataColumn("roomtype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroomtype_Name)
            Me.columnroomtype_Code = New Global.System.Data.DataColumn("roomtype_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroomtype_Code)
            Me.columnroomtype_Bed = New Global.System.Data.DataColumn("roomtype_Bed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroomtype_Bed)
        End Sub
        
        ''' <summary>
        ''' The new row holds DBNull in all four columns until they are set.
        ''' </summary>
        Public Function NewistRoomTypeRow() As istRoomTypeRow
            Return CType(Me.NewRow,istRoomTypeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istRoomTypeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istRoomTypeRow)
        End Function
        
        ''' <summary>
        ''' Typed handlers run after the base RowChanged handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istRoomTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent istRoomTypeRowChanged(Me, New istRoomTypeRowChangeEvent(CType(e.Row,istRoomTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istRoomTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent istRoomTypeRowChanging(Me, New istRoomTypeRowChangeEvent(CType(e.Row,istRoomTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istRoomTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istRoomTypeRowDeleted(Me, New istRoomTypeRowChangeEvent(CType(e.Row,istRoomTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istRoomTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istRoomTypeRowDeleting(Me, New istRoomTypeRowChangeEvent(CType(e.Row,istRoomTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the room type row immediately.
        ''' </summary>
        Public Sub RemoveistRoomTypeRow(ByVal row As istRoomTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRoomTypeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed parent table for the four accessors.
        ''' </summary>
        Private tableistRoomType As istRoomTypeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistRoomType = CType(Me.Table,istRoomTypeDataTable)
        End Sub
        
        ''' <summary>
        ''' A DBNull id surfaces as StrongTypingException.
        ''' </summary>
        Public Property roomtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistRoomType.roomtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRoomType.roomtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property roomtype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistRoomType.roomtype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRoomType.roomtype_NameColumn) = value
            End Set
        End Property
        
        Public Property roomtype_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableistRoomType.roomtype_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRoomType.roomtype_CodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' roomtype_Bed is read as an Integer. An unset value throws StrongTypingException, so
        ''' check Isroomtype_BedNull first.
        ''' </summary>
        Public Property roomtype_Bed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistRoomType.roomtype_BedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRoomType.roomtype_BedColumn) = value
            End Set
        End Property
        
        Public Function Isroomtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistRoomType.roomtype_UniIdColumn)
        End Function
        
        Public Sub Setroomtype_UniIdNull()
            Me(Me.tableistRoomType.roomtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isroomtype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistRoomType.roomtype_NameColumn)
        End Function
        
        Public Sub Setroomtype_NameNull()
            Me(Me.tableistRoomType.roomtype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isroomtype_CodeNull() As Boolean
            Return Me.IsNull(Me.tableistRoomType.roomtype_CodeColumn)
        End Function
        
        Public Sub Setroomtype_CodeNull()
            Me(Me.tableistRoomType.roomtype_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True until roomtype_Bed has been assigned on a new row.
        ''' </summary>
        Public Function Isroomtype_BedNull() As Boolean
            Return Me.IsNull(Me.tableistRoomType.roomtype_BedColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in roomtype_Bed.
        ''' </summary>
        Public Sub Setroomtype_BedNull()
            Me(Me.tableistRoomType.roomtype_BedColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRoomTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed room type row passed to handlers.
        ''' </summary>
        Private eventRow As istRoomTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istRoomTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istRoomTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        ''' <summary>
        ''' Handler signature for the room type table's typed row events.
        ''' </summary>
        Public Delegate Sub istRoomTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As istRoomTypeRowChangeEvent)

End Class
