Partial Public Class ReservationBookingDS
    ''' <summary>
    ''' Holds the typed table named "BirthDate". InitClass fills it, and InitVars re-reads it by
    ''' name after Clone or after a table is removed. It becomes Nothing once no table of that name
    ''' is left in Tables, and the fifteen fields after it follow the same rule.
    ''' </summary>
    Private tableBirthDate As BirthDateDataTable
    Private tableistAccomCategory As istAccomCategoryDataTable
    Private tableistAccomType As istAccomTypeDataTable
    Private tableistAccomodation As istAccomodationDataTable
    ''' <summary>
    ''' Of the table classes shown, only this one exposes a key lookup, FindByaccomcont_UniId. Code
    ''' that must reach a row by id rather than by position goes through this field's table.
    ''' </summary>
    Private tableistAccomodationCont As istAccomodationContDataTable
    Private tableistCatalog As istCatalogDataTable
    Private tableistClient As istClientDataTable
    Private tableistCurrency As istCurrencyDataTable
    Private tableistPositionNumberOption As istPositionNumberOptionDataTable
    Private tableistProgram As istProgramDataTable
    Private tableistProgramType As istProgramTypeDataTable
    Private tableistRegion As istRegionDataTable
    Private tableistService As istServiceDataTable
    ''' <summary>
    ''' Its typed table declares thirty-five columns, the widest schema in the set, so this table's
    ''' own InitVars has the most names to re-read.
    ''' </summary>
    Private tableistServiceRule As istServiceRuleDataTable
    Private tableistTransportCont As istTransportContDataTable
    Private tableistTransportType As istTransportTypeDataTable

    ''' <summary>
    ''' Builds the whole schema first and subscribes to collection changes only afterwards. Because
    ''' of that order, the sixteen Tables.Add calls inside InitClass never reach SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.InitClass
        ' One delegate instance is created and attached to two collections, so removals from
        ' either the Tables or the Relations collection arrive at the same SchemaChanged method.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' A table removed from Tables raises CollectionChanged with action Remove. SchemaChanged
        ' then re-runs InitVars, so no typed field keeps pointing at the detached table.
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        ' Removing a relation also re-runs InitVars. InitVars only rebinds table and column
        ' fields, so when no table changed it simply repeats the sixteen lookups with the same
        ' results.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Browsable(False) keeps the table out of property grids. Content serialization visibility
    ''' tells the designer to write the table's contents rather than try to assign this read-only
    ''' property.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BirthDate() As BirthDateDataTable
        Get
            ' Returns the cached field instead of looking up Tables("BirthDate") on each call.
            ' After that table is removed, SchemaChanged sets the field to Nothing, so callers can
            ' receive Nothing here.
            Return Me.tableBirthDate
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAccomCategory() As istAccomCategoryDataTable
        Get
            ' InitClass adds this table second, so it sits at Tables(1). The reference returned
            ' here is the same object as Tables(1) until a clone or a removal rebinds the field.
            Return Me.tableistAccomCategory
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAccomType() As istAccomTypeDataTable
        Get
            ' Index 2 in Tables. A caller that keeps this reference across a call to Clone still
            ' holds the original dataset's table, not the copy's.
            Return Me.tableistAccomType
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAccomodation() As istAccomodationDataTable
        Get
            ' Index 3 in Tables. Like the other table properties it does no lookup at all, so the
            ' only cost is a field read.
            Return Me.tableistAccomodation
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAccomodationCont() As istAccomodationContDataTable
        Get
            ' Index 4 in Tables, added between istAccomodation and istCatalog in InitClass.
            Return Me.tableistAccomodationCont
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCatalog() As istCatalogDataTable
        Get
            ' Index 5 in Tables. Its typed table has two columns, catalog_UniId (Integer) and
            ' catalog_Name (String).
            Return Me.tableistCatalog
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istClient() As istClientDataTable
        Get
            ' Index 6 in Tables. Nothing else in this dataset class reads the table, apart from
            ' InitVars, which rebinds the field.
            Return Me.tableistClient
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCurrency() As istCurrencyDataTable
        Get
            ' Index 7 in Tables. The field is refreshed by name in InitVars like the others, so
            ' renaming the table breaks that lookup.
            Return Me.tableistCurrency
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istPositionNumberOption() As istPositionNumberOptionDataTable
        Get
            ' Index 8 in Tables. Its typed table has three columns: posnumop_UniId (Integer) and
            ' posnumop_Name and posnumop_Value, both String.
            Return Me.tableistPositionNumberOption
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istProgram() As istProgramDataTable
        Get
            ' Index 9 in Tables. Its typed table holds five columns: prog_UniId, prog_Name, and
            ' three Integer id columns named after region, program type and catalog.
            Return Me.tableistProgram
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istProgramType() As istProgramTypeDataTable
        Get
            ' Index 10 in Tables. The typed table pairs an Integer progtype_UniId with a String
            ' progtype_Name.
            Return Me.tableistProgramType
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istRegion() As istRegionDataTable
        Get
            ' Index 11 in Tables. region_Name is a String column, so filters on it follow the
            ' dataset's case-insensitive hu-HU comparison.
            Return Me.tableistRegion
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istService() As istServiceDataTable
        Get
            ' Index 12 in Tables. The property returns Nothing if a table with this name has been
            ' removed from the dataset.
            Return Me.tableistService
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istServiceRule() As istServiceRuleDataTable
        Get
            ' Index 13 in Tables. Its typed table mixes Byte, Integer, Date, Boolean and String
            ' columns across thirty-five fields.
            Return Me.tableistServiceRule
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTransportCont() As istTransportContDataTable
        Get
            ' Index 14 in Tables. Its typed table holds a Date column transcont_DateTimeFrom and
            ' two Boolean flags, transline_Back and transline_There.
            Return Me.tableistTransportCont
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTransportType() As istTransportTypeDataTable
        Get
            ' Index 15, the last table InitClass adds, so it is also the last entry when code
            ' enumerates Tables.
            Return Me.tableistTransportType
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies the schema of the tables but none of their rows into a new instance of
    ''' the runtime type. The tables the copy ends up holding need not be the objects its fields
    ''' were set to while it was being constructed, so InitVars re-reads them by name before the
    ''' copy is returned.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base creates the copy from the runtime type, so for a ReservationBookingDS the cast
        ' to ReservationBookingDS succeeds.
        Dim cln As ReservationBookingDS = CType(MyBase.Clone,ReservationBookingDS)
        ' Without this call the copy's properties, for example istRegion, could hand out tables
        ' that are not in the copy's own Tables collection.
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Re-reads the sixteen table fields by their fixed names, then lets each table re-read its own
    ''' column fields. A name no longer present in Tables yields Nothing; the If skips the nested
    ''' call and the matching property then returns Nothing. Clone and SchemaChanged call it, and
    ''' its names must match the names passed to each table constructor, for example "BirthDate".
    ''' </summary>
    Friend Sub InitVars()
        ' CType throws InvalidCastException if a table named BirthDate is present but is not a
        ' BirthDateDataTable, for example a plain DataTable added under that name.
        Me.tableBirthDate = CType(Me.Tables("BirthDate"),BirthDateDataTable)
        ' Covers the removed-table case. Calling InitVars on Nothing would throw
        ' NullReferenceException.
        If (Not (Me.tableBirthDate) Is Nothing) Then
            ' Rebinds the table's four column fields, so BirthDateRow accessors use the DataColumn
            ' objects this table now owns.
            Me.tableBirthDate.InitVars
        End If
        ' Same pattern for the second table. The order of these blocks does not matter, because
        ' each lookup is by name and not by position.
        Me.tableistAccomCategory = CType(Me.Tables("istAccomCategory"),istAccomCategoryDataTable)
        If (Not (Me.tableistAccomCategory) Is Nothing) Then
            Me.tableistAccomCategory.InitVars
        End If
        Me.tableistAccomType = CType(Me.Tables("istAccomType"),istAccomTypeDataTable)
        If (Not (Me.tableistAccomType) Is Nothing) Then
            Me.tableistAccomType.InitVars
        End If
        ' For istAccomodation the nested InitVars body is empty, so this call refreshes only the
        ' table field itself.
        Me.tableistAccomodation = CType(Me.Tables("istAccomodation"),istAccomodationDataTable)
        If (Not (Me.tableistAccomodation) Is Nothing) Then
            Me.tableistAccomodation.InitVars
        End If
        Me.tableistAccomodationCont = CType(Me.Tables("istAccomodationCont"),istAccomodationContDataTable)
        If (Not (Me.tableistAccomodationCont) Is Nothing) Then
            Me.tableistAccomodationCont.InitVars
        End If
        Me.tableistCatalog = CType(Me.Tables("istCatalog"),istCatalogDataTable)
        If (Not (Me.tableistCatalog) Is Nothing) Then
            Me.tableistCatalog.InitVars
        End If
        Me.tableistClient = CType(Me.Tables("istClient"),istClientDataTable)
        If (Not (Me.tableistClient) Is Nothing) Then
            Me.tableistClient.InitVars
        End If
        Me.tableistCurrency = CType(Me.Tables("istCurrency"),istCurrencyDataTable)
        If (Not (Me.tableistCurrency) Is Nothing) Then
            Me.tableistCurrency.InitVars
        End If
        ' The name string here must match the one in istPositionNumberOptionDataTable's
        ' parameterless constructor exactly. A mismatch leaves the field Nothing even though the
        ' table is present under the other name.
        Me.tableistPositionNumberOption = CType(Me.Tables("istPositionNumberOption"),istPositionNumberOptionDataTable)
        If (Not (Me.tableistPositionNumberOption) Is Nothing) Then
            Me.tableistPositionNumberOption.InitVars
        End If
        ' The istProgram table's nested InitVars re-reads five column names, one of them
        ' prog_catalog_UniId.
        Me.tableistProgram = CType(Me.Tables("istProgram"),istProgramDataTable)
        If (Not (Me.tableistProgram) Is Nothing) Then
            Me.tableistProgram.InitVars
        End If
        Me.tableistProgramType = CType(Me.Tables("istProgramType"),istProgramTypeDataTable)
        If (Not (Me.tableistProgramType) Is Nothing) Then
            Me.tableistProgramType.InitVars
        End If
        Me.tableistRegion = CType(Me.Tables("istRegion"),istRegionDataTable)
        If (Not (Me.tableistRegion) Is Nothing) Then
            Me.tableistRegion.InitVars
        End If
        Me.tableistService = CType(Me.Tables("istService"),istServiceDataTable)
        If (Not (Me.tableistService) Is Nothing) Then
            Me.tableistService.InitVars
        End If
        ' The istServiceRule table's nested InitVars re-reads thirty-five column names. Any column
        ' renamed in that table's InitClass has to be renamed in its InitVars as well.
        Me.tableistServiceRule = CType(Me.Tables("istServiceRule"),istServiceRuleDataTable)
        If (Not (Me.tableistServiceRule) Is Nothing) Then
            Me.tableistServiceRule.InitVars
        End If
        ' The transport table's nested InitVars rebinds its five column fields:
        ' transcont_FreeSpace, transline_Number, transline_Back, transcont_DateTimeFrom and
        ' transline_There.
        Me.tableistTransportCont = CType(Me.Tables("istTransportCont"),istTransportContDataTable)
        If (Not (Me.tableistTransportCont) Is Nothing) Then
            Me.tableistTransportCont.InitVars
        End If
        ' Last lookup. After it, all sixteen fields reflect the current Tables collection.
        Me.tableistTransportType = CType(Me.Tables("istTransportType"),istTransportTypeDataTable)
        If (Not (Me.tableistTransportType) Is Nothing) Then
            Me.tableistTransportType.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the dataset-wide XML names and comparison settings, then creates the sixteen typed
    ''' tables and adds them in a fixed order. That order fixes their indices 0 to 15 in Tables.
    ''' Each table builds its own columns inside its constructor, so a table already has its schema
    ''' when it is added.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the dataset is written with WriteXml or
        ' WriteXmlSchema.
        Me.DataSetName = "ReservationBookingDS"
        ' An empty Prefix means the dataset's XML elements are written without a namespace prefix.
        Me.Prefix = ""
        ' Sets the XML namespace used for the dataset in WriteXml output and in its schema. The
        ' tables' copy constructors override it only when their source's namespace differs from
        ' its dataset's.
        Me.Namespace = "http://www.tempuri.org/ReservationBookingDS.xsd"
        ' The hu-HU culture governs string comparison and sorting for the tables, for example in
        ' Select filters, Sort expressions and unique checks. A table that does not set its own
        ' Locale uses this one.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With CaseSensitive False, a filter on 'abc' also matches a row holding 'ABC', and a
        ' unique constraint treats those two values as duplicates.
        Me.CaseSensitive = false
        ' EnforceConstraints True makes constraints apply as each change is made. A row that
        ' violates one is rejected with ConstraintException immediately, not at a later check.
        Me.EnforceConstraints = true
        ' Created first, so BirthDate becomes Tables(0). Its constructor has already run the
        ' table's InitClass, so the four columns exist before the add.
        Me.tableBirthDate = New BirthDateDataTable
        ' Tables.Add raises CollectionChanged with action Add, but no handler is attached yet, and
        ' SchemaChanged would ignore Add anyway.
        Me.Tables.Add(Me.tableBirthDate)
        Me.tableistAccomCategory = New istAccomCategoryDataTable
        Me.Tables.Add(Me.tableistAccomCategory)
        Me.tableistAccomType = New istAccomTypeDataTable
        Me.Tables.Add(Me.tableistAccomType)
        ' istAccomodation goes in at index 3, using the same two-step pattern: construct, then
        ' add.
        Me.tableistAccomodation = New istAccomodationDataTable
        Me.Tables.Add(Me.tableistAccomodation)
        Me.tableistAccomodationCont = New istAccomodationContDataTable
        Me.Tables.Add(Me.tableistAccomodationCont)
        Me.tableistCatalog = New istCatalogDataTable
        Me.Tables.Add(Me.tableistCatalog)
        Me.tableistClient = New istClientDataTable
        Me.Tables.Add(Me.tableistClient)
        Me.tableistCurrency = New istCurrencyDataTable
        Me.Tables.Add(Me.tableistCurrency)
        Me.tableistPositionNumberOption = New istPositionNumberOptionDataTable
        Me.Tables.Add(Me.tableistPositionNumberOption)
        ' istProgram is added at index 9, after istPositionNumberOption and before istProgramType.
        Me.tableistProgram = New istProgramDataTable
        Me.Tables.Add(Me.tableistProgram)
        Me.tableistProgramType = New istProgramTypeDataTable
        Me.Tables.Add(Me.tableistProgramType)
        Me.tableistRegion = New istRegionDataTable
        Me.Tables.Add(Me.tableistRegion)
        Me.tableistService = New istServiceDataTable
        Me.Tables.Add(Me.tableistService)
        ' istServiceRule goes in at index 13; its constructor builds thirty-five columns before
        ' this add.
        Me.tableistServiceRule = New istServiceRuleDataTable
        Me.Tables.Add(Me.tableistServiceRule)
        Me.tableistTransportCont = New istTransportContDataTable
        Me.Tables.Add(Me.tableistTransportCont)
        ' Last add, so istTransportType is Tables(15) and Tables.Count is 16 when construction
        ' finishes.
        Me.tableistTransportType = New istTransportTypeDataTable
        Me.Tables.Add(Me.tableistTransportType)
    End Sub

    ''' <summary>
    ''' Serves both the Tables and the Relations collection. Only a removal can leave a field
    ''' pointing at a detached table, so only removals trigger work. Example:
    ''' Tables.Remove("istRegion") raises Remove, InitVars finds no istRegion and sets
    ''' tableistRegion to Nothing, and the istRegion property then returns Nothing while the other
    ''' fifteen fields are re-read unchanged.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' CollectionChangeAction also has Add and Refresh. Both fall through without doing
        ' anything.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class BirthDateDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column for birthdate_Date at ordinal 0. InitClass sets it in the constructor,
        ''' InitVars re-reads it after Clone, and BirthDateRow reaches it through
        ''' birthdate_DateColumn.
        ''' </summary>
        Private columnbirthdate_Date As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Column field for birthdate_Used, a Boolean column at ordinal 1.
        ''' </summary>
        Private columnbirthdate_Used As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Column field for birthdate_Year, an Integer column at ordinal 2.
        ''' </summary>
        Private columnbirthdate_Year As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Column field for the Integer column at ordinal 3, the last of this table's four columns.
        ''' </summary>
        Private columnbirthdate_accomroomtype_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Parameterless constructor used by the dataset's InitClass and by CreateInstance. The
        ''' name "BirthDate" passed to the base must equal the string the dataset's InitVars looks
        ''' up, or that lookup returns Nothing.
        ''' </summary>
        Friend Sub New()
            MyBase.New("BirthDate")
            ' Builds the four columns right away, so a newly constructed table already has its
            ' schema before it joins a dataset.
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Takes naming and display settings from an existing table but creates no columns, because
        ''' InitClass is not called. It reads table.DataSet, so a source table that belongs to no
        ''' dataset makes it throw NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            ' Copies CaseSensitive only when the source overrides its dataset's value. With
            ' dataset False and table True it sets True here; with False and False this table
            ' keeps inheriting from whatever dataset it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. hu-HU against hu-HU is equal and nothing is
            ' set, while en-US against hu-HU copies the source's en-US culture.
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: only a value that differs from the source's dataset
            ' is carried over.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied as they are, with no
            ' comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        ''' <summary>
        ''' Browsable(False) hides Count from property grids, where it would otherwise appear next
        ''' to the DataTable properties.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked Deleted that have not
                ' yet been accepted. With three rows, one of them deleted but not accepted, it
                ' still returns 3.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Friend, so only code in this assembly, chiefly BirthDateRow, reaches the DataColumn
        ''' objects. Rows use them as indexer keys instead of name strings.
        ''' </summary>
        Friend ReadOnly Property birthdate_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbirthdate_Date
            End Get
        End Property
        
        Friend ReadOnly Property birthdate_UsedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbirthdate_Used
            End Get
        End Property
        
        Friend ReadOnly Property birthdate_YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbirthdate_Year
            End Get
        End Property
        
        Friend ReadOnly Property birthdate_accomroomtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbirthdate_accomroomtype_UniId
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based index. A value outside 0 to Count - 1 makes Rows(index) throw
        ''' IndexOutOfRangeException. The cast succeeds because NewRowFromBuilder creates each row
        ''' of this table as a BirthDateRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As BirthDateRow
            Get
                Return CType(Me.Rows(index),BirthDateRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events mirror the base RowDeleting, RowDeleted, RowChanging and
        ''' RowChanged events. The OnRow overrides below raise them after the base handlers have
        ''' run.
        ''' </summary>
        Public Event BirthDateRowDeleting As BirthDateRowChangeEventHandler
        
        Public Event BirthDateRowDeleted As BirthDateRowChangeEventHandler
        
        Public Event BirthDateRowChanging As BirthDateRowChangeEventHandler
        
        Public Event BirthDateRowChanged As BirthDateRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add appends the row, raises RowChanging and RowChanged with action Add, and checks
        ''' constraints. A row created by another table, or one already in this table, is rejected
        ''' with ArgumentException.
        ''' </summary>
        Public Overloads Sub AddBirthDateRow(ByVal row As BirthDateRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Lets For Each iterate the table itself. Items come out typed as Object and can be cast
        ''' to BirthDateRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base clone copies columns and settings, but no rows, into a table obtained from
        ''' CreateInstance. InitVars then points the four column fields at the clone's own columns,
        ''' so its rows index the right objects.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast holds because CreateInstance returns a BirthDateDataTable.
            Dim cln As BirthDateDataTable = CType(MyBase.Clone,BirthDateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy call this to create their empty target, so copies keep the typed
        ''' class instead of becoming plain DataTables.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BirthDateDataTable
        End Function
        
        ''' <summary>
        ''' Looks each column up by name. A name missing from Columns leaves its field Nothing, and
        ''' the row accessor that uses that key then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnbirthdate_Date = MyBase.Columns("birthdate_Date")
            Me.columnbirthdate_Used = MyBase.Columns("birthdate_Used")
            Me.columnbirthdate_Year = MyBase.Columns("birthdate_Year")
            Me.columnbirthdate_accomroomtype_UniId = MyBase.Columns("birthdate_accomroomtype_UniId")
        End Sub
        
        ''' <summary>
        ''' Defines the schema in ordinal order 0 to 3. No column here sets AllowDBNull False, a
        ''' default value or a key, so a new row starts with DBNull in all four columns.
        ''' </summary>
        Private Sub InitClass()
            ' The arguments are the column name, the data type, Nothing for the expression (so the
            ' value is stored rather than computed), and MappingType.Element (so WriteXml writes
            ' it as a child element).
            Me.columnbirthdate_Date = New Global.System.Data.DataColumn("birthdate_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbirthdate_Date)
            ' A Boolean column. Reading it while it holds DBNull throws, so callers check
            ' Isbirthdate_UsedNull first.
            Me.columnbirthdate_Used = New Global.System.Data.DataColumn("birthdate_Used", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbirthdate_Used)
            ' An Integer column. Assigning a value through the untyped indexer that cannot convert
            ' to Integer, such as "abc", is rejected with ArgumentException.
            Me.columnbirthdate_Year = New Global.System.Data.DataColumn("birthdate_Year", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbirthdate_Year)
            ' Added last, so it is the rightmost value in a row's ItemArray, at index 3.
            Me.columnbirthdate_accomroomtype_UniId = New Global.System.Data.DataColumn("birthdate_accomroomtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbirthdate_accomroomtype_UniId)
        End Sub
        
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast cannot fail. The row stays detached,
        ''' with all values DBNull, until AddBirthDateRow or Rows.Add is called.
        ''' </summary>
        Public Function NewBirthDateRow() As BirthDateRow
            Return CType(Me.NewRow,BirthDateRow)
        End Function
        
        ''' <summary>
        ''' The base calls this hook whenever it needs a row object, for NewRow and for rows created
        ''' while loading or merging data. Returning a BirthDateRow here is what makes the typed
        ''' casts in this class valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BirthDateRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which element type to use for the row arrays it builds, such as the
        ''' result of Select, so such an array can be cast to BirthDateRow().
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BirthDateRow)
        End Function
        
        ''' <summary>
        ''' Calls MyBase first, so handlers of the base RowChanged event run before
        ''' BirthDateRowChanged. The test on the event's backing field skips allocating a
        ''' BirthDateRowChangeEvent when nothing is subscribed.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BirthDateRowChangedEvent) Is Nothing) Then
                RaiseEvent BirthDateRowChanged(Me, New BirthDateRowChangeEvent(CType(e.Row,BirthDateRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is applied. An exception thrown by a handler of either the base
        ''' or the typed event propagates, and the change does not happen.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BirthDateRowChangingEvent) Is Nothing) Then
                RaiseEvent BirthDateRowChanging(Me, New BirthDateRowChangeEvent(CType(e.Row,BirthDateRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a delete. For a row that was deleted, reading its current values from a
        ''' handler throws DeletedRowInaccessibleException.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BirthDateRowDeletedEvent) Is Nothing) Then
                RaiseEvent BirthDateRowDeleted(Me, New BirthDateRowChangeEvent(CType(e.Row,BirthDateRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a delete takes effect, so handlers can still read the row's values. The
        ''' Action is Delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BirthDateRowDeletingEvent) Is Nothing) Then
                RaiseEvent BirthDateRowDeleting(Me, New BirthDateRowChangeEvent(CType(e.Row,BirthDateRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes and accepts in one step. The row leaves the collection at once, and
        ''' no pending deletion is left behind for a data adapter.
        ''' </summary>
        Public Sub RemoveBirthDateRow(ByVal row As BirthDateRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class BirthDateRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, cached once in the constructor so each accessor reaches its
        ''' DataColumn without casting Me.Table again.
        ''' </summary>
        Private tableBirthDate As BirthDateDataTable
        
        ''' <summary>
        ''' NewRowFromBuilder of BirthDateDataTable calls this constructor, and there Me.Table is a
        ''' BirthDateDataTable, so the cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBirthDate = CType(Me.Table,BirthDateDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads the current value through the cached column. DBNull cannot convert to Date, so the
        ''' resulting InvalidCastException is rethrown as StrongTypingException with the original as
        ''' inner exception. Callers test Isbirthdate_DateNull before reading.
        ''' </summary>
        Public Property birthdate_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBirthDate.birthdate_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Storing a value raises the table's RowChanging and RowChanged events. Between
                ' BeginEdit and EndEdit those row events wait until EndEdit.
                Me(Me.tableBirthDate.birthdate_DateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull rule as birthdate_Date: a missing value throws instead of reading as False.
        ''' </summary>
        Public Property birthdate_Used() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBirthDate.birthdate_UsedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirthDate.birthdate_UsedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A missing year throws rather than reading as 0. For example, a row fresh from
        ''' NewBirthDateRow throws here until a year is stored.
        ''' </summary>
        Public Property birthdate_Year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirthDate.birthdate_YearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirthDate.birthdate_YearColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same null rule; an unset value raises StrongTypingException rather than
        ''' returning 0.
        ''' </summary>
        Public Property birthdate_accomroomtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBirthDate.birthdate_accomroomtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirthDate.birthdate_accomroomtype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True while the column holds DBNull, which is the state of every column in a new
        ''' row until it is assigned.
        ''' </summary>
        Public Function Isbirthdate_DateNull() As Boolean
            Return Me.IsNull(Me.tableBirthDate.birthdate_DateColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull.Value. From then on the birthdate_Date getter throws until a date is
        ''' assigned again.
        ''' </summary>
        Public Sub Setbirthdate_DateNull()
            Me(Me.tableBirthDate.birthdate_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True for an unset flag, which lets callers tell "not set" apart from False before
        ''' reading birthdate_Used.
        ''' </summary>
        Public Function Isbirthdate_UsedNull() As Boolean
            Return Me.IsNull(Me.tableBirthDate.birthdate_UsedColumn)
        End Function
        
        ''' <summary>
        ''' Clears the flag back to DBNull. This differs from assigning False, which
        ''' Isbirthdate_UsedNull would report as not null.
        ''' </summary>
        Public Sub Setbirthdate_UsedNull()
            Me(Me.tableBirthDate.birthdate_UsedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading birthdate_Year, whose getter throws on DBNull.
        ''' </summary>
        Public Function Isbirthdate_YearNull() As Boolean
            Return Me.IsNull(Me.tableBirthDate.birthdate_YearColumn)
        End Function
        
        ''' <summary>
        ''' Resets the year to DBNull; the setter cannot do this, because it takes an Integer.
        ''' </summary>
        Public Sub Setbirthdate_YearNull()
            Me(Me.tableBirthDate.birthdate_YearColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the fourth column, needed for the same reason: the Integer getter cannot
        ''' return a missing value.
        ''' </summary>
        Public Function Isbirthdate_accomroomtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableBirthDate.birthdate_accomroomtype_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into the fourth column, raising the usual row change events.
        ''' </summary>
        Public Sub Setbirthdate_accomroomtype_UniIdNull()
            Me(Me.tableBirthDate.birthdate_accomroomtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class BirthDateRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row and action are captured in the constructor and never reassigned, so handlers see
        ''' exactly the values the OnRow override passed in.
        ''' </summary>
        Private eventRow As BirthDateRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Created in the table's OnRow overrides from e.Row, cast to BirthDateRow, and e.Action.
        ''' </summary>
        Public Sub New(ByVal row As BirthDateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The affected row. For BirthDateRowDeleted it is already in Deleted state.
        ''' </summary>
        Public ReadOnly Property Row() As BirthDateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' A DataRowAction such as Add, Change, Delete or Commit, copied from the base event
        ''' arguments.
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
    Public Class istAccomCategoryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Integer column acccat_UniId at ordinal 0, read by the row through acccat_UniIdColumn.
        ''' </summary>
        Private columnacccat_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at ordinal 1. Comparisons on it follow the dataset's case-insensitive
        ''' hu-HU rules unless the table overrides them.
        ''' </summary>
        Private columnacccat_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name istAccomCategory must equal the string the dataset's InitVars looks up;
        ''' InitClass then builds the two columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istAccomCategory")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies overrides of case sensitivity, locale and namespace, plus prefix, capacity and
        ''' display expression, from a source table that must belong to a dataset. It creates no
        ''' columns.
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
            ' DisplayExpression is copied unconditionally, even when it is empty.
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Includes rows marked Deleted but not yet accepted. With two rows, one of them
                ' deleted, it still returns 2.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Friend DataColumn used as the indexer key in istAccomCategoryRow, avoiding a name lookup
        ''' on each access.
        ''' </summary>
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
        ''' Indexes Rows from 0. The cast is valid because NewRowFromBuilder builds
        ''' istAccomCategoryRow objects.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAccomCategoryRow
            Get
                Return CType(Me.Rows(index),istAccomCategoryRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, raised from the OnRow overrides of this
        ''' class.
        ''' </summary>
        Public Event istAccomCategoryRowDeleting As istAccomCategoryRowChangeEventHandler
        
        Public Event istAccomCategoryRowDeleted As istAccomCategoryRowChangeEventHandler
        
        Public Event istAccomCategoryRowChanging As istAccomCategoryRowChangeEventHandler
        
        Public Event istAccomCategoryRowChanged As istAccomCategoryRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add accepts only a detached row created by this table. A row made by another
        ''' istAccomCategoryDataTable, or one already added, throws ArgumentException.
        ''' </summary>
        Public Overloads Sub AddistAccomCategoryRow(ByVal row As istAccomCategoryRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumerates Rows, so For Each over the table yields each row as Object.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base copies the two columns but no rows. InitVars rebinds the column fields to the
        ''' clone's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAccomCategoryDataTable = CType(MyBase.Clone,istAccomCategoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Gives the base Clone and Copy a typed empty table, so their results cast back to
        ''' istAccomCategoryDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAccomCategoryDataTable
        End Function
        
        ''' <summary>
        ''' Re-reads both column fields by the names InitClass used. A missing name leaves that
        ''' field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnacccat_UniId = MyBase.Columns("acccat_UniId")
            Me.columnacccat_Name = MyBase.Columns("acccat_Name")
        End Sub
        
        ''' <summary>
        ''' Two columns in ordinal order: the Integer acccat_UniId (0) and the String acccat_Name
        ''' (1). Both allow DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnacccat_UniId = New Global.System.Data.DataColumn("acccat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacccat_UniId)
            Me.columnacccat_Name = New Global.System.Data.DataColumn("acccat_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacccat_Name)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with both values DBNull; it joins the table only through
        ''' AddistAccomCategoryRow or Rows.Add.
        ''' </summary>
        Public Function NewistAccomCategoryRow() As istAccomCategoryRow
            Return CType(Me.NewRow,istAccomCategoryRow)
        End Function
        
        ''' <summary>
        ''' Called by the base for each row it creates, so every row of this table is an
        ''' istAccomCategoryRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAccomCategoryRow(builder)
        End Function
        
        ''' <summary>
        ''' Element type for row arrays the base builds, such as Select results.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAccomCategoryRow)
        End Function
        
        ''' <summary>
        ''' Base handlers first, then the typed event, which is raised only when at least one
        ''' handler is attached.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istAccomCategoryRowChangedEvent) Is Nothing) Then
                RaiseEvent istAccomCategoryRowChanged(Me, New istAccomCategoryRowChangeEvent(CType(e.Row,istAccomCategoryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Handlers can veto a change by throwing, since the change is applied only after this
        ''' returns.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istAccomCategoryRowChangingEvent) Is Nothing) Then
                RaiseEvent istAccomCategoryRowChanging(Me, New istAccomCategoryRowChangeEvent(CType(e.Row,istAccomCategoryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a delete; the row's current values can no longer be read here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istAccomCategoryRowDeletedEvent) Is Nothing) Then
                RaiseEvent istAccomCategoryRowDeleted(Me, New istAccomCategoryRowChangeEvent(CType(e.Row,istAccomCategoryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a delete, while the row's values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istAccomCategoryRowDeletingEvent) Is Nothing) Then
                RaiseEvent istAccomCategoryRowDeleting(Me, New istAccomCategoryRowChangeEvent(CType(e.Row,istAccomCategoryRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the row out of Rows at once, with no pending deletion left behind.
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
        ''' Cached typed owner, set in the constructor from Me.Table.
        ''' </summary>
        Private tableistAccomCategory As istAccomCategoryDataTable
        
        ''' <summary>
        ''' Created through NewRowFromBuilder of istAccomCategoryDataTable, which makes the cast to
        ''' that type valid.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAccomCategory = CType(Me.Table,istAccomCategoryDataTable)
        End Sub
        
        ''' <summary>
        ''' Integer getter. DBNull is turned into StrongTypingException, so an unset id never
        ''' silently reads as 0.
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
        ''' For String, the conversion of DBNull also throws InvalidCastException, so a missing name
        ''' raises StrongTypingException rather than returning Nothing.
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
                ' Stores the string as given. The column adds no length limit, so any length is
                ' accepted.
                Me(Me.tableistAccomCategory.acccat_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True while acccat_UniId holds DBNull, which is the case for a fresh row.
        ''' </summary>
        Public Function Isacccat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomCategory.acccat_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull, the only way to clear the id, because the setter takes an Integer.
        ''' </summary>
        Public Sub Setacccat_UniIdNull()
            Me(Me.tableistAccomCategory.acccat_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading acccat_Name, whose getter throws on DBNull.
        ''' </summary>
        Public Function Isacccat_NameNull() As Boolean
            Return Me.IsNull(Me.tableistAccomCategory.acccat_NameColumn)
        End Function
        
        ''' <summary>
        ''' Resets the name to DBNull. This is distinct from an empty string, which
        ''' Isacccat_NameNull reports as not null.
        ''' </summary>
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
        ''' Row reference fixed at construction and exposed through Row.
        ''' </summary>
        Private eventRow As istAccomCategoryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Filled from the base DataRowChangeEventArgs inside the table's OnRow overrides.
        ''' </summary>
        Public Sub New(ByVal row As istAccomCategoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The istAccomCategoryRow that the event is about.
        ''' </summary>
        Public ReadOnly Property Row() As istAccomCategoryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction from the base event, for example Change when a value was assigned.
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
    Public Class istAccomTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Integer column acctype_UniId at ordinal 0.
        ''' </summary>
        Private columnacctype_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column acctype_Name at ordinal 1.
        ''' </summary>
        Private columnacctype_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name istAccomType ties this table to the dataset's lookup of that exact string.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istAccomType")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Takes settings from a source table that belongs to a dataset; without a DataSet it
        ''' throws NullReferenceException. Adds no columns.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Compares culture names, so a source with its own en-US locale inside a hu-HU dataset
            ' passes en-US on.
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
                ' Rows.Count, including deleted rows that are not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Friend column handle used by istAccomTypeRow for indexed access.
        ''' </summary>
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
        ''' Zero-based typed access; an out-of-range index throws IndexOutOfRangeException from
        ''' Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAccomTypeRow
            Get
                Return CType(Me.Rows(index),istAccomTypeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised by OnRowDeleting after the base RowDeleting handlers.
        ''' </summary>
        Public Event istAccomTypeRowDeleting As istAccomTypeRowChangeEventHandler
        
        Public Event istAccomTypeRowDeleted As istAccomTypeRowChangeEventHandler
        
        Public Event istAccomTypeRowChanging As istAccomTypeRowChangeEventHandler
        
        Public Event istAccomTypeRowChanged As istAccomTypeRowChangeEventHandler
        
        ''' <summary>
        ''' Adding runs constraint checks under the dataset's EnforceConstraints True and raises
        ''' RowChanging and RowChanged with action Add.
        ''' </summary>
        Public Overloads Sub AddistAccomTypeRow(ByVal row As istAccomTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumerator over Rows for For Each.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' A schema-only copy. InitVars points acctype_UniId and acctype_Name at the clone's
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAccomTypeDataTable = CType(MyBase.Clone,istAccomTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Keeps base Clone and Copy results typed as istAccomTypeDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAccomTypeDataTable
        End Function
        
        ''' <summary>
        ''' Re-reads the two column fields by name after a clone.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnacctype_UniId = MyBase.Columns("acctype_UniId")
            Me.columnacctype_Name = MyBase.Columns("acctype_Name")
        End Sub
        
        ''' <summary>
        ''' Builds two nullable columns: an Integer at ordinal 0 and a String at ordinal 1, both
        ''' stored values mapped as XML elements.
        ''' </summary>
        Private Sub InitClass()
            Me.columnacctype_UniId = New Global.System.Data.DataColumn("acctype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacctype_UniId)
            Me.columnacctype_Name = New Global.System.Data.DataColumn("acctype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacctype_Name)
        End Sub
        
        ''' <summary>
        ''' A detached row with both values DBNull, created through NewRowFromBuilder.
        ''' </summary>
        Public Function NewistAccomTypeRow() As istAccomTypeRow
            Return CType(Me.NewRow,istAccomTypeRow)
        End Function
        
        ''' <summary>
        ''' Returns the typed row, so the casts in Item and NewistAccomTypeRow succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAccomTypeRow(builder)
        End Function
        
        ''' <summary>
        ''' Element type for row arrays the base creates, for example from Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAccomTypeRow)
        End Function
        
        ''' <summary>
        ''' Base event first, typed event second; no event object is built when nobody listens.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istAccomTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent istAccomTypeRowChanged(Me, New istAccomTypeRowChangeEvent(CType(e.Row,istAccomTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' A handler that throws cancels the pending change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istAccomTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent istAccomTypeRowChanging(Me, New istAccomTypeRowChangeEvent(CType(e.Row,istAccomTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the row is deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istAccomTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istAccomTypeRowDeleted(Me, New istAccomTypeRowChangeEvent(CType(e.Row,istAccomTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istAccomTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istAccomTypeRowDeleting(Me, New istAccomTypeRowChangeEvent(CType(e.Row,istAccomTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes immediately; no pending deletion stays for an adapter to process.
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
        ''' Typed owner cached once by the constructor.
        ''' </summary>
        Private tableistAccomType As istAccomTypeDataTable
        
        ''' <summary>
        ''' The cast holds because this table's NewRowFromBuilder is where rows are built.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAccomType = CType(Me.Table,istAccomTypeDataTable)
        End Sub
        
        ''' <summary>
        ''' Throws StrongTypingException on DBNull, wrapping the InvalidCastException from the
        ''' conversion.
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
        ''' A DBNull name also throws, rather than reading as Nothing.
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
        ''' Tests the id for DBNull before a read that would throw.
        ''' </summary>
        Public Function Isacctype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomType.acctype_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears the id to DBNull.
        ''' </summary>
        Public Sub Setacctype_UniIdNull()
            Me(Me.tableistAccomType.acctype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the name for DBNull.
        ''' </summary>
        Public Function Isacctype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistAccomType.acctype_NameColumn)
        End Function
        
        ''' <summary>
        ''' Clears the name to DBNull, raising the row change events.
        ''' </summary>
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
        ''' The row the event concerns, stored once.
        ''' </summary>
        Private eventRow As istAccomTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built in the OnRow overrides from e.Row and e.Action.
        ''' </summary>
        Public Sub New(ByVal row As istAccomTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the typed row without casting.
        ''' </summary>
        Public ReadOnly Property Row() As istAccomTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action copied from the base arguments.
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
    Public Class istAccomodationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Registers the name istAccomodation, which the dataset's InitVars uses to find this
        ''' table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istAccomodation")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies the source table's settings where they differ from its dataset, reading
        ''' table.DataSet, which must not be Nothing.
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
                ' Rows.Count, deleted but unaccepted rows included.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast to istAccomodationRow holds for every row, since NewRowFromBuilder creates that
        ''' type.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAccomodationRow
            Get
                Return CType(Me.Rows(index),istAccomodationRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowDeleting after the base handlers.
        ''' </summary>
        Public Event istAccomodationRowDeleting As istAccomodationRowChangeEventHandler
        
        Public Event istAccomodationRowDeleted As istAccomodationRowChangeEventHandler
        
        Public Event istAccomodationRowChanging As istAccomodationRowChangeEventHandler
        
        Public Event istAccomodationRowChanged As istAccomodationRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row created by this table. Adding it twice throws ArgumentException.
        ''' </summary>
        Public Overloads Sub AddistAccomodationRow(ByVal row As istAccomodationRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumerates Rows for For Each.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the schema without rows, then calls InitVars on the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAccomodationDataTable = CType(MyBase.Clone,istAccomodationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Makes base Clone and Copy return this typed class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAccomodationDataTable
        End Function
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        ''' <summary>
        ''' Returns a detached row from NewRow, typed through NewRowFromBuilder.
        ''' </summary>
        Public Function NewistAccomodationRow() As istAccomodationRow
            Return CType(Me.NewRow,istAccomodationRow)
        End Function
        
        ''' <summary>
        ''' Supplies the typed row object whenever the base needs one.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAccomodationRow(builder)
        End Function
        
        ''' <summary>
        ''' Element type for arrays of rows, such as Select results.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAccomodationRow)
        End Function
        
        ''' <summary>
        ''' The typed event follows the base one and is skipped when nothing is subscribed.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istAccomodationRowChangedEvent) Is Nothing) Then
                RaiseEvent istAccomodationRowChanged(Me, New istAccomodationRowChangeEvent(CType(e.Row,istAccomodationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is applied; a throwing handler stops it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istAccomodationRowChangingEvent) Is Nothing) Then
                RaiseEvent istAccomodationRowChanging(Me, New istAccomodationRowChangeEvent(CType(e.Row,istAccomodationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istAccomodationRowDeletedEvent) Is Nothing) Then
                RaiseEvent istAccomodationRowDeleted(Me, New istAccomodationRowChangeEvent(CType(e.Row,istAccomodationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istAccomodationRowDeletingEvent) Is Nothing) Then
                RaiseEvent istAccomodationRowDeleting(Me, New istAccomodationRowChangeEvent(CType(e.Row,istAccomodationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Immediate removal, with no pending deletion.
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
        ''' Typed owner, cached from Me.Table when the row is built.
        ''' </summary>
        Private tableistAccomodation As istAccomodationDataTable
        
        ''' <summary>
        ''' Only meaningful when the builder comes from an istAccomodationDataTable; the cast relies
        ''' on that.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAccomodation = CType(Me.Table,istAccomodationDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomodationRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Stored row, returned by Row.
        ''' </summary>
        Private eventRow As istAccomodationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Created in the OnRow overrides with the row and its action.
        ''' </summary>
        Public Sub New(ByVal row As istAccomodationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The typed row affected by the change.
        ''' </summary>
        Public ReadOnly Property Row() As istAccomodationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action, for example Delete for the deleting and deleted events.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        Partial Public Class istAccomodationContDataTable
        ''' <summary>
        ''' Registers the name istAccomodationCont, which the dataset's InitVars uses to find this
        ''' table, then builds the schema with InitClass.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istAccomodationCont")
            Me.InitClass
        End Sub
        ''' <summary>
        ''' Takes case sensitivity, locale and namespace from the source only where it overrides its
        ''' dataset, and reads table.DataSet, which must not be Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Culture names are compared as strings, so equal names such as hu-HU and hu-HU leave
            ' the locale inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, capacity and display expression are copied without comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Friend handle for the accomcont_selected column, used as an indexer key by row code in
        ''' this assembly.
        ''' </summary>
        Friend ReadOnly Property accomcont_selectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_selected
            End Get
        End Property
        ''' <summary>
        ''' Start of a date range; accomcont_DateToColumn below returns the column for the end of
        ''' that range.
        ''' </summary>
        Friend ReadOnly Property accomcont_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_DateFrom
            End Get
        End Property
        Friend ReadOnly Property accomroomtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_UniId
            End Get
        End Property
        Friend ReadOnly Property accomcont_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_DateTo
            End Get
        End Property
        Friend ReadOnly Property accomroomtype_accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_accom_UniId
            End Get
        End Property
        ''' <summary>
        ''' The column returned here is the one FindByaccomcont_UniId searches on when it is the
        ''' table's primary key.
        ''' </summary>
        Friend ReadOnly Property accomcont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_UniId
            End Get
        End Property
        Friend ReadOnly Property roomtype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroomtype_Name
            End Get
        End Property
        Friend ReadOnly Property accomcont_FreeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_Free
            End Get
        End Property
        Friend ReadOnly Property accomcont_GuaranteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_Guarantee
            End Get
        End Property
        Friend ReadOnly Property accomcont_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_Amount
            End Get
        End Property
        Friend ReadOnly Property accomcont_FreeViewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_FreeView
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
        ''' <summary>
        ''' Column handles for Adult and Child have no prefix, unlike most columns of this table.
        ''' </summary>
        Friend ReadOnly Property AdultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdult
            End Get
        End Property
        Friend ReadOnly Property ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChild
            End Get
        End Property
        ''' <summary>
        ''' Column handle for accomcont_DateGuarantee, the last of the sixteen accessors in this
        ''' class.
        ''' </summary>
        Friend ReadOnly Property accomcont_DateGuaranteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_DateGuarantee
            End Get
        End Property
        ''' <summary>
        ''' Zero-based typed access to Rows; out-of-range indices throw IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAccomodationContRow
            Get
                Return CType(Me.Rows(index),istAccomodationContRow)
            End Get
        End Property
        ''' <summary>
        ''' Appends a row created by this table. A row already in a table is rejected with
        ''' ArgumentException.
        ''' </summary>
        Public Overloads Sub AddistAccomodationContRow(ByVal row As istAccomodationContRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rows.Find searches the primary key with a one-element array. It returns Nothing when no
        ''' row has that key, throws MissingPrimaryKeyException when the table has no primary key,
        ''' and throws ArgumentException when the key has more than one column. For example,
        ''' FindByaccomcont_UniId(42) returns the row whose key is 42, or Nothing if none.
        ''' </summary>
        Public Function FindByaccomcont_UniId(ByVal accomcont_UniId As Integer) As istAccomodationContRow
            ' The boxed Integer is compared under the key column's type; the CType to the typed
            ' row cannot fail for a row found in this table.
            Return CType(Me.Rows.Find(New Object() {accomcont_UniId}),istAccomodationContRow)
        End Function
        ''' <summary>
        ''' Enumerates Rows, so For Each over the table yields its rows.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' The base copies the schema, not rows, into a table from CreateInstance; InitVars rebinds
        ''' the column fields on the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAccomodationContDataTable = CType(MyBase.Clone,istAccomodationContDataTable)
            cln.InitVars
            Return cln
        End Function
        ''' <summary>
        ''' Gives base Clone and Copy a typed empty table to fill.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAccomodationContDataTable
        End Function
    End Class

    Partial Public Class istAccomodationContRow
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCatalogDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Integer column catalog_UniId at ordinal 0.
        ''' </summary>
        Private columncatalog_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column catalog_Name at ordinal 1.
        ''' </summary>
        Private columncatalog_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name istCatalog must match the dataset's InitVars lookup string.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istCatalog")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Requires a source table inside a dataset; copies only settings, not columns or rows.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' A source locale whose name differs from its dataset's locale name is copied; equal
            ' names leave the inherited one.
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
                ' Includes deleted rows that have not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Friend column key read by istCatalogRow's accessors.
        ''' </summary>
        Friend ReadOnly Property catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncatalog_UniId
            End Get
        End Property
        
        Friend ReadOnly Property catalog_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncatalog_Name
            End Get
        End Property
        
        ''' <summary>
        ''' Cast is valid because NewRowFromBuilder creates istCatalogRow objects.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istCatalogRow
            Get
                Return CType(Me.Rows(index),istCatalogRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowDeleting after the base event.
        ''' </summary>
        Public Event istCatalogRowDeleting As istCatalogRowChangeEventHandler
        
        Public Event istCatalogRowDeleted As istCatalogRowChangeEventHandler
        
        Public Event istCatalogRowChanging As istCatalogRowChangeEventHandler
        
        Public Event istCatalogRowChanged As istCatalogRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add checks that the row came from this table and is not yet attached, and raises
        ''' RowChanging and RowChanged with action Add.
        ''' </summary>
        Public Overloads Sub AddistCatalogRow(ByVal row As istCatalogRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumerates Rows for For Each.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' A schema copy whose two column fields InitVars rebinds before it is returned.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCatalogDataTable = CType(MyBase.Clone,istCatalogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Keeps clones typed as istCatalogDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCatalogDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds catalog_UniId and catalog_Name by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncatalog_UniId = MyBase.Columns("catalog_UniId")
            Me.columncatalog_Name = MyBase.Columns("catalog_Name")
        End Sub
        
        ''' <summary>
        ''' Defines an Integer id (0) and a String name (1); both allow DBNull and neither is
        ''' unique.
        ''' </summary>
        Private Sub InitClass()
            Me.columncatalog_UniId = New Global.System.Data.DataColumn("catalog_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncatalog_UniId)
            Me.columncatalog_Name = New Global.System.Data.DataColumn("catalog_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncatalog_Name)
        End Sub
        
        ''' <summary>
        ''' A detached row with both values DBNull.
        ''' </summary>
        Public Function NewistCatalogRow() As istCatalogRow
            Return CType(Me.NewRow,istCatalogRow)
        End Function
        
        ''' <summary>
        ''' Returns istCatalogRow for each row the base builds.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCatalogRow(builder)
        End Function
        
        ''' <summary>
        ''' Element type for row arrays, such as Select results.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCatalogRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run before istCatalogRowChanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istCatalogRowChangedEvent) Is Nothing) Then
                RaiseEvent istCatalogRowChanged(Me, New istCatalogRowChangeEvent(CType(e.Row,istCatalogRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' A handler that throws prevents the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istCatalogRowChangingEvent) Is Nothing) Then
                RaiseEvent istCatalogRowChanging(Me, New istCatalogRowChangeEvent(CType(e.Row,istCatalogRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the delete has taken effect.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istCatalogRowDeletedEvent) Is Nothing) Then
                RaiseEvent istCatalogRowDeleted(Me, New istCatalogRowChangeEvent(CType(e.Row,istCatalogRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the delete, with the values still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istCatalogRowDeletingEvent) Is Nothing) Then
                RaiseEvent istCatalogRowDeleting(Me, New istCatalogRowChangeEvent(CType(e.Row,istCatalogRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes at once, with no pending deletion left.
        ''' </summary>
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
        
        ''' <summary>
        ''' Typed owner cached from Me.Table.
        ''' </summary>
        Private tableistCatalog As istCatalogDataTable
        
        ''' <summary>
        ''' The cast relies on the row being built by istCatalogDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCatalog = CType(Me.Table,istCatalogDataTable)
        End Sub
        
        ''' <summary>
        ''' DBNull leads to StrongTypingException rather than 0.
        ''' </summary>
        Public Property catalog_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCatalog.catalog_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCatalog.catalog_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull leads to StrongTypingException rather than Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' Tests the id for DBNull before reading it.
        ''' </summary>
        Public Function Iscatalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCatalog.catalog_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Sets the id to DBNull.
        ''' </summary>
        Public Sub Setcatalog_UniIdNull()
            Me(Me.tableistCatalog.catalog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the name for DBNull.
        ''' </summary>
        Public Function Iscatalog_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCatalog.catalog_NameColumn)
        End Function
        
        ''' <summary>
        ''' Sets the name to DBNull; an empty string would instead count as not null.
        ''' </summary>
        Public Sub Setcatalog_NameNull()
            Me(Me.tableistCatalog.catalog_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCatalogRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row stored for the Row property.
        ''' </summary>
        Private eventRow As istCatalogRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Created in the OnRow overrides from the base arguments.
        ''' </summary>
        Public Sub New(ByVal row As istCatalogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The typed row the event concerns.
        ''' </summary>
        Public ReadOnly Property Row() As istCatalogRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action, for example Add when a row joins the table.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        Partial Public Class istClientDataTable
        Implements Global.System.Collections.IEnumerable
    End Class

    Partial Public Class istClientRow
    End Class

    Partial Public Class istCurrencyDataTable
    End Class

    Partial Public Class istCurrencyRow
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istPositionNumberOptionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Integer column posnumop_UniId at ordinal 0.
        ''' </summary>
        Private columnposnumop_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column posnumop_Name at ordinal 1.
        ''' </summary>
        Private columnposnumop_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' posnumop_Value is a String column, so a value such as 10 is stored as text and sorts
        ''' before "9".
        ''' </summary>
        Private columnposnumop_Value As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name istPositionNumberOption has to match the string the dataset's InitVars uses.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istPositionNumberOption")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Takes settings from a source table inside a dataset; a source without a DataSet makes it
        ''' throw NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is copied only when its culture name differs from the source dataset's.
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
                ' Rows.Count, deleted rows included until they are accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Friend key for the id column, used by the row's accessors.
        ''' </summary>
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
        
        ''' <summary>
        ''' Friend key for posnumop_Value.
        ''' </summary>
        Friend ReadOnly Property posnumop_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnposnumop_Value
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based typed row access.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istPositionNumberOptionRow
            Get
                Return CType(Me.Rows(index),istPositionNumberOptionRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowDeleting after the base handlers.
        ''' </summary>
        Public Event istPositionNumberOptionRowDeleting As istPositionNumberOptionRowChangeEventHandler
        
        Public Event istPositionNumberOptionRowDeleted As istPositionNumberOptionRowChangeEventHandler
        
        Public Event istPositionNumberOptionRowChanging As istPositionNumberOptionRowChangeEventHandler
        
        Public Event istPositionNumberOptionRowChanged As istPositionNumberOptionRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a detached row from this table; constraint checks apply immediately.
        ''' </summary>
        Public Overloads Sub AddistPositionNumberOptionRow(ByVal row As istPositionNumberOptionRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumerates Rows.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Schema-only copy, with its three column fields rebound by InitVars.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istPositionNumberOptionDataTable = CType(MyBase.Clone,istPositionNumberOptionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Keeps copies typed as istPositionNumberOptionDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istPositionNumberOptionDataTable
        End Function
        
        ''' <summary>
        ''' Re-reads the three column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnposnumop_UniId = MyBase.Columns("posnumop_UniId")
            Me.columnposnumop_Name = MyBase.Columns("posnumop_Name")
            Me.columnposnumop_Value = MyBase.Columns("posnumop_Value")
        End Sub
        
        ''' <summary>
        ''' Three nullable columns: an Integer id at ordinal 0, then two String columns at ordinals
        ''' 1 and 2.
        ''' </summary>
        Private Sub InitClass()
            Me.columnposnumop_UniId = New Global.System.Data.DataColumn("posnumop_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnposnumop_UniId)
            Me.columnposnumop_Name = New Global.System.Data.DataColumn("posnumop_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnposnumop_Name)
            Me.columnposnumop_Value = New Global.System.Data.DataColumn("posnumop_Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnposnumop_Value)
        End Sub
        
        ''' <summary>
        ''' A detached row with all three values DBNull.
        ''' </summary>
        Public Function NewistPositionNumberOptionRow() As istPositionNumberOptionRow
            Return CType(Me.NewRow,istPositionNumberOptionRow)
        End Function
        
        ''' <summary>
        ''' Makes every row the base creates an istPositionNumberOptionRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istPositionNumberOptionRow(builder)
        End Function
        
        ''' <summary>
        ''' Element type for row arrays such as Select results.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istPositionNumberOptionRow)
        End Function
        
        ''' <summary>
        ''' The typed event is raised after the base event, and only with subscribers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istPositionNumberOptionRowChangedEvent) Is Nothing) Then
                RaiseEvent istPositionNumberOptionRowChanged(Me, New istPositionNumberOptionRowChangeEvent(CType(e.Row,istPositionNumberOptionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' A throwing handler cancels the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istPositionNumberOptionRowChangingEvent) Is Nothing) Then
                RaiseEvent istPositionNumberOptionRowChanging(Me, New istPositionNumberOptionRowChangeEvent(CType(e.Row,istPositionNumberOptionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istPositionNumberOptionRowDeletedEvent) Is Nothing) Then
                RaiseEvent istPositionNumberOptionRowDeleted(Me, New istPositionNumberOptionRowChangeEvent(CType(e.Row,istPositionNumberOptionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istPositionNumberOptionRowDeletingEvent) Is Nothing) Then
                RaiseEvent istPositionNumberOptionRowDeleting(Me, New istPositionNumberOptionRowChangeEvent(CType(e.Row,istPositionNumberOptionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Immediate removal from Rows.
        ''' </summary>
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
        
        ''' <summary>
        ''' Typed owner cached by the constructor.
        ''' </summary>
        Private tableistPositionNumberOption As istPositionNumberOptionDataTable
        
        ''' <summary>
        ''' The cast to istPositionNumberOptionDataTable holds for rows that this table's
        ''' NewRowFromBuilder builds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPositionNumberOption = CType(Me.Table,istPositionNumberOptionDataTable)
        End Sub
        
        ''' <summary>
        ''' Throws StrongTypingException when the id is DBNull.
        ''' </summary>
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
        
        ''' <summary>
        ''' Throws StrongTypingException when the name is DBNull.
        ''' </summary>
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
        ''' Returns the stored text as is, with no parsing, and throws StrongTypingException on
        ''' DBNull.
        ''' </summary>
        Public Property posnumop_Value() As String
            Get
                Try 
                    Return CType(Me(Me.tableistPositionNumberOption.posnumop_ValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistPositionNumberOption.posnumop_ValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests the id for DBNull.
        ''' </summary>
        Public Function Isposnumop_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistPositionNumberOption.posnumop_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears the id.
        ''' </summary>
        Public Sub Setposnumop_UniIdNull()
            Me(Me.tableistPositionNumberOption.posnumop_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the name for DBNull.
        ''' </summary>
        Public Function Isposnumop_NameNull() As Boolean
            Return Me.IsNull(Me.tableistPositionNumberOption.posnumop_NameColumn)
        End Function
        
        ''' <summary>
        ''' Clears the name.
        ''' </summary>
        Public Sub Setposnumop_NameNull()
            Me(Me.tableistPositionNumberOption.posnumop_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the value for DBNull.
        ''' </summary>
        Public Function Isposnumop_ValueNull() As Boolean
            Return Me.IsNull(Me.tableistPositionNumberOption.posnumop_ValueColumn)
        End Function
        
        ''' <summary>
        ''' Clears the value to DBNull, which differs from storing an empty string.
        ''' </summary>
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
        
        ''' <summary>
        ''' Row stored for handlers.
        ''' </summary>
        Private eventRow As istPositionNumberOptionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Filled in the OnRow overrides.
        ''' </summary>
        Public Sub New(ByVal row As istPositionNumberOptionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The typed row affected.
        ''' </summary>
        Public ReadOnly Property Row() As istPositionNumberOptionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action from the base event.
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
    Public Class istProgramDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Integer column prog_UniId at ordinal 0.
        ''' </summary>
        Private columnprog_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column prog_Name at ordinal 1.
        ''' </summary>
        Private columnprog_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at ordinal 2. It holds a number that can be matched against region_UniId
        ''' values in istRegion.
        ''' </summary>
        Private columnprog_reg_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at ordinal 3. Its values can be matched against progtype_UniId in
        ''' istProgramType.
        ''' </summary>
        Private columnprog_progtype_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column at ordinal 4. Its values can be matched against catalog_UniId in
        ''' istCatalog.
        ''' </summary>
        Private columnprog_catalog_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name istProgram must match the dataset's InitVars lookup.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istProgram")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings from a source table that belongs to a dataset; no columns are created.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Compares culture names, copying the locale only when it differs.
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
                ' Rows.Count, including deleted but unaccepted rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Friend key for prog_UniId.
        ''' </summary>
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
        
        ''' <summary>
        ''' Friend key for prog_reg_UniId.
        ''' </summary>
        Friend ReadOnly Property prog_reg_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_reg_UniId
            End Get
        End Property
        
        Friend ReadOnly Property prog_progtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_progtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property prog_catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_catalog_UniId
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based typed access; the cast holds because of NewRowFromBuilder.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istProgramRow
            Get
                Return CType(Me.Rows(index),istProgramRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowDeleting after the base handlers.
        ''' </summary>
        Public Event istProgramRowDeleting As istProgramRowChangeEventHandler
        
        Public Event istProgramRowDeleted As istProgramRowChangeEventHandler
        
        Public Event istProgramRowChanging As istProgramRowChangeEventHandler
        
        Public Event istProgramRowChanged As istProgramRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add raises the Add events and applies constraint checks; the row must be detached
        ''' and come from this table.
        ''' </summary>
        Public Overloads Sub AddistProgramRow(ByVal row As istProgramRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumerates Rows.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Schema copy with its five column fields rebound by InitVars.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istProgramDataTable = CType(MyBase.Clone,istProgramDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Keeps copies typed as istProgramDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istProgramDataTable
        End Function
        
        ''' <summary>
        ''' Re-reads the five column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnprog_UniId = MyBase.Columns("prog_UniId")
            Me.columnprog_Name = MyBase.Columns("prog_Name")
            Me.columnprog_reg_UniId = MyBase.Columns("prog_reg_UniId")
            Me.columnprog_progtype_UniId = MyBase.Columns("prog_progtype_UniId")
            Me.columnprog_catalog_UniId = MyBase.Columns("prog_catalog_UniId")
        End Sub
        
        ''' <summary>
        ''' Five nullable columns in ordinal order: Integer id, String name, then three Integer ids.
        ''' All are stored values mapped as XML elements.
        ''' </summary>
        Private Sub InitClass()
            Me.columnprog_UniId = New Global.System.Data.DataColumn("prog_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_UniId)
            Me.columnprog_Name = New Global.System.Data.DataColumn("prog_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_Name)
            Me.columnprog_reg_UniId = New Global.System.Data.DataColumn("prog_reg_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_reg_UniId)
            Me.columnprog_progtype_UniId = New Global.System.Data.DataColumn("prog_progtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_progtype_UniId)
            Me.columnprog_catalog_UniId = New Global.System.Data.DataColumn("prog_catalog_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_catalog_UniId)
        End Sub
        
        ''' <summary>
        ''' A detached row with all five values DBNull.
        ''' </summary>
        Public Function NewistProgramRow() As istProgramRow
            Return CType(Me.NewRow,istProgramRow)
        End Function
        
        ''' <summary>
        ''' Typed row factory used by the base.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istProgramRow(builder)
        End Function
        
        ''' <summary>
        ''' Element type for row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istProgramRow)
        End Function
        
        ''' <summary>
        ''' The typed event follows the base one.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istProgramRowChangedEvent) Is Nothing) Then
                RaiseEvent istProgramRowChanged(Me, New istProgramRowChangeEvent(CType(e.Row,istProgramRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' A throwing handler stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istProgramRowChangingEvent) Is Nothing) Then
                RaiseEvent istProgramRowChanging(Me, New istProgramRowChangeEvent(CType(e.Row,istProgramRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istProgramRowDeletedEvent) Is Nothing) Then
                RaiseEvent istProgramRowDeleted(Me, New istProgramRowChangeEvent(CType(e.Row,istProgramRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istProgramRowDeletingEvent) Is Nothing) Then
                RaiseEvent istProgramRowDeleting(Me, New istProgramRowChangeEvent(CType(e.Row,istProgramRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes at once, with no pending deletion.
        ''' </summary>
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
        
        ''' <summary>
        ''' Typed owner cached once.
        ''' </summary>
        Private tableistProgram As istProgramDataTable
        
        ''' <summary>
        ''' The cast relies on construction through istProgramDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistProgram = CType(Me.Table,istProgramDataTable)
        End Sub
        
        ''' <summary>
        ''' Throws StrongTypingException on DBNull.
        ''' </summary>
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
        ''' Throws StrongTypingException on a DBNull name.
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
        
        ''' <summary>
        ''' Returns the stored number, or throws StrongTypingException while it is DBNull.
        ''' </summary>
        Public Property prog_reg_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgram.prog_reg_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgram.prog_reg_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule for the program type id.
        ''' </summary>
        Public Property prog_progtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgram.prog_progtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgram.prog_progtype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule for the catalog id.
        ''' </summary>
        Public Property prog_catalog_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgram.prog_catalog_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgram.prog_catalog_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull test for prog_UniId.
        ''' </summary>
        Public Function Isprog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears prog_UniId.
        ''' </summary>
        Public Sub Setprog_UniIdNull()
            Me(Me.tableistProgram.prog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for prog_Name.
        ''' </summary>
        Public Function Isprog_NameNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_NameColumn)
        End Function
        
        ''' <summary>
        ''' Clears prog_Name.
        ''' </summary>
        Public Sub Setprog_NameNull()
            Me(Me.tableistProgram.prog_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for prog_reg_UniId.
        ''' </summary>
        Public Function Isprog_reg_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_reg_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears prog_reg_UniId; the Integer setter cannot express a missing value.
        ''' </summary>
        Public Sub Setprog_reg_UniIdNull()
            Me(Me.tableistProgram.prog_reg_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for prog_progtype_UniId.
        ''' </summary>
        Public Function Isprog_progtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_progtype_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears prog_progtype_UniId.
        ''' </summary>
        Public Sub Setprog_progtype_UniIdNull()
            Me(Me.tableistProgram.prog_progtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for prog_catalog_UniId.
        ''' </summary>
        Public Function Isprog_catalog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_catalog_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears prog_catalog_UniId.
        ''' </summary>
        Public Sub Setprog_catalog_UniIdNull()
            Me(Me.tableistProgram.prog_catalog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istProgramRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row stored for the Row property.
        ''' </summary>
        Private eventRow As istProgramRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built in the OnRow overrides.
        ''' </summary>
        Public Sub New(ByVal row As istProgramRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The affected istProgramRow.
        ''' </summary>
        Public ReadOnly Property Row() As istProgramRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The row action.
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
    Public Class istProgramTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Integer column progtype_UniId at ordinal 0.
        ''' </summary>
        Private columnprogtype_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column progtype_Name at ordinal 1.
        ''' </summary>
        Private columnprogtype_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name istProgramType ties this table to the dataset's InitVars lookup.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istProgramType")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Requires a source table inside a dataset; copies settings only.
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
                ' Rows.Count, with deleted rows that are not yet accepted included.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Friend key for progtype_UniId.
        ''' </summary>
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
        
        ''' <summary>
        ''' Typed access by zero-based index.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istProgramTypeRow
            Get
                Return CType(Me.Rows(index),istProgramTypeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowDeleting.
        ''' </summary>
        Public Event istProgramTypeRowDeleting As istProgramTypeRowChangeEventHandler
        
        Public Event istProgramTypeRowDeleted As istProgramTypeRowChangeEventHandler
        
        Public Event istProgramTypeRowChanging As istProgramTypeRowChangeEventHandler
        
        Public Event istProgramTypeRowChanged As istProgramTypeRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a detached row created by this table.
        ''' </summary>
        Public Overloads Sub AddistProgramTypeRow(ByVal row As istProgramTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumerates Rows.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Schema copy whose column fields InitVars rebinds.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istProgramTypeDataTable = CType(MyBase.Clone,istProgramTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Typed empty table for base Clone and Copy.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istProgramTypeDataTable
        End Function
        
        ''' <summary>
        ''' Re-reads both column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnprogtype_UniId = MyBase.Columns("progtype_UniId")
            Me.columnprogtype_Name = MyBase.Columns("progtype_Name")
        End Sub
        
        ''' <summary>
        ''' Builds an Integer id at ordinal 0 and a String name at ordinal 1, both nullable.
        ''' </summary>
        Private Sub InitClass()
            Me.columnprogtype_UniId = New Global.System.Data.DataColumn("progtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogtype_UniId)
            Me.columnprogtype_Name = New Global.System.Data.DataColumn("progtype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogtype_Name)
        End Sub
        
        ''' <summary>
        ''' A detached row with DBNull values.
        ''' </summary>
        Public Function NewistProgramTypeRow() As istProgramTypeRow
            Return CType(Me.NewRow,istProgramTypeRow)
        End Function
        
        ''' <summary>
        ''' Makes each row an istProgramTypeRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istProgramTypeRow(builder)
        End Function
        
        ''' <summary>
        ''' Element type for row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istProgramTypeRow)
        End Function
        
        ''' <summary>
        ''' Base event first, then the typed event if subscribed.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istProgramTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent istProgramTypeRowChanged(Me, New istProgramTypeRowChangeEvent(CType(e.Row,istProgramTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' A throwing handler cancels the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istProgramTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent istProgramTypeRowChanging(Me, New istProgramTypeRowChangeEvent(CType(e.Row,istProgramTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istProgramTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istProgramTypeRowDeleted(Me, New istProgramTypeRowChangeEvent(CType(e.Row,istProgramTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istProgramTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istProgramTypeRowDeleting(Me, New istProgramTypeRowChangeEvent(CType(e.Row,istProgramTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Immediate removal from Rows.
        ''' </summary>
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
        
        ''' <summary>
        ''' Typed owner cached once.
        ''' </summary>
        Private tableistProgramType As istProgramTypeDataTable
        
        ''' <summary>
        ''' The cast holds for rows built by istProgramTypeDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistProgramType = CType(Me.Table,istProgramTypeDataTable)
        End Sub
        
        ''' <summary>
        ''' Throws StrongTypingException while the id is DBNull.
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
        
        ''' <summary>
        ''' Throws StrongTypingException while the name is DBNull.
        ''' </summary>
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
        
        ''' <summary>
        ''' DBNull test for the id.
        ''' </summary>
        Public Function Isprogtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgramType.progtype_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears the id.
        ''' </summary>
        Public Sub Setprogtype_UniIdNull()
            Me(Me.tableistProgramType.progtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for the name.
        ''' </summary>
        Public Function Isprogtype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistProgramType.progtype_NameColumn)
        End Function
        
        ''' <summary>
        ''' Clears the name.
        ''' </summary>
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
        
        ''' <summary>
        ''' Row kept for handlers.
        ''' </summary>
        Private eventRow As istProgramTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Filled from the base arguments.
        ''' </summary>
        Public Sub New(ByVal row As istProgramTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The typed row.
        ''' </summary>
        Public ReadOnly Property Row() As istProgramTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The row action.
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
    Public Class istRegionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Integer column region_UniId at ordinal 0.
        ''' </summary>
        Private columnregion_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column region_Name at ordinal 1; a filter on 'abc' also matches 'ABC' under the
        ''' dataset's case rule.
        ''' </summary>
        Private columnregion_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name istRegion must match the dataset's InitVars lookup. Removing the table under
        ''' this name makes the dataset's istRegion property return Nothing.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istRegion")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings from a source table inside a dataset.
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
                ' Rows.Count, including deleted but unaccepted rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Friend key for region_UniId.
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
        
        ''' <summary>
        ''' Zero-based typed access to Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istRegionRow
            Get
                Return CType(Me.Rows(index),istRegionRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowDeleting.
        ''' </summary>
        Public Event istRegionRowDeleting As istRegionRowChangeEventHandler
        
        Public Event istRegionRowDeleted As istRegionRowChangeEventHandler
        
        Public Event istRegionRowChanging As istRegionRowChangeEventHandler
        
        Public Event istRegionRowChanged As istRegionRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a detached row created by this table.
        ''' </summary>
        Public Overloads Sub AddistRegionRow(ByVal row As istRegionRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumerates Rows.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Schema copy with its two column fields rebound.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istRegionDataTable = CType(MyBase.Clone,istRegionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Keeps copies typed as istRegionDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istRegionDataTable
        End Function
        
        ''' <summary>
        ''' Re-reads the column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnregion_UniId = MyBase.Columns("region_UniId")
            Me.columnregion_Name = MyBase.Columns("region_Name")
        End Sub
        
        ''' <summary>
        ''' Builds an Integer id and a String name, both nullable.
        ''' </summary>
        Private Sub InitClass()
            Me.columnregion_UniId = New Global.System.Data.DataColumn("region_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregion_UniId)
            Me.columnregion_Name = New Global.System.Data.DataColumn("region_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregion_Name)
        End Sub
        
        ''' <summary>
        ''' A detached row with DBNull values.
        ''' </summary>
        Public Function NewistRegionRow() As istRegionRow
            Return CType(Me.NewRow,istRegionRow)
        End Function
        
        ''' <summary>
        ''' Typed row factory for the base.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istRegionRow(builder)
        End Function
        
        ''' <summary>
        ''' Element type for row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istRegionRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run before istRegionRowChanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istRegionRowChangedEvent) Is Nothing) Then
                RaiseEvent istRegionRowChanged(Me, New istRegionRowChangeEvent(CType(e.Row,istRegionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' A throwing handler cancels the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istRegionRowChangingEvent) Is Nothing) Then
                RaiseEvent istRegionRowChanging(Me, New istRegionRowChangeEvent(CType(e.Row,istRegionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istRegionRowDeletedEvent) Is Nothing) Then
                RaiseEvent istRegionRowDeleted(Me, New istRegionRowChangeEvent(CType(e.Row,istRegionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istRegionRowDeletingEvent) Is Nothing) Then
                RaiseEvent istRegionRowDeleting(Me, New istRegionRowChangeEvent(CType(e.Row,istRegionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Immediate removal.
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
        ''' Typed owner cached once.
        ''' </summary>
        Private tableistRegion As istRegionDataTable
        
        ''' <summary>
        ''' The cast relies on construction through istRegionDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistRegion = CType(Me.Table,istRegionDataTable)
        End Sub
        
        ''' <summary>
        ''' Throws StrongTypingException while the id is DBNull.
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
        ''' Throws StrongTypingException while the name is DBNull.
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
        ''' DBNull test for region_UniId.
        ''' </summary>
        Public Function Isregion_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistRegion.region_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears region_UniId.
        ''' </summary>
        Public Sub Setregion_UniIdNull()
            Me(Me.tableistRegion.region_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for region_Name.
        ''' </summary>
        Public Function Isregion_NameNull() As Boolean
            Return Me.IsNull(Me.tableistRegion.region_NameColumn)
        End Function
        
        ''' <summary>
        ''' Clears region_Name.
        ''' </summary>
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
        
        ''' <summary>
        ''' Row kept for the Row property.
        ''' </summary>
        Private eventRow As istRegionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Created in the OnRow overrides.
        ''' </summary>
        Public Sub New(ByVal row As istRegionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The affected istRegionRow.
        ''' </summary>
        Public ReadOnly Property Row() As istRegionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The row action.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        Partial Public Class istServiceDataTable
    End Class

    Partial Public Class istServiceRow
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istServiceRuleDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Integer column servrule_UniId at ordinal 0.
        ''' </summary>
        Private columnservrule_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Byte column, so the value is limited to 0 through 255; storing 300 is rejected with
        ''' ArgumentException.
        ''' </summary>
        Private columnservrule_AgeFrom As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Byte column paired with servrule_AgeFrom, with the same 0 to 255 limit.
        ''' </summary>
        Private columnservrule_AgeTo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Byte column, so it holds whole numbers from 0 to 255.
        ''' </summary>
        Private columnservrule_HeadcountFrom As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Byte column with the same 0 to 255 limit as servrule_HeadcountFrom.
        ''' </summary>
        Private columnservrule_HeadcountTo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Byte column, limited to 0 through 255.
        ''' </summary>
        Private columnservrule_DayFrom As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Byte column paired with servrule_DayFrom.
        ''' </summary>
        Private columnservrule_DayTo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Byte column; values above 255 cannot be stored.
        ''' </summary>
        Private columnservrule_DayTripNumber As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Byte column; values above 255 cannot be stored.
        ''' </summary>
        Private columnservrule_DayCounted As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column servrule_user_TechId.
        ''' </summary>
        Private columnservrule_user_TechId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Date column servrule_Date.
        ''' </summary>
        Private columnservrule_Date As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column servrule_Weekdays. It is stored separately from the seven per-day Boolean
        ''' columns that follow.
        ''' </summary>
        Private columnservrule_Weekdays As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The first of seven Boolean day columns, Monday through Sunday, each nullable.
        ''' </summary>
        Private columnservrule_Monday As Global.System.Data.DataColumn
        
        Private columnservrule_Tuesday As Global.System.Data.DataColumn
        
        Private columnservrule_Wednesday As Global.System.Data.DataColumn
        
        Private columnservrule_Thursday As Global.System.Data.DataColumn
        
        Private columnservrule_Friday As Global.System.Data.DataColumn
        
        Private columnservrule_Saturday As Global.System.Data.DataColumn
        
        Private columnservrule_Sunday As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column servrule_AdultNumber.
        ''' </summary>
        Private columnservrule_AdultNumber As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column servrule_ChildNumber.
        ''' </summary>
        Private columnservrule_ChildNumber As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column servrule_ChildCounter.
        ''' </summary>
        Private columnservrule_ChildCounter As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column servrule_ExtraBed.
        ''' </summary>
        Private columnservrule_ExtraBed As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column servrule_MainBed.
        ''' </summary>
        Private columnservrule_MainBed As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column; it stores text, not a Boolean.
        ''' </summary>
        Private columnservrule_SysActive As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column despite the UniId suffix, so its values are compared as text: "10" sorts
        ''' before "9".
        ''' </summary>
        Private columnservrule_servruletype_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Also a String column, with the same textual comparison.
        ''' </summary>
        Private columnservrule_Unittype_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column servrule_Name.
        ''' </summary>
        Private columnservrule_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column servrule_Active.
        ''' </summary>
        Private columnservrule_Active As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column servrule_Age, separate from the Byte columns servrule_AgeFrom and
        ''' servrule_AgeTo.
        ''' </summary>
        Private columnservrule_Age As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column servrule_Headcount, separate from the Byte headcount range columns.
        ''' </summary>
        Private columnservrule_Headcount As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column servrule_Day, separate from the Byte day range columns.
        ''' </summary>
        Private columnservrule_Day As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column servrule_TripDay.
        ''' </summary>
        Private columnservrule_TripDay As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column, so a date written here is text and is neither parsed nor validated as a
        ''' Date.
        ''' </summary>
        Private columnservrule_BookingDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column servrule_Print, the last of the thirty-five, at ordinal 34.
        ''' </summary>
        Private columnservrule_Print As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name istServiceRule must match the dataset's InitVars lookup; InitClass builds all
        ''' thirty-five columns here.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istServiceRule")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings from a source table that belongs to a dataset; no columns are created.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is copied only when its culture name differs from the source dataset's.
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
                ' Rows.Count, deleted but unaccepted rows included.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Friend key for servrule_UniId, used by istServiceRuleRow.
        ''' </summary>
        Friend ReadOnly Property servrule_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_UniId
            End Get
        End Property
        
        ''' <summary>
        ''' Friend key for the Byte column servrule_AgeFrom.
        ''' </summary>
        Friend ReadOnly Property servrule_AgeFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_AgeFrom
            End Get
        End Property
        
        Friend ReadOnly Property servrule_AgeToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_AgeTo
            End Get
        End Property
        
        Friend ReadOnly Property servrule_HeadcountFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_HeadcountFrom
            End Get
        End Property
        
        Friend ReadOnly Property servrule_HeadcountToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_HeadcountTo
            End Get
        End Property
        
        Friend ReadOnly Property servrule_DayFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_DayFrom
            End Get
        End Property
        
        Friend ReadOnly Property servrule_DayToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_DayTo
            End Get
        End Property
        
        Friend ReadOnly Property servrule_DayTripNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_DayTripNumber
            End Get
        End Property
        
        Friend ReadOnly Property servrule_DayCountedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_DayCounted
            End Get
        End Property
        
        Friend ReadOnly Property servrule_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_user_TechId
            End Get
        End Property
        
        ''' <summary>
        ''' Friend key for the Date column servrule_Date.
        ''' </summary>
        Friend ReadOnly Property servrule_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Date
            End Get
        End Property
        
        Friend ReadOnly Property servrule_WeekdaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Weekdays
            End Get
        End Property
        
        Friend ReadOnly Property servrule_MondayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Monday
            End Get
        End Property
        
        Friend ReadOnly Property servrule_TuesdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Tuesday
            End Get
        End Property
        
        Friend ReadOnly Property servrule_WednesdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Wednesday
            End Get
        End Property
        
        Friend ReadOnly Property servrule_ThursdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Thursday
            End Get
        End Property
        
        Friend ReadOnly Property servrule_FridayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Friday
            End Get
        End Property
        
        Friend ReadOnly Property servrule_SaturdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Saturday
            End Get
        End Property
        
        Friend ReadOnly Property servrule_SundayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Sunday
            End Get
        End Property
        
        Friend ReadOnly Property servrule_AdultNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_AdultNumber
            End Get
        End Property
        
        Friend ReadOnly Property servrule_ChildNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_ChildNumber
            End Get
        End Property
        
        Friend ReadOnly Property servrule_ChildCounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_ChildCounter
            End Get
        End Property
        
        Friend ReadOnly Property servrule_ExtraBedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_ExtraBed
            End Get
        End Property
        
        Friend ReadOnly Property servrule_MainBedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_MainBed
            End Get
        End Property
        
        ''' <summary>
        ''' Friend key for the String column servrule_SysActive.
        ''' </summary>
        Friend ReadOnly Property servrule_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property servrule_servruletype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_servruletype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property servrule_Unittype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Unittype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property servrule_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Name
            End Get
        End Property
        
        Friend ReadOnly Property servrule_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Active
            End Get
        End Property
        
        Friend ReadOnly Property servrule_AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Age
            End Get
        End Property
        
        Friend ReadOnly Property servrule_HeadcountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Headcount
            End Get
        End Property
        
        Friend ReadOnly Property servrule_DayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Day
            End Get
        End Property
        
        Friend ReadOnly Property servrule_TripDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_TripDay
            End Get
        End Property
        
        Friend ReadOnly Property servrule_BookingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_BookingDate
            End Get
        End Property
        
        ''' <summary>
        ''' Friend key for servrule_Print.
        ''' </summary>
        Friend ReadOnly Property servrule_PrintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Print
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based typed access; the cast holds because NewRowFromBuilder creates
        ''' istServiceRuleRow objects.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istServiceRuleRow
            Get
                Return CType(Me.Rows(index),istServiceRuleRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowDeleting after the base handlers.
        ''' </summary>
        Public Event istServiceRuleRowDeleting As istServiceRuleRowChangeEventHandler
        
        Public Event istServiceRuleRowDeleted As istServiceRuleRowChangeEventHandler
        
        Public Event istServiceRuleRowChanging As istServiceRuleRowChangeEventHandler
        
        Public Event istServiceRuleRowChanged As istServiceRuleRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a detached row from this table and raises the Add events.
        ''' </summary>
        Public Overloads Sub AddistServiceRuleRow(ByVal row As istServiceRuleRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumerates Rows.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Schema copy; InitVars rebinds all thirty-five column fields on it.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istServiceRuleDataTable = CType(MyBase.Clone,istServiceRuleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Keeps copies typed as istServiceRuleDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istServiceRuleDataTable
        End Function
        
        ''' <summary>
        ''' Re-reads the thirty-five column fields by the same names InitClass uses. A name spelled
        ''' differently here leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnservrule_UniId = MyBase.Columns("servrule_UniId")
            Me.columnservrule_AgeFrom = MyBase.Columns("servrule_AgeFrom")
            Me.columnservrule_AgeTo = MyBase.Columns("servrule_AgeTo")
            Me.columnservrule_HeadcountFrom = MyBase.Columns("servrule_HeadcountFrom")
            Me.columnservrule_HeadcountTo = MyBase.Columns("servrule_HeadcountTo")
            Me.columnservrule_DayFrom = MyBase.Columns("servrule_DayFrom")
            Me.columnservrule_DayTo = MyBase.Columns("servrule_DayTo")
            Me.columnservrule_DayTripNumber = MyBase.Columns("servrule_DayTripNumber")
            Me.columnservrule_DayCounted = MyBase.Columns("servrule_DayCounted")
            Me.columnservrule_user_TechId = MyBase.Columns("servrule_user_TechId")
            Me.columnservrule_Date = MyBase.Columns("servrule_Date")
            Me.columnservrule_Weekdays = MyBase.Columns("servrule_Weekdays")
            Me.columnservrule_Monday = MyBase.Columns("servrule_Monday")
            Me.columnservrule_Tuesday = MyBase.Columns("servrule_Tuesday")
            Me.columnservrule_Wednesday = MyBase.Columns("servrule_Wednesday")
            Me.columnservrule_Thursday = MyBase.Columns("servrule_Thursday")
            Me.columnservrule_Friday = MyBase.Columns("servrule_Friday")
            Me.columnservrule_Saturday = MyBase.Columns("servrule_Saturday")
            Me.columnservrule_Sunday = MyBase.Columns("servrule_Sunday")
            Me.columnservrule_AdultNumber = MyBase.Columns("servrule_AdultNumber")
            Me.columnservrule_ChildNumber = MyBase.Columns("servrule_ChildNumber")
            Me.columnservrule_ChildCounter = MyBase.Columns("servrule_ChildCounter")
            Me.columnservrule_ExtraBed = MyBase.Columns("servrule_ExtraBed")
            Me.columnservrule_MainBed = MyBase.Columns("servrule_MainBed")
            Me.columnservrule_SysActive = MyBase.Columns("servrule_SysActive")
            Me.columnservrule_servruletype_UniId = MyBase.Columns("servrule_servruletype_UniId")
            Me.columnservrule_Unittype_UniId = MyBase.Columns("servrule_Unittype_UniId")
            Me.columnservrule_Name = MyBase.Columns("servrule_Name")
            Me.columnservrule_Active = MyBase.Columns("servrule_Active")
            Me.columnservrule_Age = MyBase.Columns("servrule_Age")
            Me.columnservrule_Headcount = MyBase.Columns("servrule_Headcount")
            Me.columnservrule_Day = MyBase.Columns("servrule_Day")
            Me.columnservrule_TripDay = MyBase.Columns("servrule_TripDay")
            Me.columnservrule_BookingDate = MyBase.Columns("servrule_BookingDate")
            Me.columnservrule_Print = MyBase.Columns("servrule_Print")
        End Sub
        
        ''' <summary>
        ''' Builds thirty-five nullable columns at ordinals 0 to 34. Their types are Integer for the
        ''' ids and counts, Byte for the range bounds, Date for servrule_Date, Boolean for the
        ''' weekday and bed flags, and String for the remaining eleven.
        ''' </summary>
        Private Sub InitClass()
            Me.columnservrule_UniId = New Global.System.Data.DataColumn("servrule_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_UniId)
            ' Byte type means any assignment outside 0 to 255, for example an age of 256, is
            ' rejected when stored.
            Me.columnservrule_AgeFrom = New Global.System.Data.DataColumn("servrule_AgeFrom", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_AgeFrom)
            Me.columnservrule_AgeTo = New Global.System.Data.DataColumn("servrule_AgeTo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_AgeTo)
            Me.columnservrule_HeadcountFrom = New Global.System.Data.DataColumn("servrule_HeadcountFrom", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_HeadcountFrom)
            Me.columnservrule_HeadcountTo = New Global.System.Data.DataColumn("servrule_HeadcountTo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_HeadcountTo)
            Me.columnservrule_DayFrom = New Global.System.Data.DataColumn("servrule_DayFrom", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_DayFrom)
            Me.columnservrule_DayTo = New Global.System.Data.DataColumn("servrule_DayTo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_DayTo)
            Me.columnservrule_DayTripNumber = New Global.System.Data.DataColumn("servrule_DayTripNumber", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_DayTripNumber)
            Me.columnservrule_DayCounted = New Global.System.Data.DataColumn("servrule_DayCounted", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_DayCounted)
            Me.columnservrule_user_TechId = New Global.System.Data.DataColumn("servrule_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_user_TechId)
            Me.columnservrule_Date = New Global.System.Data.DataColumn("servrule_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_Date)
            ' Boolean flags begin here; servrule_Weekdays is followed by seven day columns in
            ' calendar order from Monday.
            Me.columnservrule_Weekdays = New Global.System.Data.DataColumn("servrule_Weekdays", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_Weekdays)
            Me.columnservrule_Monday = New Global.System.Data.DataColumn("servrule_Monday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_Monday)
            Me.columnservrule_Tuesday = New Global.System.Data.DataColumn("servrule_Tuesday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_Tuesday)
            Me.columnservrule_Wednesday = New Global.System.Data.DataColumn("servrule_Wednesday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_Wednesday)
            Me.columnservrule_Thursday = New Global.System.Data.DataColumn("servrule_Thursday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_Thursday)
            Me.columnservrule_Friday = New Global.System.Data.DataColumn("servrule_Friday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_Friday)
            Me.columnservrule_Saturday = New Global.System.Data.DataColumn("servrule_Saturday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_Saturday)
            Me.columnservrule_Sunday = New Global.System.Data.DataColumn("servrule_Sunday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_Sunday)
            Me.columnservrule_AdultNumber = New Global.System.Data.DataColumn("servrule_AdultNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_AdultNumber)
            Me.columnservrule_ChildNumber = New Global.System.Data.DataColumn("servrule_ChildNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_ChildNumber)
            Me.columnservrule_ChildCounter = New Global.System.Data.DataColumn("servrule_ChildCounter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_ChildCounter)
            Me.columnservrule_ExtraBed = New Global.System.Data.DataColumn("servrule_ExtraBed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_ExtraBed)
            Me.columnservrule_MainBed = New Global.System.Data.DataColumn("servrule_MainBed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_MainBed)
            ' From here to the end every column is String, eleven in all, starting with
            ' servrule_SysActive at ordinal 24.
            Me.columnservrule_SysActive = New Global.System.Data.DataColumn("servrule_SysActive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_SysActive)
            Me.columnservrule_servruletype_UniId = New Global.System.Data.DataColumn("servrule_servruletype_UniId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_servruletype_UniId)
            Me.columnservrule_Unittype_UniId = New Global.System.Data.DataColumn("servrule_Unittype_UniId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_Unittype_UniId)
            Me.columnservrule_Name = New Global.System.Data.DataColumn("servrule_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_Name)
            Me.columnservrule_Active = New Global.System.Data.DataColumn("servrule_Active", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_Active)
            Me.columnservrule_Age = New Global.System.Data.DataColumn("servrule_Age", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_Age)
            Me.columnservrule_Headcount = New Global.System.Data.DataColumn("servrule_Headcount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_Headcount)
            Me.columnservrule_Day = New Global.System.Data.DataColumn("servrule_Day", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_Day)
            Me.columnservrule_TripDay = New Global.System.Data.DataColumn("servrule_TripDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_TripDay)
            Me.columnservrule_BookingDate = New Global.System.Data.DataColumn("servrule_BookingDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_BookingDate)
            ' Added last, so servrule_Print is at index 34 of ItemArray.
            Me.columnservrule_Print = New Global.System.Data.DataColumn("servrule_Print", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_Print)
        End Sub
        
        ''' <summary>
        ''' A detached row with all thirty-five values DBNull.
        ''' </summary>
        Public Function NewistServiceRuleRow() As istServiceRuleRow
            Return CType(Me.NewRow,istServiceRuleRow)
        End Function
        
        ''' <summary>
        ''' Typed row factory for the base.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istServiceRuleRow(builder)
        End Function
        
        ''' <summary>
        ''' Element type for row arrays such as Select results.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istServiceRuleRow)
        End Function
        
        ''' <summary>
        ''' Base event first, then istServiceRuleRowChanged if subscribed.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istServiceRuleRowChangedEvent) Is Nothing) Then
                RaiseEvent istServiceRuleRowChanged(Me, New istServiceRuleRowChangeEvent(CType(e.Row,istServiceRuleRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' A throwing handler cancels the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istServiceRuleRowChangingEvent) Is Nothing) Then
                RaiseEvent istServiceRuleRowChanging(Me, New istServiceRuleRowChangeEvent(CType(e.Row,istServiceRuleRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istServiceRuleRowDeletedEvent) Is Nothing) Then
                RaiseEvent istServiceRuleRowDeleted(Me, New istServiceRuleRowChangeEvent(CType(e.Row,istServiceRuleRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istServiceRuleRowDeletingEvent) Is Nothing) Then
                RaiseEvent istServiceRuleRowDeleting(Me, New istServiceRuleRowChangeEvent(CType(e.Row,istServiceRuleRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Immediate removal, with no pending deletion.
        ''' </summary>
        Public Sub RemoveistServiceRuleRow(ByVal row As istServiceRuleRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    Partial Public Class istServiceRuleRow
        ''' <summary>
        ''' Built through NewRowFromBuilder of istServiceRuleDataTable, so the cast of Me.Table
        ''' holds; the result is cached for the accessors.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistServiceRule = CType(Me.Table,istServiceRuleDataTable)
        End Sub
        ''' <summary>
        ''' Throws StrongTypingException while servrule_UniId is DBNull.
        ''' </summary>
        Public Property servrule_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_UniIdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' The String conversion of DBNull throws, so an unset servrule_SysActive raises
        ''' StrongTypingException rather than returning Nothing.
        ''' </summary>
        Public Property servrule_SysActive() As String
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_SysActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_SysActiveColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Returns the stored text unchanged; no number is parsed, even though the name ends in
        ''' UniId.
        ''' </summary>
        Public Property servrule_servruletype_UniId() As String
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_servruletype_UniIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_servruletype_UniIdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' String getter with the same DBNull rule.
        ''' </summary>
        Public Property servrule_Unittype_UniId() As String
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_Unittype_UniIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_Unittype_UniIdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Throws StrongTypingException while the name is DBNull.
        ''' </summary>
        Public Property servrule_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_NameColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Returns text; any meaning given to values such as "1" or "Y" lies outside this property.
        ''' </summary>
        Public Property servrule_Active() As String
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_ActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_ActiveColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' String getter for servrule_Age, with the DBNull rule.
        ''' </summary>
        Public Property servrule_Age() As String
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_AgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_AgeColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' String getter for servrule_Headcount.
        ''' </summary>
        Public Property servrule_Headcount() As String
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_HeadcountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_HeadcountColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' String getter for servrule_Day.
        ''' </summary>
        Public Property servrule_Day() As String
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_DayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_DayColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' String getter for servrule_TripDay.
        ''' </summary>
        Public Property servrule_TripDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_TripDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_TripDayColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Returns the stored text, with no date parsing.
        ''' </summary>
        Public Property servrule_BookingDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_BookingDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_BookingDateColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' String getter for servrule_Print. Assigning a value raises the table's row change
        ''' events.
        ''' </summary>
        Public Property servrule_Print() As String
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_PrintColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_PrintColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportContDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Integer column transcont_FreeSpace at ordinal 0.
        ''' </summary>
        Private columntranscont_FreeSpace As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column transline_Number, so identifiers with leading zeros such as "007" keep
        ''' them.
        ''' </summary>
        Private columntransline_Number As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column transline_Back.
        ''' </summary>
        Private columntransline_Back As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Date column transcont_DateTimeFrom, holding both date and time.
        ''' </summary>
        Private columntranscont_DateTimeFrom As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column transline_There.
        ''' </summary>
        Private columntransline_There As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name istTransportCont must match the dataset's InitVars lookup.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istTransportCont")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings from a source table inside a dataset; adds no columns.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is copied only when its culture name differs.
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
                ' Rows.Count, deleted but unaccepted rows included.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Friend key for transcont_FreeSpace.
        ''' </summary>
        Friend ReadOnly Property transcont_FreeSpaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_FreeSpace
            End Get
        End Property
        
        Friend ReadOnly Property transline_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_Number
            End Get
        End Property
        
        Friend ReadOnly Property transline_BackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_Back
            End Get
        End Property
        
        ''' <summary>
        ''' Friend key for the Date column transcont_DateTimeFrom.
        ''' </summary>
        Friend ReadOnly Property transcont_DateTimeFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscont_DateTimeFrom
            End Get
        End Property
        
        Friend ReadOnly Property transline_ThereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransline_There
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based typed access to Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportContRow
            Get
                Return CType(Me.Rows(index),istTransportContRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowDeleting.
        ''' </summary>
        Public Event istTransportContRowDeleting As istTransportContRowChangeEventHandler
        
        Public Event istTransportContRowDeleted As istTransportContRowChangeEventHandler
        
        Public Event istTransportContRowChanging As istTransportContRowChangeEventHandler
        
        Public Event istTransportContRowChanged As istTransportContRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a detached row created by this table.
        ''' </summary>
        Public Overloads Sub AddistTransportContRow(ByVal row As istTransportContRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumerates Rows.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Schema copy with its five column fields rebound.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTransportContDataTable = CType(MyBase.Clone,istTransportContDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Keeps copies typed as istTransportContDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTransportContDataTable
        End Function
        
        ''' <summary>
        ''' Re-reads the five column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columntranscont_FreeSpace = MyBase.Columns("transcont_FreeSpace")
            Me.columntransline_Number = MyBase.Columns("transline_Number")
            Me.columntransline_Back = MyBase.Columns("transline_Back")
            Me.columntranscont_DateTimeFrom = MyBase.Columns("transcont_DateTimeFrom")
            Me.columntransline_There = MyBase.Columns("transline_There")
        End Sub
        
        ''' <summary>
        ''' Five nullable columns in order: Integer, String, Boolean, Date, Boolean.
        ''' </summary>
        Private Sub InitClass()
            Me.columntranscont_FreeSpace = New Global.System.Data.DataColumn("transcont_FreeSpace", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_FreeSpace)
            Me.columntransline_Number = New Global.System.Data.DataColumn("transline_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_Number)
            Me.columntransline_Back = New Global.System.Data.DataColumn("transline_Back", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_Back)
            Me.columntranscont_DateTimeFrom = New Global.System.Data.DataColumn("transcont_DateTimeFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_DateTimeFrom)
            Me.columntransline_There = New Global.System.Data.DataColumn("transline_There", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_There)
        End Sub
        
        ''' <summary>
        ''' A detached row with all values DBNull.
        ''' </summary>
        Public Function NewistTransportContRow() As istTransportContRow
            Return CType(Me.NewRow,istTransportContRow)
        End Function
        
        ''' <summary>
        ''' Typed row factory for the base.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTransportContRow(builder)
        End Function
        
        ''' <summary>
        ''' Element type for row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTransportContRow)
        End Function
        
        ''' <summary>
        ''' Base handlers run before istTransportContRowChanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istTransportContRowChangedEvent) Is Nothing) Then
                RaiseEvent istTransportContRowChanged(Me, New istTransportContRowChangeEvent(CType(e.Row,istTransportContRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' A throwing handler cancels the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istTransportContRowChangingEvent) Is Nothing) Then
                RaiseEvent istTransportContRowChanging(Me, New istTransportContRowChangeEvent(CType(e.Row,istTransportContRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istTransportContRowDeletedEvent) Is Nothing) Then
                RaiseEvent istTransportContRowDeleted(Me, New istTransportContRowChangeEvent(CType(e.Row,istTransportContRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istTransportContRowDeletingEvent) Is Nothing) Then
                RaiseEvent istTransportContRowDeleting(Me, New istTransportContRowChangeEvent(CType(e.Row,istTransportContRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Immediate removal from Rows.
        ''' </summary>
        Public Sub RemoveistTransportContRow(ByVal row As istTransportContRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportContRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owner cached once.
        ''' </summary>
        Private tableistTransportCont As istTransportContDataTable
        
        ''' <summary>
        ''' The cast relies on construction through istTransportContDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTransportCont = CType(Me.Table,istTransportContDataTable)
        End Sub
        
        ''' <summary>
        ''' Throws StrongTypingException while the value is DBNull, so an unknown free space does
        ''' not read as 0.
        ''' </summary>
        Public Property transcont_FreeSpace() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistTransportCont.transcont_FreeSpaceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportCont.transcont_FreeSpaceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Throws StrongTypingException while transline_Number is DBNull.
        ''' </summary>
        Public Property transline_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableistTransportCont.transline_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportCont.transline_NumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An unset flag throws instead of reading as False.
        ''' </summary>
        Public Property transline_Back() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistTransportCont.transline_BackColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportCont.transline_BackColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull raises StrongTypingException rather than returning Date.MinValue.
        ''' </summary>
        Public Property transcont_DateTimeFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistTransportCont.transcont_DateTimeFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportCont.transcont_DateTimeFromColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An unset flag throws instead of reading as False.
        ''' </summary>
        Public Property transline_There() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistTransportCont.transline_ThereColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistTransportCont.transline_ThereColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull test for transcont_FreeSpace.
        ''' </summary>
        Public Function Istranscont_FreeSpaceNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.transcont_FreeSpaceColumn)
        End Function
        
        ''' <summary>
        ''' Clears transcont_FreeSpace; the Integer setter cannot store a missing value.
        ''' </summary>
        Public Sub Settranscont_FreeSpaceNull()
            Me(Me.tableistTransportCont.transcont_FreeSpaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for transline_Number.
        ''' </summary>
        Public Function Istransline_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.transline_NumberColumn)
        End Function
        
        ''' <summary>
        ''' Clears transline_Number.
        ''' </summary>
        Public Sub Settransline_NumberNull()
            Me(Me.tableistTransportCont.transline_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for transline_Back, telling "unset" apart from False.
        ''' </summary>
        Public Function Istransline_BackNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.transline_BackColumn)
        End Function
        
        ''' <summary>
        ''' Clears transline_Back.
        ''' </summary>
        Public Sub Settransline_BackNull()
            Me(Me.tableistTransportCont.transline_BackColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for transcont_DateTimeFrom.
        ''' </summary>
        Public Function Istranscont_DateTimeFromNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.transcont_DateTimeFromColumn)
        End Function
        
        ''' <summary>
        ''' Clears transcont_DateTimeFrom.
        ''' </summary>
        Public Sub Settranscont_DateTimeFromNull()
            Me(Me.tableistTransportCont.transcont_DateTimeFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for transline_There.
        ''' </summary>
        Public Function Istransline_ThereNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.transline_ThereColumn)
        End Function
        
        ''' <summary>
        ''' Clears transline_There.
        ''' </summary>
        Public Sub Settransline_ThereNull()
            Me(Me.tableistTransportCont.transline_ThereColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportContRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row kept for handlers.
        ''' </summary>
        Private eventRow As istTransportContRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Created in the OnRow overrides.
        ''' </summary>
        Public Sub New(ByVal row As istTransportContRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The affected istTransportContRow.
        ''' </summary>
        Public ReadOnly Property Row() As istTransportContRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The row action.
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
        ''' Integer column transtype_UniId at ordinal 0.
        ''' </summary>
        Private columntranstype_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column transtype_Name at ordinal 1.
        ''' </summary>
        Private columntranstype_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name istTransportType must match the dataset's InitVars lookup; this is the table
        ''' the dataset adds last.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istTransportType")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings from a source table inside a dataset.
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
                ' Rows.Count, including deleted but unaccepted rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Friend key for transtype_UniId.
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
        ''' Zero-based typed access.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportTypeRow
            Get
                Return CType(Me.Rows(index),istTransportTypeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowDeleting.
        ''' </summary>
        Public Event istTransportTypeRowDeleting As istTransportTypeRowChangeEventHandler
        
        Public Event istTransportTypeRowDeleted As istTransportTypeRowChangeEventHandler
        
        Public Event istTransportTypeRowChanging As istTransportTypeRowChangeEventHandler
        
        Public Event istTransportTypeRowChanged As istTransportTypeRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a detached row created by this table.
        ''' </summary>
        Public Overloads Sub AddistTransportTypeRow(ByVal row As istTransportTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Enumerates Rows.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Schema copy with its two column fields rebound.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTransportTypeDataTable = CType(MyBase.Clone,istTransportTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Keeps copies typed as istTransportTypeDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTransportTypeDataTable
        End Function
        
        ''' <summary>
        ''' Re-reads both column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columntranstype_UniId = MyBase.Columns("transtype_UniId")
            Me.columntranstype_Name = MyBase.Columns("transtype_Name")
        End Sub
        
        ''' <summary>
        ''' Builds an Integer id and a String name, both nullable.
        ''' </summary>
        Private Sub InitClass()
            Me.columntranstype_UniId = New Global.System.Data.DataColumn("transtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranstype_UniId)
            Me.columntranstype_Name = New Global.System.Data.DataColumn("transtype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranstype_Name)
        End Sub
        
        ''' <summary>
        ''' A detached row with DBNull values.
        ''' </summary>
        Public Function NewistTransportTypeRow() As istTransportTypeRow
            Return CType(Me.NewRow,istTransportTypeRow)
        End Function
        
        ''' <summary>
        ''' Typed row factory for the base.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTransportTypeRow(builder)
        End Function
        
        ''' <summary>
        ''' Element type for row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTransportTypeRow)
        End Function
        
        ''' <summary>
        ''' Base event first, then the typed event if subscribed.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istTransportTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent istTransportTypeRowChanged(Me, New istTransportTypeRowChangeEvent(CType(e.Row,istTransportTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' A throwing handler cancels the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istTransportTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent istTransportTypeRowChanging(Me, New istTransportTypeRowChangeEvent(CType(e.Row,istTransportTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istTransportTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istTransportTypeRowDeleted(Me, New istTransportTypeRowChangeEvent(CType(e.Row,istTransportTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istTransportTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istTransportTypeRowDeleting(Me, New istTransportTypeRowChangeEvent(CType(e.Row,istTransportTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Immediate removal from Rows.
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
        ''' Typed owner cached once.
        ''' </summary>
        Private tableistTransportType As istTransportTypeDataTable
        
        ''' <summary>
        ''' The cast holds for rows built by istTransportTypeDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTransportType = CType(Me.Table,istTransportTypeDataTable)
        End Sub
        
        ''' <summary>
        ''' Throws StrongTypingException while the id is DBNull.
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
        ''' Throws StrongTypingException while the name is DBNull.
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
        ''' DBNull test for transtype_UniId.
        ''' </summary>
        Public Function Istranstype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportType.transtype_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears transtype_UniId.
        ''' </summary>
        Public Sub Settranstype_UniIdNull()
            Me(Me.tableistTransportType.transtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for transtype_Name.
        ''' </summary>
        Public Function Istranstype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTransportType.transtype_NameColumn)
        End Function
        
        ''' <summary>
        ''' Clears transtype_Name.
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
        ''' Row kept for handlers.
        ''' </summary>
        Private eventRow As istTransportTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built from the base arguments in the OnRow overrides.
        ''' </summary>
        Public Sub New(ByVal row As istTransportTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The affected istTransportTypeRow.
        ''' </summary>
        Public ReadOnly Property Row() As istTransportTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The row action, such as Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    End Class
