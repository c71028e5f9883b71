Partial Public Class ReservationSearchDS
    ''' <summary>
    ''' The nineteen table fields cache typed references to the objects held in Tables. InitClass
    ''' fills them while the set is built. InitVars re-reads them by table name after a clone, and
    ''' after any removal from Tables or Relations. A typed property therefore returns either the
    ''' table currently stored under its name or Nothing when that name is gone. Code that swaps a
    ''' table should go through Tables rather than these fields, because a rebind consults only the
    ''' collection.
    ''' </summary>
    Private tableistSearch As istSearchDataTable
    Private tableistDateInterval As istDateIntervalDataTable
    Private tableistClient As istClientDataTable
    Private tableistCountry As istCountryDataTable
    Private tableistRegion As istRegionDataTable
    Private tableistCity As istCityDataTable
    Private tableistProgramType As istProgramTypeDataTable
    Private tableistProgram As istProgramDataTable
    Private tableistAccomCategory As istAccomCategoryDataTable
    Private tableistAccomType As istAccomTypeDataTable
    Private tableistAccomodation As istAccomodationDataTable
    Private tableistTransportType As istTransportTypeDataTable
    Private tableistTransportDirection As istTransportDirectionDataTable
    Private tableistPositionNumberOption As istPositionNumberOptionDataTable
    Private tableistPriceInterval As istPriceIntervalDataTable
    Private tableistProgramService As istProgramServiceDataTable
    Private tableistTurn As istTurnDataTable
    Private tableistAccom As istAccomDataTable
    Private tableisvTransportStage As isvTransportStageDataTable

    ''' <summary>
    ''' Construction runs InitClass before the handler is attached, so the nineteen Tables.Add calls
    ''' made while the schema is built never reach SchemaChanged. From then on the set listens to
    ''' both its table collection and its relation collection for as long as it exists.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.InitClass
        ' A single delegate serves both subscriptions, so removing a relation rebinds the table
        ' fields just as removing a table does. SchemaChanged decides from the action in the event
        ' arguments whether any work is needed.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Each table property returns its cached field and does no lookup, so it is only as current as
    ''' the last InitClass or InitVars run. Once istSearch has been removed from Tables, the removal
    ''' handler has already set the field to Nothing, and this property returns Nothing.
    ''' BrowsableAttribute(false) keeps the property out of property grids. The Content
    ''' serialization setting makes the designer write the table's contents instead of assigning a
    ''' new table reference.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istSearch() As istSearchDataTable
        Get
            Return Me.tableistSearch
        End Get
    End Property

    ''' <summary>
    ''' While no table has been removed, istDateInterval is also reachable as
    ''' Tables("istDateInterval") and as Tables(1), because InitClass adds it second. All three give
    ''' the same object, but only this property returns it already typed as
    ''' istDateIntervalDataTable, with FindBydateint_UniId and the typed indexer available.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istDateInterval() As istDateIntervalDataTable
        Get
            Return Me.tableistDateInterval
        End Get
    End Property

    ''' <summary>
    ''' Tables("istClient") hands back the same object typed only as DataTable. Callers that need
    ''' the typed rows or the typed row events of the client table read it here instead of casting
    ''' the collection entry themselves.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istClient() As istClientDataTable
        Get
            Return Me.tableistClient
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCountry() As istCountryDataTable
        Get
            Return Me.tableistCountry
        End Get
    End Property

    ''' <summary>
    ''' The region table's InitClass declares a primary key on region_UniId, so callers reaching the
    ''' table here can use Rows.Find with a key value. They should also expect a ConstraintException
    ''' when adding a row whose key is already present.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istRegion() As istRegionDataTable
        Get
            Return Me.tableistRegion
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
    Public ReadOnly Property istProgramType() As istProgramTypeDataTable
        Get
            Return Me.tableistProgramType
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istProgram() As istProgramDataTable
        Get
            Return Me.tableistProgram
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
    Public ReadOnly Property istAccomType() As istAccomTypeDataTable
        Get
            Return Me.tableistAccomType
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAccomodation() As istAccomodationDataTable
        Get
            Return Me.tableistAccomodation
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTransportType() As istTransportTypeDataTable
        Get
            Return Me.tableistTransportType
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTransportDirection() As istTransportDirectionDataTable
        Get
            Return Me.tableistTransportDirection
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istPositionNumberOption() As istPositionNumberOptionDataTable
        Get
            Return Me.tableistPositionNumberOption
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istPriceInterval() As istPriceIntervalDataTable
        Get
            Return Me.tableistPriceInterval
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istProgramService() As istProgramServiceDataTable
        Get
            Return Me.tableistProgramService
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTurn() As istTurnDataTable
        Get
            Return Me.tableistTurn
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAccom() As istAccomDataTable
        Get
            ' istAccom and istAccomodation are separate tables with different columns, though both
            ' carry a column named accom_UniId. The set's InitClass adds no relation between them
            ' or to istProgramService, which has an accom_UniId column too, so nothing keeps those
            ' values in step.
            Return Me.tableistAccom
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property isvTransportStage() As isvTransportStageDataTable
        Get
            ' The property returns Nothing rather than throwing once the table has been removed.
            ' Code that may run after schema edits should test the result before using it.
            Return Me.tableisvTransportStage
        End Get
    End Property

    ''' <summary>
    ''' Clone uses the base DataSet.Clone, which copies the structure (tables, columns, constraints
    ''' and relations) but no rows. InitVars then runs on the copy, not on this set, so the copy's
    ''' nineteen fields point at the tables inside cln.Tables and this set's fields are untouched.
    ''' The result is a ReservationSearchDS returned as DataSet, so callers cast it back to reach
    ''' the typed properties.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ReservationSearchDS = CType(MyBase.Clone,ReservationSearchDS)
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' InitVars works through the nineteen names in the order InitClass added them. Each step reads
    ''' Tables by name, casts the entry to its typed class and, when an entry exists, asks that
    ''' table to re-read its own column fields. A name with no entry leaves the field Nothing and
    ''' skips the nested call. An entry under the right name but of another class makes CType throw
    ''' InvalidCastException, which stops the remaining fields from being re-read. Example: after
    ''' Tables.Remove on istTurn, tableistTurn becomes Nothing and the other eighteen fields are set
    ''' again to the same objects.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableistSearch = CType(Me.Tables("istSearch"),istSearchDataTable)
        ' The Nothing test guards the nested call. Without it, a removed table would raise
        ' NullReferenceException here and leave every later field holding its old reference.
        If (Not (Me.tableistSearch) Is Nothing) Then
            Me.tableistSearch.InitVars
        End If
        Me.tableistDateInterval = CType(Me.Tables("istDateInterval"),istDateIntervalDataTable)
        If (Not (Me.tableistDateInterval) Is Nothing) Then
            Me.tableistDateInterval.InitVars
        End If
        Me.tableistClient = CType(Me.Tables("istClient"),istClientDataTable)
        If (Not (Me.tableistClient) Is Nothing) Then
            Me.tableistClient.InitVars
        End If
        Me.tableistCountry = CType(Me.Tables("istCountry"),istCountryDataTable)
        If (Not (Me.tableistCountry) Is Nothing) Then
            Me.tableistCountry.InitVars
        End If
        Me.tableistRegion = CType(Me.Tables("istRegion"),istRegionDataTable)
        If (Not (Me.tableistRegion) Is Nothing) Then
            Me.tableistRegion.InitVars
        End If
        Me.tableistCity = CType(Me.Tables("istCity"),istCityDataTable)
        If (Not (Me.tableistCity) Is Nothing) Then
            Me.tableistCity.InitVars
        End If
        Me.tableistProgramType = CType(Me.Tables("istProgramType"),istProgramTypeDataTable)
        If (Not (Me.tableistProgramType) Is Nothing) Then
            Me.tableistProgramType.InitVars
        End If
        Me.tableistProgram = CType(Me.Tables("istProgram"),istProgramDataTable)
        If (Not (Me.tableistProgram) Is Nothing) Then
            Me.tableistProgram.InitVars
        End If
        Me.tableistAccomCategory = CType(Me.Tables("istAccomCategory"),istAccomCategoryDataTable)
        If (Not (Me.tableistAccomCategory) Is Nothing) Then
            Me.tableistAccomCategory.InitVars
        End If
        Me.tableistAccomType = CType(Me.Tables("istAccomType"),istAccomTypeDataTable)
        If (Not (Me.tableistAccomType) Is Nothing) Then
            Me.tableistAccomType.InitVars
        End If
        Me.tableistAccomodation = CType(Me.Tables("istAccomodation"),istAccomodationDataTable)
        If (Not (Me.tableistAccomodation) Is Nothing) Then
            Me.tableistAccomodation.InitVars
        End If
        Me.tableistTransportType = CType(Me.Tables("istTransportType"),istTransportTypeDataTable)
        If (Not (Me.tableistTransportType) Is Nothing) Then
            Me.tableistTransportType.InitVars
        End If
        Me.tableistTransportDirection = CType(Me.Tables("istTransportDirection"),istTransportDirectionDataTable)
        If (Not (Me.tableistTransportDirection) Is Nothing) Then
            Me.tableistTransportDirection.InitVars
        End If
        Me.tableistPositionNumberOption = CType(Me.Tables("istPositionNumberOption"),istPositionNumberOptionDataTable)
        If (Not (Me.tableistPositionNumberOption) Is Nothing) Then
            Me.tableistPositionNumberOption.InitVars
        End If
        Me.tableistPriceInterval = CType(Me.Tables("istPriceInterval"),istPriceIntervalDataTable)
        If (Not (Me.tableistPriceInterval) Is Nothing) Then
            Me.tableistPriceInterval.InitVars
        End If
        Me.tableistProgramService = CType(Me.Tables("istProgramService"),istProgramServiceDataTable)
        If (Not (Me.tableistProgramService) Is Nothing) Then
            Me.tableistProgramService.InitVars
        End If
        Me.tableistTurn = CType(Me.Tables("istTurn"),istTurnDataTable)
        If (Not (Me.tableistTurn) Is Nothing) Then
            Me.tableistTurn.InitVars
        End If
        Me.tableistAccom = CType(Me.Tables("istAccom"),istAccomDataTable)
        If (Not (Me.tableistAccom) Is Nothing) Then
            Me.tableistAccom.InitVars
        End If
        ' Each lookup name must match the name passed to that table's own constructor exactly. The
        ' transport stage table is named isvTransportStage, with isv rather than ist, so renaming
        ' it on one side only turns this field into Nothing at the next rebind.
        Me.tableisvTransportStage = CType(Me.Tables("isvTransportStage"),isvTransportStageDataTable)
        If (Not (Me.tableisvTransportStage) Is Nothing) Then
            Me.tableisvTransportStage.InitVars
        End If
    End Sub

    ''' <summary>
    ''' InitClass sets the set-wide options before adding any table. Tables that do not set their
    ''' own case sensitivity or locale therefore follow these values from the moment they are added.
    ''' The copying constructors in the table classes rely on that inheritance when they copy those
    ''' settings only where a source table differs from its own set.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName, Prefix and Namespace name the root element and its namespace whenever the
        ' set is written with WriteXml or WriteXmlSchema. Changing any of them changes the XML
        ' this set produces, and the table and column names below appear inside that root.
        Me.DataSetName = "ReservationSearchDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/ReservationSearchDS.xsd"
        ' With hu-HU as Locale and CaseSensitive false, string comparisons inside the set follow
        ' that culture's rules and ignore case, whatever culture the running thread uses. This
        ' covers Select filters, sorts and unique checks on string columns. For example, a filter
        ' region_Name = 'abc' also matches a row holding 'ABC'.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        Me.CaseSensitive = false
        ' EnforceConstraints true checks each constraint, such as the primary key on region_UniId,
        ' at the moment a row is added or changed. Adding a second istRegionRow with an existing
        ' region_UniId therefore throws ConstraintException at once. Setting it to false for a
        ' bulk load defers the check until it is set back to true, when any violation still
        ' present throws.
        Me.EnforceConstraints = true
        ' Each table is built through its parameterless constructor, which names it and creates
        ' its columns, and is then added. The order of the adds fixes the positions in Tables,
        ' from istSearch at index 0 to isvTransportStage at index 18, and code that indexes Tables
        ' by position depends on it. Adding a table whose name is already present would throw
        ' DuplicateNameException.
        Me.tableistSearch = New istSearchDataTable
        Me.Tables.Add(Me.tableistSearch)
        Me.tableistDateInterval = New istDateIntervalDataTable
        Me.Tables.Add(Me.tableistDateInterval)
        Me.tableistClient = New istClientDataTable
        Me.Tables.Add(Me.tableistClient)
        Me.tableistCountry = New istCountryDataTable
        Me.Tables.Add(Me.tableistCountry)
        Me.tableistRegion = New istRegionDataTable
        Me.Tables.Add(Me.tableistRegion)
        Me.tableistCity = New istCityDataTable
        Me.Tables.Add(Me.tableistCity)
        Me.tableistProgramType = New istProgramTypeDataTable
        Me.Tables.Add(Me.tableistProgramType)
        Me.tableistProgram = New istProgramDataTable
        Me.Tables.Add(Me.tableistProgram)
        Me.tableistAccomCategory = New istAccomCategoryDataTable
        Me.Tables.Add(Me.tableistAccomCategory)
        Me.tableistAccomType = New istAccomTypeDataTable
        Me.Tables.Add(Me.tableistAccomType)
        Me.tableistAccomodation = New istAccomodationDataTable
        Me.Tables.Add(Me.tableistAccomodation)
        Me.tableistTransportType = New istTransportTypeDataTable
        Me.Tables.Add(Me.tableistTransportType)
        Me.tableistTransportDirection = New istTransportDirectionDataTable
        Me.Tables.Add(Me.tableistTransportDirection)
        Me.tableistPositionNumberOption = New istPositionNumberOptionDataTable
        Me.Tables.Add(Me.tableistPositionNumberOption)
        Me.tableistPriceInterval = New istPriceIntervalDataTable
        Me.Tables.Add(Me.tableistPriceInterval)
        Me.tableistProgramService = New istProgramServiceDataTable
        Me.Tables.Add(Me.tableistProgramService)
        Me.tableistTurn = New istTurnDataTable
        Me.Tables.Add(Me.tableistTurn)
        Me.tableistAccom = New istAccomDataTable
        Me.Tables.Add(Me.tableistAccom)
        Me.tableisvTransportStage = New isvTransportStageDataTable
        Me.Tables.Add(Me.tableisvTransportStage)
    End Sub

    ''' <summary>
    ''' SchemaChanged reacts only to Remove; Add and Refresh actions pass through with no work. A
    ''' table added later under one of the nineteen names is therefore not returned by its typed
    ''' property until a later removal, or another call, reaches InitVars. Example: after
    ''' Tables.Remove("istCity") followed by adding a new city table, istCity still returns Nothing.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istSearchDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The eighteen column fields mirror the columns InitClass adds: seventeen hold Integer
        ''' values and only Search_DateFrom holds a Date. The row class reaches each cell through
        ''' the Friend column properties below, which read these fields. A column that InitVars
        ''' cannot find by name therefore makes its row property fail, rather than read some other
        ''' column.
        ''' </summary>
        Private columnSearch_Type As Global.System.Data.DataColumn
        
        Private columnSearch_DateFrom As Global.System.Data.DataColumn
        
        Private columnSearch_DateInterval As Global.System.Data.DataColumn
        
        Private columnSearch_Adult As Global.System.Data.DataColumn
        
        Private columnSearch_Child As Global.System.Data.DataColumn
        
        Private columnSearch_Infant As Global.System.Data.DataColumn
        
        Private columnSearch_Organizer_TechId As Global.System.Data.DataColumn
        
        Private columnSearch_Reseller_TechId As Global.System.Data.DataColumn
        
        Private columnSearch_Country_UniId As Global.System.Data.DataColumn
        
        Private columnSearch_Region_UniId As Global.System.Data.DataColumn
        
        Private columnSearch_City_UniId As Global.System.Data.DataColumn
        
        Private columnSearch_Program_UniId As Global.System.Data.DataColumn
        
        Private columnSearch_Accom_UniId As Global.System.Data.DataColumn
        
        Private columnSearch_AccomCategory_UniId As Global.System.Data.DataColumn
        
        Private columnSearch_AccomType_UniId As Global.System.Data.DataColumn
        
        Private columnSearch_TransType_UniId As Global.System.Data.DataColumn
        
        Private columnSearch_TransDirection_UniId As Global.System.Data.DataColumn
        
        Private columnSearch_PriceInterval_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The parameterless constructor names the table istSearch, the name the data set's
        ''' InitVars looks up. It builds all columns at once, so a table made this way can take rows
        ''' before it joins any set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istSearch")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' The copying constructor takes the name and display options from an existing table but
        ''' adds no columns, and it leaves every column field Nothing. Case sensitivity, locale and
        ''' namespace are copied only where the source differs from its own set. A source that
        ''' merely inherits them therefore makes this table inherit from whichever set it later
        ''' joins. The constructor reads table.DataSet, so a source outside any set raises
        ''' NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their ToString names, so two separate CultureInfo
            ' objects for hu-HU count as equal and nothing is copied.
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied whatever the source's set
            ' holds. MinimumCapacity only pre-sizes row storage and does not limit which rows may
            ' be added.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        ''' <summary>
        ''' Count forwards to Rows.Count. It includes rows marked Deleted that have not yet been
        ''' accepted, and it excludes rows made by NewistSearchRow that were never added.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The column properties are Friend, so only code in this assembly, chiefly the row class,
        ''' reaches them. Each returns the field InitClass or InitVars set last. On a table made
        ''' with the copying constructor they return Nothing until InitVars runs.
        ''' </summary>
        Friend ReadOnly Property Search_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearch_Type
            End Get
        End Property
        
        Friend ReadOnly Property Search_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearch_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property Search_DateIntervalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearch_DateInterval
            End Get
        End Property
        
        Friend ReadOnly Property Search_AdultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearch_Adult
            End Get
        End Property
        
        Friend ReadOnly Property Search_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearch_Child
            End Get
        End Property
        
        Friend ReadOnly Property Search_InfantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearch_Infant
            End Get
        End Property
        
        Friend ReadOnly Property Search_Organizer_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearch_Organizer_TechId
            End Get
        End Property
        
        Friend ReadOnly Property Search_Reseller_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearch_Reseller_TechId
            End Get
        End Property
        
        Friend ReadOnly Property Search_Country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearch_Country_UniId
            End Get
        End Property
        
        Friend ReadOnly Property Search_Region_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearch_Region_UniId
            End Get
        End Property
        
        Friend ReadOnly Property Search_City_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearch_City_UniId
            End Get
        End Property
        
        Friend ReadOnly Property Search_Program_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearch_Program_UniId
            End Get
        End Property
        
        Friend ReadOnly Property Search_Accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearch_Accom_UniId
            End Get
        End Property
        
        Friend ReadOnly Property Search_AccomCategory_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearch_AccomCategory_UniId
            End Get
        End Property
        
        Friend ReadOnly Property Search_AccomType_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearch_AccomType_UniId
            End Get
        End Property
        
        Friend ReadOnly Property Search_TransType_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearch_TransType_UniId
            End Get
        End Property
        
        Friend ReadOnly Property Search_TransDirection_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearch_TransDirection_UniId
            End Get
        End Property
        
        Friend ReadOnly Property Search_PriceInterval_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSearch_PriceInterval_UniId
            End Get
        End Property
        
        ''' <summary>
        ''' Item is the default property, so table(0) yields the first row already typed. The cast
        ''' holds for every row this table created. An index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istSearchRow
            Get
                Return CType(Me.Rows(index),istSearchRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events carry istSearchRowChangeEvent arguments instead of the base
        ''' DataRowChangeEventArgs. The OnRow overrides below raise each one after the base class
        ''' has raised its own RowChanged, RowChanging, RowDeleted or RowDeleting, so handlers on
        ''' the base events run first.
        ''' </summary>
        Public Event istSearchRowDeleting As istSearchRowChangeEventHandler
        
        Public Event istSearchRowDeleted As istSearchRowChangeEventHandler
        
        Public Event istSearchRowChanging As istSearchRowChangeEventHandler
        
        Public Event istSearchRowChanged As istSearchRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add takes a detached row created by this table, normally through NewistSearchRow; a
        ''' row that already belongs to a table throws ArgumentException. Once added, the row's
        ''' state is Added, and istSearchRowChanging and istSearchRowChanged fire with action Add.
        ''' </summary>
        Public Overloads Sub AddistSearchRow(ByVal row As istSearchRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' GetEnumerator lets For Each run over the table itself. It yields the rows in the order
        ''' of Rows, typed as Object, so callers cast each item to istSearchRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Clone copies columns and constraints but not rows, obtaining the new table through
        ''' CreateInstance. InitVars then points the copy's eighteen column fields at the copy's own
        ''' columns by name, so row properties on the copy read the copy's cells. The result is
        ''' typed DataTable and needs a cast back.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istSearchDataTable = CType(MyBase.Clone,istSearchDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' CreateInstance gives the base Clone and Copy a new istSearchDataTable built by the
        ''' parameterless constructor. The copy is therefore of the typed class, and its rows come
        ''' from istSearchRow.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istSearchDataTable
        End Function
        
        ''' <summary>
        ''' InitVars looks each column up by its exact name. A name that no longer exists leaves its
        ''' field Nothing, and the matching row property then fails when it indexes the row. Both
        ''' Clone here and the data set's own InitVars call this method, so these names must stay in
        ''' step with those InitClass creates.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnSearch_Type = MyBase.Columns("Search_Type")
            Me.columnSearch_DateFrom = MyBase.Columns("Search_DateFrom")
            Me.columnSearch_DateInterval = MyBase.Columns("Search_DateInterval")
            Me.columnSearch_Adult = MyBase.Columns("Search_Adult")
            Me.columnSearch_Child = MyBase.Columns("Search_Child")
            Me.columnSearch_Infant = MyBase.Columns("Search_Infant")
            Me.columnSearch_Organizer_TechId = MyBase.Columns("Search_Organizer_TechId")
            Me.columnSearch_Reseller_TechId = MyBase.Columns("Search_Reseller_TechId")
            Me.columnSearch_Country_UniId = MyBase.Columns("Search_Country_UniId")
            Me.columnSearch_Region_UniId = MyBase.Columns("Search_Region_UniId")
            Me.columnSearch_City_UniId = MyBase.Columns("Search_City_UniId")
            Me.columnSearch_Program_UniId = MyBase.Columns("Search_Program_UniId")
            Me.columnSearch_Accom_UniId = MyBase.Columns("Search_Accom_UniId")
            Me.columnSearch_AccomCategory_UniId = MyBase.Columns("Search_AccomCategory_UniId")
            Me.columnSearch_AccomType_UniId = MyBase.Columns("Search_AccomType_UniId")
            Me.columnSearch_TransType_UniId = MyBase.Columns("Search_TransType_UniId")
            Me.columnSearch_TransDirection_UniId = MyBase.Columns("Search_TransDirection_UniId")
            Me.columnSearch_PriceInterval_UniId = MyBase.Columns("Search_PriceInterval_UniId")
        End Sub
        
        ''' <summary>
        ''' InitClass adds the eighteen columns in the listed order, which fixes their ordinals:
        ''' Search_Type is column 0 and Search_PriceInterval_UniId is column 17. MappingType.Element
        ''' writes each column as a child element in XML, and the Nothing expression makes every
        ''' column a stored value rather than a computed one. No key or uniqueness rule is declared,
        ''' so the table may hold any number of search rows, duplicates included.
        ''' </summary>
        Private Sub InitClass()
            Me.columnSearch_Type = New Global.System.Data.DataColumn("Search_Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearch_Type)
            ' Search_DateFrom is the one Date column, so the default loop at the end passes it by.
            ' A new row holds DBNull here until a date is assigned.
            Me.columnSearch_DateFrom = New Global.System.Data.DataColumn("Search_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearch_DateFrom)
            ' Search_DateInterval holds an Integer like its neighbours, but the loop excludes it
            ' by reference. It receives no default and starts as DBNull.
            Me.columnSearch_DateInterval = New Global.System.Data.DataColumn("Search_DateInterval", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearch_DateInterval)
            Me.columnSearch_Adult = New Global.System.Data.DataColumn("Search_Adult", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearch_Adult)
            Me.columnSearch_Child = New Global.System.Data.DataColumn("Search_Child", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearch_Child)
            Me.columnSearch_Infant = New Global.System.Data.DataColumn("Search_Infant", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearch_Infant)
            Me.columnSearch_Organizer_TechId = New Global.System.Data.DataColumn("Search_Organizer_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearch_Organizer_TechId)
            Me.columnSearch_Reseller_TechId = New Global.System.Data.DataColumn("Search_Reseller_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearch_Reseller_TechId)
            Me.columnSearch_Country_UniId = New Global.System.Data.DataColumn("Search_Country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearch_Country_UniId)
            Me.columnSearch_Region_UniId = New Global.System.Data.DataColumn("Search_Region_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearch_Region_UniId)
            Me.columnSearch_City_UniId = New Global.System.Data.DataColumn("Search_City_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearch_City_UniId)
            Me.columnSearch_Program_UniId = New Global.System.Data.DataColumn("Search_Program_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearch_Program_UniId)
            Me.columnSearch_Accom_UniId = New Global.System.Data.DataColumn("Search_Accom_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearch_Accom_UniId)
            Me.columnSearch_AccomCategory_UniId = New Global.System.Data.DataColumn("Search_AccomCategory_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearch_AccomCategory_UniId)
            Me.columnSearch_AccomType_UniId = New Global.System.Data.DataColumn("Search_AccomType_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearch_AccomType_UniId)
            Me.columnSearch_TransType_UniId = New Global.System.Data.DataColumn("Search_TransType_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearch_TransType_UniId)
            Me.columnSearch_TransDirection_UniId = New Global.System.Data.DataColumn("Search_TransDirection_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearch_TransDirection_UniId)
            Me.columnSearch_PriceInterval_UniId = New Global.System.Data.DataColumn("Search_PriceInterval_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearch_PriceInterval_UniId)
            ' A new search asks for any place, accommodation, transport and price interval (0 to GetService),
            ' and no child or infant until the user sets them.
            For Each c As Global.System.Data.DataColumn In MyBase.Columns
                ' Traced through the loop, the type test matches the seventeen Integer columns and
                ' the reference test drops Search_DateInterval. Sixteen columns receive
                ' DefaultValue 0, among them Search_Type, Search_Adult, Search_Organizer_TechId
                ' and Search_Reseller_TechId. A new row therefore reads 0 from Search_Adult and
                ' Search_Country_UniId. Search_DateInterval and Search_DateFrom stay DBNull, and
                ' their getters throw StrongTypingException until assigned. Defaults apply only
                ' when a row is created; they do not refill a cell later set to DBNull.
                If c.DataType Is GetType(Integer) AndAlso c IsNot Me.columnSearch_DateInterval Then c.DefaultValue = 0
            Next
        End Sub
        
        ''' <summary>
        ''' NewistSearchRow goes through the base NewRow, which calls NewRowFromBuilder, so the cast
        ''' cannot fail. The row comes back detached: it holds the defaults from InitClass, sits
        ''' outside Rows and raises no event. It joins the table only through AddistSearchRow.
        ''' Example: a fresh row reports RowState Detached and Search_Child 0.
        ''' </summary>
        Public Function NewistSearchRow() As istSearchRow
            Return CType(Me.NewRow,istSearchRow)
        End Function
        
        ''' <summary>
        ''' Every row the base class creates for this table, whether by NewRow or while loading
        ''' data, is made here. That is why the casts to istSearchRow in Item and in the OnRow
        ''' overrides hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istSearchRow(builder)
        End Function
        
        ''' <summary>
        ''' GetRowType names istSearchRow as the row class. The base class uses it when it creates
        ''' row arrays, so arrays returned by methods such as Select can be cast to istSearchRow().
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istSearchRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so RowChanged handlers run before typed ones.
        ''' istSearchRowChangedEvent is the hidden delegate field Visual Basic creates for the
        ''' event; testing it for Nothing skips building the argument object when no handler is
        ''' attached. e.Action passes through unchanged: for example Add when a row is added, and
        ''' Change when a cell of an attached row is set.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istSearchRowChangedEvent) Is Nothing) Then
                RaiseEvent istSearchRowChanged(Me, New istSearchRowChangeEvent(CType(e.Row,istSearchRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Changing fires before the new value is stored, while the row still holds its old value.
        ''' An exception thrown by a handler propagates out of the assignment or Add that caused it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istSearchRowChangingEvent) Is Nothing) Then
                RaiseEvent istSearchRowChanging(Me, New istSearchRowChangeEvent(CType(e.Row,istSearchRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Deleted fires after Delete has marked the row, so its current values are gone. A typed
        ''' getter called on it throws DeletedRowInaccessibleException, which the getters' catch
        ''' does not translate. Handlers that need the old values read the Original version through
        ''' the base indexer.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istSearchRowDeletedEvent) Is Nothing) Then
                RaiseEvent istSearchRowDeleted(Me, New istSearchRowChangeEvent(CType(e.Row,istSearchRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Deleting fires before the row is marked, so the typed properties can still read its
        ''' values here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istSearchRowDeletingEvent) Is Nothing) Then
                RaiseEvent istSearchRowDeleting(Me, New istSearchRowChangeEvent(CType(e.Row,istSearchRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes and accepts in one step. The row leaves Rows at once, after raising
        ''' the deleting and deleted events, and is not kept as Deleted for a later update the way
        ''' Delete on the row would keep it.
        ''' </summary>
        Public Sub RemoveistSearchRow(ByVal row As istSearchRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istSearchRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table is cast once in the constructor and kept, so each property reaches its
        ''' column through a field read. A row stays bound to the table that created it, so the
        ''' cached reference does not go stale.
        ''' </summary>
        Private tableistSearch As istSearchDataTable
        
        ''' <summary>
        ''' The constructor is Friend, so rows come only from the table's NewRowFromBuilder. The
        ''' builder binds the row to its table during the base constructor, before Me.Table is read
        ''' on the next line.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistSearch = CType(Me.Table,istSearchDataTable)
        End Sub
        
        ''' <summary>
        ''' The row indexer returns DBNull.Value for an empty cell, and CType to Integer throws
        ''' InvalidCastException on it; the catch rethrows that as StrongTypingException, keeping
        ''' the original as inner exception. Because InitClass gives this column a default of 0, a
        ''' fresh row reads 0 here. The setter converts the value to the column type and stores it,
        ''' raising the changing and changed events when the row is in the table.
        ''' </summary>
        Public Property Search_Type() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSearch.Search_TypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSearch.Search_TypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Search_DateFrom has no default, so on a fresh row this getter throws
        ''' StrongTypingException until a Date is set. Test IsSearch_DateFromNull first wherever the
        ''' date may be absent.
        ''' </summary>
        Public Property Search_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistSearch.Search_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSearch.Search_DateFromColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like Search_DateFrom, this cell starts as DBNull because the default loop leaves it out,
        ''' so reading it before assignment throws.
        ''' </summary>
        Public Property Search_DateInterval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSearch.Search_DateIntervalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSearch.Search_DateIntervalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores any Integer, negative values included; neither this property nor its
        ''' column applies a bound.
        ''' </summary>
        Public Property Search_Adult() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSearch.Search_AdultColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSearch.Search_AdultColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Search_Child starts at 0 on a fresh row from the column default, so reading it before
        ''' assignment returns 0 rather than throwing.
        ''' </summary>
        Public Property Search_Child() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSearch.Search_ChildColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSearch.Search_ChildColumn) = value
            End Set
        End Property
        
        Public Property Search_Infant() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSearch.Search_InfantColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSearch.Search_InfantColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Search_Organizer_TechId also defaults to 0 on a fresh row. The getter cannot tell that
        ''' default apart from a 0 assigned later, and only SetSearch_Organizer_TechIdNull makes the
        ''' cell empty.
        ''' </summary>
        Public Property Search_Organizer_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSearch.Search_Organizer_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSearch.Search_Organizer_TechIdColumn) = value
            End Set
        End Property
        
        Public Property Search_Reseller_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSearch.Search_Reseller_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSearch.Search_Reseller_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The ten UniId properties from Search_Country_UniId to Search_PriceInterval_UniId share
        ''' one pattern. Each is an Integer cell that starts at 0 and is read through a cast guarded
        ''' against DBNull. Each is written without any check against the lookup tables in the set,
        ''' since the set declares no relation.
        ''' </summary>
        Public Property Search_Country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSearch.Search_Country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSearch.Search_Country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property Search_Region_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSearch.Search_Region_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSearch.Search_Region_UniIdColumn) = value
            End Set
        End Property
        
        Public Property Search_City_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSearch.Search_City_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSearch.Search_City_UniIdColumn) = value
            End Set
        End Property
        
        Public Property Search_Program_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSearch.Search_Program_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSearch.Search_Program_UniIdColumn) = value
            End Set
        End Property
        
        Public Property Search_Accom_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSearch.Search_Accom_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSearch.Search_Accom_UniIdColumn) = value
            End Set
        End Property
        
        Public Property Search_AccomCategory_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSearch.Search_AccomCategory_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSearch.Search_AccomCategory_UniIdColumn) = value
            End Set
        End Property
        
        Public Property Search_AccomType_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSearch.Search_AccomType_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSearch.Search_AccomType_UniIdColumn) = value
            End Set
        End Property
        
        Public Property Search_TransType_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSearch.Search_TransType_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSearch.Search_TransType_UniIdColumn) = value
            End Set
        End Property
        
        Public Property Search_TransDirection_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSearch.Search_TransDirection_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSearch.Search_TransDirection_UniIdColumn) = value
            End Set
        End Property
        
        Public Property Search_PriceInterval_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSearch.Search_PriceInterval_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSearch.Search_PriceInterval_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsSearch_TypeNull tests the cell without casting, so it does not throw. Use it before
        ''' reading any cell that may be empty.
        ''' </summary>
        Public Function IsSearch_TypeNull() As Boolean
            Return Me.IsNull(Me.tableistSearch.Search_TypeColumn)
        End Function
        
        ''' <summary>
        ''' SetSearch_TypeNull stores DBNull.Value, and the column default does not come back. After
        ''' this call the getter throws StrongTypingException, even though fresh rows start at 0.
        ''' Like any cell assignment, it raises the changing and changed events for an attached row.
        ''' </summary>
        Public Sub SetSearch_TypeNull()
            Me(Me.tableistSearch.Search_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsSearch_DateFromNull returns True on every fresh row, since the column has no default.
        ''' </summary>
        Public Function IsSearch_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableistSearch.Search_DateFromColumn)
        End Function
        
        Public Sub SetSearch_DateFromNull()
            Me(Me.tableistSearch.Search_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsSearch_DateIntervalNull also returns True on a fresh row, because the default loop
        ''' excludes this column.
        ''' </summary>
        Public Function IsSearch_DateIntervalNull() As Boolean
            Return Me.IsNull(Me.tableistSearch.Search_DateIntervalColumn)
        End Function
        
        Public Sub SetSearch_DateIntervalNull()
            Me(Me.tableistSearch.Search_DateIntervalColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSearch_AdultNull() As Boolean
            Return Me.IsNull(Me.tableistSearch.Search_AdultColumn)
        End Function
        
        Public Sub SetSearch_AdultNull()
            Me(Me.tableistSearch.Search_AdultColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSearch_ChildNull() As Boolean
            Return Me.IsNull(Me.tableistSearch.Search_ChildColumn)
        End Function
        
        Public Sub SetSearch_ChildNull()
            Me(Me.tableistSearch.Search_ChildColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSearch_InfantNull() As Boolean
            Return Me.IsNull(Me.tableistSearch.Search_InfantColumn)
        End Function
        
        Public Sub SetSearch_InfantNull()
            Me(Me.tableistSearch.Search_InfantColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSearch_Organizer_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistSearch.Search_Organizer_TechIdColumn)
        End Function
        
        Public Sub SetSearch_Organizer_TechIdNull()
            Me(Me.tableistSearch.Search_Organizer_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSearch_Reseller_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistSearch.Search_Reseller_TechIdColumn)
        End Function
        
        Public Sub SetSearch_Reseller_TechIdNull()
            Me(Me.tableistSearch.Search_Reseller_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSearch_Country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSearch.Search_Country_UniIdColumn)
        End Function
        
        Public Sub SetSearch_Country_UniIdNull()
            Me(Me.tableistSearch.Search_Country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSearch_Region_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSearch.Search_Region_UniIdColumn)
        End Function
        
        Public Sub SetSearch_Region_UniIdNull()
            Me(Me.tableistSearch.Search_Region_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSearch_City_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSearch.Search_City_UniIdColumn)
        End Function
        
        Public Sub SetSearch_City_UniIdNull()
            Me(Me.tableistSearch.Search_City_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSearch_Program_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSearch.Search_Program_UniIdColumn)
        End Function
        
        Public Sub SetSearch_Program_UniIdNull()
            Me(Me.tableistSearch.Search_Program_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSearch_Accom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSearch.Search_Accom_UniIdColumn)
        End Function
        
        Public Sub SetSearch_Accom_UniIdNull()
            Me(Me.tableistSearch.Search_Accom_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSearch_AccomCategory_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSearch.Search_AccomCategory_UniIdColumn)
        End Function
        
        Public Sub SetSearch_AccomCategory_UniIdNull()
            Me(Me.tableistSearch.Search_AccomCategory_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSearch_AccomType_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSearch.Search_AccomType_UniIdColumn)
        End Function
        
        Public Sub SetSearch_AccomType_UniIdNull()
            Me(Me.tableistSearch.Search_AccomType_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSearch_TransType_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSearch.Search_TransType_UniIdColumn)
        End Function
        
        Public Sub SetSearch_TransType_UniIdNull()
            Me(Me.tableistSearch.Search_TransType_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSearch_TransDirection_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSearch.Search_TransDirection_UniIdColumn)
        End Function
        
        Public Sub SetSearch_TransDirection_UniIdNull()
            Me(Me.tableistSearch.Search_TransDirection_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSearch_PriceInterval_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSearch.Search_PriceInterval_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Like the other Set...Null methods, this one writes DBNull.Value through the row indexer.
        ''' On a row in Deleted state it therefore throws DeletedRowInaccessibleException instead of
        ''' clearing the cell.
        ''' </summary>
        Public Sub SetSearch_PriceInterval_UniIdNull()
            Me(Me.tableistSearch.Search_PriceInterval_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istSearchRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The argument object keeps the row and action given by the table. Both are read-only
        ''' after construction, so every handler of one event sees the same pair. Action is a
        ''' DataRowAction such as Add, Change, Delete, Commit or Rollback.
        ''' </summary>
        Private eventRow As istSearchRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The constructor is public, so code outside the table can build the argument object. The
        ''' table itself passes the base e.Action through unchanged.
        ''' </summary>
        Public Sub New(ByVal row As istSearchRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istSearchRow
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
        Partial Public Class istDateIntervalDataTable
        ''' <summary>
        ''' The name istDateInterval given here is the one the data set's InitVars looks up. A
        ''' different name would leave tableistDateInterval Nothing after the next rebind.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istDateInterval")
            Me.InitClass
        End Sub
        ''' <summary>
        ''' The copying rules match the search table's: settings are copied only where the source
        ''' differs from its set, no columns are built, and table.DataSet must not be Nothing.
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
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' The three accessors cover dateint_UniId, dateint_Name and dateint_Value, and the row
        ''' class reaches its cells through them.
        ''' </summary>
        Friend ReadOnly Property dateint_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndateint_UniId
            End Get
        End Property
        Friend ReadOnly Property dateint_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndateint_Name
            End Get
        End Property
        Friend ReadOnly Property dateint_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndateint_Value
            End Get
        End Property
        ''' <summary>
        ''' Item indexes by position in Rows, not by key. FindBydateint_UniId looks a row up by key
        ''' value instead.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istDateIntervalRow
            Get
                Return CType(Me.Rows(index),istDateIntervalRow)
            End Get
        End Property
        ''' <summary>
        ''' Adding goes through Rows.Add. Because the set enforces constraints, every constraint on
        ''' this table is checked at the moment of the add.
        ''' </summary>
        Public Overloads Sub AddistDateIntervalRow(ByVal row As istDateIntervalRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' FindBydateint_UniId wraps the Integer in a one-element key array and passes it to
        ''' Rows.Find, which searches the table's primary key. It returns Nothing when no row
        ''' matches. Rows.Find throws MissingPrimaryKeyException if the table has no primary key,
        ''' and ArgumentException if the key spans more than one column. Example:
        ''' FindBydateint_UniId(3) returns the row whose key is 3, already typed, or Nothing.
        ''' </summary>
        Public Function FindBydateint_UniId(ByVal dateint_UniId As Integer) As istDateIntervalRow
            Return CType(Me.Rows.Find(New Object() {dateint_UniId}),istDateIntervalRow)
        End Function
        ''' <summary>
        ''' For Each over the table walks Rows in stored order and, unlike FindBydateint_UniId,
        ''' visits every row.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
    End Class

    Partial Public Class istDateIntervalRow
    End Class

    Partial Public Class istClientDataTable
    End Class

    Partial Public Class istClientRow
    End Class

    ''' <summary>
    ''' This is the delegate for handlers of the client table's typed row events; e carries an
    ''' istClientRow together with its DataRowAction.
    ''' </summary>
    Public Delegate Sub istClientRowChangeEventHandler(ByVal sender As Object, ByVal e As istClientRowChangeEvent)

    Partial Public Class istCountryDataTable
    End Class

    Partial Public Class istCountryRow
    End Class

    Partial Public Class istRegionDataTable
        ''' <summary>
        ''' region_UniId is created as an Integer column and region_Name as a String column before
        ''' any rule is attached. The constraint and flags below then apply to region_UniId only, so
        ''' region_Name may be empty and may repeat.
        ''' </summary>
        Private Sub InitClass()
            Me.columnregion_UniId = New Global.System.Data.DataColumn("region_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregion_UniId)
            Me.columnregion_Name = New Global.System.Data.DataColumn("region_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregion_Name)
            ' The UniqueConstraint named Constraint1 is created with isPrimaryKey True, so it also
            ' becomes the table's primary key. Rows.Find by region_UniId therefore works, and with
            ' constraints enforced on the set, adding a row whose region_UniId is already present
            ' throws ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnregion_UniId}, true))
            ' AllowDBNull False rejects an empty key: storing DBNull in region_UniId on a row in
            ' the table raises NoNullAllowedException. Unique True states on the column the same
            ' rule the constraint already holds.
            Me.columnregion_UniId.AllowDBNull = false
            Me.columnregion_UniId.Unique = true
            ' AutoIncrement fills region_UniId for each new row from the column's counter, which
            ' uses seed 0 and step 1 unless changed. The first three calls to NewistRegionRow
            ' therefore give 0, 1 and 2. The counter advances when NewRow runs, so a row created
            ' and then discarded still uses up its number.
            Me.columnregion_UniId.AutoIncrement = true
        End Sub
        ''' <summary>
        ''' NewistRegionRow returns a detached row that already holds the next auto-increment key
        ''' and DBNull in region_Name.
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
        ''' As in the other tables, the untyped RowChanged runs first. istRegionRowChanged is raised
        ''' only when a handler is attached, carrying an istRegionRowChangeEvent with the same
        ''' action.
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
        ''' RemoveistRegionRow deletes and accepts the row at once, so its region_UniId leaves the
        ''' primary-key index immediately and a later row may reuse it. The auto-increment counter
        ''' is not moved back.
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
        ''' The region table is cast once here, so both properties reach their columns through this
        ''' field.
        ''' </summary>
        Private tableistRegion As istRegionDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistRegion = CType(Me.Table,istRegionDataTable)
        End Sub
        
        ''' <summary>
        ''' The region_UniId getter casts without the try and catch the other getters use, and it
        ''' has no Isregion_UniIdNull pair. AllowDBNull False and AutoIncrement keep the cell filled
        ''' for rows this table creates. Setting the key by hand is allowed, but the value must not
        ''' repeat another current row's key.
        ''' </summary>
        Public Property region_UniId() As Integer
            Get
                Return CType(Me(Me.tableistRegion.region_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistRegion.region_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' region_Name may hold DBNull, and its getter turns the failed cast into
        ''' StrongTypingException. An empty string is a stored value, so Isregion_NameNull returns
        ''' False for it.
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
        
        Public Function Isregion_NameNull() As Boolean
            Return Me.IsNull(Me.tableistRegion.region_NameColumn)
        End Function
        
        Public Sub Setregion_NameNull()
            Me(Me.tableistRegion.region_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
        '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRegionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istRegionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The region table builds this object only when a typed handler is attached, passing the
        ''' base action unchanged.
        ''' </summary>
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
        Partial Public Class istCityDataTable
    End Class

    Partial Public Class istCityRow
    End Class

    ''' <summary>
    ''' This is the delegate for handlers of the city table's typed row events; e carries an
    ''' istCityRow together with its DataRowAction.
    ''' </summary>
    Public Delegate Sub istCityRowChangeEventHandler(ByVal sender As Object, ByVal e As istCityRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istProgramTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The table has two columns and no key. InitClass declares no constraint, so
        ''' progtype_UniId values may repeat or be empty, and the table has no FindBy method; rows
        ''' are looked up with Select or a loop.
        ''' </summary>
        Private columnprogtype_UniId As Global.System.Data.DataColumn
        
        Private columnprogtype_Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istProgramType")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Like the other copying constructors, this one builds no columns. A table made this way
        ''' holds no progtype columns, so InitVars would leave both column fields Nothing.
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
        
        Friend ReadOnly Property progtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property progtype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogtype_Name
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istProgramTypeRow
            Get
                Return CType(Me.Rows(index),istProgramTypeRow)
            End Get
        End Property
        
        Public Event istProgramTypeRowDeleting As istProgramTypeRowChangeEventHandler
        
        Public Event istProgramTypeRowDeleted As istProgramTypeRowChangeEventHandler
        
        Public Event istProgramTypeRowChanging As istProgramTypeRowChangeEventHandler
        
        Public Event istProgramTypeRowChanged As istProgramTypeRowChangeEventHandler
        
        Public Overloads Sub AddistProgramTypeRow(ByVal row As istProgramTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The clone keeps both columns and no rows, and InitVars rebinds progtype_UniId and
        ''' progtype_Name on the copy by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istProgramTypeDataTable = CType(MyBase.Clone,istProgramTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istProgramTypeDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnprogtype_UniId = MyBase.Columns("progtype_UniId")
            Me.columnprogtype_Name = MyBase.Columns("progtype_Name")
        End Sub
        
        ''' <summary>
        ''' InitClass adds the two columns with default settings: both allow DBNull, neither is
        ''' unique, and neither has a default value. A fresh row therefore holds DBNull in both.
        ''' </summary>
        Private Sub InitClass()
            Me.columnprogtype_UniId = New Global.System.Data.DataColumn("progtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogtype_UniId)
            Me.columnprogtype_Name = New Global.System.Data.DataColumn("progtype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogtype_Name)
        End Sub
        
        Public Function NewistProgramTypeRow() As istProgramTypeRow
            Return CType(Me.NewRow,istProgramTypeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istProgramTypeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istProgramTypeRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istProgramTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent istProgramTypeRowChanged(Me, New istProgramTypeRowChangeEvent(CType(e.Row,istProgramTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istProgramTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent istProgramTypeRowChanging(Me, New istProgramTypeRowChangeEvent(CType(e.Row,istProgramTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istProgramTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istProgramTypeRowDeleted(Me, New istProgramTypeRowChangeEvent(CType(e.Row,istProgramTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istProgramTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istProgramTypeRowDeleting(Me, New istProgramTypeRowChangeEvent(CType(e.Row,istProgramTypeRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistProgramTypeRow(ByVal row As istProgramTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istProgramTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableistProgramType As istProgramTypeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistProgramType = CType(Me.Table,istProgramTypeDataTable)
        End Sub
        
        ''' <summary>
        ''' Because progtype_UniId may be empty, its getter guards the cast and has an
        ''' Isprogtype_UniIdNull pair, unlike region_UniId. Reading it on a fresh row throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property progtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramType.progtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramType.progtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property progtype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramType.progtype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramType.progtype_NameColumn) = value
            End Set
        End Property
        
        Public Function Isprogtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgramType.progtype_UniIdColumn)
        End Function
        
        Public Sub Setprogtype_UniIdNull()
            Me(Me.tableistProgramType.progtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprogtype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistProgramType.progtype_NameColumn)
        End Function
        
        Public Sub Setprogtype_NameNull()
            Me(Me.tableistProgramType.progtype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istProgramTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istProgramTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istProgramTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istProgramTypeRow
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
    Public Class istProgramDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The program table has the same two-column, keyless shape as the program type table.
        ''' prog_UniId values may repeat, and no relation in the set ties them to
        ''' Search_Program_UniId.
        ''' </summary>
        Private columnprog_UniId As Global.System.Data.DataColumn
        
        Private columnprog_Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istProgram")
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
        
        Friend ReadOnly Property prog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property prog_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Name
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istProgramRow
            Get
                Return CType(Me.Rows(index),istProgramRow)
            End Get
        End Property
        
        Public Event istProgramRowDeleting As istProgramRowChangeEventHandler
        
        Public Event istProgramRowDeleted As istProgramRowChangeEventHandler
        
        Public Event istProgramRowChanging As istProgramRowChangeEventHandler
        
        Public Event istProgramRowChanged As istProgramRowChangeEventHandler
        
        Public Overloads Sub AddistProgramRow(ByVal row As istProgramRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istProgramDataTable = CType(MyBase.Clone,istProgramDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istProgramDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnprog_UniId = MyBase.Columns("prog_UniId")
            Me.columnprog_Name = MyBase.Columns("prog_Name")
        End Sub
        
        ''' <summary>
        ''' prog_UniId is an Integer column and prog_Name a String column. Both allow DBNull and
        ''' carry no default, so the parameterless constructor yields a table whose fresh rows are
        ''' empty in both cells.
        ''' </summary>
        Private Sub InitClass()
            Me.columnprog_UniId = New Global.System.Data.DataColumn("prog_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_UniId)
            Me.columnprog_Name = New Global.System.Data.DataColumn("prog_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_Name)
        End Sub
        
        Public Function NewistProgramRow() As istProgramRow
            Return CType(Me.NewRow,istProgramRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istProgramRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istProgramRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istProgramRowChangedEvent) Is Nothing) Then
                RaiseEvent istProgramRowChanged(Me, New istProgramRowChangeEvent(CType(e.Row,istProgramRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istProgramRowChangingEvent) Is Nothing) Then
                RaiseEvent istProgramRowChanging(Me, New istProgramRowChangeEvent(CType(e.Row,istProgramRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istProgramRowDeletedEvent) Is Nothing) Then
                RaiseEvent istProgramRowDeleted(Me, New istProgramRowChangeEvent(CType(e.Row,istProgramRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istProgramRowDeletingEvent) Is Nothing) Then
                RaiseEvent istProgramRowDeleting(Me, New istProgramRowChangeEvent(CType(e.Row,istProgramRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistProgramRow(ByVal row As istProgramRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istProgramRow
        Inherits Global.System.Data.DataRow
        
        Private tableistProgram As istProgramDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistProgram = CType(Me.Table,istProgramDataTable)
        End Sub
        
        Public Property prog_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgram.prog_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgram.prog_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' prog_Name hands back exactly what was stored, so an empty string reads as an empty
        ''' string while DBNull throws StrongTypingException.
        ''' </summary>
        Public Property prog_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgram.prog_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgram.prog_NameColumn) = value
            End Set
        End Property
        
        Public Function Isprog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_UniIdColumn)
        End Function
        
        Public Sub Setprog_UniIdNull()
            Me(Me.tableistProgram.prog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Isprog_NameNull returns False for an empty string, because "" is a stored value. Only a
        ''' fresh row or Setprog_NameNull makes it True.
        ''' </summary>
        Public Function Isprog_NameNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_NameColumn)
        End Function
        
        Public Sub Setprog_NameNull()
            Me(Me.tableistProgram.prog_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istProgramRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istProgramRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The program table builds this argument object only when a typed handler is attached, so
        ''' constructing it has no cost when no one listens.
        ''' </summary>
        Public Sub New(ByVal row As istProgramRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istProgramRow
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
    Public Class istAccomCategoryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The accommodation category table keeps acccat_UniId and acccat_Name with no key. Two
        ''' rows with the same acccat_UniId are accepted, and lookups by id return every match.
        ''' </summary>
        Private columnacccat_UniId As Global.System.Data.DataColumn
        
        Private columnacccat_Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istAccomCategory")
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAccomCategoryRow
            Get
                Return CType(Me.Rows(index),istAccomCategoryRow)
            End Get
        End Property
        
        Public Event istAccomCategoryRowDeleting As istAccomCategoryRowChangeEventHandler
        
        Public Event istAccomCategoryRowDeleted As istAccomCategoryRowChangeEventHandler
        
        Public Event istAccomCategoryRowChanging As istAccomCategoryRowChangeEventHandler
        
        Public Event istAccomCategoryRowChanged As istAccomCategoryRowChangeEventHandler
        
        Public Overloads Sub AddistAccomCategoryRow(ByVal row As istAccomCategoryRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAccomCategoryDataTable = CType(MyBase.Clone,istAccomCategoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAccomCategoryDataTable
        End Function
        
        ''' <summary>
        ''' InitVars looks up acccat_UniId and acccat_Name by their exact names, so renaming a
        ''' column in InitClass without renaming it here leaves the matching field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnacccat_UniId = MyBase.Columns("acccat_UniId")
            Me.columnacccat_Name = MyBase.Columns("acccat_Name")
        End Sub
        
        ''' <summary>
        ''' Neither column gets a default or a uniqueness rule, so fresh rows are empty in both
        ''' cells and Isacccat_UniIdNull returns True until an id is set.
        ''' </summary>
        Private Sub InitClass()
            Me.columnacccat_UniId = New Global.System.Data.DataColumn("acccat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacccat_UniId)
            Me.columnacccat_Name = New Global.System.Data.DataColumn("acccat_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacccat_Name)
        End Sub
        
        Public Function NewistAccomCategoryRow() As istAccomCategoryRow
            Return CType(Me.NewRow,istAccomCategoryRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAccomCategoryRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAccomCategoryRow)
        End Function
        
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
        
        Private tableistAccomCategory As istAccomCategoryDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAccomCategory = CType(Me.Table,istAccomCategoryDataTable)
        End Sub
        
        ''' <summary>
        ''' Reading acccat_UniId on a fresh row throws StrongTypingException, because the cell
        ''' starts as DBNull.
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
        
        Public Function Isacccat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomCategory.acccat_UniIdColumn)
        End Function
        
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
        
        Private eventRow As istAccomCategoryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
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
        ''' This is the delegate for the four typed events of the accommodation category table; its
        ''' argument type matches what that table's OnRow overrides build.
        ''' </summary>
        Public Delegate Sub istAccomCategoryRowChangeEventHandler(ByVal sender As Object, ByVal e As istAccomCategoryRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The accommodation type table pairs acctype_UniId with acctype_Name, with no key and no
        ''' defaults. It follows the same pattern as the category table, so each lookup by id has to
        ''' scan rows.
        ''' </summary>
        Private columnacctype_UniId As Global.System.Data.DataColumn
        
        Private columnacctype_Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istAccomType")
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAccomTypeRow
            Get
                Return CType(Me.Rows(index),istAccomTypeRow)
            End Get
        End Property
        
        Public Event istAccomTypeRowDeleting As istAccomTypeRowChangeEventHandler
        
        Public Event istAccomTypeRowDeleted As istAccomTypeRowChangeEventHandler
        
        Public Event istAccomTypeRowChanging As istAccomTypeRowChangeEventHandler
        
        Public Event istAccomTypeRowChanged As istAccomTypeRowChangeEventHandler
        
        Public Overloads Sub AddistAccomTypeRow(ByVal row As istAccomTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAccomTypeDataTable = CType(MyBase.Clone,istAccomTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAccomTypeDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnacctype_UniId = MyBase.Columns("acctype_UniId")
            Me.columnacctype_Name = MyBase.Columns("acctype_Name")
        End Sub
        
        ''' <summary>
        ''' The columns are added in the order id then name, which makes acctype_UniId ordinal 0 and
        ''' acctype_Name ordinal 1 for code that reads cells by position.
        ''' </summary>
        Private Sub InitClass()
            Me.columnacctype_UniId = New Global.System.Data.DataColumn("acctype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacctype_UniId)
            Me.columnacctype_Name = New Global.System.Data.DataColumn("acctype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacctype_Name)
        End Sub
        
        Public Function NewistAccomTypeRow() As istAccomTypeRow
            Return CType(Me.NewRow,istAccomTypeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAccomTypeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAccomTypeRow)
        End Function
        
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
        
        Private tableistAccomType As istAccomTypeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAccomType = CType(Me.Table,istAccomTypeDataTable)
        End Sub
        
        ''' <summary>
        ''' The acctype_UniId getter guards against DBNull like the other nullable ids. The setter
        ''' accepts any Integer, including one already used by another row.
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
        
        Public Function Isacctype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomType.acctype_UniIdColumn)
        End Function
        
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
        ''' This is the delegate for handlers of the accommodation type table's typed row events.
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
        ''' The table name istAccomodation keeps its spelling, and both the data set's lookup and
        ''' this table's constructor use it. Its accom_UniId column is unrelated by schema to the
        ''' column of the same name in istAccom.
        ''' </summary>
        Private columnaccom_UniId As Global.System.Data.DataColumn
        
        Private columnaccom_Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istAccomodation")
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
        
        Friend ReadOnly Property accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_UniId
            End Get
        End Property
        
        Friend ReadOnly Property accom_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_Name
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAccomodationRow
            Get
                Return CType(Me.Rows(index),istAccomodationRow)
            End Get
        End Property
        
        Public Event istAccomodationRowDeleting As istAccomodationRowChangeEventHandler
        
        Public Event istAccomodationRowDeleted As istAccomodationRowChangeEventHandler
        
        Public Event istAccomodationRowChanging As istAccomodationRowChangeEventHandler
        
        Public Event istAccomodationRowChanged As istAccomodationRowChangeEventHandler
        
        Public Overloads Sub AddistAccomodationRow(ByVal row As istAccomodationRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAccomodationDataTable = CType(MyBase.Clone,istAccomodationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAccomodationDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnaccom_UniId = MyBase.Columns("accom_UniId")
            Me.columnaccom_Name = MyBase.Columns("accom_Name")
        End Sub
        
        ''' <summary>
        ''' accom_UniId and accom_Name are both nullable with no key, so the same accommodation id
        ''' may appear in several rows.
        ''' </summary>
        Private Sub InitClass()
            Me.columnaccom_UniId = New Global.System.Data.DataColumn("accom_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_UniId)
            Me.columnaccom_Name = New Global.System.Data.DataColumn("accom_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_Name)
        End Sub
        
        Public Function NewistAccomodationRow() As istAccomodationRow
            Return CType(Me.NewRow,istAccomodationRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAccomodationRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAccomodationRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istAccomodationRowChangedEvent) Is Nothing) Then
                RaiseEvent istAccomodationRowChanged(Me, New istAccomodationRowChangeEvent(CType(e.Row,istAccomodationRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istAccomodationRowChangingEvent) Is Nothing) Then
                RaiseEvent istAccomodationRowChanging(Me, New istAccomodationRowChangeEvent(CType(e.Row,istAccomodationRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istAccomodationRowDeletedEvent) Is Nothing) Then
                RaiseEvent istAccomodationRowDeleted(Me, New istAccomodationRowChangeEvent(CType(e.Row,istAccomodationRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istAccomodationRowDeletingEvent) Is Nothing) Then
                RaiseEvent istAccomodationRowDeleting(Me, New istAccomodationRowChangeEvent(CType(e.Row,istAccomodationRow), e.Action))
            End If
        End Sub
        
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
        
        Private tableistAccomodation As istAccomodationDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAccomodation = CType(Me.Table,istAccomodationDataTable)
        End Sub
        
        ''' <summary>
        ''' Reading accom_UniId on a row whose cell is empty throws StrongTypingException;
        ''' Isaccom_UniIdNull tells the two cases apart without throwing.
        ''' </summary>
        Public Property accom_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodation.accom_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodation.accom_UniIdColumn) = value
            End Set
        End Property
        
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
        
        Public Function Isaccom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodation.accom_UniIdColumn)
        End Function
        
        Public Sub Setaccom_UniIdNull()
            Me(Me.tableistAccomodation.accom_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_NameNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodation.accom_NameColumn)
        End Function
        
        Public Sub Setaccom_NameNull()
            Me(Me.tableistAccomodation.accom_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomodationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istAccomodationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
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
        ''' This is the delegate for handlers of the istAccomodation table's typed row events; e
        ''' carries an istAccomodationRow.
        ''' </summary>
        Public Delegate Sub istAccomodationRowChangeEventHandler(ByVal sender As Object, ByVal e As istAccomodationRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The transport type table pairs transtype_UniId with transtype_Name, without key or
        ''' defaults.
        ''' </summary>
        Private columntranstype_UniId As Global.System.Data.DataColumn
        
        Private columntranstype_Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istTransportType")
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportTypeRow
            Get
                Return CType(Me.Rows(index),istTransportTypeRow)
            End Get
        End Property
        
        Public Event istTransportTypeRowDeleting As istTransportTypeRowChangeEventHandler
        
        Public Event istTransportTypeRowDeleted As istTransportTypeRowChangeEventHandler
        
        Public Event istTransportTypeRowChanging As istTransportTypeRowChangeEventHandler
        
        Public Event istTransportTypeRowChanged As istTransportTypeRowChangeEventHandler
        
        Public Overloads Sub AddistTransportTypeRow(ByVal row As istTransportTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTransportTypeDataTable = CType(MyBase.Clone,istTransportTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTransportTypeDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columntranstype_UniId = MyBase.Columns("transtype_UniId")
            Me.columntranstype_Name = MyBase.Columns("transtype_Name")
        End Sub
        
        ''' <summary>
        ''' Both columns use MappingType.Element, so each row is written to XML as an element
        ''' holding a transtype_UniId child and a transtype_Name child.
        ''' </summary>
        Private Sub InitClass()
            Me.columntranstype_UniId = New Global.System.Data.DataColumn("transtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranstype_UniId)
            Me.columntranstype_Name = New Global.System.Data.DataColumn("transtype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranstype_Name)
        End Sub
        
        Public Function NewistTransportTypeRow() As istTransportTypeRow
            Return CType(Me.NewRow,istTransportTypeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTransportTypeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTransportTypeRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istTransportTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent istTransportTypeRowChanged(Me, New istTransportTypeRowChangeEvent(CType(e.Row,istTransportTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istTransportTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent istTransportTypeRowChanging(Me, New istTransportTypeRowChangeEvent(CType(e.Row,istTransportTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istTransportTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istTransportTypeRowDeleted(Me, New istTransportTypeRowChangeEvent(CType(e.Row,istTransportTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istTransportTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istTransportTypeRowDeleting(Me, New istTransportTypeRowChangeEvent(CType(e.Row,istTransportTypeRow), e.Action))
            End If
        End Sub
        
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
        
        Private tableistTransportType As istTransportTypeDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTransportType = CType(Me.Table,istTransportTypeDataTable)
        End Sub
        
        ''' <summary>
        ''' transtype_UniId is read through a DBNull-guarded cast. Setting it raises
        ''' istTransportTypeRowChanging and istTransportTypeRowChanged when the row is attached and
        ''' a handler exists.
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
        ''' Istranstype_UniIdNull lets callers skip rows whose id was never set, without catching
        ''' StrongTypingException.
        ''' </summary>
        Public Function Istranstype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportType.transtype_UniIdColumn)
        End Function
        
        Public Sub Settranstype_UniIdNull()
            Me(Me.tableistTransportType.transtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istranstype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTransportType.transtype_NameColumn)
        End Function
        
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
        
        Private eventRow As istTransportTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istTransportTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istTransportTypeRow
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
    Public Class istTransportDirectionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The transport direction table pairs transdirection_UniId with transdirection_Name; like
        ''' the type table, it declares no key.
        ''' </summary>
        Private columntransdirection_UniId As Global.System.Data.DataColumn
        
        Private columntransdirection_Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istTransportDirection")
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
        
        Friend ReadOnly Property transdirection_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransdirection_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transdirection_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransdirection_Name
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportDirectionRow
            Get
                Return CType(Me.Rows(index),istTransportDirectionRow)
            End Get
        End Property
        
        Public Event istTransportDirectionRowDeleting As istTransportDirectionRowChangeEventHandler
        
        Public Event istTransportDirectionRowDeleted As istTransportDirectionRowChangeEventHandler
        
        Public Event istTransportDirectionRowChanging As istTransportDirectionRowChangeEventHandler
        
        Public Event istTransportDirectionRowChanged As istTransportDirectionRowChangeEventHandler
        
        Public Overloads Sub AddistTransportDirectionRow(ByVal row As istTransportDirectionRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTransportDirectionDataTable = CType(MyBase.Clone,istTransportDirectionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTransportDirectionDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columntransdirection_UniId = MyBase.Columns("transdirection_UniId")
            Me.columntransdirection_Name = MyBase.Columns("transdirection_Name")
        End Sub
        
        ''' <summary>
        ''' InitClass creates the id and name columns with default settings, so both cells of a
        ''' fresh row hold DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columntransdirection_UniId = New Global.System.Data.DataColumn("transdirection_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransdirection_UniId)
            Me.columntransdirection_Name = New Global.System.Data.DataColumn("transdirection_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransdirection_Name)
        End Sub
        
        Public Function NewistTransportDirectionRow() As istTransportDirectionRow
            Return CType(Me.NewRow,istTransportDirectionRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTransportDirectionRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTransportDirectionRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istTransportDirectionRowChangedEvent) Is Nothing) Then
                RaiseEvent istTransportDirectionRowChanged(Me, New istTransportDirectionRowChangeEvent(CType(e.Row,istTransportDirectionRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istTransportDirectionRowChangingEvent) Is Nothing) Then
                RaiseEvent istTransportDirectionRowChanging(Me, New istTransportDirectionRowChangeEvent(CType(e.Row,istTransportDirectionRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istTransportDirectionRowDeletedEvent) Is Nothing) Then
                RaiseEvent istTransportDirectionRowDeleted(Me, New istTransportDirectionRowChangeEvent(CType(e.Row,istTransportDirectionRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istTransportDirectionRowDeletingEvent) Is Nothing) Then
                RaiseEvent istTransportDirectionRowDeleting(Me, New istTransportDirectionRowChangeEvent(CType(e.Row,istTransportDirectionRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistTransportDirectionRow(ByVal row As istTransportDirectionRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportDirectionRow
        Inherits Global.System.Data.DataRow
        
        Private tableistTransportDirection As istTransportDirectionDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTransportDirection = CType(Me.Table,istTransportDirectionDataTable)
        End Sub
        
        ''' <summary>
        ''' transdirection_UniId may be DBNull, so the getter wraps the cast and a paired
        ''' Istransdirection_UniIdNull exists.
        ''' </summary>
        Public Property transdirection_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportDirection.transdirection_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportDirection.transdirection_UniIdColumn) = value
            End Set
        End Property
        
        Public Property transdirection_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportDirection.transdirection_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportDirection.transdirection_NameColumn) = value
            End Set
        End Property
        
        Public Function Istransdirection_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportDirection.transdirection_UniIdColumn)
        End Function
        
        Public Sub Settransdirection_UniIdNull()
            Me(Me.tableistTransportDirection.transdirection_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransdirection_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTransportDirection.transdirection_NameColumn)
        End Function
        
        Public Sub Settransdirection_NameNull()
            Me(Me.tableistTransportDirection.transdirection_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportDirectionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istTransportDirectionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istTransportDirectionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istTransportDirectionRow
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
    Public Class istPositionNumberOptionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The position number option table has three columns: an Integer id, a String name and a
        ''' Boolean value. It is the only table in this set with a Boolean column.
        ''' </summary>
        Private columnposnumop_UniId As Global.System.Data.DataColumn
        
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
        
        Public Event istPositionNumberOptionRowDeleting As istPositionNumberOptionRowChangeEventHandler
        
        Public Event istPositionNumberOptionRowDeleted As istPositionNumberOptionRowChangeEventHandler
        
        Public Event istPositionNumberOptionRowChanging As istPositionNumberOptionRowChangeEventHandler
        
        Public Event istPositionNumberOptionRowChanged As istPositionNumberOptionRowChangeEventHandler
        
        Public Overloads Sub AddistPositionNumberOptionRow(ByVal row As istPositionNumberOptionRow)
            Me.Rows.Add(row)
        End Sub
        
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
            Me.columnposnumop_Name = MyBase.Columns("posnumop_Name")
            Me.columnposnumop_Value = MyBase.Columns("posnumop_Value")
        End Sub
        
        ''' <summary>
        ''' None of the three columns carries a default or constraint, so a fresh row holds DBNull
        ''' in each and the Boolean cell is neither True nor False.
        ''' </summary>
        Private Sub InitClass()
            Me.columnposnumop_UniId = New Global.System.Data.DataColumn("posnumop_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnposnumop_UniId)
            Me.columnposnumop_Name = New Global.System.Data.DataColumn("posnumop_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnposnumop_Name)
            ' posnumop_Value is typed Boolean, so values assigned to it are converted to Boolean
            ' when stored; a value that cannot be converted throws from the column.
            Me.columnposnumop_Value = New Global.System.Data.DataColumn("posnumop_Value", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnposnumop_Value)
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
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istPositionNumberOptionRowChangedEvent) Is Nothing) Then
                RaiseEvent istPositionNumberOptionRowChanged(Me, New istPositionNumberOptionRowChangeEvent(CType(e.Row,istPositionNumberOptionRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istPositionNumberOptionRowChangingEvent) Is Nothing) Then
                RaiseEvent istPositionNumberOptionRowChanging(Me, New istPositionNumberOptionRowChangeEvent(CType(e.Row,istPositionNumberOptionRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istPositionNumberOptionRowDeletedEvent) Is Nothing) Then
                RaiseEvent istPositionNumberOptionRowDeleted(Me, New istPositionNumberOptionRowChangeEvent(CType(e.Row,istPositionNumberOptionRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istPositionNumberOptionRowDeletingEvent) Is Nothing) Then
                RaiseEvent istPositionNumberOptionRowDeleting(Me, New istPositionNumberOptionRowChangeEvent(CType(e.Row,istPositionNumberOptionRow), e.Action))
            End If
        End Sub
        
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
                Try 
                    Return CType(Me(Me.tableistPositionNumberOption.posnumop_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistPositionNumberOption.posnumop_UniIdColumn) = value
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
        
        ''' <summary>
        ''' The Boolean getter has three outcomes: True, False, or StrongTypingException when the
        ''' cell holds DBNull. Callers that treat an empty cell as False must test
        ''' Isposnumop_ValueNull first.
        ''' </summary>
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
        
        Public Function Isposnumop_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistPositionNumberOption.posnumop_UniIdColumn)
        End Function
        
        Public Sub Setposnumop_UniIdNull()
            Me(Me.tableistPositionNumberOption.posnumop_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isposnumop_NameNull() As Boolean
            Return Me.IsNull(Me.tableistPositionNumberOption.posnumop_NameColumn)
        End Function
        
        Public Sub Setposnumop_NameNull()
            Me(Me.tableistPositionNumberOption.posnumop_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Isposnumop_ValueNull separates "never set" from False, which the getter alone cannot do
        ''' without throwing.
        ''' </summary>
        Public Function Isposnumop_ValueNull() As Boolean
            Return Me.IsNull(Me.tableistPositionNumberOption.posnumop_ValueColumn)
        End Function
        
        Public Sub Setposnumop_ValueNull()
            Me(Me.tableistPositionNumberOption.posnumop_ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istPositionNumberOptionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istPositionNumberOptionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istPositionNumberOptionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istPositionNumberOptionRow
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
    Public Class istPriceIntervalDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The price interval table pairs priceint_UniId with priceint_Name, with no key. No
        ''' relation ties it to Search_PriceInterval_UniId in the search table.
        ''' </summary>
        Private columnpriceint_UniId As Global.System.Data.DataColumn
        
        Private columnpriceint_Name As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istPriceInterval")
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
        
        Friend ReadOnly Property priceint_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpriceint_UniId
            End Get
        End Property
        
        Friend ReadOnly Property priceint_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpriceint_Name
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istPriceIntervalRow
            Get
                Return CType(Me.Rows(index),istPriceIntervalRow)
            End Get
        End Property
        
        Public Event istPriceIntervalRowDeleting As istPriceIntervalRowChangeEventHandler
        
        Public Event istPriceIntervalRowDeleted As istPriceIntervalRowChangeEventHandler
        
        Public Event istPriceIntervalRowChanging As istPriceIntervalRowChangeEventHandler
        
        Public Event istPriceIntervalRowChanged As istPriceIntervalRowChangeEventHandler
        
        Public Overloads Sub AddistPriceIntervalRow(ByVal row As istPriceIntervalRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istPriceIntervalDataTable = CType(MyBase.Clone,istPriceIntervalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istPriceIntervalDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnpriceint_UniId = MyBase.Columns("priceint_UniId")
            Me.columnpriceint_Name = MyBase.Columns("priceint_Name")
        End Sub
        
        ''' <summary>
        ''' Both columns are nullable and have no default, so a fresh row holds DBNull in each.
        ''' </summary>
        Private Sub InitClass()
            Me.columnpriceint_UniId = New Global.System.Data.DataColumn("priceint_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpriceint_UniId)
            Me.columnpriceint_Name = New Global.System.Data.DataColumn("priceint_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpriceint_Name)
        End Sub
        
        Public Function NewistPriceIntervalRow() As istPriceIntervalRow
            Return CType(Me.NewRow,istPriceIntervalRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istPriceIntervalRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istPriceIntervalRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istPriceIntervalRowChangedEvent) Is Nothing) Then
                RaiseEvent istPriceIntervalRowChanged(Me, New istPriceIntervalRowChangeEvent(CType(e.Row,istPriceIntervalRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istPriceIntervalRowChangingEvent) Is Nothing) Then
                RaiseEvent istPriceIntervalRowChanging(Me, New istPriceIntervalRowChangeEvent(CType(e.Row,istPriceIntervalRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istPriceIntervalRowDeletedEvent) Is Nothing) Then
                RaiseEvent istPriceIntervalRowDeleted(Me, New istPriceIntervalRowChangeEvent(CType(e.Row,istPriceIntervalRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istPriceIntervalRowDeletingEvent) Is Nothing) Then
                RaiseEvent istPriceIntervalRowDeleting(Me, New istPriceIntervalRowChangeEvent(CType(e.Row,istPriceIntervalRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistPriceIntervalRow(ByVal row As istPriceIntervalRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istPriceIntervalRow
        Inherits Global.System.Data.DataRow
        
        Private tableistPriceInterval As istPriceIntervalDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPriceInterval = CType(Me.Table,istPriceIntervalDataTable)
        End Sub
        
        ''' <summary>
        ''' Reading priceint_UniId on an empty cell throws StrongTypingException; the setter stores
        ''' any Integer.
        ''' </summary>
        Public Property priceint_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistPriceInterval.priceint_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistPriceInterval.priceint_UniIdColumn) = value
            End Set
        End Property
        
        Public Property priceint_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistPriceInterval.priceint_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistPriceInterval.priceint_NameColumn) = value
            End Set
        End Property
        
        Public Function Ispriceint_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistPriceInterval.priceint_UniIdColumn)
        End Function
        
        Public Sub Setpriceint_UniIdNull()
            Me(Me.tableistPriceInterval.priceint_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispriceint_NameNull() As Boolean
            Return Me.IsNull(Me.tableistPriceInterval.priceint_NameColumn)
        End Function
        
        Public Sub Setpriceint_NameNull()
            Me(Me.tableistPriceInterval.priceint_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istPriceIntervalRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istPriceIntervalRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istPriceIntervalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istPriceIntervalRow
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
        Partial Public Class istProgramServiceDataTable
        ''' <summary>
        ''' These thirty-two fields hold references to this table's columns. Their names end in
        ''' UniId or TechId, or describe dates, names and other values, all in one flat table. The
        ''' set declares no relation from any of them to the other tables.
        ''' </summary>
        Private columnprogserv_UniId As Global.System.Data.DataColumn
        Private columnservprice_DateFrom As Global.System.Data.DataColumn
        Private columnservprice_DateTo As Global.System.Data.DataColumn
        Private columnprogserv_Name As Global.System.Data.DataColumn
        Private columnservprice_PriceGross As Global.System.Data.DataColumn
        Private columnaccomcont_Free As Global.System.Data.DataColumn
        Private columnservrule_UniId As Global.System.Data.DataColumn
        Private columnprogserv_Required As Global.System.Data.DataColumn
        Private columnprogserv_Optional As Global.System.Data.DataColumn
        Private columnservrule_Name As Global.System.Data.DataColumn
        Private columnunittype_Name As Global.System.Data.DataColumn
        Private columnSumPrice As Global.System.Data.DataColumn
        Private columnAmount As Global.System.Data.DataColumn
        Private columnHeadCount As Global.System.Data.DataColumn
        Private columnaccomroomtype_UniId As Global.System.Data.DataColumn
        Private columnaccom_UniId As Global.System.Data.DataColumn
        Private columnunittype_Night As Global.System.Data.DataColumn
        Private columnunittype_Turn As Global.System.Data.DataColumn
        Private columnaccom_airport_UniId As Global.System.Data.DataColumn
        Private columnprogserv_transgroup_UniId As Global.System.Data.DataColumn
        Private columnservrule_servruletype_UniId As Global.System.Data.DataColumn
        Private columnservprice_PricePercentBit As Global.System.Data.DataColumn
        Private columnservprice_PricePercent As Global.System.Data.DataColumn
        Private columnaccom_Name As Global.System.Data.DataColumn
        Private columnaccom_Code As Global.System.Data.DataColumn
        Private columnprogserv_client_TechId As Global.System.Data.DataColumn
        Private columnservprice_brokzonename_UniId As Global.System.Data.DataColumn
        Private columnservprice_brokerage As Global.System.Data.DataColumn
        Private columnservprice_brokeragepercentbit As Global.System.Data.DataColumn
        Private columnservprice_brokeragepercent As Global.System.Data.DataColumn
        Private columnclient_Name As Global.System.Data.DataColumn
        Private columnprogserv_realizeservice_TechId As Global.System.Data.DataColumn
        ''' <summary>
        ''' The name istProgramService is the one the data set's InitVars looks up for this table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istProgramService")
            Me.InitClass
        End Sub
        ''' <summary>
        ''' The copying constructor copies options only, with the same rules as the other tables;
        ''' none of the thirty-two column fields is set by it.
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
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' The column accessors are Friend and return the fields unchanged. Row properties such as
        ''' client_Name and progserv_realizeservice_TechId reach their cells through these
        ''' accessors.
        ''' </summary>
        Friend ReadOnly Property progserv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_UniId
            End Get
        End Property
        Friend ReadOnly Property servprice_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_DateFrom
            End Get
        End Property
        Friend ReadOnly Property servprice_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_DateTo
            End Get
        End Property
        Friend ReadOnly Property progserv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_Name
            End Get
        End Property
        Friend ReadOnly Property servprice_PriceGrossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_PriceGross
            End Get
        End Property
        Friend ReadOnly Property accomcont_FreeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_Free
            End Get
        End Property
        Friend ReadOnly Property servrule_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_UniId
            End Get
        End Property
        Friend ReadOnly Property progserv_RequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_Required
            End Get
        End Property
        Friend ReadOnly Property progserv_OptionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_Optional
            End Get
        End Property
        Friend ReadOnly Property servrule_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Name
            End Get
        End Property
        Friend ReadOnly Property unittype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunittype_Name
            End Get
        End Property
        Friend ReadOnly Property SumPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumPrice
            End Get
        End Property
        Friend ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        Friend ReadOnly Property HeadCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeadCount
            End Get
        End Property
        Friend ReadOnly Property accomroomtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_UniId
            End Get
        End Property
        Friend ReadOnly Property accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_UniId
            End Get
        End Property
        Friend ReadOnly Property unittype_NightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunittype_Night
            End Get
        End Property
        Friend ReadOnly Property unittype_TurnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunittype_Turn
            End Get
        End Property
        Friend ReadOnly Property accom_airport_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_airport_UniId
            End Get
        End Property
        Friend ReadOnly Property progserv_transgroup_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_transgroup_UniId
            End Get
        End Property
        Friend ReadOnly Property servrule_servruletype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_servruletype_UniId
            End Get
        End Property
        Friend ReadOnly Property servprice_PricePercentBitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_PricePercentBit
            End Get
        End Property
        Friend ReadOnly Property servprice_PricePercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_PricePercent
            End Get
        End Property
        Friend ReadOnly Property accom_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_Name
            End Get
        End Property
        Friend ReadOnly Property accom_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_Code
            End Get
        End Property
        Friend ReadOnly Property progserv_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_client_TechId
            End Get
        End Property
        Friend ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property
        Friend ReadOnly Property progserv_realizeservice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_realizeservice_TechId
            End Get
        End Property
        ''' <summary>
        ''' The four typed events are raised with istProgramServiceRowChangeEvent arguments, each
        ''' carrying the row and its DataRowAction.
        ''' </summary>
        Public Event istProgramServiceRowDeleting As istProgramServiceRowChangeEventHandler
        Public Event istProgramServiceRowDeleted As istProgramServiceRowChangeEventHandler
        Public Event istProgramServiceRowChanging As istProgramServiceRowChangeEventHandler
        Public Event istProgramServiceRowChanged As istProgramServiceRowChangeEventHandler
    End Class

    Partial Public Class istProgramServiceRow
        ''' <summary>
        ''' The getter reads through the Visual Basic runtime conversion, so an empty cell throws
        ''' InvalidCastException and the catch turns it into StrongTypingException.
        ''' </summary>
        Public Property servprice_brokzonename_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_brokzonename_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_brokzonename_UniIdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' CType from Object converts through the Visual Basic runtime. If the cell holds a Decimal
        ''' or Double, it is rounded to the nearest Integer, with halves going to the even
        ''' neighbour: 2.5 reads as 2 and 3.5 as 4. An empty cell throws StrongTypingException.
        ''' </summary>
        Public Property servprice_brokerage() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_brokerageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_brokerageColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' servprice_brokeragepercentbit is read as an Integer and not as a Boolean, so callers
        ''' compare it with numbers; any cell value is passed through the same runtime conversion as
        ''' servprice_brokerage.
        ''' </summary>
        Public Property servprice_brokeragepercentbit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_brokeragepercentbitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_brokeragepercentbitColumn) = value
            End Set
        End Property
        Public Property servprice_brokeragepercent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_brokeragepercentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_brokeragepercentColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' client_Name casts to String, and an empty cell raises StrongTypingException rather than
        ''' returning Nothing or an empty string.
        ''' </summary>
        Public Property client_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.client_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.client_NameColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' The value of progserv_realizeservice_TechId is stored as given, and no check against any
        ''' other table is made on assignment.
        ''' </summary>
        Public Property progserv_realizeservice_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_realizeservice_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_realizeservice_TechIdColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istProgramServiceRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The program service table builds this argument object only when a typed handler is
        ''' attached.
        ''' </summary>
        Private eventRow As istProgramServiceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istProgramServiceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istProgramServiceRow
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
    Public Class istTurnDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The turn table has four columns: turn_Number, two dates and an airport id. There is no
        ''' key, and no rule ties turn_DateTo to turn_DateFrom, so a row may hold a DateTo earlier
        ''' than its DateFrom. No relation links turn_Number to accom_TurnNumber in istAccom.
        ''' </summary>
        Private columnturn_Number As Global.System.Data.DataColumn
        
        Private columnturn_DateFrom As Global.System.Data.DataColumn
        
        Private columnturn_DateTo As Global.System.Data.DataColumn
        
        Private columnturn_airport_UniId As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istTurn")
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
        
        Friend ReadOnly Property turn_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnturn_Number
            End Get
        End Property
        
        Friend ReadOnly Property turn_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnturn_DateFrom
            End Get
        End Property
        
        Friend ReadOnly Property turn_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnturn_DateTo
            End Get
        End Property
        
        Friend ReadOnly Property turn_airport_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnturn_airport_UniId
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTurnRow
            Get
                Return CType(Me.Rows(index),istTurnRow)
            End Get
        End Property
        
        Public Event istTurnRowDeleting As istTurnRowChangeEventHandler
        
        Public Event istTurnRowDeleted As istTurnRowChangeEventHandler
        
        Public Event istTurnRowChanging As istTurnRowChangeEventHandler
        
        Public Event istTurnRowChanged As istTurnRowChangeEventHandler
        
        Public Overloads Sub AddistTurnRow(ByVal row As istTurnRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTurnDataTable = CType(MyBase.Clone,istTurnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTurnDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnturn_Number = MyBase.Columns("turn_Number")
            Me.columnturn_DateFrom = MyBase.Columns("turn_DateFrom")
            Me.columnturn_DateTo = MyBase.Columns("turn_DateTo")
            Me.columnturn_airport_UniId = MyBase.Columns("turn_airport_UniId")
        End Sub
        
        ''' <summary>
        ''' All four columns allow DBNull and have no default, so a fresh turn row is empty until
        ''' each cell is assigned.
        ''' </summary>
        Private Sub InitClass()
            Me.columnturn_Number = New Global.System.Data.DataColumn("turn_Number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnturn_Number)
            ' The two Date columns store whatever value is set, time part included, so comparisons
            ' on them compare full date and time.
            Me.columnturn_DateFrom = New Global.System.Data.DataColumn("turn_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnturn_DateFrom)
            Me.columnturn_DateTo = New Global.System.Data.DataColumn("turn_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnturn_DateTo)
            Me.columnturn_airport_UniId = New Global.System.Data.DataColumn("turn_airport_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnturn_airport_UniId)
        End Sub
        
        Public Function NewistTurnRow() As istTurnRow
            Return CType(Me.NewRow,istTurnRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTurnRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTurnRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istTurnRowChangedEvent) Is Nothing) Then
                RaiseEvent istTurnRowChanged(Me, New istTurnRowChangeEvent(CType(e.Row,istTurnRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istTurnRowChangingEvent) Is Nothing) Then
                RaiseEvent istTurnRowChanging(Me, New istTurnRowChangeEvent(CType(e.Row,istTurnRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istTurnRowDeletedEvent) Is Nothing) Then
                RaiseEvent istTurnRowDeleted(Me, New istTurnRowChangeEvent(CType(e.Row,istTurnRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istTurnRowDeletingEvent) Is Nothing) Then
                RaiseEvent istTurnRowDeleting(Me, New istTurnRowChangeEvent(CType(e.Row,istTurnRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistTurnRow(ByVal row As istTurnRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTurnRow
        Inherits Global.System.Data.DataRow
        
        Private tableistTurn As istTurnDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTurn = CType(Me.Table,istTurnDataTable)
        End Sub
        
        Public Property turn_Number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTurn.turn_NumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTurn.turn_NumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' turn_DateFrom throws StrongTypingException on an empty cell; Isturn_DateFromNull tests
        ''' it without throwing.
        ''' </summary>
        Public Property turn_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistTurn.turn_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTurn.turn_DateFromColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' turn_DateTo is read the same way as turn_DateFrom, with no check that it falls on or
        ''' after it.
        ''' </summary>
        Public Property turn_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistTurn.turn_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTurn.turn_DateToColumn) = value
            End Set
        End Property
        
        Public Property turn_airport_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTurn.turn_airport_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTurn.turn_airport_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Isturn_NumberNull returns True on every fresh row, since turn_Number has no default.
        ''' </summary>
        Public Function Isturn_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistTurn.turn_NumberColumn)
        End Function
        
        Public Sub Setturn_NumberNull()
            Me(Me.tableistTurn.turn_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isturn_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableistTurn.turn_DateFromColumn)
        End Function
        
        Public Sub Setturn_DateFromNull()
            Me(Me.tableistTurn.turn_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isturn_DateToNull() As Boolean
            Return Me.IsNull(Me.tableistTurn.turn_DateToColumn)
        End Function
        
        Public Sub Setturn_DateToNull()
            Me(Me.tableistTurn.turn_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isturn_airport_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTurn.turn_airport_UniIdColumn)
        End Function
        
        Public Sub Setturn_airport_UniIdNull()
            Me(Me.tableistTurn.turn_airport_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTurnRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istTurnRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istTurnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istTurnRow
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
    Public Class istAccomDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The istAccom table has three Integer columns: accom_UniId, accom_HeadCount and
        ''' accom_TurnNumber. There is no key, so several rows may share an accommodation id, one
        ''' per turn number or otherwise.
        ''' </summary>
        Private columnaccom_UniId As Global.System.Data.DataColumn
        
        Private columnaccom_HeadCount As Global.System.Data.DataColumn
        
        Private columnaccom_TurnNumber As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("istAccom")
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
        
        Friend ReadOnly Property accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_UniId
            End Get
        End Property
        
        Friend ReadOnly Property accom_HeadCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_HeadCount
            End Get
        End Property
        
        Friend ReadOnly Property accom_TurnNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccom_TurnNumber
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAccomRow
            Get
                Return CType(Me.Rows(index),istAccomRow)
            End Get
        End Property
        
        Public Event istAccomRowDeleting As istAccomRowChangeEventHandler
        
        Public Event istAccomRowDeleted As istAccomRowChangeEventHandler
        
        Public Event istAccomRowChanging As istAccomRowChangeEventHandler
        
        Public Event istAccomRowChanged As istAccomRowChangeEventHandler
        
        Public Overloads Sub AddistAccomRow(ByVal row As istAccomRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAccomDataTable = CType(MyBase.Clone,istAccomDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAccomDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnaccom_UniId = MyBase.Columns("accom_UniId")
            Me.columnaccom_HeadCount = MyBase.Columns("accom_HeadCount")
            Me.columnaccom_TurnNumber = MyBase.Columns("accom_TurnNumber")
        End Sub
        
        ''' <summary>
        ''' No column gets a default here, unlike the search table's Integer columns, so
        ''' accom_HeadCount on a fresh row is DBNull, not 0.
        ''' </summary>
        Private Sub InitClass()
            Me.columnaccom_UniId = New Global.System.Data.DataColumn("accom_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_UniId)
            Me.columnaccom_HeadCount = New Global.System.Data.DataColumn("accom_HeadCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_HeadCount)
            Me.columnaccom_TurnNumber = New Global.System.Data.DataColumn("accom_TurnNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_TurnNumber)
        End Sub
        
        Public Function NewistAccomRow() As istAccomRow
            Return CType(Me.NewRow,istAccomRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAccomRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAccomRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istAccomRowChangedEvent) Is Nothing) Then
                RaiseEvent istAccomRowChanged(Me, New istAccomRowChangeEvent(CType(e.Row,istAccomRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istAccomRowChangingEvent) Is Nothing) Then
                RaiseEvent istAccomRowChanging(Me, New istAccomRowChangeEvent(CType(e.Row,istAccomRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istAccomRowDeletedEvent) Is Nothing) Then
                RaiseEvent istAccomRowDeleted(Me, New istAccomRowChangeEvent(CType(e.Row,istAccomRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istAccomRowDeletingEvent) Is Nothing) Then
                RaiseEvent istAccomRowDeleting(Me, New istAccomRowChangeEvent(CType(e.Row,istAccomRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveistAccomRow(ByVal row As istAccomRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomRow
        Inherits Global.System.Data.DataRow
        
        Private tableistAccom As istAccomDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAccom = CType(Me.Table,istAccomDataTable)
        End Sub
        
        Public Property accom_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccom.accom_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccom.accom_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading accom_HeadCount before it is set throws StrongTypingException. The setter stores
        ''' any Integer, including zero or negative values.
        ''' </summary>
        Public Property accom_HeadCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccom.accom_HeadCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccom.accom_HeadCountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' accom_TurnNumber is stored as a plain Integer; matching it to turn_Number in istTurn is
        ''' left to the caller.
        ''' </summary>
        Public Property accom_TurnNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccom.accom_TurnNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccom.accom_TurnNumberColumn) = value
            End Set
        End Property
        
        Public Function Isaccom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccom.accom_UniIdColumn)
        End Function
        
        Public Sub Setaccom_UniIdNull()
            Me(Me.tableistAccom.accom_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_HeadCountNull() As Boolean
            Return Me.IsNull(Me.tableistAccom.accom_HeadCountColumn)
        End Function
        
        Public Sub Setaccom_HeadCountNull()
            Me(Me.tableistAccom.accom_HeadCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_TurnNumberNull() As Boolean
            Return Me.IsNull(Me.tableistAccom.accom_TurnNumberColumn)
        End Function
        
        Public Sub Setaccom_TurnNumberNull()
            Me(Me.tableistAccom.accom_TurnNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istAccomRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As istAccomRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istAccomRow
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
        ''' This is the delegate for handlers of the istAccom table's typed row events; e carries an
        ''' istAccomRow.
        ''' </summary>
        Public Delegate Sub istAccomRowChangeEventHandler(ByVal sender As Object, ByVal e As istAccomRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class isvTransportStageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The transport stage table holds three Integer ids (transcont_UniId, transstage_UniId and
        ''' transline_UniId) and no key, so the same combination may appear in several rows.
        ''' </summary>
        Private columntranscont_UniId As Global.System.Data.DataColumn
        
        Private columntransstage_UniId As Global.System.Data.DataColumn
        
        Private columntransline_UniId As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvTransportStage")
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
        
        Friend ReadOnly Property transcont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transstage_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransstage_UniId
            End Get
        End Property
        
        Friend ReadOnly Property transline_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_UniId
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As isvTransportStageRow
            Get
                Return CType(Me.Rows(index),isvTransportStageRow)
            End Get
        End Property
        
        Public Event isvTransportStageRowDeleting As isvTransportStageRowChangeEventHandler
        
        Public Event isvTransportStageRowDeleted As isvTransportStageRowChangeEventHandler
        
        Public Event isvTransportStageRowChanging As isvTransportStageRowChangeEventHandler
        
        Public Event isvTransportStageRowChanged As isvTransportStageRowChangeEventHandler
        
        Public Overloads Sub AddisvTransportStageRow(ByVal row As isvTransportStageRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvTransportStageDataTable = CType(MyBase.Clone,isvTransportStageDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvTransportStageDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columntranscont_UniId = MyBase.Columns("transcont_UniId")
            Me.columntransstage_UniId = MyBase.Columns("transstage_UniId")
            Me.columntransline_UniId = MyBase.Columns("transline_UniId")
        End Sub
        
        ''' <summary>
        ''' All three columns are nullable and have no default, so a fresh row is empty in each.
        ''' </summary>
        Private Sub InitClass()
            Me.columntranscont_UniId = New Global.System.Data.DataColumn("transcont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_UniId)
            Me.columntransstage_UniId = New Global.System.Data.DataColumn("transstage_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstage_UniId)
            Me.columntransline_UniId = New Global.System.Data.DataColumn("transline_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_UniId)
        End Sub
        
        Public Function NewisvTransportStageRow() As isvTransportStageRow
            Return CType(Me.NewRow,isvTransportStageRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvTransportStageRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvTransportStageRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.isvTransportStageRowChangedEvent) Is Nothing) Then
                RaiseEvent isvTransportStageRowChanged(Me, New isvTransportStageRowChangeEvent(CType(e.Row,isvTransportStageRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.isvTransportStageRowChangingEvent) Is Nothing) Then
                RaiseEvent isvTransportStageRowChanging(Me, New isvTransportStageRowChangeEvent(CType(e.Row,isvTransportStageRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.isvTransportStageRowDeletedEvent) Is Nothing) Then
                RaiseEvent isvTransportStageRowDeleted(Me, New isvTransportStageRowChangeEvent(CType(e.Row,isvTransportStageRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.isvTransportStageRowDeletingEvent) Is Nothing) Then
                RaiseEvent isvTransportStageRowDeleting(Me, New isvTransportStageRowChangeEvent(CType(e.Row,isvTransportStageRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveisvTransportStageRow(ByVal row As isvTransportStageRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class isvTransportStageRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvTransportStage As isvTransportStageDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvTransportStage = CType(Me.Table,isvTransportStageDataTable)
        End Sub
        
        ''' <summary>
        ''' transcont_UniId throws StrongTypingException on an empty cell; Istranscont_UniIdNull
        ''' checks it without throwing.
        ''' </summary>
        Public Property transcont_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportStage.transcont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportStage.transcont_UniIdColumn) = value
            End Set
        End Property
        
        Public Property transstage_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportStage.transstage_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportStage.transstage_UniIdColumn) = value
            End Set
        End Property
        
        Public Property transline_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportStage.transline_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportStage.transline_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Is...Null methods test the cell through IsNull, which does not cast and so cannot
        ''' throw for DBNull.
        ''' </summary>
        Public Function Istranscont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvTransportStage.transcont_UniIdColumn)
        End Function
        
        Public Sub Settranscont_UniIdNull()
            Me(Me.tableisvTransportStage.transcont_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransstage_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvTransportStage.transstage_UniIdColumn)
        End Function
        
        Public Sub Settransstage_UniIdNull()
            Me(Me.tableisvTransportStage.transstage_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransline_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvTransportStage.transline_UniIdColumn)
        End Function
        
        Public Sub Settransline_UniIdNull()
            Me(Me.tableisvTransportStage.transline_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class isvTransportStageRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvTransportStageRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The transport stage table passes each row and its base action here unchanged, and
        ''' handlers read them through the two read-only properties.
        ''' </summary>
        Public Sub New(ByVal row As isvTransportStageRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As isvTransportStageRow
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
    End Class
