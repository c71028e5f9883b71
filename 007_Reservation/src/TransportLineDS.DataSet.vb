Partial Public Class TransportLineDS
    Private tableistAirport As istAirportDataTable
    Private tableistBusMap As istBusMapDataTable
    Private tableistBusType As istBusTypeDataTable
    Private tableistCity As istCityDataTable
    Private tableistCountry As istCountryDataTable
    Private tableistRegion As istRegionDataTable
    Private tableistSeat As istSeatDataTable
    Private tableistTransportCont As istTransportContDataTable
    Private tableistTransportGroup As istTransportGroupDataTable
    Private tableistTransportHeadCount As istTransportHeadCountDataTable
    Private tableistTransportLine As istTransportLineDataTable
    Private tableistTransportStageGroup As istTransportStageGroupDataTable
    Private tableistTransportStage As istTransportStageDataTable
    Private tableistTransportStation As istTransportStationDataTable
    Private tableistTransportTimeTableDetail As istTransportTimeTableDetailDataTable
    Private tableistTransportTimeTable As istTransportTimeTableDataTable
    Private tableistTransportType As istTransportTypeDataTable

    ''' <summary>
    ''' Builds the whole schema first and only then starts listening for schema changes. The
    ''' handlers are attached after InitClass has added all seventeen tables, so none of those
    ''' additions reaches SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Creates every member table and sets the set-wide properties. It has to run before the
        ' handlers below are attached and before any typed property is read, because those
        ' properties only return the cached fields it fills.
        Me.InitClass
        ' One delegate serves both collections, so removing a table or removing a relation leads
        ' to the same InitVars rebinding.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' From here on, Tables.Remove or Tables.RemoveAt raises CollectionChanged with the Remove
        ' action. SchemaChanged then resets the field of the removed table, so its typed property
        ' returns Nothing.
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        ' Relations are watched as well. Removing a relation re-runs InitVars, which leaves the
        ' table fields unchanged as long as all the tables are still present.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Hidden from the property grid. Content tells the designer serializer to persist the table's
    ''' contents rather than assign the property, which has no setter to assign.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAirport() As istAirportDataTable
        Get
            ' Returns the cached field, not a new lookup in Tables. After
            ' Tables.Remove("istAirport"), SchemaChanged has reset the field, so this property
            ' then returns Nothing.
            Return Me.tableistAirport
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istBusMap() As istBusMapDataTable
        Get
            ' The istBusMap table's own InitClass adds no columns, so the table returned here
            ' starts with an empty schema as well as no rows.
            Return Me.tableistBusMap
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istBusType() As istBusTypeDataTable
        Get
            ' The returned table has five columns and no key, so its rows can only be reached by
            ' index, by enumeration or by a Select filter, not by an id lookup.
            Return Me.tableistBusType
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCity() As istCityDataTable
        Get
            ' The city table's InitClass declares no constraints, so rows with the same
            ' city_UniId, region_UniId or country_UniId values are all accepted side by side.
            Return Me.tableistCity
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCountry() As istCountryDataTable
        Get
            ' The country table offers Friend accessors for its country_UniId and country_NameHun
            ' columns and typed rows through its default Item property.
            Return Me.tableistCountry
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istRegion() As istRegionDataTable
        Get
            ' Region rows hold an id, a name and a country_UniId integer. With no key, finding a
            ' region by id needs Select or a loop over the rows.
            Return Me.tableistRegion
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istSeat() As istSeatDataTable
        Get
            ' The seat table has seat_UniId as its primary key, so FindByseat_UniId works on the
            ' table returned here and duplicate ids are rejected when rows are added.
            Return Me.tableistSeat
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTransportCont() As istTransportContDataTable
        Get
            Return Me.tableistTransportCont
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTransportGroup() As istTransportGroupDataTable
        Get
            ' The transport group table has only two columns, an id and a name, and both may hold
            ' DBNull.
            Return Me.tableistTransportGroup
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTransportHeadCount() As istTransportHeadCountDataTable
        Get
            ' Rows of this table are istTransportHeadCountRow objects. Their properties read
            ' columns such as transheadcount_Booked through this table's column accessors.
            Return Me.tableistTransportHeadCount
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTransportLine() As istTransportLineDataTable
        Get
            ' The transport line table gives new rows a negative auto-assigned id plus the
            ' defaults set in its InitClass, such as SysActive True and Name "".
            Return Me.tableistTransportLine
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTransportStageGroup() As istTransportStageGroupDataTable
        Get
            ' The stage group table is keyed by transstagegroup_UniId. Each row links a main and a
            ' sub stage id.
            Return Me.tableistTransportStageGroup
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTransportStage() As istTransportStageDataTable
        Get
            ' The stage table is keyed by transstage_UniId. Each row holds a departure station id
            ' and an arrival station id, plus a number that defaults to 0.
            Return Me.tableistTransportStage
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTransportStation() As istTransportStationDataTable
        Get
            ' The station table is keyed by transstation_UniId. It also carries city_Name,
            ' airport_Name and Original_transstation_UniId columns, which can only be reached by
            ' column name.
            Return Me.tableistTransportStation
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTransportTimeTableDetail() As istTransportTimeTableDetailDataTable
        Get
            ' The timetable detail table's InitVars rebinds twelve column fields, among them
            ' transstation_Name, transstation_Number and city_Name.
            Return Me.tableistTransportTimeTableDetail
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTransportTimeTable() As istTransportTimeTableDataTable
        Get
            ' The timetable table is keyed by ttt_UniId and holds a Date-typed ttt_ts column and
            ' an extra Original_ttt_UniId column.
            Return Me.tableistTransportTimeTable
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTransportType() As istTransportTypeDataTable
        Get
            ' The transport type table has an id and a name and no key, so two types may share an
            ' id.
            Return Me.tableistTransportType
        End Get
    End Property

    ''' <summary>
    ''' Copies the schema without rows. The base clone is an instance of this same class, so the
    ''' cast holds. InitVars then binds the copy's fields to the tables in the copy's own Tables
    ''' collection, so the copy's typed properties never hand back this instance's tables.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As TransportLineDS = CType(MyBase.Clone,TransportLineDS)
        ' Must run before the copy is returned, because every typed property of the copy reads
        ' only these fields.
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Rebinds each field by table name. A name missing from Tables yields Nothing, and the If then
    ''' skips that table's own InitVars. A table present under the name but of another class makes
    ''' CType throw InvalidCastException. Clone and SchemaChanged both call this.
    ''' </summary>
    Friend Sub InitVars()
        ' The lookup uses the same names InitClass gives the tables. If a table's TableName is
        ' changed, the lookup misses, and the field becomes Nothing at the next rebinding.
        Me.tableistAirport = CType(Me.Tables("istAirport"),istAirportDataTable)
        If (Not (Me.tableistAirport) Is Nothing) Then
            ' Each table's own InitVars re-reads its column fields by name in the same way, so the
            ' typed row properties keep working after a clone or a schema change.
            Me.tableistAirport.InitVars
        End If
        Me.tableistBusMap = CType(Me.Tables("istBusMap"),istBusMapDataTable)
        If (Not (Me.tableistBusMap) Is Nothing) Then
            Me.tableistBusMap.InitVars
        End If
        Me.tableistBusType = CType(Me.Tables("istBusType"),istBusTypeDataTable)
        If (Not (Me.tableistBusType) Is Nothing) Then
            Me.tableistBusType.InitVars
        End If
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
        ' Example: after Tables.Remove("istSeat"), this lookup returns Nothing, tableistSeat
        ' becomes Nothing and the istSeat property returns Nothing, while the other sixteen fields
        ' keep their tables.
        Me.tableistSeat = CType(Me.Tables("istSeat"),istSeatDataTable)
        If (Not (Me.tableistSeat) Is Nothing) Then
            Me.tableistSeat.InitVars
        End If
        Me.tableistTransportCont = CType(Me.Tables("istTransportCont"),istTransportContDataTable)
        If (Not (Me.tableistTransportCont) Is Nothing) Then
            Me.tableistTransportCont.InitVars
        End If
        Me.tableistTransportGroup = CType(Me.Tables("istTransportGroup"),istTransportGroupDataTable)
        If (Not (Me.tableistTransportGroup) Is Nothing) Then
            Me.tableistTransportGroup.InitVars
        End If
        Me.tableistTransportHeadCount = CType(Me.Tables("istTransportHeadCount"),istTransportHeadCountDataTable)
        If (Not (Me.tableistTransportHeadCount) Is Nothing) Then
            Me.tableistTransportHeadCount.InitVars
        End If
        Me.tableistTransportLine = CType(Me.Tables("istTransportLine"),istTransportLineDataTable)
        If (Not (Me.tableistTransportLine) Is Nothing) Then
            Me.tableistTransportLine.InitVars
        End If
        Me.tableistTransportStageGroup = CType(Me.Tables("istTransportStageGroup"),istTransportStageGroupDataTable)
        If (Not (Me.tableistTransportStageGroup) Is Nothing) Then
            Me.tableistTransportStageGroup.InitVars
        End If
        Me.tableistTransportStage = CType(Me.Tables("istTransportStage"),istTransportStageDataTable)
        If (Not (Me.tableistTransportStage) Is Nothing) Then
            Me.tableistTransportStage.InitVars
        End If
        Me.tableistTransportStation = CType(Me.Tables("istTransportStation"),istTransportStationDataTable)
        If (Not (Me.tableistTransportStation) Is Nothing) Then
            Me.tableistTransportStation.InitVars
        End If
        Me.tableistTransportTimeTableDetail = CType(Me.Tables("istTransportTimeTableDetail"),istTransportTimeTableDetailDataTable)
        If (Not (Me.tableistTransportTimeTableDetail) Is Nothing) Then
            Me.tableistTransportTimeTableDetail.InitVars
        End If
        Me.tableistTransportTimeTable = CType(Me.Tables("istTransportTimeTable"),istTransportTimeTableDataTable)
        If (Not (Me.tableistTransportTimeTable) Is Nothing) Then
            Me.tableistTransportTimeTable.InitVars
        End If
        Me.tableistTransportType = CType(Me.Tables("istTransportType"),istTransportTypeDataTable)
        If (Not (Me.tableistTransportType) Is Nothing) Then
            Me.tableistTransportType.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the set-wide properties, then creates and registers the seventeen tables. Each table's
    ''' constructor has already built its columns by the time it is added here.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the set is written as XML.
        Me.DataSetName = "TransportLineDS"
        ' An empty prefix means elements are written without a namespace prefix in XML output.
        Me.Prefix = ""
        ' This namespace is applied to the set's XML schema and data when they are serialized.
        Me.Namespace = "http://www.tempuri.org/TransportLineDS.xsd"
        ' The Hungarian culture governs string comparison, sorting and case folding in Select,
        ' Find and unique checks, for every table that does not set a locale of its own.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' Strings compare without regard to case: "AB" and "ab" count as equal in Select filters,
        ' in unique checks and in Find on a string key, for tables that inherit this setting.
        Me.CaseSensitive = false
        ' Constraints are checked as each row is added or changed. A second istSeat row with an
        ' existing seat_UniId throws ConstraintException at once, not later.
        Me.EnforceConstraints = true
        ' The tables are added in a fixed order, which fixes their positions in Tables: istAirport
        ' is 0, istSeat is 6, istTransportLine is 10 and istTransportType is 16.
        Me.tableistAirport = New istAirportDataTable
        ' Adding a table attaches it to this set. A second table with the same name would make
        ' Tables.Add throw DuplicateNameException.
        Me.Tables.Add(Me.tableistAirport)
        Me.tableistBusMap = New istBusMapDataTable
        Me.Tables.Add(Me.tableistBusMap)
        Me.tableistBusType = New istBusTypeDataTable
        Me.Tables.Add(Me.tableistBusType)
        Me.tableistCity = New istCityDataTable
        Me.Tables.Add(Me.tableistCity)
        Me.tableistCountry = New istCountryDataTable
        Me.Tables.Add(Me.tableistCountry)
        Me.tableistRegion = New istRegionDataTable
        Me.Tables.Add(Me.tableistRegion)
        Me.tableistSeat = New istSeatDataTable
        Me.Tables.Add(Me.tableistSeat)
        Me.tableistTransportCont = New istTransportContDataTable
        Me.Tables.Add(Me.tableistTransportCont)
        Me.tableistTransportGroup = New istTransportGroupDataTable
        Me.Tables.Add(Me.tableistTransportGroup)
        Me.tableistTransportHeadCount = New istTransportHeadCountDataTable
        Me.Tables.Add(Me.tableistTransportHeadCount)
        Me.tableistTransportLine = New istTransportLineDataTable
        Me.Tables.Add(Me.tableistTransportLine)
        Me.tableistTransportStageGroup = New istTransportStageGroupDataTable
        Me.Tables.Add(Me.tableistTransportStageGroup)
        Me.tableistTransportStage = New istTransportStageDataTable
        Me.Tables.Add(Me.tableistTransportStage)
        Me.tableistTransportStation = New istTransportStationDataTable
        Me.Tables.Add(Me.tableistTransportStation)
        Me.tableistTransportTimeTableDetail = New istTransportTimeTableDetailDataTable
        Me.Tables.Add(Me.tableistTransportTimeTableDetail)
        Me.tableistTransportTimeTable = New istTransportTimeTableDataTable
        Me.Tables.Add(Me.tableistTransportTimeTable)
        Me.tableistTransportType = New istTransportTypeDataTable
        Me.Tables.Add(Me.tableistTransportType)
    End Sub

    ''' <summary>
    ''' Rebinds only on the Remove action; Add and Refresh are ignored. Tables.Clear raises Refresh,
    ''' so clearing the collection leaves the fields pointing at the detached tables.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' Re-reads all seventeen fields, not only the one for the removed item. After a
            ' relation removal the fields come out unchanged.
            Me.InitVars
        End If
    End Sub
    Partial Public Class istAirportDataTable
    End Class

    Partial Public Class istAirportRow
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istBusMapDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Used by the set's InitClass and by CreateInstance. The name passed to the base class is
        ''' the one the set's InitVars looks up.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istBusMap")
            ' This table's InitClass adds nothing, so a new instance has no columns and no
            ' constraints.
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copy constructor that takes over settings from another table. The source table must
        ''' belong to a DataSet, because every comparison below reads table.DataSet, which would
        ''' otherwise be Nothing. No columns or rows are copied.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            ' Copies case sensitivity only when the source overrides its set's value. Otherwise
            ' this table keeps inheriting the setting from whichever set it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by name as strings, so two CultureInfo objects for the same
            ' culture count as equal and nothing is copied.
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The XML namespace follows the same rule: it is copied only when it differs from the
            ' source set's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, minimum capacity and display expression are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        ''' <summary>
        ''' Hidden from designers. This is Rows.Count, which includes rows marked Deleted but not
        ''' yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index is the position in Rows; an index out of range throws
        ''' IndexOutOfRangeException. The cast holds because NewRowFromBuilder creates only
        ''' istBusMapRow objects.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istBusMapRow
            Get
                Return CType(Me.Rows(index),istBusMapRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base RowDeleting, RowDeleted, RowChanging and RowChanged
        ''' events. The overrides below raise them after the base events.
        ''' </summary>
        Public Event istBusMapRowDeleting As istBusMapRowChangeEventHandler
        
        Public Event istBusMapRowDeleted As istBusMapRowChangeEventHandler
        
        Public Event istBusMapRowChanging As istBusMapRowChangeEventHandler
        
        Public Event istBusMapRowChanged As istBusMapRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row made by NewistBusMapRow. A row that already belongs to this table or
        ''' another table makes Rows.Add throw ArgumentException.
        ''' </summary>
        Public Overloads Sub AddistBusMapRow(ByVal row As istBusMapRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Yields rows typed as Object, so For Each callers must cast them to istBusMapRow. Adding
        ''' or removing rows during the loop makes the enumeration fail.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies columns and constraints but no rows. InitVars then binds the
        ''' column fields of the copy; this table has none.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istBusMapDataTable = CType(MyBase.Clone,istBusMapDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class build copies during Clone and Copy as istBusMapDataTable rather than
        ''' as a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istBusMapDataTable
        End Function
        
        ''' <summary>
        ''' There are no column fields here, so there is nothing to rebind.
        ''' </summary>
        Friend Sub InitVars()
        End Sub
        
        ''' <summary>
        ''' Adds no columns, so NewistBusMapRow returns rows without fields.
        ''' </summary>
        Private Sub InitClass()
        End Sub
        
        ''' <summary>
        ''' NewRow builds a detached row through NewRowFromBuilder. The row is not in Rows until
        ''' AddistBusMapRow or Rows.Add is called.
        ''' </summary>
        Public Function NewistBusMapRow() As istBusMapRow
            Return CType(Me.NewRow,istBusMapRow)
        End Function
        
        ''' <summary>
        ''' Makes every row this table creates, whether through NewRow or while loading data, an
        ''' istBusMapRow. The casts in Item and in the event overrides rely on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istBusMapRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row type to the base class, which uses it whenever it needs typed row
        ''' arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istBusMapRow)
        End Function
        
        ''' <summary>
        ''' The base class raises the untyped RowChanged first. The typed event is raised only when
        ''' its delegate field istBusMapRowChangedEvent holds a handler, so no argument object is
        ''' built when nobody listens.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istBusMapRowChangedEvent) Is Nothing) Then
                RaiseEvent istBusMapRowChanged(Me, New istBusMapRowChangeEvent(CType(e.Row,istBusMapRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' RowChanging runs before the change is stored. An exception thrown by a handler
        ''' propagates out of the assignment or Add call that caused it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istBusMapRowChangingEvent) Is Nothing) Then
                RaiseEvent istBusMapRowChanging(Me, New istBusMapRowChangeEvent(CType(e.Row,istBusMapRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time RowDeleted fires, the row is in the Deleted state. Handlers that read its
        ''' current values get DeletedRowInaccessibleException and must read the Original version
        ''' instead.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istBusMapRowDeletedEvent) Is Nothing) Then
                RaiseEvent istBusMapRowDeleted(Me, New istBusMapRowChangeEvent(CType(e.Row,istBusMapRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row can still be read normally, before it is marked Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istBusMapRowDeletingEvent) Is Nothing) Then
                RaiseEvent istBusMapRowDeleting(Me, New istBusMapRowChangeEvent(CType(e.Row,istBusMapRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes and accepts the row in one step. The row leaves Rows with no Deleted
        ''' state kept for a later update pass; calling Delete on the row keeps that state.
        ''' </summary>
        Public Sub RemoveistBusMapRow(ByVal row As istBusMapRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istBusMapRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cast once in the constructor so that property access needs no cast per
        ''' call.
        ''' </summary>
        Private tableistBusMap As istBusMapDataTable
        
        ''' <summary>
        ''' Only the owning table creates rows, through NewRowFromBuilder. The builder ties the row
        ''' to that table, so Me.Table is already set when the cast runs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistBusMap = CType(Me.Table,istBusMapDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istBusMapRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the change applies to.
        ''' </summary>
        Private eventRow As istBusMapRow
        
        ''' <summary>
        ''' What happened to the row, such as Add, Change, Delete or Commit, passed through from the
        ''' base event arguments.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's event overrides from DataRowChangeEventArgs. Both values are fixed
        ''' after construction, since the properties below are read-only.
        ''' </summary>
        Public Sub New(ByVal row As istBusMapRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istBusMapRow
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
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istBusTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column handles created in InitClass and re-read by name in InitVars. The row properties
        ''' go through these handles, so after a clone they must point at the clone's own columns.
        ''' </summary>
        Private columnbustype_UniId As Global.System.Data.DataColumn
        
        Private columnbustype_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' An Integer column with no default, so a new row holds DBNull here until a value is set.
        ''' </summary>
        Private columnbustype_MaxSpace As Global.System.Data.DataColumn
        
        Private columnbustype_lower_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A Boolean column that may be DBNull, which gives three states: True, False and DBNull.
        ''' </summary>
        Private columnbustype_UpperDeck As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' InitClass runs here, so each new instance has its five columns before it joins a set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istBusType")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies table settings only. No columns are created here, so the column fields stay
        ''' Nothing until InitVars runs against a schema that contains them.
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
        ''' The number of rows in Rows, hidden from designers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Friend scope lets other code in the assembly reach the column object. Outside callers
        ''' use the typed row properties instead.
        ''' </summary>
        Friend ReadOnly Property bustype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property bustype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_Name
            End Get
        End Property
        
        Friend ReadOnly Property bustype_MaxSpaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_MaxSpace
            End Get
        End Property
        
        Friend ReadOnly Property bustype_lower_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_lower_UniId
            End Get
        End Property
        
        Friend ReadOnly Property bustype_UpperDeckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbustype_UpperDeck
            End Get
        End Property
        
        ''' <summary>
        ''' Typed access by position. Rows are not ordered by bustype_UniId, so position 0 is simply
        ''' the first row stored.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istBusTypeRow
            Get
                Return CType(Me.Rows(index),istBusTypeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed versions of the four row events, raised from the overrides below only when a
        ''' handler is attached.
        ''' </summary>
        Public Event istBusTypeRowDeleting As istBusTypeRowChangeEventHandler
        
        Public Event istBusTypeRowDeleted As istBusTypeRowChangeEventHandler
        
        Public Event istBusTypeRowChanging As istBusTypeRowChangeEventHandler
        
        Public Event istBusTypeRowChanged As istBusTypeRowChangeEventHandler
        
        ''' <summary>
        ''' There is no key or unique constraint on this table, so two rows with the same
        ''' bustype_UniId are both accepted.
        ''' </summary>
        Public Overloads Sub AddistBusTypeRow(ByVal row As istBusTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Untyped row enumeration. Cast each item to istBusTypeRow to use the typed properties.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the schema with no rows, then rebinds the five column fields of the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istBusTypeDataTable = CType(MyBase.Clone,istBusTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base class when it needs a new table of this type during Clone or Copy.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istBusTypeDataTable
        End Function
        
        ''' <summary>
        ''' Looks up each column by name. If the schema lacks one, Columns returns Nothing, the
        ''' field becomes Nothing, and the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnbustype_UniId = MyBase.Columns("bustype_UniId")
            Me.columnbustype_Name = MyBase.Columns("bustype_Name")
            Me.columnbustype_MaxSpace = MyBase.Columns("bustype_MaxSpace")
            Me.columnbustype_lower_UniId = MyBase.Columns("bustype_lower_UniId")
            Me.columnbustype_UpperDeck = MyBase.Columns("bustype_UpperDeck")
        End Sub
        
        ''' <summary>
        ''' Adds five columns at fixed positions 0 to 4, written as XML elements, with no keys,
        ''' defaults or null rules. A new row therefore holds DBNull in every column.
        ''' </summary>
        Private Sub InitClass()
            ' A Nothing expression makes this a stored column rather than a computed one.
            Me.columnbustype_UniId = New Global.System.Data.DataColumn("bustype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbustype_UniId)
            Me.columnbustype_Name = New Global.System.Data.DataColumn("bustype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbustype_Name)
            Me.columnbustype_MaxSpace = New Global.System.Data.DataColumn("bustype_MaxSpace", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbustype_MaxSpace)
            Me.columnbustype_lower_UniId = New Global.System.Data.DataColumn("bustype_lower_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbustype_lower_UniId)
            ' The last column added, at position 4. Its Boolean values print as true or false when
            ' the set is written as XML.
            Me.columnbustype_UpperDeck = New Global.System.Data.DataColumn("bustype_UpperDeck", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbustype_UpperDeck)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with every column DBNull. Set its values, then pass it to
        ''' AddistBusTypeRow.
        ''' </summary>
        Public Function NewistBusTypeRow() As istBusTypeRow
            Return CType(Me.NewRow,istBusTypeRow)
        End Function
        
        ''' <summary>
        ''' Makes every row created by this table, by NewRow or by loading, an istBusTypeRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istBusTypeRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row class this table holds.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istBusTypeRow)
        End Function
        
        ''' <summary>
        ''' The base class raises RowChanged first; the typed event follows only when a handler is
        ''' subscribed.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istBusTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent istBusTypeRowChanged(Me, New istBusTypeRowChangeEvent(CType(e.Row,istBusTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The typed RowChanging is raised before the new value is committed. An exception from a
        ''' handler stops the change and reaches the caller.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istBusTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent istBusTypeRowChanging(Me, New istBusTypeRowChangeEvent(CType(e.Row,istBusTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is already marked Deleted at this point, so handlers reading current values
        ''' throw DeletedRowInaccessibleException.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istBusTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istBusTypeRowDeleted(Me, New istBusTypeRowChangeEvent(CType(e.Row,istBusTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row's values are still readable when this fires.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istBusTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istBusTypeRowDeleting(Me, New istBusTypeRowChangeEvent(CType(e.Row,istBusTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted, so no pending deletion is left
        ''' for an adapter to send.
        ''' </summary>
        Public Sub RemoveistBusTypeRow(ByVal row As istBusTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istBusTypeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cast once so the properties can read its column fields directly.
        ''' </summary>
        Private tableistBusType As istBusTypeDataTable
        
        ''' <summary>
        ''' Runs inside NewRowFromBuilder. The builder already binds the row to its table, so
        ''' Me.Table is valid here.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistBusType = CType(Me.Table,istBusTypeDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads the cell as Integer. A DBNull cell makes CType throw InvalidCastException, which
        ''' is rethrown as StrongTypingException with the original exception inside. Call
        ''' Isbustype_UniIdNull first when the value may be missing.
        ''' </summary>
        Public Property bustype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistBusType.bustype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' An Integer can never be DBNull, so this setter cannot clear the cell;
                ' Setbustype_UniIdNull does that.
                Me(Me.tableistBusType.bustype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull name is not turned into Nothing or an empty string: the getter throws
        ''' StrongTypingException instead.
        ''' </summary>
        Public Property bustype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBusType.bustype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBusType.bustype_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: on a new row, Isbustype_MaxSpaceNull is True and this getter throws. After
        ''' bustype_MaxSpace = 50, it returns 50 and Isbustype_MaxSpaceNull is False.
        ''' </summary>
        Public Property bustype_MaxSpace() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistBusType.bustype_MaxSpaceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBusType.bustype_MaxSpaceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same read pattern as bustype_UniId: an Integer value, or StrongTypingException when
        ''' the cell holds DBNull.
        ''' </summary>
        Public Property bustype_lower_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistBusType.bustype_lower_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBusType.bustype_lower_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True or False, or throws StrongTypingException for the third state, DBNull.
        ''' </summary>
        Public Property bustype_UpperDeck() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistBusType.bustype_UpperDeckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBusType.bustype_UpperDeckColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when the current value in bustype_UniId is DBNull. This is the safe test before
        ''' reading the typed property.
        ''' </summary>
        Public Function Isbustype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistBusType.bustype_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull back to the cell. Like any assignment, it raises the RowChanging and
        ''' RowChanged events.
        ''' </summary>
        Public Sub Setbustype_UniIdNull()
            Me(Me.tableistBusType.bustype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading bustype_Name, whose getter throws on DBNull.
        ''' </summary>
        Public Function Isbustype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistBusType.bustype_NameColumn)
        End Function
        
        Public Sub Setbustype_NameNull()
            Me(Me.tableistBusType.bustype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbustype_MaxSpaceNull() As Boolean
            Return Me.IsNull(Me.tableistBusType.bustype_MaxSpaceColumn)
        End Function
        
        Public Sub Setbustype_MaxSpaceNull()
            Me(Me.tableistBusType.bustype_MaxSpaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbustype_lower_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistBusType.bustype_lower_UniIdColumn)
        End Function
        
        Public Sub Setbustype_lower_UniIdNull()
            Me(Me.tableistBusType.bustype_lower_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Separates the DBNull state of the Boolean column from True and False.
        ''' </summary>
        Public Function Isbustype_UpperDeckNull() As Boolean
            Return Me.IsNull(Me.tableistBusType.bustype_UpperDeckColumn)
        End Function
        
        Public Sub Setbustype_UpperDeckNull()
            Me(Me.tableistBusType.bustype_UpperDeckColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istBusTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The bus type row the change applies to.
        ''' </summary>
        Private eventRow As istBusTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Filled by the table's event overrides with the row and the action reported by the base
        ''' event.
        ''' </summary>
        Public Sub New(ByVal row As istBusTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istBusTypeRow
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
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCityDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column handles for the city table, set in InitClass and rebound by name in InitVars.
        ''' </summary>
        Private columncity_UniId As Global.System.Data.DataColumn
        
        Private columncity_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' An Integer column with no constraint, so any value is accepted, including ids that match
        ''' no row elsewhere.
        ''' </summary>
        Private columnregion_UniId As Global.System.Data.DataColumn
        
        Private columncountry_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the four columns right away through InitClass.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istCity")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies the other table's settings only when they differ from its set's values. The
        ''' source table must belong to a DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Culture names are compared, so only a real difference in culture is copied.
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, capacity and display expression are always taken from the source table.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        ''' <summary>
        ''' The row count, including rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Assembly-internal access to the column behind the typed city_UniId property.
        ''' </summary>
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
        
        ''' <summary>
        ''' Typed row at a position in Rows. An index out of range throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istCityRow
            Get
                Return CType(Me.Rows(index),istCityRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events, raised after the base events and only when handlers are attached.
        ''' </summary>
        Public Event istCityRowDeleting As istCityRowChangeEventHandler
        
        Public Event istCityRowDeleted As istCityRowChangeEventHandler
        
        Public Event istCityRowChanging As istCityRowChangeEventHandler
        
        Public Event istCityRowChanged As istCityRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a detached city row. With no key, duplicate ids are allowed.
        ''' </summary>
        Public Overloads Sub AddistCityRow(ByVal row As istCityRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Untyped enumeration of the rows, each one an istCityRow at runtime.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the schema without rows, then rebinds the four column fields of the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCityDataTable = CType(MyBase.Clone,istCityDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Factory the base class uses to build typed copies.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCityDataTable
        End Function
        
        ''' <summary>
        ''' Re-reads the four column handles by name. A missing column leaves its field Nothing, and
        ''' the row property using it then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncity_UniId = MyBase.Columns("city_UniId")
            Me.columncity_Name = MyBase.Columns("city_Name")
            Me.columnregion_UniId = MyBase.Columns("region_UniId")
            Me.columncountry_UniId = MyBase.Columns("country_UniId")
        End Sub
        
        ''' <summary>
        ''' Adds four columns at positions 0 to 3, with no key and no defaults, so a new row is
        ''' DBNull throughout.
        ''' </summary>
        Private Sub InitClass()
            Me.columncity_UniId = New Global.System.Data.DataColumn("city_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_UniId)
            Me.columncity_Name = New Global.System.Data.DataColumn("city_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_Name)
            ' region_UniId and country_UniId are plain Integer columns, with no constraint tying
            ' them to other tables here.
            Me.columnregion_UniId = New Global.System.Data.DataColumn("region_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregion_UniId)
            Me.columncountry_UniId = New Global.System.Data.DataColumn("country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_UniId)
        End Sub
        
        ''' <summary>
        ''' Returns a detached, all-DBNull city row.
        ''' </summary>
        Public Function NewistCityRow() As istCityRow
            Return CType(Me.NewRow,istCityRow)
        End Function
        
        ''' <summary>
        ''' Ensures that rows created or loaded by this table are istCityRow objects.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCityRow(builder)
        End Function
        
        ''' <summary>
        ''' Declares istCityRow as the row class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCityRow)
        End Function
        
        ''' <summary>
        ''' The typed RowChanged follows the base event and is skipped when it has no subscribers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istCityRowChangedEvent) Is Nothing) Then
                RaiseEvent istCityRowChanged(Me, New istCityRowChangeEvent(CType(e.Row,istCityRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is stored. An exception from a handler aborts the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istCityRowChangingEvent) Is Nothing) Then
                RaiseEvent istCityRowChanging(Me, New istCityRowChangeEvent(CType(e.Row,istCityRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is already in the Deleted state, so its current values can no longer be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istCityRowDeletedEvent) Is Nothing) Then
                RaiseEvent istCityRowDeleted(Me, New istCityRowChangeEvent(CType(e.Row,istCityRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is still readable here, before it is marked Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istCityRowDeletingEvent) Is Nothing) Then
                RaiseEvent istCityRowDeleting(Me, New istCityRowChangeEvent(CType(e.Row,istCityRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row and accepts the removal in one step.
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
        ''' The owning city table, cached for column access.
        ''' </summary>
        Private tableistCity As istCityDataTable
        
        ''' <summary>
        ''' Caches the table that the builder attached this row to.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCity = CType(Me.Table,istCityDataTable)
        End Sub
        
        ''' <summary>
        ''' Returns city_UniId, or throws StrongTypingException when the cell is DBNull.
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
        
        ''' <summary>
        ''' A DBNull city name throws StrongTypingException rather than returning Nothing.
        ''' </summary>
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
        ''' Example: a new row has DBNull here. Reading throws until region_UniId = 3 is set; it
        ''' then returns 3.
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
        
        ''' <summary>
        ''' The same pattern as region_UniId, for the country_UniId column.
        ''' </summary>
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
        ''' Safe test for DBNull before reading city_UniId.
        ''' </summary>
        Public Function Iscity_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCity.city_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, which the typed setter cannot do, and raises the change events.
        ''' </summary>
        Public Sub Setcity_UniIdNull()
            Me(Me.tableistCity.city_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when city_Name holds DBNull.
        ''' </summary>
        Public Function Iscity_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCity.city_NameColumn)
        End Function
        
        Public Sub Setcity_NameNull()
            Me(Me.tableistCity.city_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DBNull in region_UniId.
        ''' </summary>
        Public Function Isregion_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCity.region_UniIdColumn)
        End Function
        
        Public Sub Setregion_UniIdNull()
            Me(Me.tableistCity.region_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DBNull in country_UniId.
        ''' </summary>
        Public Function Iscountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCity.country_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears country_UniId back to DBNull.
        ''' </summary>
        Public Sub Setcountry_UniIdNull()
            Me(Me.tableistCity.country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCityRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The city row the event concerns.
        ''' </summary>
        Private eventRow As istCityRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Holds the row and the action reported by the base event for the typed handlers.
        ''' </summary>
        Public Sub New(ByVal row As istCityRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row passed in when the event was raised.
        ''' </summary>
        Public ReadOnly Property Row() As istCityRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action reported by the base event, such as Add or Change.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        Partial Public Class istCountryDataTable
        Implements Global.System.Collections.IEnumerable
        ''' <summary>
        ''' Passes the table name "istCountry", the name the set's InitVars looks up, and builds the
        ''' columns through InitClass.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istCountry")
            Me.InitClass
        End Sub
        ''' <summary>
        ''' Copy constructor for the country table. The settings compared below require the source
        ''' table to be in a DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            ' Case sensitivity is copied only when the source overrides its set's value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The locale is copied only when the culture names differ.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when it differs from the source set's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' These three settings are always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        ''' <summary>
        ''' The row count, hidden from designers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Assembly-internal access to the country id column.
        ''' </summary>
        Friend ReadOnly Property country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_UniId
            End Get
        End Property
        ''' <summary>
        ''' Assembly-internal access to the country_NameHun column.
        ''' </summary>
        Friend ReadOnly Property country_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_NameHun
            End Get
        End Property
        ''' <summary>
        ''' Typed row at a position in Rows. An index out of range throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istCountryRow
            Get
                Return CType(Me.Rows(index),istCountryRow)
            End Get
        End Property
        ''' <summary>
        ''' Appends a detached country row. A row that already belongs to a table is rejected with
        ''' ArgumentException.
        ''' </summary>
        Public Overloads Sub AddistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Untyped enumeration over Rows; callers cast to istCountryRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' The base Clone copies the schema without rows; InitVars then binds the copy's column
        ''' fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCountryDataTable = CType(MyBase.Clone,istCountryDataTable)
            ' Without this call, the copy's column fields would not be bound to the copy's own
            ' columns.
            cln.InitVars
            Return cln
        End Function
    End Class

    Partial Public Class istCountryRow
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRegionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column handles for the region table, created in InitClass and rebound in InitVars.
        ''' </summary>
        Private columnregion_UniId As Global.System.Data.DataColumn
        
        Private columnregion_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' An Integer column with no constraint, so values are not checked against any country row
        ''' here.
        ''' </summary>
        Private columncountry_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the region schema at construction.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istRegion")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings from another table that belongs to a DataSet; no columns or rows are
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
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Assembly-internal handle behind the typed region_UniId property.
        ''' </summary>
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
        
        ''' <summary>
        ''' Typed access by position in Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istRegionRow
            Get
                Return CType(Me.Rows(index),istRegionRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events raised by the overrides below when handlers are attached.
        ''' </summary>
        Public Event istRegionRowDeleting As istRegionRowChangeEventHandler
        
        Public Event istRegionRowDeleted As istRegionRowChangeEventHandler
        
        Public Event istRegionRowChanging As istRegionRowChangeEventHandler
        
        Public Event istRegionRowChanged As istRegionRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a detached region row. There is no key, so duplicates are allowed.
        ''' </summary>
        Public Overloads Sub AddistRegionRow(ByVal row As istRegionRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Yields each row as Object.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the schema without rows, then rebinds the three column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istRegionDataTable = CType(MyBase.Clone,istRegionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Factory used by the base class for typed copies.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istRegionDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds the three column handles by name. A missing name yields Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnregion_UniId = MyBase.Columns("region_UniId")
            Me.columnregion_Name = MyBase.Columns("region_Name")
            Me.columncountry_UniId = MyBase.Columns("country_UniId")
        End Sub
        
        ''' <summary>
        ''' Adds three columns at positions 0 to 2, with no key or defaults.
        ''' </summary>
        Private Sub InitClass()
            Me.columnregion_UniId = New Global.System.Data.DataColumn("region_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregion_UniId)
            Me.columnregion_Name = New Global.System.Data.DataColumn("region_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregion_Name)
            ' country_UniId is the last column, at position 2.
            Me.columncountry_UniId = New Global.System.Data.DataColumn("country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_UniId)
        End Sub
        
        ''' <summary>
        ''' Returns a detached region row with all columns DBNull.
        ''' </summary>
        Public Function NewistRegionRow() As istRegionRow
            Return CType(Me.NewRow,istRegionRow)
        End Function
        
        ''' <summary>
        ''' Ensures that every row of this table is an istRegionRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istRegionRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports istRegionRow as the row class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istRegionRow)
        End Function
        
        ''' <summary>
        ''' The typed RowChanged is raised after the base event, and only when it has subscribers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istRegionRowChangedEvent) Is Nothing) Then
                RaiseEvent istRegionRowChanged(Me, New istRegionRowChangeEvent(CType(e.Row,istRegionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' An exception in a RowChanging handler cancels the change and reaches the caller.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istRegionRowChangingEvent) Is Nothing) Then
                RaiseEvent istRegionRowChanging(Me, New istRegionRowChangeEvent(CType(e.Row,istRegionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Handlers see the row already marked Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istRegionRowDeletedEvent) Is Nothing) Then
                RaiseEvent istRegionRowDeleted(Me, New istRegionRowChangeEvent(CType(e.Row,istRegionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row is still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istRegionRowDeletingEvent) Is Nothing) Then
                RaiseEvent istRegionRowDeleting(Me, New istRegionRowChangeEvent(CType(e.Row,istRegionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row without leaving a Deleted state behind.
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
        ''' The owning region table, cached once.
        ''' </summary>
        Private tableistRegion As istRegionDataTable
        
        ''' <summary>
        ''' Caches the table this row was built for.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistRegion = CType(Me.Table,istRegionDataTable)
        End Sub
        
        ''' <summary>
        ''' Returns the id, or throws StrongTypingException when it is DBNull.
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
        
        ''' <summary>
        ''' The region name, or StrongTypingException when it is DBNull.
        ''' </summary>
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
        ''' The country id, or StrongTypingException when it is DBNull.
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
        ''' Test for DBNull before reading region_UniId.
        ''' </summary>
        Public Function Isregion_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistRegion.region_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull into region_UniId.
        ''' </summary>
        Public Sub Setregion_UniIdNull()
            Me(Me.tableistRegion.region_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DBNull before reading region_Name.
        ''' </summary>
        Public Function Isregion_NameNull() As Boolean
            Return Me.IsNull(Me.tableistRegion.region_NameColumn)
        End Function
        
        Public Sub Setregion_NameNull()
            Me(Me.tableistRegion.region_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DBNull before reading country_UniId.
        ''' </summary>
        Public Function Iscountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistRegion.country_UniIdColumn)
        End Function
        
        Public Sub Setcountry_UniIdNull()
            Me(Me.tableistRegion.country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRegionRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The region row the change concerns.
        ''' </summary>
        Private eventRow As istRegionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the row and the action for typed region handlers.
        ''' </summary>
        Public Sub New(ByVal row As istRegionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row given at construction.
        ''' </summary>
        Public ReadOnly Property Row() As istRegionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action reported for the row.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istSeatDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Primary key column handle. Its values are unique, never DBNull, and auto-assigned as -1,
        ''' -2, -3 for new rows.
        ''' </summary>
        Private columnseat_UniId As Global.System.Data.DataColumn
        
        Private columnseat_SysActive As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' seat_resdetcont_UniId and the other id columns below are plain Integer columns with no
        ''' constraints.
        ''' </summary>
        Private columnseat_resdetcont_UniId As Global.System.Data.DataColumn
        
        Private columnseat_respass_UniId As Global.System.Data.DataColumn
        
        Private columnseat_transstation_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Byte array column. Unlike the id columns, it is not a number.
        ''' </summary>
        Private columnseat_ts As Global.System.Data.DataColumn
        
        Private columnseat_busmap_UniId As Global.System.Data.DataColumn
        
        Private columnseat_headcont_UniId As Global.System.Data.DataColumn
        
        Private columnseat_transheadcount_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the nine columns and the primary key at construction.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istSeat")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copy constructor. The constraints and auto-increment set in InitClass are not applied
        ''' here, since InitClass is not called.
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
        ''' Counts all rows in Rows, including rows pending deletion.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Assembly-internal handle for the key column used by FindByseat_UniId.
        ''' </summary>
        Friend ReadOnly Property seat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseat_UniId
            End Get
        End Property
        
        Friend ReadOnly Property seat_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseat_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property seat_resdetcont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseat_resdetcont_UniId
            End Get
        End Property
        
        Friend ReadOnly Property seat_respass_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseat_respass_UniId
            End Get
        End Property
        
        Friend ReadOnly Property seat_transstation_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseat_transstation_UniId
            End Get
        End Property
        
        ''' <summary>
        ''' Handle for the Byte array column seat_ts.
        ''' </summary>
        Friend ReadOnly Property seat_tsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseat_ts
            End Get
        End Property
        
        Friend ReadOnly Property seat_busmap_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseat_busmap_UniId
            End Get
        End Property
        
        Friend ReadOnly Property seat_headcont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseat_headcont_UniId
            End Get
        End Property
        
        Friend ReadOnly Property seat_transheadcount_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseat_transheadcount_UniId
            End Get
        End Property
        
        ''' <summary>
        ''' Typed access by position. The position does not follow seat_UniId order.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istSeatRow
            Get
                Return CType(Me.Rows(index),istSeatRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events, raised only when handlers are attached.
        ''' </summary>
        Public Event istSeatRowDeleting As istSeatRowChangeEventHandler
        
        Public Event istSeatRowDeleted As istSeatRowChangeEventHandler
        
        Public Event istSeatRowChanging As istSeatRowChangeEventHandler
        
        Public Event istSeatRowChanged As istSeatRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a detached seat row. A seat_UniId already present in the table makes the add
        ''' throw ConstraintException, because constraints are enforced.
        ''' </summary>
        Public Overloads Sub AddistSeatRow(ByVal row As istSeatRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Looks the row up through the primary key and returns Nothing when no row has that id.
        ''' Example: after two new rows are added, FindByseat_UniId(-2) returns the second of them.
        ''' </summary>
        Public Function FindByseat_UniId(ByVal seat_UniId As Integer) As istSeatRow
            Return CType(Me.Rows.Find(New Object() {seat_UniId}),istSeatRow)
        End Function
        
        ''' <summary>
        ''' Untyped enumeration; each item is an istSeatRow at runtime.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the schema, including the key and auto-increment settings, without rows, then
        ''' rebinds the nine column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istSeatDataTable = CType(MyBase.Clone,istSeatDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Factory used by the base class for typed copies.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istSeatDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds all nine handles by name. A missing column leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnseat_UniId = MyBase.Columns("seat_UniId")
            Me.columnseat_SysActive = MyBase.Columns("seat_SysActive")
            Me.columnseat_resdetcont_UniId = MyBase.Columns("seat_resdetcont_UniId")
            Me.columnseat_respass_UniId = MyBase.Columns("seat_respass_UniId")
            Me.columnseat_transstation_UniId = MyBase.Columns("seat_transstation_UniId")
            Me.columnseat_ts = MyBase.Columns("seat_ts")
            Me.columnseat_busmap_UniId = MyBase.Columns("seat_busmap_UniId")
            Me.columnseat_headcont_UniId = MyBase.Columns("seat_headcont_UniId")
            Me.columnseat_transheadcount_UniId = MyBase.Columns("seat_transheadcount_UniId")
        End Sub
        
        ''' <summary>
        ''' Adds nine columns at positions 0 to 8, then makes seat_UniId the primary key with
        ''' negative auto-numbering.
        ''' </summary>
        Private Sub InitClass()
            Me.columnseat_UniId = New Global.System.Data.DataColumn("seat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseat_UniId)
            Me.columnseat_SysActive = New Global.System.Data.DataColumn("seat_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseat_SysActive)
            Me.columnseat_resdetcont_UniId = New Global.System.Data.DataColumn("seat_resdetcont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseat_resdetcont_UniId)
            Me.columnseat_respass_UniId = New Global.System.Data.DataColumn("seat_respass_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseat_respass_UniId)
            Me.columnseat_transstation_UniId = New Global.System.Data.DataColumn("seat_transstation_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseat_transstation_UniId)
            ' seat_ts stores raw bytes, with no default.
            Me.columnseat_ts = New Global.System.Data.DataColumn("seat_ts", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseat_ts)
            Me.columnseat_busmap_UniId = New Global.System.Data.DataColumn("seat_busmap_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseat_busmap_UniId)
            Me.columnseat_headcont_UniId = New Global.System.Data.DataColumn("seat_headcont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseat_headcont_UniId)
            Me.columnseat_transheadcount_UniId = New Global.System.Data.DataColumn("seat_transheadcount_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseat_transheadcount_UniId)
            ' The True argument makes this unique constraint the primary key, which Rows.Find and
            ' FindByseat_UniId require.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnseat_UniId}, true))
            ' Each NewRow call draws the next value, so the first three new seats get -1, -2 and
            ' -3. The values stay negative and apart from any positive ids loaded into the table.
            Me.columnseat_UniId.AutoIncrement = true
            ' Seed -1 is the first value handed out.
            Me.columnseat_UniId.AutoIncrementSeed = -1
            Me.columnseat_UniId.AutoIncrementStep = -1
            ' Never DBNull. Together with auto-increment, this means seat_UniId always holds a
            ' value, so its getter needs no DBNull check.
            Me.columnseat_UniId.AllowDBNull = false
            ' Keeps the column unique, which Constraint1 already ensures.
            Me.columnseat_UniId.Unique = true
        End Sub
        
        ''' <summary>
        ''' The new row already holds its negative seat_UniId but stays detached until it is added.
        ''' </summary>
        Public Function NewistSeatRow() As istSeatRow
            Return CType(Me.NewRow,istSeatRow)
        End Function
        
        ''' <summary>
        ''' Ensures that rows created or loaded by this table are istSeatRow objects.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istSeatRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports istSeatRow as the row class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istSeatRow)
        End Function
        
        ''' <summary>
        ''' The base RowChanged first, then the typed one when it has subscribers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istSeatRowChangedEvent) Is Nothing) Then
                RaiseEvent istSeatRowChanged(Me, New istSeatRowChangeEvent(CType(e.Row,istSeatRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is stored. An exception from a handler aborts it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istSeatRowChangingEvent) Is Nothing) Then
                RaiseEvent istSeatRowChanging(Me, New istSeatRowChangeEvent(CType(e.Row,istSeatRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is in the Deleted state when this fires.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istSeatRowDeletedEvent) Is Nothing) Then
                RaiseEvent istSeatRowDeleted(Me, New istSeatRowChangeEvent(CType(e.Row,istSeatRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is still readable when this fires.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istSeatRowDeletingEvent) Is Nothing) Then
                RaiseEvent istSeatRowDeleting(Me, New istSeatRowChangeEvent(CType(e.Row,istSeatRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes and accepts in one step, so no Deleted row remains for a later update pass.
        ''' </summary>
        Public Sub RemoveistSeatRow(ByVal row As istSeatRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istSeatRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning seat table, cached once.
        ''' </summary>
        Private tableistSeat As istSeatDataTable
        
        ''' <summary>
        ''' Caches the table this row was created for.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistSeat = CType(Me.Table,istSeatDataTable)
        End Sub
        
        ''' <summary>
        ''' No Try block here: the key column never holds DBNull, so the cast to Integer always has
        ''' a value to convert.
        ''' </summary>
        Public Property seat_UniId() As Integer
            Get
                Return CType(Me(Me.tableistSeat.seat_UniIdColumn),Integer)
            End Get
            Set
                ' Changing the key to an id another row already uses throws ConstraintException.
                Me(Me.tableistSeat.seat_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the flag, or throws StrongTypingException when it is DBNull. There is no
        ''' default, so a new seat holds DBNull.
        ''' </summary>
        Public Property seat_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistSeat.seat_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSeat.seat_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer id read, or StrongTypingException on DBNull.
        ''' </summary>
        Public Property seat_resdetcont_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSeat.seat_resdetcont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSeat.seat_resdetcont_UniIdColumn) = value
            End Set
        End Property
        
        Public Property seat_respass_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSeat.seat_respass_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSeat.seat_respass_UniIdColumn) = value
            End Set
        End Property
        
        Public Property seat_transstation_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSeat.seat_transstation_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSeat.seat_transstation_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored byte array, or throws StrongTypingException when the cell is DBNull.
        ''' </summary>
        Public Property seat_ts() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableistSeat.seat_tsColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSeat.seat_tsColumn) = value
            End Set
        End Property
        
        Public Property seat_busmap_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSeat.seat_busmap_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSeat.seat_busmap_UniIdColumn) = value
            End Set
        End Property
        
        Public Property seat_headcont_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSeat.seat_headcont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSeat.seat_headcont_UniIdColumn) = value
            End Set
        End Property
        
        Public Property seat_transheadcount_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSeat.seat_transheadcount_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSeat.seat_transheadcount_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is no Is/Set null pair for seat_UniId, since that column cannot be DBNull. The
        ''' pairs start here with the nullable columns.
        ''' </summary>
        Public Function Isseat_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistSeat.seat_SysActiveColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull into seat_SysActive and raises the change events.
        ''' </summary>
        Public Sub Setseat_SysActiveNull()
            Me(Me.tableistSeat.seat_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isseat_resdetcont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSeat.seat_resdetcont_UniIdColumn)
        End Function
        
        Public Sub Setseat_resdetcont_UniIdNull()
            Me(Me.tableistSeat.seat_resdetcont_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isseat_respass_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSeat.seat_respass_UniIdColumn)
        End Function
        
        Public Sub Setseat_respass_UniIdNull()
            Me(Me.tableistSeat.seat_respass_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isseat_transstation_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSeat.seat_transstation_UniIdColumn)
        End Function
        
        Public Sub Setseat_transstation_UniIdNull()
            Me(Me.tableistSeat.seat_transstation_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for a missing seat_ts before reading it.
        ''' </summary>
        Public Function Isseat_tsNull() As Boolean
            Return Me.IsNull(Me.tableistSeat.seat_tsColumn)
        End Function
        
        ''' <summary>
        ''' Clears seat_ts back to DBNull.
        ''' </summary>
        Public Sub Setseat_tsNull()
            Me(Me.tableistSeat.seat_tsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isseat_busmap_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSeat.seat_busmap_UniIdColumn)
        End Function
        
        Public Sub Setseat_busmap_UniIdNull()
            Me(Me.tableistSeat.seat_busmap_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isseat_headcont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSeat.seat_headcont_UniIdColumn)
        End Function
        
        Public Sub Setseat_headcont_UniIdNull()
            Me(Me.tableistSeat.seat_headcont_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isseat_transheadcount_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSeat.seat_transheadcount_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears seat_transheadcount_UniId back to DBNull.
        ''' </summary>
        Public Sub Setseat_transheadcount_UniIdNull()
            Me(Me.tableistSeat.seat_transheadcount_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istSeatRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The seat row the change concerns.
        ''' </summary>
        Private eventRow As istSeatRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Holds the row and the action for typed seat handlers.
        ''' </summary>
        Public Sub New(ByVal row As istSeatRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row given at construction.
        ''' </summary>
        Public ReadOnly Property Row() As istSeatRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action given at construction.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        Partial Public Class istTransportContDataTable
    End Class

    Partial Public Class istTransportContRow
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportGroupDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Handle for the id column. It has no key, so lookups by id need Select or a loop.
        ''' </summary>
        Private columntransgroup_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Handle for the name column, which may hold DBNull.
        ''' </summary>
        Private columntransgroup_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the two columns at construction.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istTransportGroup")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings from a table that belongs to a DataSet, without columns or rows.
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
        ''' The row count, hidden from designers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Assembly-internal access to the id column.
        ''' </summary>
        Friend ReadOnly Property transgroup_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransgroup_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transgroup_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransgroup_Name
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row at a position in Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportGroupRow
            Get
                Return CType(Me.Rows(index),istTransportGroupRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events, raised only when handlers are attached.
        ''' </summary>
        Public Event istTransportGroupRowDeleting As istTransportGroupRowChangeEventHandler
        
        Public Event istTransportGroupRowDeleted As istTransportGroupRowChangeEventHandler
        
        Public Event istTransportGroupRowChanging As istTransportGroupRowChangeEventHandler
        
        Public Event istTransportGroupRowChanged As istTransportGroupRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a detached group row. Duplicate ids are accepted.
        ''' </summary>
        Public Overloads Sub AddistTransportGroupRow(ByVal row As istTransportGroupRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Untyped enumeration over the rows.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the schema without rows and rebinds the two column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTransportGroupDataTable = CType(MyBase.Clone,istTransportGroupDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Factory used by the base class for typed copies.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTransportGroupDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds both handles by column name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columntransgroup_UniId = MyBase.Columns("transgroup_UniId")
            Me.columntransgroup_Name = MyBase.Columns("transgroup_Name")
        End Sub
        
        ''' <summary>
        ''' Adds two columns at positions 0 and 1, with no key or defaults.
        ''' </summary>
        Private Sub InitClass()
            Me.columntransgroup_UniId = New Global.System.Data.DataColumn("transgroup_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransgroup_UniId)
            Me.columntransgroup_Name = New Global.System.Data.DataColumn("transgroup_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransgroup_Name)
        End Sub
        
        ''' <summary>
        ''' A new group row starts with both columns DBNull.
        ''' </summary>
        Public Function NewistTransportGroupRow() As istTransportGroupRow
            Return CType(Me.NewRow,istTransportGroupRow)
        End Function
        
        ''' <summary>
        ''' Ensures that rows created here are istTransportGroupRow objects.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTransportGroupRow(builder)
        End Function
        
        ''' <summary>
        ''' Declares the row class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTransportGroupRow)
        End Function
        
        ''' <summary>
        ''' The typed event follows the base RowChanged when it has subscribers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istTransportGroupRowChangedEvent) Is Nothing) Then
                RaiseEvent istTransportGroupRowChanged(Me, New istTransportGroupRowChangeEvent(CType(e.Row,istTransportGroupRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' An exception from a handler cancels the pending change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istTransportGroupRowChangingEvent) Is Nothing) Then
                RaiseEvent istTransportGroupRowChanging(Me, New istTransportGroupRowChangeEvent(CType(e.Row,istTransportGroupRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is already marked Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istTransportGroupRowDeletedEvent) Is Nothing) Then
                RaiseEvent istTransportGroupRowDeleted(Me, New istTransportGroupRowChangeEvent(CType(e.Row,istTransportGroupRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istTransportGroupRowDeletingEvent) Is Nothing) Then
                RaiseEvent istTransportGroupRowDeleting(Me, New istTransportGroupRowChangeEvent(CType(e.Row,istTransportGroupRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row and accepts the removal at once.
        ''' </summary>
        Public Sub RemoveistTransportGroupRow(ByVal row As istTransportGroupRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportGroupRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning group table, cached once.
        ''' </summary>
        Private tableistTransportGroup As istTransportGroupDataTable
        
        ''' <summary>
        ''' Caches the table from the builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTransportGroup = CType(Me.Table,istTransportGroupDataTable)
        End Sub
        
        ''' <summary>
        ''' The id, or StrongTypingException on DBNull.
        ''' </summary>
        Public Property transgroup_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportGroup.transgroup_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportGroup.transgroup_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The name, or StrongTypingException on DBNull; it never returns Nothing.
        ''' </summary>
        Public Property transgroup_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportGroup.transgroup_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportGroup.transgroup_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Test for DBNull in the id column.
        ''' </summary>
        Public Function Istransgroup_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportGroup.transgroup_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in the id column.
        ''' </summary>
        Public Sub Settransgroup_UniIdNull()
            Me(Me.tableistTransportGroup.transgroup_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DBNull in the name column.
        ''' </summary>
        Public Function Istransgroup_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTransportGroup.transgroup_NameColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in the name column.
        ''' </summary>
        Public Sub Settransgroup_NameNull()
            Me(Me.tableistTransportGroup.transgroup_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportGroupRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The group row the change concerns.
        ''' </summary>
        Private eventRow As istTransportGroupRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action for typed group handlers.
        ''' </summary>
        Public Sub New(ByVal row As istTransportGroupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row.
        ''' </summary>
        Public ReadOnly Property Row() As istTransportGroupRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        Partial Public Class istTransportHeadCountDataTable
    End Class

    Partial Public Class istTransportHeadCountRow
        ''' <summary>
        ''' Reads through tableistTransportHeadCount, like the other row classes. A DBNull cell
        ''' turns into StrongTypingException.
        ''' </summary>
        Public Property transheadcount_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistTransportHeadCount.transheadcount_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportHeadCount.transheadcount_SysActiveColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' The stage id of this head count row, read as Integer. DBNull throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property transheadcount_transstage_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportHeadCount.transheadcount_transstage_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportHeadCount.transheadcount_transstage_UniIdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' The transcont id of this row, with the same DBNull handling.
        ''' </summary>
        Public Property transheadcount_transcont_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportHeadCount.transheadcount_transcont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportHeadCount.transheadcount_transcont_UniIdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' The booked value as Integer. When it is DBNull, the getter throws rather than returning
        ''' 0.
        ''' </summary>
        Public Property transheadcount_Booked() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportHeadCount.transheadcount_BookedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportHeadCount.transheadcount_BookedColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Returns the Exist flag, or throws StrongTypingException when it is DBNull.
        ''' </summary>
        Public Property transheadcount_Exist() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistTransportHeadCount.transheadcount_ExistColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportHeadCount.transheadcount_ExistColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Reads the transcont_transline_UniId column of the head count table as Integer, with the
        ''' same DBNull rule as the other properties.
        ''' </summary>
        Public Property transcont_transline_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportHeadCount.transcont_transline_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportHeadCount.transcont_transline_UniIdColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportHeadCountRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The head count row the change concerns.
        ''' </summary>
        Private eventRow As istTransportHeadCountRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the row and the action for typed head count handlers.
        ''' </summary>
        Public Sub New(ByVal row As istTransportHeadCountRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row given at construction.
        ''' </summary>
        Public ReadOnly Property Row() As istTransportHeadCountRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action given at construction.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportLineDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Primary key handle. New rows get negative auto-assigned ids, and the column can never be
        ''' DBNull.
        ''' </summary>
        Private columntransline_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SysActive defaults to True for new rows.
        ''' </summary>
        Private columntransline_SysActive As Global.System.Data.DataColumn
        
        Private columntransline_transtype_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Client id column; it defaults to 0 rather than DBNull.
        ''' </summary>
        Private columntransline_client_TechId As Global.System.Data.DataColumn
        
        Private columntransline_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' transline_Number is stored as a String, not a number, and defaults to "".
        ''' </summary>
        Private columntransline_Number As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Comment has no default, so a new line holds DBNull here.
        ''' </summary>
        Private columntransline_Comment As Global.System.Data.DataColumn
        
        Private columntransline_UseStageCont As Global.System.Data.DataColumn
        
        Private columntransline_Caption As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' client_Name has no default and no constraint.
        ''' </summary>
        Private columnclient_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' transline_Active defaults to True, separately from SysActive.
        ''' </summary>
        Private columntransline_Active As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the eleven typed columns, the key, the defaults and the extra transtype_Name
        ''' column.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istTransportLine")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings only. Key, defaults and extra columns come from InitClass, which this
        ''' constructor does not call.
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
        ''' The row count, including rows pending deletion.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Handle for the key column used by FindBytransline_UniId.
        ''' </summary>
        Friend ReadOnly Property transline_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transline_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property transline_transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_transtype_UniId
            End Get
        End Property
        
        ''' <summary>
        ''' Handle for the client id column.
        ''' </summary>
        Friend ReadOnly Property transline_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_client_TechId
            End Get
        End Property
        
        Friend ReadOnly Property transline_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_Name
            End Get
        End Property
        
        Friend ReadOnly Property transline_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_Number
            End Get
        End Property
        
        Friend ReadOnly Property transline_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_Comment
            End Get
        End Property
        
        Friend ReadOnly Property transline_UseStageContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_UseStageCont
            End Get
        End Property
        
        Friend ReadOnly Property transline_CaptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_Caption
            End Get
        End Property
        
        ''' <summary>
        ''' Handle for the client_Name column.
        ''' </summary>
        Friend ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property
        
        Friend ReadOnly Property transline_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_Active
            End Get
        End Property
        
        ''' <summary>
        ''' Typed access by position, not by transline_UniId.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportLineRow
            Get
                Return CType(Me.Rows(index),istTransportLineRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events, raised after the base events when handlers are attached.
        ''' </summary>
        Public Event istTransportLineRowDeleting As istTransportLineRowChangeEventHandler
        
        Public Event istTransportLineRowDeleted As istTransportLineRowChangeEventHandler
        
        Public Event istTransportLineRowChanging As istTransportLineRowChangeEventHandler
        
        Public Event istTransportLineRowChanged As istTransportLineRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a detached line row. A transline_UniId already present throws
        ''' ConstraintException.
        ''' </summary>
        Public Overloads Sub AddistTransportLineRow(ByVal row As istTransportLineRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Primary key lookup. It returns Nothing when no row has the id. Example: the first new
        ''' row added gets -1, so FindBytransline_UniId(-1) returns it.
        ''' </summary>
        Public Function FindBytransline_UniId(ByVal transline_UniId As Integer) As istTransportLineRow
            Return CType(Me.Rows.Find(New Object() {transline_UniId}),istTransportLineRow)
        End Function
        
        ''' <summary>
        ''' Untyped enumeration; the items are istTransportLineRow objects.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the schema, including key, defaults and transtype_Name, without rows, then
        ''' rebinds the eleven fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTransportLineDataTable = CType(MyBase.Clone,istTransportLineDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Factory used by the base class for typed copies.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTransportLineDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds the eleven handles by name. The transtype_Name column has no field, so it is not
        ''' rebound.
        ''' </summary>
        Friend Sub InitVars()
            Me.columntransline_UniId = MyBase.Columns("transline_UniId")
            Me.columntransline_SysActive = MyBase.Columns("transline_SysActive")
            Me.columntransline_transtype_UniId = MyBase.Columns("transline_transtype_UniId")
            Me.columntransline_client_TechId = MyBase.Columns("transline_client_TechId")
            Me.columntransline_Name = MyBase.Columns("transline_Name")
            Me.columntransline_Number = MyBase.Columns("transline_Number")
            Me.columntransline_Comment = MyBase.Columns("transline_Comment")
            Me.columntransline_UseStageCont = MyBase.Columns("transline_UseStageCont")
            Me.columntransline_Caption = MyBase.Columns("transline_Caption")
            ' client_Name is rebound alongside the transline_ columns.
            Me.columnclient_Name = MyBase.Columns("client_Name")
            Me.columntransline_Active = MyBase.Columns("transline_Active")
        End Sub
        
        ''' <summary>
        ''' Adds eleven typed columns at positions 0 to 10, makes transline_UniId the key with
        ''' negative auto-numbering, sets defaults and adds transtype_Name at position 11.
        ''' </summary>
        Private Sub InitClass()
            Me.columntransline_UniId = New Global.System.Data.DataColumn("transline_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_UniId)
            Me.columntransline_SysActive = New Global.System.Data.DataColumn("transline_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_SysActive)
            Me.columntransline_transtype_UniId = New Global.System.Data.DataColumn("transline_transtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_transtype_UniId)
            Me.columntransline_client_TechId = New Global.System.Data.DataColumn("transline_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_client_TechId)
            Me.columntransline_Name = New Global.System.Data.DataColumn("transline_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_Name)
            Me.columntransline_Number = New Global.System.Data.DataColumn("transline_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_Number)
            Me.columntransline_Comment = New Global.System.Data.DataColumn("transline_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_Comment)
            Me.columntransline_UseStageCont = New Global.System.Data.DataColumn("transline_UseStageCont", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_UseStageCont)
            Me.columntransline_Caption = New Global.System.Data.DataColumn("transline_Caption", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_Caption)
            Me.columnclient_Name = New Global.System.Data.DataColumn("client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
            Me.columntransline_Active = New Global.System.Data.DataColumn("transline_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_Active)
            ' The True argument makes transline_UniId the primary key, which Rows.Find needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntransline_UniId}, true))
            ' New rows draw ids from the auto-increment counter at NewRow time.
            Me.columntransline_UniId.AutoIncrement = true
            ' Seed and step of -1 give -1, -2, -3 for successive new rows.
            Me.columntransline_UniId.AutoIncrementSeed = -1
            Me.columntransline_UniId.AutoIncrementStep = -1
            ' Example of a new row: transline_UniId -1, SysActive True, transtype 0, client 0,
            ' Name "", Number "", UseStageCont False, Active True. Comment, Caption, client_Name
            ' and transtype_Name hold DBNull.
            Me.columntransline_SysActive.DefaultValue = True
            ' A default of 0 means a new row reads 0 here instead of throwing
            ' StrongTypingException.
            Me.columntransline_transtype_UniId.DefaultValue = 0
            Me.columntransline_client_TechId.DefaultValue = 0
            ' Empty string defaults keep the Name and Number getters from throwing on new rows.
            Me.columntransline_Name.DefaultValue = ""
            Me.columntransline_Number.DefaultValue = ""
            ' UseStageCont starts as False.
            Me.columntransline_UseStageCont.DefaultValue = False
            ' Active starts as True.
            Me.columntransline_Active.DefaultValue = True
            ' An extra String column added by name, with no field, typed property or default. It
            ' is reachable only as row("transtype_Name") and starts as DBNull.
            MyBase.Columns.Add("transtype_Name", GetType(String))
            ' Never DBNull. Together with auto-increment, this lets the id getter skip the DBNull
            ' check.
            Me.columntransline_UniId.AllowDBNull = false
            ' Uniqueness is already provided by Constraint1.
            Me.columntransline_UniId.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that already carries its negative id and the defaults.
        ''' </summary>
        Public Function NewistTransportLineRow() As istTransportLineRow
            Return CType(Me.NewRow,istTransportLineRow)
        End Function
        
        ''' <summary>
        ''' Ensures that rows created or loaded here are istTransportLineRow objects.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTransportLineRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports istTransportLineRow as the row class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTransportLineRow)
        End Function
        
        ''' <summary>
        ''' The typed RowChanged follows the base event and is skipped without subscribers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istTransportLineRowChangedEvent) Is Nothing) Then
                RaiseEvent istTransportLineRowChanged(Me, New istTransportLineRowChangeEvent(CType(e.Row,istTransportLineRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' An exception from a handler aborts the change before it is stored.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istTransportLineRowChangingEvent) Is Nothing) Then
                RaiseEvent istTransportLineRowChanging(Me, New istTransportLineRowChangeEvent(CType(e.Row,istTransportLineRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is marked Deleted when this fires.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istTransportLineRowDeletedEvent) Is Nothing) Then
                RaiseEvent istTransportLineRowDeleted(Me, New istTransportLineRowChangeEvent(CType(e.Row,istTransportLineRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is still readable when this fires.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istTransportLineRowDeletingEvent) Is Nothing) Then
                RaiseEvent istTransportLineRowDeleting(Me, New istTransportLineRowChangeEvent(CType(e.Row,istTransportLineRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row and accepts at once, leaving nothing pending for an update.
        ''' </summary>
        Public Sub RemoveistTransportLineRow(ByVal row As istTransportLineRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportLineRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning line table, cached once.
        ''' </summary>
        Private tableistTransportLine As istTransportLineDataTable
        
        ''' <summary>
        ''' Caches the table from the builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTransportLine = CType(Me.Table,istTransportLineDataTable)
        End Sub
        
        ''' <summary>
        ''' No DBNull guard is needed: the key column never holds DBNull.
        ''' </summary>
        Public Property transline_UniId() As Integer
            Get
                Return CType(Me(Me.tableistTransportLine.transline_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistTransportLine.transline_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to True on new rows, so it throws only after Settransline_SysActiveNull or when
        ''' loaded data holds DBNull.
        ''' </summary>
        Public Property transline_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistTransportLine.transline_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportLine.transline_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to 0 on new rows. Reading it throws StrongTypingException only when the cell is
        ''' DBNull.
        ''' </summary>
        Public Property transline_transtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportLine.transline_transtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportLine.transline_transtype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to 0, with the same DBNull rule as the other columns.
        ''' </summary>
        Public Property transline_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportLine.transline_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportLine.transline_client_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to "", so a new row reads "" rather than throwing.
        ''' </summary>
        Public Property transline_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportLine.transline_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportLine.transline_NameColumn) = value
            End Set
        End Property
        
        Public Property transline_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportLine.transline_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportLine.transline_NumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is no default here, so reading a new row's comment throws StrongTypingException
        ''' until one is set.
        ''' </summary>
        Public Property transline_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportLine.transline_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportLine.transline_CommentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False on new rows.
        ''' </summary>
        Public Property transline_UseStageCont() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistTransportLine.transline_UseStageContColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportLine.transline_UseStageContColumn) = value
            End Set
        End Property
        
        Public Property transline_Caption() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportLine.transline_CaptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportLine.transline_CaptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No default, so new rows throw here until client_Name is assigned.
        ''' </summary>
        Public Property client_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportLine.client_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportLine.client_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to True on new rows.
        ''' </summary>
        Public Property transline_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistTransportLine.transline_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportLine.transline_ActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Test for DBNull in SysActive.
        ''' </summary>
        Public Function Istransline_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistTransportLine.transline_SysActiveColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull over the True default.
        ''' </summary>
        Public Sub Settransline_SysActiveNull()
            Me(Me.tableistTransportLine.transline_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransline_transtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportLine.transline_transtype_UniIdColumn)
        End Function
        
        Public Sub Settransline_transtype_UniIdNull()
            Me(Me.tableistTransportLine.transline_transtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransline_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportLine.transline_client_TechIdColumn)
        End Function
        
        Public Sub Settransline_client_TechIdNull()
            Me(Me.tableistTransportLine.transline_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransline_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTransportLine.transline_NameColumn)
        End Function
        
        Public Sub Settransline_NameNull()
            Me(Me.tableistTransportLine.transline_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DBNull in transline_Number.
        ''' </summary>
        Public Function Istransline_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistTransportLine.transline_NumberColumn)
        End Function
        
        Public Sub Settransline_NumberNull()
            Me(Me.tableistTransportLine.transline_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransline_CommentNull() As Boolean
            Return Me.IsNull(Me.tableistTransportLine.transline_CommentColumn)
        End Function
        
        Public Sub Settransline_CommentNull()
            Me(Me.tableistTransportLine.transline_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransline_UseStageContNull() As Boolean
            Return Me.IsNull(Me.tableistTransportLine.transline_UseStageContColumn)
        End Function
        
        Public Sub Settransline_UseStageContNull()
            Me(Me.tableistTransportLine.transline_UseStageContColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransline_CaptionNull() As Boolean
            Return Me.IsNull(Me.tableistTransportLine.transline_CaptionColumn)
        End Function
        
        Public Sub Settransline_CaptionNull()
            Me(Me.tableistTransportLine.transline_CaptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DBNull in client_Name, which is true for every new row.
        ''' </summary>
        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTransportLine.client_NameColumn)
        End Function
        
        Public Sub Setclient_NameNull()
            Me(Me.tableistTransportLine.client_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DBNull in transline_Active.
        ''' </summary>
        Public Function Istransline_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableistTransportLine.transline_ActiveColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in transline_Active.
        ''' </summary>
        Public Sub Settransline_ActiveNull()
            Me(Me.tableistTransportLine.transline_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportLineRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The line row the change concerns.
        ''' </summary>
        Private eventRow As istTransportLineRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action for typed line handlers.
        ''' </summary>
        Public Sub New(ByVal row As istTransportLineRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row.
        ''' </summary>
        Public ReadOnly Property Row() As istTransportLineRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportStageGroupDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Primary key handle, with negative auto-numbering and no DBNull allowed.
        ''' </summary>
        Private columntransstagegroup_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SysActive defaults to True.
        ''' </summary>
        Private columntransstagegroup_SysActive As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The main stage id, with no default.
        ''' </summary>
        Private columntransstagegroup_transstage_UniId_Main As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The sub stage id, with no default.
        ''' </summary>
        Private columntransstagegroup_transstage_UniId_Sub As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Exist defaults to False.
        ''' </summary>
        Private columntransstagegroup_Exist As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the five columns and the key at construction.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istTransportStageGroup")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings only. The key and defaults come from InitClass, which this constructor
        ''' does not call.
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
        ''' The row count, hidden from designers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Handle for the key column.
        ''' </summary>
        Friend ReadOnly Property transstagegroup_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstagegroup_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transstagegroup_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstagegroup_SysActive
            End Get
        End Property
        
        ''' <summary>
        ''' Handle for the main stage id column.
        ''' </summary>
        Friend ReadOnly Property transstagegroup_transstage_UniId_MainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstagegroup_transstage_UniId_Main
            End Get
        End Property
        
        ''' <summary>
        ''' Handle for the sub stage id column.
        ''' </summary>
        Friend ReadOnly Property transstagegroup_transstage_UniId_SubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstagegroup_transstage_UniId_Sub
            End Get
        End Property
        
        Friend ReadOnly Property transstagegroup_ExistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstagegroup_Exist
            End Get
        End Property
        
        ''' <summary>
        ''' Typed access by position in Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportStageGroupRow
            Get
                Return CType(Me.Rows(index),istTransportStageGroupRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events raised when handlers are attached.
        ''' </summary>
        Public Event istTransportStageGroupRowDeleting As istTransportStageGroupRowChangeEventHandler
        
        Public Event istTransportStageGroupRowDeleted As istTransportStageGroupRowChangeEventHandler
        
        Public Event istTransportStageGroupRowChanging As istTransportStageGroupRowChangeEventHandler
        
        Public Event istTransportStageGroupRowChanged As istTransportStageGroupRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a detached row. A duplicate key throws ConstraintException.
        ''' </summary>
        Public Overloads Sub AddistTransportStageGroupRow(ByVal row As istTransportStageGroupRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Key lookup. It returns Nothing when no row matches.
        ''' </summary>
        Public Function FindBytransstagegroup_UniId(ByVal transstagegroup_UniId As Integer) As istTransportStageGroupRow
            Return CType(Me.Rows.Find(New Object() {transstagegroup_UniId}),istTransportStageGroupRow)
        End Function
        
        ''' <summary>
        ''' Untyped enumeration over the rows.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the schema with key and defaults, without rows, and rebinds the fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTransportStageGroupDataTable = CType(MyBase.Clone,istTransportStageGroupDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Factory used by the base class for typed copies.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTransportStageGroupDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds the five handles by column name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columntransstagegroup_UniId = MyBase.Columns("transstagegroup_UniId")
            Me.columntransstagegroup_SysActive = MyBase.Columns("transstagegroup_SysActive")
            Me.columntransstagegroup_transstage_UniId_Main = MyBase.Columns("transstagegroup_transstage_UniId_Main")
            Me.columntransstagegroup_transstage_UniId_Sub = MyBase.Columns("transstagegroup_transstage_UniId_Sub")
            Me.columntransstagegroup_Exist = MyBase.Columns("transstagegroup_Exist")
        End Sub
        
        ''' <summary>
        ''' Adds five columns at positions 0 to 4, a primary key, auto-numbering and two defaults.
        ''' </summary>
        Private Sub InitClass()
            Me.columntransstagegroup_UniId = New Global.System.Data.DataColumn("transstagegroup_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstagegroup_UniId)
            Me.columntransstagegroup_SysActive = New Global.System.Data.DataColumn("transstagegroup_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstagegroup_SysActive)
            Me.columntransstagegroup_transstage_UniId_Main = New Global.System.Data.DataColumn("transstagegroup_transstage_UniId_Main", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstagegroup_transstage_UniId_Main)
            Me.columntransstagegroup_transstage_UniId_Sub = New Global.System.Data.DataColumn("transstagegroup_transstage_UniId_Sub", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstagegroup_transstage_UniId_Sub)
            Me.columntransstagegroup_Exist = New Global.System.Data.DataColumn("transstagegroup_Exist", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstagegroup_Exist)
            ' The True argument makes this constraint the primary key used by
            ' FindBytranstagegroup_UniId and Rows.Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntransstagegroup_UniId}, true))
            ' New rows draw ids from the auto-increment counter: -1, then -2, and so on.
            Me.columntransstagegroup_UniId.AutoIncrement = true
            Me.columntransstagegroup_UniId.AutoIncrementSeed = -1
            Me.columntransstagegroup_UniId.AutoIncrementStep = -1
            ' A new row reads SysActive True.
            Me.columntransstagegroup_SysActive.DefaultValue = True
            ' A new row reads Exist False. Main and Sub stay DBNull.
            Me.columntransstagegroup_Exist.DefaultValue = False
            ' Never DBNull, so the id getter needs no guard.
            Me.columntransstagegroup_UniId.AllowDBNull = false
            Me.columntransstagegroup_UniId.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with a negative id, SysActive True and Exist False.
        ''' </summary>
        Public Function NewistTransportStageGroupRow() As istTransportStageGroupRow
            Return CType(Me.NewRow,istTransportStageGroupRow)
        End Function
        
        ''' <summary>
        ''' Ensures that every row here is an istTransportStageGroupRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTransportStageGroupRow(builder)
        End Function
        
        ''' <summary>
        ''' Declares the row class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTransportStageGroupRow)
        End Function
        
        ''' <summary>
        ''' The base RowChanged first, then the typed event if it has subscribers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istTransportStageGroupRowChangedEvent) Is Nothing) Then
                RaiseEvent istTransportStageGroupRowChanged(Me, New istTransportStageGroupRowChangeEvent(CType(e.Row,istTransportStageGroupRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' An exception from a handler stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istTransportStageGroupRowChangingEvent) Is Nothing) Then
                RaiseEvent istTransportStageGroupRowChanging(Me, New istTransportStageGroupRowChangeEvent(CType(e.Row,istTransportStageGroupRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is already in the Deleted state.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istTransportStageGroupRowDeletedEvent) Is Nothing) Then
                RaiseEvent istTransportStageGroupRowDeleted(Me, New istTransportStageGroupRowChangeEvent(CType(e.Row,istTransportStageGroupRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istTransportStageGroupRowDeletingEvent) Is Nothing) Then
                RaiseEvent istTransportStageGroupRowDeleting(Me, New istTransportStageGroupRowChangeEvent(CType(e.Row,istTransportStageGroupRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row and accepts at once.
        ''' </summary>
        Public Sub RemoveistTransportStageGroupRow(ByVal row As istTransportStageGroupRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportStageGroupRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning stage group table, cached once.
        ''' </summary>
        Private tableistTransportStageGroup As istTransportStageGroupDataTable
        
        ''' <summary>
        ''' Caches the table from the builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTransportStageGroup = CType(Me.Table,istTransportStageGroupDataTable)
        End Sub
        
        ''' <summary>
        ''' No guard: the key is never DBNull.
        ''' </summary>
        Public Property transstagegroup_UniId() As Integer
            Get
                Return CType(Me(Me.tableistTransportStageGroup.transstagegroup_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistTransportStageGroup.transstagegroup_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to True. It throws only if the cell has been set to DBNull.
        ''' </summary>
        Public Property transstagegroup_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStageGroup.transstagegroup_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStageGroup.transstagegroup_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No default. A new row throws StrongTypingException here until the main stage id is set.
        ''' </summary>
        Public Property transstagegroup_transstage_UniId_Main() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStageGroup.transstagegroup_transstage_UniId_MainColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStageGroup.transstagegroup_transstage_UniId_MainColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No default. A new row throws StrongTypingException here until the sub stage id is set.
        ''' </summary>
        Public Property transstagegroup_transstage_UniId_Sub() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStageGroup.transstagegroup_transstage_UniId_SubColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStageGroup.transstagegroup_transstage_UniId_SubColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False on new rows.
        ''' </summary>
        Public Property transstagegroup_Exist() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStageGroup.transstagegroup_ExistColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStageGroup.transstagegroup_ExistColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Test for DBNull in SysActive.
        ''' </summary>
        Public Function Istransstagegroup_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStageGroup.transstagegroup_SysActiveColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in SysActive.
        ''' </summary>
        Public Sub Settransstagegroup_SysActiveNull()
            Me(Me.tableistTransportStageGroup.transstagegroup_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DBNull in the main stage id.
        ''' </summary>
        Public Function Istransstagegroup_transstage_UniId_MainNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStageGroup.transstagegroup_transstage_UniId_MainColumn)
        End Function
        
        Public Sub Settransstagegroup_transstage_UniId_MainNull()
            Me(Me.tableistTransportStageGroup.transstagegroup_transstage_UniId_MainColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DBNull in the sub stage id.
        ''' </summary>
        Public Function Istransstagegroup_transstage_UniId_SubNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStageGroup.transstagegroup_transstage_UniId_SubColumn)
        End Function
        
        Public Sub Settransstagegroup_transstage_UniId_SubNull()
            Me(Me.tableistTransportStageGroup.transstagegroup_transstage_UniId_SubColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DBNull in Exist.
        ''' </summary>
        Public Function Istransstagegroup_ExistNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStageGroup.transstagegroup_ExistColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Exist.
        ''' </summary>
        Public Sub Settransstagegroup_ExistNull()
            Me(Me.tableistTransportStageGroup.transstagegroup_ExistColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportStageGroupRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The stage group row the change concerns.
        ''' </summary>
        Private eventRow As istTransportStageGroupRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action for typed handlers.
        ''' </summary>
        Public Sub New(ByVal row As istTransportStageGroupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row.
        ''' </summary>
        Public ReadOnly Property Row() As istTransportStageGroupRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportStageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Primary key handle, auto-numbered -1, -2, and so on, never DBNull.
        ''' </summary>
        Private columntransstage_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SysActive defaults to True.
        ''' </summary>
        Private columntransstage_SysActive As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The departure station id, with no default.
        ''' </summary>
        Private columntransstage_transstation_UniId_Departure As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The arrival station id, with no default.
        ''' </summary>
        Private columntransstage_transstation_UniId_Arrival As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' transstage_Number defaults to 0.
        ''' </summary>
        Private columntransstage_Number As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Exist defaults to False.
        ''' </summary>
        Private columntransstage_Exist As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the six columns and the key at construction.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istTransportStage")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings from a table in a DataSet; InitClass is not run.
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
        ''' The row count, hidden from designers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property transstage_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstage_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transstage_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstage_SysActive
            End Get
        End Property
        
        ''' <summary>
        ''' Handle for the departure station id.
        ''' </summary>
        Friend ReadOnly Property transstage_transstation_UniId_DepartureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstage_transstation_UniId_Departure
            End Get
        End Property
        
        Friend ReadOnly Property transstage_transstation_UniId_ArrivalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstage_transstation_UniId_Arrival
            End Get
        End Property
        
        Friend ReadOnly Property transstage_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstage_Number
            End Get
        End Property
        
        Friend ReadOnly Property transstage_ExistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstage_Exist
            End Get
        End Property
        
        ''' <summary>
        ''' Typed access by position.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportStageRow
            Get
                Return CType(Me.Rows(index),istTransportStageRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events raised after the base events when subscribed.
        ''' </summary>
        Public Event istTransportStageRowDeleting As istTransportStageRowChangeEventHandler
        
        Public Event istTransportStageRowDeleted As istTransportStageRowChangeEventHandler
        
        Public Event istTransportStageRowChanging As istTransportStageRowChangeEventHandler
        
        Public Event istTransportStageRowChanged As istTransportStageRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a detached stage row. A duplicate id throws ConstraintException.
        ''' </summary>
        Public Overloads Sub AddistTransportStageRow(ByVal row As istTransportStageRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Key lookup. It returns Nothing when the id is absent.
        ''' </summary>
        Public Function FindBytransstage_UniId(ByVal transstage_UniId As Integer) As istTransportStageRow
            Return CType(Me.Rows.Find(New Object() {transstage_UniId}),istTransportStageRow)
        End Function
        
        ''' <summary>
        ''' Untyped enumeration.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the schema without rows and rebinds the six fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTransportStageDataTable = CType(MyBase.Clone,istTransportStageDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Factory used by the base class for typed copies.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTransportStageDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds all six handles by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columntransstage_UniId = MyBase.Columns("transstage_UniId")
            Me.columntransstage_SysActive = MyBase.Columns("transstage_SysActive")
            Me.columntransstage_transstation_UniId_Departure = MyBase.Columns("transstage_transstation_UniId_Departure")
            Me.columntransstage_transstation_UniId_Arrival = MyBase.Columns("transstage_transstation_UniId_Arrival")
            Me.columntransstage_Number = MyBase.Columns("transstage_Number")
            Me.columntransstage_Exist = MyBase.Columns("transstage_Exist")
        End Sub
        
        ''' <summary>
        ''' Adds six columns at positions 0 to 5, a primary key, auto-numbering and three defaults.
        ''' </summary>
        Private Sub InitClass()
            Me.columntransstage_UniId = New Global.System.Data.DataColumn("transstage_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstage_UniId)
            Me.columntransstage_SysActive = New Global.System.Data.DataColumn("transstage_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstage_SysActive)
            Me.columntransstage_transstation_UniId_Departure = New Global.System.Data.DataColumn("transstage_transstation_UniId_Departure", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstage_transstation_UniId_Departure)
            Me.columntransstage_transstation_UniId_Arrival = New Global.System.Data.DataColumn("transstage_transstation_UniId_Arrival", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstage_transstation_UniId_Arrival)
            Me.columntransstage_Number = New Global.System.Data.DataColumn("transstage_Number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstage_Number)
            Me.columntransstage_Exist = New Global.System.Data.DataColumn("transstage_Exist", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstage_Exist)
            ' The True argument marks the constraint as primary key, enabling Rows.Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntransstage_UniId}, true))
            ' Each new row draws the next negative id.
            Me.columntransstage_UniId.AutoIncrement = true
            Me.columntransstage_UniId.AutoIncrementSeed = -1
            Me.columntransstage_UniId.AutoIncrementStep = -1
            ' A new stage reads SysActive True.
            Me.columntransstage_SysActive.DefaultValue = True
            ' A new stage reads Number 0 instead of throwing.
            Me.columntransstage_Number.DefaultValue = 0
            ' A new stage reads Exist False. Departure and Arrival stay DBNull.
            Me.columntransstage_Exist.DefaultValue = False
            ' Never DBNull, which lets the id getter skip its guard.
            Me.columntransstage_UniId.AllowDBNull = false
            Me.columntransstage_UniId.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached stage row with a negative id and the defaults.
        ''' </summary>
        Public Function NewistTransportStageRow() As istTransportStageRow
            Return CType(Me.NewRow,istTransportStageRow)
        End Function
        
        ''' <summary>
        ''' Ensures that rows here are istTransportStageRow objects.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTransportStageRow(builder)
        End Function
        
        ''' <summary>
        ''' Declares the row class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTransportStageRow)
        End Function
        
        ''' <summary>
        ''' The typed RowChanged is skipped when it has no subscribers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istTransportStageRowChangedEvent) Is Nothing) Then
                RaiseEvent istTransportStageRowChanged(Me, New istTransportStageRowChangeEvent(CType(e.Row,istTransportStageRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' An exception from a handler aborts the pending change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istTransportStageRowChangingEvent) Is Nothing) Then
                RaiseEvent istTransportStageRowChanging(Me, New istTransportStageRowChangeEvent(CType(e.Row,istTransportStageRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is already marked Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istTransportStageRowDeletedEvent) Is Nothing) Then
                RaiseEvent istTransportStageRowDeleted(Me, New istTransportStageRowChangeEvent(CType(e.Row,istTransportStageRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istTransportStageRowDeletingEvent) Is Nothing) Then
                RaiseEvent istTransportStageRowDeleting(Me, New istTransportStageRowChangeEvent(CType(e.Row,istTransportStageRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes and accepts at once.
        ''' </summary>
        Public Sub RemoveistTransportStageRow(ByVal row As istTransportStageRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportStageRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning stage table, cached once.
        ''' </summary>
        Private tableistTransportStage As istTransportStageDataTable
        
        ''' <summary>
        ''' Caches the table from the builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTransportStage = CType(Me.Table,istTransportStageDataTable)
        End Sub
        
        ''' <summary>
        ''' No guard: the key is never DBNull.
        ''' </summary>
        Public Property transstage_UniId() As Integer
            Get
                Return CType(Me(Me.tableistTransportStage.transstage_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistTransportStage.transstage_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to True on new rows.
        ''' </summary>
        Public Property transstage_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStage.transstage_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStage.transstage_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No default. It throws StrongTypingException until the departure id is set.
        ''' </summary>
        Public Property transstage_transstation_UniId_Departure() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStage.transstage_transstation_UniId_DepartureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStage.transstage_transstation_UniId_DepartureColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No default. It throws StrongTypingException until the arrival id is set.
        ''' </summary>
        Public Property transstage_transstation_UniId_Arrival() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStage.transstage_transstation_UniId_ArrivalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStage.transstage_transstation_UniId_ArrivalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to 0 on new rows.
        ''' </summary>
        Public Property transstage_Number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStage.transstage_NumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStage.transstage_NumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to False on new rows.
        ''' </summary>
        Public Property transstage_Exist() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStage.transstage_ExistColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStage.transstage_ExistColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Test for DBNull in SysActive.
        ''' </summary>
        Public Function Istransstage_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStage.transstage_SysActiveColumn)
        End Function
        
        Public Sub Settransstage_SysActiveNull()
            Me(Me.tableistTransportStage.transstage_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DBNull in the departure id, true for every new row.
        ''' </summary>
        Public Function Istransstage_transstation_UniId_DepartureNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStage.transstage_transstation_UniId_DepartureColumn)
        End Function
        
        Public Sub Settransstage_transstation_UniId_DepartureNull()
            Me(Me.tableistTransportStage.transstage_transstation_UniId_DepartureColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransstage_transstation_UniId_ArrivalNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStage.transstage_transstation_UniId_ArrivalColumn)
        End Function
        
        Public Sub Settransstage_transstation_UniId_ArrivalNull()
            Me(Me.tableistTransportStage.transstage_transstation_UniId_ArrivalColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DBNull in the number.
        ''' </summary>
        Public Function Istransstage_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStage.transstage_NumberColumn)
        End Function
        
        Public Sub Settransstage_NumberNull()
            Me(Me.tableistTransportStage.transstage_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DBNull in Exist.
        ''' </summary>
        Public Function Istransstage_ExistNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStage.transstage_ExistColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Exist.
        ''' </summary>
        Public Sub Settransstage_ExistNull()
            Me(Me.tableistTransportStage.transstage_ExistColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportStageRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The stage row the change concerns.
        ''' </summary>
        Private eventRow As istTransportStageRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action for typed stage handlers.
        ''' </summary>
        Public Sub New(ByVal row As istTransportStageRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row.
        ''' </summary>
        Public ReadOnly Property Row() As istTransportStageRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportStationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Primary key handle, auto-numbered negatively and never DBNull.
        ''' </summary>
        Private columntransstation_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SysActive defaults to True.
        ''' </summary>
        Private columntransstation_SysActive As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The line id of the station, with no default.
        ''' </summary>
        Private columntransstation_transline_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The city id, defaulting to 0.
        ''' </summary>
        Private columntransstation_city_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The airport id, defaulting to 0.
        ''' </summary>
        Private columntransstation_airport_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name, defaulting to "".
        ''' </summary>
        Private columntransstation_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The appointment time, held as a String with no default.
        ''' </summary>
        Private columntransstation_AppointmentTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The departure time, held as a String.
        ''' </summary>
        Private columntransstation_DepartureTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The arrival time, held as a String.
        ''' </summary>
        Private columntransstation_ArriveTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The station number, defaulting to 0.
        ''' </summary>
        Private columntransstation_Number As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the ten typed columns, the key, the defaults and three extra columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istTransportStation")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings only. Key, defaults and extra columns come from InitClass.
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
        ''' The row count, hidden from designers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property transstation_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstation_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transstation_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstation_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property transstation_transline_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstation_transline_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transstation_city_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstation_city_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transstation_airport_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstation_airport_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transstation_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstation_Name
            End Get
        End Property
        
        ''' <summary>
        ''' Handle for the appointment time column.
        ''' </summary>
        Friend ReadOnly Property transstation_AppointmentTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstation_AppointmentTime
            End Get
        End Property
        
        Friend ReadOnly Property transstation_DepartureTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstation_DepartureTime
            End Get
        End Property
        
        Friend ReadOnly Property transstation_ArriveTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstation_ArriveTime
            End Get
        End Property
        
        Friend ReadOnly Property transstation_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstation_Number
            End Get
        End Property
        
        ''' <summary>
        ''' Typed access by position.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportStationRow
            Get
                Return CType(Me.Rows(index),istTransportStationRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events raised when handlers are attached.
        ''' </summary>
        Public Event istTransportStationRowDeleting As istTransportStationRowChangeEventHandler
        
        Public Event istTransportStationRowDeleted As istTransportStationRowChangeEventHandler
        
        Public Event istTransportStationRowChanging As istTransportStationRowChangeEventHandler
        
        Public Event istTransportStationRowChanged As istTransportStationRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a detached station row. A duplicate id throws ConstraintException.
        ''' </summary>
        Public Overloads Sub AddistTransportStationRow(ByVal row As istTransportStationRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Key lookup. It returns Nothing when no station has the id.
        ''' </summary>
        Public Function FindBytransstation_UniId(ByVal transstation_UniId As Integer) As istTransportStationRow
            Return CType(Me.Rows.Find(New Object() {transstation_UniId}),istTransportStationRow)
        End Function
        
        ''' <summary>
        ''' Untyped enumeration.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the schema, including the extra columns, without rows, then rebinds the ten
        ''' fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTransportStationDataTable = CType(MyBase.Clone,istTransportStationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Factory used by the base class for typed copies.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTransportStationDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds ten handles. city_Name, airport_Name and Original_transstation_UniId have no
        ''' fields, so they are not rebound.
        ''' </summary>
        Friend Sub InitVars()
            Me.columntransstation_UniId = MyBase.Columns("transstation_UniId")
            Me.columntransstation_SysActive = MyBase.Columns("transstation_SysActive")
            Me.columntransstation_transline_UniId = MyBase.Columns("transstation_transline_UniId")
            Me.columntransstation_city_UniId = MyBase.Columns("transstation_city_UniId")
            Me.columntransstation_airport_UniId = MyBase.Columns("transstation_airport_UniId")
            Me.columntransstation_Name = MyBase.Columns("transstation_Name")
            Me.columntransstation_AppointmentTime = MyBase.Columns("transstation_AppointmentTime")
            Me.columntransstation_DepartureTime = MyBase.Columns("transstation_DepartureTime")
            Me.columntransstation_ArriveTime = MyBase.Columns("transstation_ArriveTime")
            Me.columntransstation_Number = MyBase.Columns("transstation_Number")
        End Sub
        
        ''' <summary>
        ''' Adds ten typed columns at positions 0 to 9, a key, defaults, then city_Name,
        ''' airport_Name and Original_transstation_UniId at positions 10 to 12.
        ''' </summary>
        Private Sub InitClass()
            Me.columntransstation_UniId = New Global.System.Data.DataColumn("transstation_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstation_UniId)
            Me.columntransstation_SysActive = New Global.System.Data.DataColumn("transstation_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstation_SysActive)
            Me.columntransstation_transline_UniId = New Global.System.Data.DataColumn("transstation_transline_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstation_transline_UniId)
            Me.columntransstation_city_UniId = New Global.System.Data.DataColumn("transstation_city_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstation_city_UniId)
            Me.columntransstation_airport_UniId = New Global.System.Data.DataColumn("transstation_airport_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstation_airport_UniId)
            Me.columntransstation_Name = New Global.System.Data.DataColumn("transstation_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstation_Name)
            ' The time columns are Strings, so no date or time check is applied to their content.
            Me.columntransstation_AppointmentTime = New Global.System.Data.DataColumn("transstation_AppointmentTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstation_AppointmentTime)
            Me.columntransstation_DepartureTime = New Global.System.Data.DataColumn("transstation_DepartureTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstation_DepartureTime)
            Me.columntransstation_ArriveTime = New Global.System.Data.DataColumn("transstation_ArriveTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstation_ArriveTime)
            Me.columntransstation_Number = New Global.System.Data.DataColumn("transstation_Number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstation_Number)
            ' The True argument makes transstation_UniId the primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntransstation_UniId}, true))
            ' New stations draw ids -1, -2, -3 in turn.
            Me.columntransstation_UniId.AutoIncrement = true
            Me.columntransstation_UniId.AutoIncrementSeed = -1
            Me.columntransstation_UniId.AutoIncrementStep = -1
            ' Example of a new station: id -1, SysActive True, city 0, airport 0, Name "", Number
            ' 0. The line id, the three times and the extra columns hold DBNull.
            Me.columntransstation_SysActive.DefaultValue = True
            ' The 0 default lets the city id getter read 0 instead of throwing.
            Me.columntransstation_city_UniId.DefaultValue = 0
            Me.columntransstation_airport_UniId.DefaultValue = 0
            ' The "" default lets the name getter read "" on new rows.
            Me.columntransstation_Name.DefaultValue = ""
            ' The station number starts at 0.
            Me.columntransstation_Number.DefaultValue = 0
            ' Extra String columns added by name, with no typed property. Reach them as
            ' row("city_Name") and row("airport_Name").
            MyBase.Columns.Add("city_Name", GetType(String))
            MyBase.Columns.Add("airport_Name", GetType(String))
            ' An extra Integer column with no default, reachable only by name.
            MyBase.Columns.Add("Original_transstation_UniId", GetType(Integer))
            ' Never DBNull, so the id getter needs no guard.
            Me.columntransstation_UniId.AllowDBNull = false
            Me.columntransstation_UniId.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached station with a negative id and the defaults.
        ''' </summary>
        Public Function NewistTransportStationRow() As istTransportStationRow
            Return CType(Me.NewRow,istTransportStationRow)
        End Function
        
        ''' <summary>
        ''' Ensures that station rows are istTransportStationRow objects.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTransportStationRow(builder)
        End Function
        
        ''' <summary>
        ''' Declares the row class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTransportStationRow)
        End Function
        
        ''' <summary>
        ''' The typed RowChanged follows the base event when it has subscribers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istTransportStationRowChangedEvent) Is Nothing) Then
                RaiseEvent istTransportStationRowChanged(Me, New istTransportStationRowChangeEvent(CType(e.Row,istTransportStationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' An exception from a handler aborts the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istTransportStationRowChangingEvent) Is Nothing) Then
                RaiseEvent istTransportStationRowChanging(Me, New istTransportStationRowChangeEvent(CType(e.Row,istTransportStationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is already Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istTransportStationRowDeletedEvent) Is Nothing) Then
                RaiseEvent istTransportStationRowDeleted(Me, New istTransportStationRowChangeEvent(CType(e.Row,istTransportStationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istTransportStationRowDeletingEvent) Is Nothing) Then
                RaiseEvent istTransportStationRowDeleting(Me, New istTransportStationRowChangeEvent(CType(e.Row,istTransportStationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes and accepts at once.
        ''' </summary>
        Public Sub RemoveistTransportStationRow(ByVal row As istTransportStationRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportStationRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning station table, cached once.
        ''' </summary>
        Private tableistTransportStation As istTransportStationDataTable
        
        ''' <summary>
        ''' Caches the table from the builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTransportStation = CType(Me.Table,istTransportStationDataTable)
        End Sub
        
        ''' <summary>
        ''' No guard: the key never holds DBNull.
        ''' </summary>
        Public Property transstation_UniId() As Integer
            Get
                Return CType(Me(Me.tableistTransportStation.transstation_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistTransportStation.transstation_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to True on new rows.
        ''' </summary>
        Public Property transstation_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStation.transstation_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStation.transstation_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No default, so new stations throw here until the line id is set.
        ''' </summary>
        Public Property transstation_transline_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStation.transstation_transline_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStation.transstation_transline_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to 0, so it is readable on new rows.
        ''' </summary>
        Public Property transstation_city_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStation.transstation_city_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStation.transstation_city_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to 0, so it is readable on new rows.
        ''' </summary>
        Public Property transstation_airport_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStation.transstation_airport_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStation.transstation_airport_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to "".
        ''' </summary>
        Public Property transstation_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStation.transstation_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStation.transstation_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No default. A new station throws StrongTypingException until a time string is set.
        ''' </summary>
        Public Property transstation_AppointmentTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStation.transstation_AppointmentTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStation.transstation_AppointmentTimeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the departure time string, with the same DBNull rule.
        ''' </summary>
        Public Property transstation_DepartureTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStation.transstation_DepartureTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStation.transstation_DepartureTimeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the arrival time string, with the same DBNull rule.
        ''' </summary>
        Public Property transstation_ArriveTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStation.transstation_ArriveTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStation.transstation_ArriveTimeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to 0 on new rows.
        ''' </summary>
        Public Property transstation_Number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportStation.transstation_NumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportStation.transstation_NumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Test for DBNull in SysActive.
        ''' </summary>
        Public Function Istransstation_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStation.transstation_SysActiveColumn)
        End Function
        
        Public Sub Settransstation_SysActiveNull()
            Me(Me.tableistTransportStation.transstation_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DBNull in the line id, true for new stations.
        ''' </summary>
        Public Function Istransstation_transline_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStation.transstation_transline_UniIdColumn)
        End Function
        
        Public Sub Settransstation_transline_UniIdNull()
            Me(Me.tableistTransportStation.transstation_transline_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DBNull in the city id.
        ''' </summary>
        Public Function Istransstation_city_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStation.transstation_city_UniIdColumn)
        End Function
        
        Public Sub Settransstation_city_UniIdNull()
            Me(Me.tableistTransportStation.transstation_city_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransstation_airport_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStation.transstation_airport_UniIdColumn)
        End Function
        
        Public Sub Settransstation_airport_UniIdNull()
            Me(Me.tableistTransportStation.transstation_airport_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DBNull in the name.
        ''' </summary>
        Public Function Istransstation_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStation.transstation_NameColumn)
        End Function
        
        Public Sub Settransstation_NameNull()
            Me(Me.tableistTransportStation.transstation_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DBNull in the appointment time.
        ''' </summary>
        Public Function Istransstation_AppointmentTimeNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStation.transstation_AppointmentTimeColumn)
        End Function
        
        Public Sub Settransstation_AppointmentTimeNull()
            Me(Me.tableistTransportStation.transstation_AppointmentTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransstation_DepartureTimeNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStation.transstation_DepartureTimeColumn)
        End Function
        
        Public Sub Settransstation_DepartureTimeNull()
            Me(Me.tableistTransportStation.transstation_DepartureTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransstation_ArriveTimeNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStation.transstation_ArriveTimeColumn)
        End Function
        
        Public Sub Settransstation_ArriveTimeNull()
            Me(Me.tableistTransportStation.transstation_ArriveTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DBNull in the number.
        ''' </summary>
        Public Function Istransstation_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistTransportStation.transstation_NumberColumn)
        End Function
        
        Public Sub Settransstation_NumberNull()
            Me(Me.tableistTransportStation.transstation_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportStationRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The station row the change concerns.
        ''' </summary>
        Private eventRow As istTransportStationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action for typed station handlers.
        ''' </summary>
        Public Sub New(ByVal row As istTransportStationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row.
        ''' </summary>
        Public ReadOnly Property Row() As istTransportStationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        Partial Public Class istTransportTimeTableDetailDataTable
        ''' <summary>
        ''' Passes the name "istTransportTimeTableDetail" that the set's InitVars looks up, then
        ''' builds the columns through InitClass.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istTransportTimeTableDetail")
            Me.InitClass
        End Sub
        ''' <summary>
        ''' Copy constructor; the source table must be in a DataSet for the comparisons.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            ' Copies case sensitivity only when it differs from the source set.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Copies the locale only when the culture names differ.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Copies the namespace only when it differs.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' These three settings are always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        ''' <summary>
        ''' The row count, hidden from designers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Handle for the tttdet_UniId column.
        ''' </summary>
        Friend ReadOnly Property tttdet_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntttdet_UniId
            End Get
        End Property
        ''' <summary>
        ''' Handle for the station id column of a detail row.
        ''' </summary>
        Friend ReadOnly Property tttdet_transstation_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntttdet_transstation_UniId
            End Get
        End Property
        Friend ReadOnly Property tttdet_AppointmentTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntttdet_AppointmentTime
            End Get
        End Property
        Friend ReadOnly Property tttdet_ArrivalTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntttdet_ArrivalTime
            End Get
        End Property
        Friend ReadOnly Property tttdet_DepartureTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntttdet_DepartureTime
            End Get
        End Property
        ''' <summary>
        ''' Handle for the timetable id that a detail row points to.
        ''' </summary>
        Friend ReadOnly Property tttdet_ttt_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntttdet_ttt_UniId
            End Get
        End Property
        Friend ReadOnly Property tttdet_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntttdet_SysActive
            End Get
        End Property
        Friend ReadOnly Property tttdet_tsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntttdet_ts
            End Get
        End Property
        ''' <summary>
        ''' Handle for a transstation_Name column that belongs to this table, separate from the
        ''' station table's column of the same name.
        ''' </summary>
        Friend ReadOnly Property transstation_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstation_Name
            End Get
        End Property
        ''' <summary>
        ''' Handle for the line id column of a detail row.
        ''' </summary>
        Friend ReadOnly Property tttdet_transline_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntttdet_transline_UniId
            End Get
        End Property
        Friend ReadOnly Property transstation_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstation_Number
            End Get
        End Property
        ''' <summary>
        ''' Handle for this table's own city_Name column.
        ''' </summary>
        Friend ReadOnly Property city_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_Name
            End Get
        End Property
        ''' <summary>
        ''' Typed row at a position in Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportTimeTableDetailRow
            Get
                Return CType(Me.Rows(index),istTransportTimeTableDetailRow)
            End Get
        End Property
        ''' <summary>
        ''' Typed events for detail rows.
        ''' </summary>
        Public Event istTransportTimeTableDetailRowDeleting As istTransportTimeTableDetailRowChangeEventHandler
        Public Event istTransportTimeTableDetailRowDeleted As istTransportTimeTableDetailRowChangeEventHandler
        Public Event istTransportTimeTableDetailRowChanging As istTransportTimeTableDetailRowChangeEventHandler
        Public Event istTransportTimeTableDetailRowChanged As istTransportTimeTableDetailRowChangeEventHandler
        ''' <summary>
        ''' Appends a detached detail row.
        ''' </summary>
        Public Overloads Sub AddistTransportTimeTableDetailRow(ByVal row As istTransportTimeTableDetailRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Untyped enumeration over the detail rows.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' Copies the schema without rows and rebinds the twelve fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTransportTimeTableDetailDataTable = CType(MyBase.Clone,istTransportTimeTableDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        ''' <summary>
        ''' Factory used by the base class for typed copies.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTransportTimeTableDetailDataTable
        End Function
        ''' <summary>
        ''' Rebinds twelve handles by name. A column absent from the schema leaves its field
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columntttdet_UniId = MyBase.Columns("tttdet_UniId")
            Me.columntttdet_transstation_UniId = MyBase.Columns("tttdet_transstation_UniId")
            Me.columntttdet_AppointmentTime = MyBase.Columns("tttdet_AppointmentTime")
            Me.columntttdet_ArrivalTime = MyBase.Columns("tttdet_ArrivalTime")
            Me.columntttdet_DepartureTime = MyBase.Columns("tttdet_DepartureTime")
            Me.columntttdet_ttt_UniId = MyBase.Columns("tttdet_ttt_UniId")
            Me.columntttdet_SysActive = MyBase.Columns("tttdet_SysActive")
            Me.columntttdet_ts = MyBase.Columns("tttdet_ts")
            ' These last three names match columns of the station and city tables, but here they
            ' are looked up among this table's own columns.
            Me.columntransstation_Name = MyBase.Columns("transstation_Name")
            Me.columntttdet_transline_UniId = MyBase.Columns("tttdet_transline_UniId")
            Me.columntransstation_Number = MyBase.Columns("transstation_Number")
            Me.columncity_Name = MyBase.Columns("city_Name")
        End Sub
    End Class

    Partial Public Class istTransportTimeTableDetailRow
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportTimeTableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Primary key handle, auto-numbered negatively and never DBNull.
        ''' </summary>
        Private columnttt_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Name column, with no default.
        ''' </summary>
        Private columnttt_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Line id column, defaulting to 0.
        ''' </summary>
        Private columnttt_transline_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Transcont id column, with no default.
        ''' </summary>
        Private columnttt_transcont_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SysActive defaults to True.
        ''' </summary>
        Private columnttt_SysActive As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A Date-typed column, unlike seat_ts, which holds bytes.
        ''' </summary>
        Private columnttt_ts As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the six typed columns, the key, the defaults and Original_ttt_UniId.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istTransportTimeTable")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings only; InitClass is not run.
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
        ''' The row count, hidden from designers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Handle for the key column used by FindByttt_UniId.
        ''' </summary>
        Friend ReadOnly Property ttt_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnttt_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ttt_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnttt_Name
            End Get
        End Property
        
        Friend ReadOnly Property ttt_transline_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnttt_transline_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ttt_transcont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnttt_transcont_UniId
            End Get
        End Property
        
        Friend ReadOnly Property ttt_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnttt_SysActive
            End Get
        End Property
        
        ''' <summary>
        ''' Handle for the Date column.
        ''' </summary>
        Friend ReadOnly Property ttt_tsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnttt_ts
            End Get
        End Property
        
        ''' <summary>
        ''' Typed access by position.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportTimeTableRow
            Get
                Return CType(Me.Rows(index),istTransportTimeTableRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events raised when subscribed.
        ''' </summary>
        Public Event istTransportTimeTableRowDeleting As istTransportTimeTableRowChangeEventHandler
        
        Public Event istTransportTimeTableRowDeleted As istTransportTimeTableRowChangeEventHandler
        
        Public Event istTransportTimeTableRowChanging As istTransportTimeTableRowChangeEventHandler
        
        Public Event istTransportTimeTableRowChanged As istTransportTimeTableRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a detached timetable row. A duplicate id throws ConstraintException.
        ''' </summary>
        Public Overloads Sub AddistTransportTimeTableRow(ByVal row As istTransportTimeTableRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Key lookup. Example: the first new timetable gets -1, and once it is added,
        ''' FindByttt_UniId(-1) returns it. Unknown ids return Nothing.
        ''' </summary>
        Public Function FindByttt_UniId(ByVal ttt_UniId As Integer) As istTransportTimeTableRow
            Return CType(Me.Rows.Find(New Object() {ttt_UniId}),istTransportTimeTableRow)
        End Function
        
        ''' <summary>
        ''' Untyped enumeration.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the schema without rows and rebinds the six fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTransportTimeTableDataTable = CType(MyBase.Clone,istTransportTimeTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Factory used by the base class for typed copies.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTransportTimeTableDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds six handles. Original_ttt_UniId has no field, so it is not rebound.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnttt_UniId = MyBase.Columns("ttt_UniId")
            Me.columnttt_Name = MyBase.Columns("ttt_Name")
            Me.columnttt_transline_UniId = MyBase.Columns("ttt_transline_UniId")
            Me.columnttt_transcont_UniId = MyBase.Columns("ttt_transcont_UniId")
            Me.columnttt_SysActive = MyBase.Columns("ttt_SysActive")
            Me.columnttt_ts = MyBase.Columns("ttt_ts")
        End Sub
        
        ''' <summary>
        ''' Adds six typed columns at positions 0 to 5, a key, defaults and Original_ttt_UniId at
        ''' position 6.
        ''' </summary>
        Private Sub InitClass()
            Me.columnttt_UniId = New Global.System.Data.DataColumn("ttt_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnttt_UniId)
            Me.columnttt_Name = New Global.System.Data.DataColumn("ttt_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnttt_Name)
            Me.columnttt_transline_UniId = New Global.System.Data.DataColumn("ttt_transline_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnttt_transline_UniId)
            Me.columnttt_transcont_UniId = New Global.System.Data.DataColumn("ttt_transcont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnttt_transcont_UniId)
            Me.columnttt_SysActive = New Global.System.Data.DataColumn("ttt_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnttt_SysActive)
            ' Stores a Date value; the getter below returns it as Date.
            Me.columnttt_ts = New Global.System.Data.DataColumn("ttt_ts", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnttt_ts)
            ' The True argument makes ttt_UniId the primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnttt_UniId}, true))
            ' New rows draw ids -1, -2, and so on.
            Me.columnttt_UniId.AutoIncrement = true
            Me.columnttt_UniId.AutoIncrementSeed = -1
            Me.columnttt_UniId.AutoIncrementStep = -1
            ' A new timetable reads SysActive True.
            Me.columnttt_SysActive.DefaultValue = True
            ' A new timetable reads line id 0. Name, transcont id and ttt_ts stay DBNull.
            Me.columnttt_transline_UniId.DefaultValue = 0
            ' An extra Integer column with no typed property, reachable as
            ' row("Original_ttt_UniId").
            MyBase.Columns.Add("Original_ttt_UniId", GetType(Integer))
            ' Never DBNull, which lets the id getter skip its guard.
            Me.columnttt_UniId.AllowDBNull = false
            Me.columnttt_UniId.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached timetable with a negative id and the defaults.
        ''' </summary>
        Public Function NewistTransportTimeTableRow() As istTransportTimeTableRow
            Return CType(Me.NewRow,istTransportTimeTableRow)
        End Function
        
        ''' <summary>
        ''' Ensures that rows here are istTransportTimeTableRow objects.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTransportTimeTableRow(builder)
        End Function
        
        ''' <summary>
        ''' Declares the row class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTransportTimeTableRow)
        End Function
        
        ''' <summary>
        ''' The typed RowChanged follows the base event if subscribed.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istTransportTimeTableRowChangedEvent) Is Nothing) Then
                RaiseEvent istTransportTimeTableRowChanged(Me, New istTransportTimeTableRowChangeEvent(CType(e.Row,istTransportTimeTableRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' An exception from a handler aborts the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istTransportTimeTableRowChangingEvent) Is Nothing) Then
                RaiseEvent istTransportTimeTableRowChanging(Me, New istTransportTimeTableRowChangeEvent(CType(e.Row,istTransportTimeTableRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is already Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istTransportTimeTableRowDeletedEvent) Is Nothing) Then
                RaiseEvent istTransportTimeTableRowDeleted(Me, New istTransportTimeTableRowChangeEvent(CType(e.Row,istTransportTimeTableRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istTransportTimeTableRowDeletingEvent) Is Nothing) Then
                RaiseEvent istTransportTimeTableRowDeleting(Me, New istTransportTimeTableRowChangeEvent(CType(e.Row,istTransportTimeTableRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes and accepts at once.
        ''' </summary>
        Public Sub RemoveistTransportTimeTableRow(ByVal row As istTransportTimeTableRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportTimeTableRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning timetable table, cached once.
        ''' </summary>
        Private tableistTransportTimeTable As istTransportTimeTableDataTable
        
        ''' <summary>
        ''' Caches the table from the builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTransportTimeTable = CType(Me.Table,istTransportTimeTableDataTable)
        End Sub
        
        ''' <summary>
        ''' No guard: the key never holds DBNull.
        ''' </summary>
        Public Property ttt_UniId() As Integer
            Get
                Return CType(Me(Me.tableistTransportTimeTable.ttt_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistTransportTimeTable.ttt_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No default; new rows throw here until a name is set.
        ''' </summary>
        Public Property ttt_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportTimeTable.ttt_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportTimeTable.ttt_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to 0 on new rows.
        ''' </summary>
        Public Property ttt_transline_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportTimeTable.ttt_transline_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportTimeTable.ttt_transline_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ttt_transcont_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportTimeTable.ttt_transcont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportTimeTable.ttt_transcont_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ttt_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistTransportTimeTable.ttt_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportTimeTable.ttt_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the Date value, or StrongTypingException when ttt_ts is DBNull, as on a new row.
        ''' </summary>
        Public Property ttt_ts() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistTransportTimeTable.ttt_tsColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportTimeTable.ttt_tsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Test for DBNull in the name.
        ''' </summary>
        Public Function Isttt_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTransportTimeTable.ttt_NameColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in the name.
        ''' </summary>
        Public Sub Setttt_NameNull()
            Me(Me.tableistTransportTimeTable.ttt_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isttt_transline_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportTimeTable.ttt_transline_UniIdColumn)
        End Function
        
        Public Sub Setttt_transline_UniIdNull()
            Me(Me.tableistTransportTimeTable.ttt_transline_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isttt_transcont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportTimeTable.ttt_transcont_UniIdColumn)
        End Function
        
        Public Sub Setttt_transcont_UniIdNull()
            Me(Me.tableistTransportTimeTable.ttt_transcont_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isttt_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistTransportTimeTable.ttt_SysActiveColumn)
        End Function
        
        Public Sub Setttt_SysActiveNull()
            Me(Me.tableistTransportTimeTable.ttt_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DBNull in ttt_ts before reading it as Date.
        ''' </summary>
        Public Function Isttt_tsNull() As Boolean
            Return Me.IsNull(Me.tableistTransportTimeTable.ttt_tsColumn)
        End Function
        
        ''' <summary>
        ''' Clears ttt_ts back to DBNull.
        ''' </summary>
        Public Sub Setttt_tsNull()
            Me(Me.tableistTransportTimeTable.ttt_tsColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportTimeTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The timetable row the change concerns.
        ''' </summary>
        Private eventRow As istTransportTimeTableRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action for typed timetable handlers.
        ''' </summary>
        Public Sub New(ByVal row As istTransportTimeTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row.
        ''' </summary>
        Public ReadOnly Property Row() As istTransportTimeTableRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The type id column, with no key, so ids may repeat.
        ''' </summary>
        Private columntranstype_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The type name column, with no default.
        ''' </summary>
        Private columntranstype_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the two columns at construction.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istTransportType")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings from a table in a DataSet, without columns or rows.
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
        ''' The row count, hidden from designers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Handle for the type id column.
        ''' </summary>
        Friend ReadOnly Property transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranstype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transtype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranstype_Name
            End Get
        End Property
        
        ''' <summary>
        ''' Typed access by position.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportTypeRow
            Get
                Return CType(Me.Rows(index),istTransportTypeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events raised when subscribed.
        ''' </summary>
        Public Event istTransportTypeRowDeleting As istTransportTypeRowChangeEventHandler
        
        Public Event istTransportTypeRowDeleted As istTransportTypeRowChangeEventHandler
        
        Public Event istTransportTypeRowChanging As istTransportTypeRowChangeEventHandler
        
        Public Event istTransportTypeRowChanged As istTransportTypeRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a detached type row. Duplicates are accepted.
        ''' </summary>
        Public Overloads Sub AddistTransportTypeRow(ByVal row As istTransportTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Untyped enumeration.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the schema without rows and rebinds both fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTransportTypeDataTable = CType(MyBase.Clone,istTransportTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Factory used by the base class for typed copies.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTransportTypeDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds the two handles by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columntranstype_UniId = MyBase.Columns("transtype_UniId")
            Me.columntranstype_Name = MyBase.Columns("transtype_Name")
        End Sub
        
        ''' <summary>
        ''' Adds two columns at positions 0 and 1, with no key or defaults, so new rows are all
        ''' DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columntranstype_UniId = New Global.System.Data.DataColumn("transtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranstype_UniId)
            Me.columntranstype_Name = New Global.System.Data.DataColumn("transtype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranstype_Name)
        End Sub
        
        ''' <summary>
        ''' Returns a detached type row.
        ''' </summary>
        Public Function NewistTransportTypeRow() As istTransportTypeRow
            Return CType(Me.NewRow,istTransportTypeRow)
        End Function
        
        ''' <summary>
        ''' Ensures that rows here are istTransportTypeRow objects.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTransportTypeRow(builder)
        End Function
        
        ''' <summary>
        ''' Declares the row class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTransportTypeRow)
        End Function
        
        ''' <summary>
        ''' The typed RowChanged follows the base event when it has subscribers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istTransportTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent istTransportTypeRowChanged(Me, New istTransportTypeRowChangeEvent(CType(e.Row,istTransportTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' An exception from a handler aborts the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istTransportTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent istTransportTypeRowChanging(Me, New istTransportTypeRowChangeEvent(CType(e.Row,istTransportTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is already Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istTransportTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istTransportTypeRowDeleted(Me, New istTransportTypeRowChangeEvent(CType(e.Row,istTransportTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istTransportTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istTransportTypeRowDeleting(Me, New istTransportTypeRowChangeEvent(CType(e.Row,istTransportTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes and accepts at once.
        ''' </summary>
        Public Sub RemoveistTransportTypeRow(ByVal row As istTransportTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportTypeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning type table, cached once.
        ''' </summary>
        Private tableistTransportType As istTransportTypeDataTable
        
        ''' <summary>
        ''' Caches the table from the builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTransportType = CType(Me.Table,istTransportTypeDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the keyed tables, this id may be DBNull, so it is read inside a guard and throws
        ''' StrongTypingException when it is missing.
        ''' </summary>
        Public Property transtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportType.transtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportType.transtype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The name, or StrongTypingException when it is DBNull.
        ''' </summary>
        Public Property transtype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportType.transtype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportType.transtype_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Test for DBNull in the id.
        ''' </summary>
        Public Function Istranstype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportType.transtype_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in the id.
        ''' </summary>
        Public Sub Settranstype_UniIdNull()
            Me(Me.tableistTransportType.transtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test for DBNull in the name.
        ''' </summary>
        Public Function Istranstype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTransportType.transtype_NameColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in the name.
        ''' </summary>
        Public Sub Settranstype_NameNull()
            Me(Me.tableistTransportType.transtype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The type row the change concerns.
        ''' </summary>
        Private eventRow As istTransportTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action for typed type handlers.
        ''' </summary>
        Public Sub New(ByVal row As istTransportTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row.
        ''' </summary>
        Public ReadOnly Property Row() As istTransportTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    End Class
