Partial Public Class ProgramServiceDS
    Private tableistAccomodation As istAccomodationDataTable
    Private tableistBrokerageZoneName As istBrokerageZoneNameDataTable
    Private tableistCity As istCityDataTable
    Private tableistCurrency As istCurrencyDataTable
    Private tableistGroup As istGroupDataTable
    Private tableistHeadcount As istHeadcountDataTable
    Private tableistNonGroup As istNonGroupDataTable
    Private tableistProgramService As istProgramServiceDataTable
    Private tableistRealizeService As istRealizeServiceDataTable
    Private tableistRoomType As istRoomTypeDataTable
    Private tableistServicePrice As istServicePriceDataTable
    Private tableistServiceRule As istServiceRuleDataTable
    Private tableistServiceType As istServiceTypeDataTable
    Private tableistSupply As istSupplyDataTable
    Private tableistTransportDirection As istTransportDirectionDataTable
    Private tableistTransportGroup As istTransportGroupDataTable
    Private tableistUnitType As istUnitTypeDataTable

    ''' <summary>
    ''' The schema is built first and SchemaChanged is attached afterwards. Because of that order,
    ''' the seventeen Tables.Add calls in InitClass raise no handler. From then on, every later
    ''' change to the Tables or Relations collections reaches SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.InitClass
        ' The same delegate serves both collections, so one handler sees table changes and
        ' relation changes alike. SchemaChanged reads only the action, not the sender, so it
        ' cannot tell which collection fired.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' Adding or removing a table raises CollectionChanged. SchemaChanged acts only on Remove,
        ' so a table added from outside does not update any typed field.
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        ' Removing a relation also runs InitVars. That rebinds every table field and every column
        ' field, even though no table left the set.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Browsable(false) hides the table from property grids.
    ''' DesignerSerializationVisibility.Content tells designers to serialize what the table holds
    ''' rather than the reference to it.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAccomodation() As istAccomodationDataTable
        Get
            ' Returns the cached field, not a lookup in Tables. Once SchemaChanged has run
            ' InitVars after a removal, the property returns Nothing for the removed table.
            Return Me.tableistAccomodation
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istBrokerageZoneName() As istBrokerageZoneNameDataTable
        Get
            Return Me.tableistBrokerageZoneName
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
    Public ReadOnly Property istCurrency() As istCurrencyDataTable
        Get
            Return Me.tableistCurrency
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istGroup() As istGroupDataTable
        Get
            Return Me.tableistGroup
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istHeadcount() As istHeadcountDataTable
        Get
            Return Me.tableistHeadcount
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istNonGroup() As istNonGroupDataTable
        Get
            Return Me.tableistNonGroup
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istProgramService() As istProgramServiceDataTable
        Get
            ' Holds the service rows of a program. The same object is also reachable as Tables(7),
            ' because of the order in which InitClass adds the tables.
            Return Me.tableistProgramService
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istRealizeService() As istRealizeServiceDataTable
        Get
            Return Me.tableistRealizeService
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istRoomType() As istRoomTypeDataTable
        Get
            Return Me.tableistRoomType
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istServicePrice() As istServicePriceDataTable
        Get
            ' The price table's typed rows come from the istServicePriceDataTable and
            ' istServicePriceRow classes. This property is the usual way in, instead of looking
            ' the table up by name.
            Return Me.tableistServicePrice
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istServiceRule() As istServiceRuleDataTable
        Get
            Return Me.tableistServiceRule
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istServiceType() As istServiceTypeDataTable
        Get
            Return Me.tableistServiceType
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istSupply() As istSupplyDataTable
        Get
            Return Me.tableistSupply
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
    Public ReadOnly Property istTransportGroup() As istTransportGroupDataTable
        Get
            Return Me.tableistTransportGroup
        End Get
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istUnitType() As istUnitTypeDataTable
        Get
            Return Me.tableistUnitType
        End Get
    End Property

    ''' <summary>
    ''' Copies the schema with all seventeen tables and their columns, then repairs the typed
    ''' references of the copy so that its properties reach its own tables.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast assumes the base clone creates the copy as a ProgramServiceDS. A copy of any
        ' other type would make CType throw InvalidCastException.
        Dim cln As ProgramServiceDS = CType(MyBase.Clone,ProgramServiceDS)
        ' Without this call, the copy's table fields could refer to tables it does not hold, and
        ' its typed properties would give wrong results. InitVars looks each table up again by
        ' name in the copy's own Tables.
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Makes every table field match the Tables collection again, looking each one up by its fixed
    ''' name. It runs after Clone and after any removal from Tables or Relations, and it rebinds
    ''' each table's column fields as well.
    ''' </summary>
    Friend Sub InitVars()
        ' Tables("istAccomodation") returns Nothing when no table has that name, and CType of
        ' Nothing gives Nothing. A table with that name that is not an istAccomodationDataTable
        ' would make CType throw InvalidCastException.
        Me.tableistAccomodation = CType(Me.Tables("istAccomodation"),istAccomodationDataTable)
        ' The guard skips a table that has been removed. Its field stays Nothing, and its property
        ' then returns Nothing.
        If (Not (Me.tableistAccomodation) Is Nothing) Then
            ' The nested InitVars looks up the table's columns by name. After a clone, the column
            ' fields then refer to the copied columns.
            Me.tableistAccomodation.InitVars
        End If
        Me.tableistBrokerageZoneName = CType(Me.Tables("istBrokerageZoneName"),istBrokerageZoneNameDataTable)
        If (Not (Me.tableistBrokerageZoneName) Is Nothing) Then
            Me.tableistBrokerageZoneName.InitVars
        End If
        Me.tableistCity = CType(Me.Tables("istCity"),istCityDataTable)
        If (Not (Me.tableistCity) Is Nothing) Then
            Me.tableistCity.InitVars
        End If
        Me.tableistCurrency = CType(Me.Tables("istCurrency"),istCurrencyDataTable)
        If (Not (Me.tableistCurrency) Is Nothing) Then
            Me.tableistCurrency.InitVars
        End If
        ' istGroup has no column fields, so its InitVars does nothing. The lookup still has to run
        ' so that the istGroup property follows a removal.
        Me.tableistGroup = CType(Me.Tables("istGroup"),istGroupDataTable)
        If (Not (Me.tableistGroup) Is Nothing) Then
            Me.tableistGroup.InitVars
        End If
        Me.tableistHeadcount = CType(Me.Tables("istHeadcount"),istHeadcountDataTable)
        If (Not (Me.tableistHeadcount) Is Nothing) Then
            Me.tableistHeadcount.InitVars
        End If
        Me.tableistNonGroup = CType(Me.Tables("istNonGroup"),istNonGroupDataTable)
        If (Not (Me.tableistNonGroup) Is Nothing) Then
            Me.tableistNonGroup.InitVars
        End If
        ' The istProgramService field is rebound the same way. Its column fields are then read
        ' from the columns of the table the dataset actually holds.
        Me.tableistProgramService = CType(Me.Tables("istProgramService"),istProgramServiceDataTable)
        If (Not (Me.tableistProgramService) Is Nothing) Then
            Me.tableistProgramService.InitVars
        End If
        Me.tableistRealizeService = CType(Me.Tables("istRealizeService"),istRealizeServiceDataTable)
        If (Not (Me.tableistRealizeService) Is Nothing) Then
            Me.tableistRealizeService.InitVars
        End If
        Me.tableistRoomType = CType(Me.Tables("istRoomType"),istRoomTypeDataTable)
        If (Not (Me.tableistRoomType) Is Nothing) Then
            Me.tableistRoomType.InitVars
        End If
        ' The price table is looked up by name like the others. A removal leaves the field
        ' Nothing, and the istServicePrice property then returns Nothing.
        Me.tableistServicePrice = CType(Me.Tables("istServicePrice"),istServicePriceDataTable)
        If (Not (Me.tableistServicePrice) Is Nothing) Then
            Me.tableistServicePrice.InitVars
        End If
        Me.tableistServiceRule = CType(Me.Tables("istServiceRule"),istServiceRuleDataTable)
        If (Not (Me.tableistServiceRule) Is Nothing) Then
            Me.tableistServiceRule.InitVars
        End If
        ' istServiceType's InitVars rebinds only the nine columns that have fields.
        ' servtype_SysActive and servtype_Name are reached by name only.
        Me.tableistServiceType = CType(Me.Tables("istServiceType"),istServiceTypeDataTable)
        If (Not (Me.tableistServiceType) Is Nothing) Then
            Me.tableistServiceType.InitVars
        End If
        Me.tableistSupply = CType(Me.Tables("istSupply"),istSupplyDataTable)
        If (Not (Me.tableistSupply) Is Nothing) Then
            Me.tableistSupply.InitVars
        End If
        Me.tableistTransportDirection = CType(Me.Tables("istTransportDirection"),istTransportDirectionDataTable)
        If (Not (Me.tableistTransportDirection) Is Nothing) Then
            Me.tableistTransportDirection.InitVars
        End If
        Me.tableistTransportGroup = CType(Me.Tables("istTransportGroup"),istTransportGroupDataTable)
        If (Not (Me.tableistTransportGroup) Is Nothing) Then
            Me.tableistTransportGroup.InitVars
        End If
        ' This is the last table rebound. The order of these blocks does not matter, because each
        ' lookup stands on its own.
        Me.tableistUnitType = CType(Me.Tables("istUnitType"),istUnitTypeDataTable)
        If (Not (Me.tableistUnitType) Is Nothing) Then
            Me.tableistUnitType.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the dataset-wide options and creates all seventeen tables. The constructor runs it
    ''' before any handler is attached, so nothing reacts to these Adds.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the dataset is written as XML.
        Me.DataSetName = "ProgramServiceDS"
        Me.Prefix = ""
        ' The Namespace is the XML namespace for the dataset. A table without a namespace of its
        ' own inherits it, and the table copy constructors compare against it.
        Me.Namespace = "http://www.tempuri.org/ProgramServiceDS.xsd"
        ' Tables inherit this hu-HU culture. It decides how strings compare and sort in Select
        ' filters, sorted views and expressions, so "a" and "á" follow Hungarian collation rules.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With CaseSensitive false, Select filters, sorting, Find and unique constraints treat
        ' "Pest" and "PEST" as equal in every table that inherits the setting.
        Me.CaseSensitive = false
        ' With EnforceConstraints true, a constraint violation raises at the moment of the change.
        ' The columns created here declare no keys and leave AllowDBNull at its default, so
        ' duplicates and nulls pass.
        Me.EnforceConstraints = true
        ' Each field is set before its Add. That is why SchemaChanged never needs to react to an
        ' addition.
        Me.tableistAccomodation = New istAccomodationDataTable
        ' The order of the Adds sets the Tables index: istAccomodation is Tables(0), and each
        ' following Add takes the next index.
        Me.Tables.Add(Me.tableistAccomodation)
        Me.tableistBrokerageZoneName = New istBrokerageZoneNameDataTable
        Me.Tables.Add(Me.tableistBrokerageZoneName)
        Me.tableistCity = New istCityDataTable
        Me.Tables.Add(Me.tableistCity)
        Me.tableistCurrency = New istCurrencyDataTable
        Me.Tables.Add(Me.tableistCurrency)
        Me.tableistGroup = New istGroupDataTable
        Me.Tables.Add(Me.tableistGroup)
        Me.tableistHeadcount = New istHeadcountDataTable
        Me.Tables.Add(Me.tableistHeadcount)
        Me.tableistNonGroup = New istNonGroupDataTable
        Me.Tables.Add(Me.tableistNonGroup)
        ' istProgramService becomes Tables(7), after the seven tables added before it.
        Me.tableistProgramService = New istProgramServiceDataTable
        Me.Tables.Add(Me.tableistProgramService)
        Me.tableistRealizeService = New istRealizeServiceDataTable
        Me.Tables.Add(Me.tableistRealizeService)
        Me.tableistRoomType = New istRoomTypeDataTable
        Me.Tables.Add(Me.tableistRoomType)
        ' istServicePrice becomes Tables(10).
        Me.tableistServicePrice = New istServicePriceDataTable
        Me.Tables.Add(Me.tableistServicePrice)
        Me.tableistServiceRule = New istServiceRuleDataTable
        Me.Tables.Add(Me.tableistServiceRule)
        ' istServiceType becomes Tables(12). Its InitClass adds two untyped columns between the
        ' typed ones.
        Me.tableistServiceType = New istServiceTypeDataTable
        Me.Tables.Add(Me.tableistServiceType)
        Me.tableistSupply = New istSupplyDataTable
        Me.Tables.Add(Me.tableistSupply)
        Me.tableistTransportDirection = New istTransportDirectionDataTable
        Me.Tables.Add(Me.tableistTransportDirection)
        Me.tableistTransportGroup = New istTransportGroupDataTable
        Me.Tables.Add(Me.tableistTransportGroup)
        ' istUnitType is added last, so it sits at Tables(16). Moving any Add shifts the indices
        ' of the tables after it.
        Me.tableistUnitType = New istUnitTypeDataTable
        Me.Tables.Add(Me.tableistUnitType)
    End Sub

    ''' <summary>
    ''' Handles CollectionChanged from both Tables and Relations. Add and Refresh are ignored,
    ''' because every field already refers to the table InitClass added. For example, after
    ''' Tables.Remove of istCity, the istCity property returns Nothing.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only a removal can leave a field pointing at a table that is no longer in the set, so
        ' only Remove triggers the rebind.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomodationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The column fields let the row accessors reach a column without a name lookup on every
        ''' read. InitClass sets them for a new table, and InitVars resets them after a clone.
        ''' </summary>
        Private columnaccom_UniId As Global.System.Data.DataColumn
        
        Private columnaccom_Name As Global.System.Data.DataColumn
        
        Private columncity_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Used by the dataset's InitClass and by CreateInstance. The name is fixed, and the
        ''' dataset's InitVars looks the table up by that exact name.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istAccomodation")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies the table-level settings of another table, but no columns and no rows. A table
        ''' built this way has all three column fields set to Nothing until InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive is copied only when the source overrides its dataset. Otherwise it is
            ' left alone, so the new table inherits from whatever dataset it joins. A source table
            ' with no DataSet makes table.DataSet.CaseSensitive throw NullReferenceException.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by their names, for example "hu-HU" against "hu-HU". A locale
            ' the source merely inherited is therefore not copied.
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace follows the same rule: it is copied only when the source table differs
            ' from its own dataset.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied unconditionally, because a
            ' table does not inherit them from its dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        ''' <summary>
        ''' Counts every row in Rows, including rows that are marked Deleted but not yet accepted.
        ''' Browsable(false) keeps it out of property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Friend limits the column objects to this assembly. The row class reads them to index its
        ''' own values.
        ''' </summary>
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
        
        Friend ReadOnly Property city_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity_UniId
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the row at the given position in Rows. Positions follow insertion order, and an
        ''' index outside 0 to Count minus 1 throws IndexOutOfRangeException. The cast holds because
        ''' NewRowFromBuilder makes every row of this table an istAccomodationRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAccomodationRow
            Get
                Return CType(Me.Rows(index),istAccomodationRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror the base RowDeleting, RowDeleted, RowChanging and
        ''' RowChanged events, but carry typed rows. They are raised from the On* overrides below.
        ''' </summary>
        Public Event istAccomodationRowDeleting As istAccomodationRowChangeEventHandler
        
        Public Event istAccomodationRowDeleted As istAccomodationRowChangeEventHandler
        
        Public Event istAccomodationRowChanging As istAccomodationRowChangeEventHandler
        
        Public Event istAccomodationRowChanged As istAccomodationRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a detached row made by NewistAccomodationRow, and its RowState becomes Added. A
        ''' row belonging to another table, or one already in this table, makes Rows.Add throw
        ''' ArgumentException.
        ''' </summary>
        Public Overloads Sub AddistAccomodationRow(ByVal row As istAccomodationRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Lets For Each walk the rows directly. It also yields rows marked Deleted, and reading
        ''' their values throws DeletedRowInaccessibleException.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base clone copies the columns but not the rows. InitVars then points the copy's
        ''' column fields at its own columns instead of leaving them unset.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAccomodationDataTable = CType(MyBase.Clone,istAccomodationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this whenever it needs a new instance of the same type, for example
        ''' inside Clone and Copy. Because of it, the copy is an istAccomodationDataTable and the
        ''' cast in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAccomodationDataTable
        End Function
        
        ''' <summary>
        ''' Looks each column up by name. A column that is missing, or has been renamed, leaves its
        ''' field Nothing, and any row property that uses it then throws when it indexes the row.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnaccom_UniId = MyBase.Columns("accom_UniId")
            Me.columnaccom_Name = MyBase.Columns("accom_Name")
            Me.columncity_UniId = MyBase.Columns("city_UniId")
        End Sub
        
        ''' <summary>
        ''' Creates the columns in the order accom_UniId, accom_Name, city_UniId, which become
        ''' ItemArray positions 0, 1 and 2. MappingType.Element writes each value as a child element
        ''' in XML. No column is a key or forbids nulls.
        ''' </summary>
        Private Sub InitClass()
            Me.columnaccom_UniId = New Global.System.Data.DataColumn("accom_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_UniId)
            Me.columnaccom_Name = New Global.System.Data.DataColumn("accom_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_Name)
            Me.columncity_UniId = New Global.System.Data.DataColumn("city_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_UniId)
        End Sub
        
        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so the cast to istAccomodationRow
        ''' holds. The row stays detached, with every column DBNull, until AddistAccomodationRow
        ''' attaches it.
        ''' </summary>
        Public Function NewistAccomodationRow() As istAccomodationRow
            Return CType(Me.NewRow,istAccomodationRow)
        End Function
        
        ''' <summary>
        ''' Every row of this table is created here, which is why casts of any row of this table to
        ''' istAccomodationRow succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAccomodationRow(builder)
        End Function
        
        ''' <summary>
        ''' The base class uses this type to build typed arrays, so Select on this table returns
        ''' rows that can be cast to istAccomodationRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAccomodationRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so handlers of the untyped RowChanged event run before the
        ''' typed istAccomodationRowChanged handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' istAccomodationRowChangedEvent is the delegate field VB keeps for the event.
            ' Checking it avoids building an event argument when nobody listens.
            If (Not (Me.istAccomodationRowChangedEvent) Is Nothing) Then
                RaiseEvent istAccomodationRowChanged(Me, New istAccomodationRowChangeEvent(CType(e.Row,istAccomodationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' RowChanging fires before the value is stored. An exception thrown by any handler
        ''' propagates out to the code that changed the row.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istAccomodationRowChangingEvent) Is Nothing) Then
                RaiseEvent istAccomodationRowChanging(Me, New istAccomodationRowChangeEvent(CType(e.Row,istAccomodationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after a row has been marked Deleted or removed, so handlers see its final RowState.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istAccomodationRowDeletedEvent) Is Nothing) Then
                RaiseEvent istAccomodationRowDeleted(Me, New istAccomodationRowChangeEvent(CType(e.Row,istAccomodationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the deletion takes effect, so typed handlers can still read the row's
        ''' current values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istAccomodationRowDeletingEvent) Is Nothing) Then
                RaiseEvent istAccomodationRowDeleting(Me, New istAccomodationRowChangeEvent(CType(e.Row,istAccomodationRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of leaving it marked Deleted. Unlike
        ''' row.Delete, a removed row leaves no pending deletion to act on when changes are saved.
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
        ''' The owning table is cached with its typed class, so each property can reach the column
        ''' fields directly.
        ''' </summary>
        Private tableistAccomodation As istAccomodationDataTable
        
        ''' <summary>
        ''' The builder ties the row to its table before MyBase.New returns, so Me.Table is already
        ''' set when it is cast here. The cast holds because only
        ''' istAccomodationDataTable.NewRowFromBuilder creates these rows.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAccomodation = CType(Me.Table,istAccomodationDataTable)
        End Sub
        
        ''' <summary>
        ''' Reading a DBNull value throws. A caller should test Isaccom_UniIdNull first. Setting the
        ''' property stores the value through the DataRow indexer, which raises the table's change
        ''' events.
        ''' </summary>
        Public Property accom_UniId() As Integer
            Get
                Try 
                    ' CType of DBNull.Value to Integer throws InvalidCastException, which the
                    ' Catch turns into a typed exception.
                    Return CType(Me(Me.tableistAccomodation.accom_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Any InvalidCastException is reported with this DBNull message, and the
                    ' original is kept as the inner exception.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the indexer converts the value to the column's Integer type
                ' and raises RowChanging and RowChanged.
                Me(Me.tableistAccomodation.accom_UniIdColumn) = value
            End Set
        End Property
        
        Public Property accom_Name() As String
            Get
                Try 
                    ' CType of DBNull.Value to String also throws, so a null name raises
                    ' StrongTypingException rather than returning Nothing.
                    Return CType(Me(Me.tableistAccomodation.accom_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodation.accom_NameColumn) = value
            End Set
        End Property
        
        Public Property city_UniId() As Integer
            Get
                Try 
                    ' city_UniId is a plain Integer column here. Its value is not checked against
                    ' istCity, because the dataset's InitClass adds no relation between them.
                    Return CType(Me(Me.tableistAccomodation.city_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodation.city_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Use this before reading accom_UniId, so the getter does not throw. A newly created row
        ''' answers True until a value is assigned.
        ''' </summary>
        Public Function Isaccom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodation.accom_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same value as DBNull.Value. Storing it raises the change events
        ''' like any other assignment.
        ''' </summary>
        Public Sub Setaccom_UniIdNull()
            Me(Me.tableistAccomodation.accom_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccom_NameNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodation.accom_NameColumn)
        End Function
        
        Public Sub Setaccom_NameNull()
            Me(Me.tableistAccomodation.accom_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The only safe test before reading city_UniId, whose getter throws on DBNull.
        ''' </summary>
        Public Function Iscity_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodation.city_UniIdColumn)
        End Function
        
        Public Sub Setcity_UniIdNull()
            Me(Me.tableistAccomodation.city_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomodationRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns. It is the same object that sits in the table's Rows, not a
        ''' copy.
        ''' </summary>
        Private eventRow As istAccomodationRow
        
        ''' <summary>
        ''' The action tells handlers why the event fired, for example Add, Change, Delete or
        ''' Commit.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's On* overrides from the base event arguments, with the row already
        ''' cast to istAccomodationRow.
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
        ''' Handlers receive the table as sender and the typed argument, so they can read e.Row
        ''' without casting.
        ''' </summary>
        Public Delegate Sub istAccomodationRowChangeEventHandler(ByVal sender As Object, ByVal e As istAccomodationRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istBrokerageZoneNameDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' brokzonename_UniId is the column that istServicePrice's servprice_brokzonename_UniId
        ''' column shares a name stem with. No relation ties them inside this dataset.
        ''' </summary>
        Private columnbrokzonename_UniId As Global.System.Data.DataColumn
        
        Private columnbrokzonename_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Used by the dataset's InitClass and by CreateInstance, under the fixed name that
        ''' InitVars later looks up.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istBrokerageZoneName")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings from another table, without columns or rows. The source must belong to a
        ''' dataset, or reading table.DataSet throws NullReferenceException.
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
        ''' Includes rows marked Deleted, because Rows keeps them until AcceptChanges.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property brokzonename_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbrokzonename_UniId
            End Get
        End Property
        
        Friend ReadOnly Property brokzonename_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbrokzonename_Name
            End Get
        End Property
        
        ''' <summary>
        ''' The index follows insertion order, and an out-of-range index throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istBrokerageZoneNameRow
            Get
                Return CType(Me.Rows(index),istBrokerageZoneNameRow)
            End Get
        End Property
        
        Public Event istBrokerageZoneNameRowDeleting As istBrokerageZoneNameRowChangeEventHandler
        
        Public Event istBrokerageZoneNameRowDeleted As istBrokerageZoneNameRowChangeEventHandler
        
        Public Event istBrokerageZoneNameRowChanging As istBrokerageZoneNameRowChangeEventHandler
        
        Public Event istBrokerageZoneNameRowChanged As istBrokerageZoneNameRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a detached row from NewistBrokerageZoneNameRow. A row from another table or one
        ''' already present throws ArgumentException.
        ''' </summary>
        Public Overloads Sub AddistBrokerageZoneNameRow(ByVal row As istBrokerageZoneNameRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' After the base copy, InitVars binds the two column fields to the copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istBrokerageZoneNameDataTable = CType(MyBase.Clone,istBrokerageZoneNameDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istBrokerageZoneNameDataTable
        End Function
        
        ''' <summary>
        ''' Names must match the ones InitClass uses, or the fields become Nothing and the row
        ''' accessors fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnbrokzonename_UniId = MyBase.Columns("brokzonename_UniId")
            Me.columnbrokzonename_Name = MyBase.Columns("brokzonename_Name")
        End Sub
        
        ''' <summary>
        ''' Two columns, brokzonename_UniId at position 0 and brokzonename_Name at position 1, both
        ''' nullable and without a key.
        ''' </summary>
        Private Sub InitClass()
            Me.columnbrokzonename_UniId = New Global.System.Data.DataColumn("brokzonename_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrokzonename_UniId)
            Me.columnbrokzonename_Name = New Global.System.Data.DataColumn("brokzonename_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrokzonename_Name)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with both values DBNull. It joins the table only when passed to
        ''' AddistBrokerageZoneNameRow.
        ''' </summary>
        Public Function NewistBrokerageZoneNameRow() As istBrokerageZoneNameRow
            Return CType(Me.NewRow,istBrokerageZoneNameRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istBrokerageZoneNameRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istBrokerageZoneNameRow)
        End Function
        
        ''' <summary>
        ''' The base RowChanged handlers run before the typed ones.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istBrokerageZoneNameRowChangedEvent) Is Nothing) Then
                RaiseEvent istBrokerageZoneNameRowChanged(Me, New istBrokerageZoneNameRowChangeEvent(CType(e.Row,istBrokerageZoneNameRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istBrokerageZoneNameRowChangingEvent) Is Nothing) Then
                RaiseEvent istBrokerageZoneNameRowChanging(Me, New istBrokerageZoneNameRowChangeEvent(CType(e.Row,istBrokerageZoneNameRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istBrokerageZoneNameRowDeletedEvent) Is Nothing) Then
                RaiseEvent istBrokerageZoneNameRowDeleted(Me, New istBrokerageZoneNameRowChangeEvent(CType(e.Row,istBrokerageZoneNameRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' RowDeleting handlers run before the row leaves or is marked, while its values are still
        ''' readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istBrokerageZoneNameRowDeletingEvent) Is Nothing) Then
                RaiseEvent istBrokerageZoneNameRowDeleting(Me, New istBrokerageZoneNameRowChangeEvent(CType(e.Row,istBrokerageZoneNameRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row disappears without passing through the Deleted state, so no deletion is recorded
        ''' for it.
        ''' </summary>
        Public Sub RemoveistBrokerageZoneNameRow(ByVal row As istBrokerageZoneNameRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istBrokerageZoneNameRow
        Inherits Global.System.Data.DataRow
        
        Private tableistBrokerageZoneName As istBrokerageZoneNameDataTable
        
        ''' <summary>
        ''' The cast assumes the row was built by istBrokerageZoneNameDataTable.NewRowFromBuilder,
        ''' the only place that creates these rows.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistBrokerageZoneName = CType(Me.Table,istBrokerageZoneNameDataTable)
        End Sub
        
        ''' <summary>
        ''' Throws StrongTypingException when the value is DBNull. Check Isbrokzonename_UniIdNull
        ''' first.
        ''' </summary>
        Public Property brokzonename_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistBrokerageZoneName.brokzonename_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBrokerageZoneName.brokzonename_UniIdColumn) = value
            End Set
        End Property
        
        Public Property brokzonename_Name() As String
            Get
                Try 
                    ' The cast of a DBNull name throws InvalidCastException, which is rewrapped
                    ' with the DBNull message.
                    Return CType(Me(Me.tableistBrokerageZoneName.brokzonename_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBrokerageZoneName.brokzonename_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True for a new row until a value is set, and again after Setbrokzonename_UniIdNull.
        ''' </summary>
        Public Function Isbrokzonename_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistBrokerageZoneName.brokzonename_UniIdColumn)
        End Function
        
        Public Sub Setbrokzonename_UniIdNull()
            Me(Me.tableistBrokerageZoneName.brokzonename_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isbrokzonename_NameNull() As Boolean
            Return Me.IsNull(Me.tableistBrokerageZoneName.brokzonename_NameColumn)
        End Function
        
        Public Sub Setbrokzonename_NameNull()
            Me(Me.tableistBrokerageZoneName.brokzonename_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istBrokerageZoneNameRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istBrokerageZoneNameRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the typed row and the action for handlers. No validation happens here.
        ''' </summary>
        Public Sub New(ByVal row As istBrokerageZoneNameRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istBrokerageZoneNameRow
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
        ''' The typed handler signature used by the four events of istBrokerageZoneNameDataTable.
        ''' </summary>
        Public Delegate Sub istBrokerageZoneNameRowChangeEventHandler(ByVal sender As Object, ByVal e As istBrokerageZoneNameRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCityDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' city_UniId in this table has the same name as columns in istAccomodation and
        ''' istProgramService. No relation ties them.
        ''' </summary>
        Private columncity_UniId As Global.System.Data.DataColumn
        
        Private columncity_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The fixed name "istCity" is what the dataset's InitVars looks up after a clone or a
        ''' removal.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istCity")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings, not columns. Until InitVars runs, both column fields of a table built
        ''' this way are Nothing.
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
        ''' Counts every row in Rows, including those marked Deleted but not yet accepted.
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
        
        ''' <summary>
        ''' Casts the row at that position, and an index at or beyond Count throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istCityRow
            Get
                Return CType(Me.Rows(index),istCityRow)
            End Get
        End Property
        
        Public Event istCityRowDeleting As istCityRowChangeEventHandler
        
        Public Event istCityRowDeleted As istCityRowChangeEventHandler
        
        Public Event istCityRowChanging As istCityRowChangeEventHandler
        
        Public Event istCityRowChanged As istCityRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add checks that the row is detached and belongs to this table, and sets its
        ''' RowState to Added.
        ''' </summary>
        Public Overloads Sub AddistCityRow(ByVal row As istCityRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Deleted rows are enumerated too, and reading their values throws.
        ''' </summary>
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
        
        ''' <summary>
        ''' After a clone, these lookups make city_UniIdColumn and city_NameColumn refer to the
        ''' copy's own columns.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncity_UniId = MyBase.Columns("city_UniId")
            Me.columncity_Name = MyBase.Columns("city_Name")
        End Sub
        
        ''' <summary>
        ''' city_UniId at ItemArray position 0 and city_Name at position 1. Both allow DBNull, and
        ''' there is no key, so duplicate ids are accepted.
        ''' </summary>
        Private Sub InitClass()
            Me.columncity_UniId = New Global.System.Data.DataColumn("city_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_UniId)
            Me.columncity_Name = New Global.System.Data.DataColumn("city_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_Name)
        End Sub
        
        ''' <summary>
        ''' The returned row is detached and all DBNull until AddistCityRow attaches it.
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
        ''' Raises the typed event only after the base event and only when a handler is attached.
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
        ''' Removes outright, with no Deleted state left behind for later processing.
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
        
        Private tableistCity As istCityDataTable
        
        ''' <summary>
        ''' Me.Table is already set by the builder, so the typed reference is cached once for all
        ''' properties.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCity = CType(Me.Table,istCityDataTable)
        End Sub
        
        ''' <summary>
        ''' Reading a DBNull id throws StrongTypingException. Iscity_UniIdNull is the guard.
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
        ''' A null city name throws instead of returning Nothing, because CType of DBNull to String
        ''' fails.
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
        ''' Compares the stored value with DBNull through DataRow.IsNull, so it never throws for a
        ''' row that is present.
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
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCityRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istCityRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The row and the action come straight from the base event. The row is the live object,
        ''' not a copy.
        ''' </summary>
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
        ''' The typed handler signature used by the four istCity events.
        ''' </summary>
        Public Delegate Sub istCityRowChangeEventHandler(ByVal sender As Object, ByVal e As istCityRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCurrencyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' curr_UniId is the column that istServicePrice's servprice_supplycurr_UniId and
        ''' servprice_pricecurr_UniId columns share a stem with. Nothing in this dataset links them.
        ''' </summary>
        Private columncurr_UniId As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the table under the name "istCurrency" and builds its two columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istCurrency")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' A copy-of-settings constructor. It builds no columns, so the column fields stay Nothing
        ''' until InitVars.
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
        ''' Deleted but not accepted rows are included in the count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        ''' <summary>
        ''' An out-of-range index throws IndexOutOfRangeException from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istCurrencyRow
            Get
                Return CType(Me.Rows(index),istCurrencyRow)
            End Get
        End Property
        
        Public Event istCurrencyRowDeleting As istCurrencyRowChangeEventHandler
        
        Public Event istCurrencyRowDeleted As istCurrencyRowChangeEventHandler
        
        Public Event istCurrencyRowChanging As istCurrencyRowChangeEventHandler
        
        Public Event istCurrencyRowChanged As istCurrencyRowChangeEventHandler
        
        ''' <summary>
        ''' Use NewistCurrencyRow to create the row. A row of another table makes Rows.Add throw
        ''' ArgumentException.
        ''' </summary>
        Public Overloads Sub AddistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' InitVars after the base clone binds the copy's column fields, so its rows' typed
        ''' properties work.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCurrencyDataTable = CType(MyBase.Clone,istCurrencyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCurrencyDataTable
        End Function
        
        ''' <summary>
        ''' A missing column name leaves the field Nothing, and the row properties using it then
        ''' fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
        End Sub
        
        ''' <summary>
        ''' curr_UniId at position 0 and curr_Name at position 1. Neither is a key or required.
        ''' </summary>
        Private Sub InitClass()
            Me.columncurr_UniId = New Global.System.Data.DataColumn("curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_UniId)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
        End Sub
        
        ''' <summary>
        ''' Detached, with both values DBNull, until it is added.
        ''' </summary>
        Public Function NewistCurrencyRow() As istCurrencyRow
            Return CType(Me.NewRow,istCurrencyRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCurrencyRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCurrencyRow)
        End Function
        
        ''' <summary>
        ''' Typed handlers see the change after the untyped RowChanged handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istCurrencyRowChangedEvent) Is Nothing) Then
                RaiseEvent istCurrencyRowChanged(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istCurrencyRowChangingEvent) Is Nothing) Then
                RaiseEvent istCurrencyRowChanging(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istCurrencyRowDeletedEvent) Is Nothing) Then
                RaiseEvent istCurrencyRowDeleted(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istCurrencyRowDeletingEvent) Is Nothing) Then
                RaiseEvent istCurrencyRowDeleting(Me, New istCurrencyRowChangeEvent(CType(e.Row,istCurrencyRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Leaves no Deleted row behind, unlike calling Delete on the row.
        ''' </summary>
        Public Sub RemoveistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCurrencyRow
        Inherits Global.System.Data.DataRow
        
        Private tableistCurrency As istCurrencyDataTable
        
        ''' <summary>
        ''' Caches the typed owning table. The cast relies on NewRowFromBuilder being the only
        ''' creator of these rows.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCurrency = CType(Me.Table,istCurrencyDataTable)
        End Sub
        
        ''' <summary>
        ''' Throws on DBNull. Iscurr_UniIdNull tells whether reading is possible.
        ''' </summary>
        Public Property curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCurrency.curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCurrency.curr_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull currency name throws StrongTypingException.
        ''' </summary>
        Public Property curr_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCurrency.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCurrency.curr_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A new row returns True until a value is set.
        ''' </summary>
        Public Function Iscurr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCurrency.curr_UniIdColumn)
        End Function
        
        Public Sub Setcurr_UniIdNull()
            Me(Me.tableistCurrency.curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCurrency.curr_NameColumn)
        End Function
        
        Public Sub Setcurr_NameNull()
            Me(Me.tableistCurrency.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCurrencyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istCurrencyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the row reference and the action, for example Add or Change, for the typed
        ''' handlers.
        ''' </summary>
        Public Sub New(ByVal row As istCurrencyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istCurrencyRow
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
        ''' The typed handler signature used by the four istCurrency events.
        ''' </summary>
        Public Delegate Sub istCurrencyRowChangeEventHandler(ByVal sender As Object, ByVal e As istCurrencyRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istGroupDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Creates the table "istGroup". Its columns are reached only by name, because the table
        ''' keeps no column fields.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istGroup")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings only. A table built this way has no Id or Name column, and its InitVars
        ''' adds none.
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
        ''' Includes rows marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Returns a typed row, but istGroupRow has no typed properties, so values are read as
        ''' row("Id") and row("Name").
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istGroupRow
            Get
                Return CType(Me.Rows(index),istGroupRow)
            End Get
        End Property
        
        Public Event istGroupRowDeleting As istGroupRowChangeEventHandler
        
        Public Event istGroupRowDeleted As istGroupRowChangeEventHandler
        
        Public Event istGroupRowChanging As istGroupRowChangeEventHandler
        
        Public Event istGroupRowChanged As istGroupRowChangeEventHandler
        
        ''' <summary>
        ''' Requires a detached row made by NewistGroupRow. A row of another table or one already
        ''' added throws ArgumentException.
        ''' </summary>
        Public Overloads Sub AddistGroupRow(ByVal row As istGroupRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base clone copies the Id and Name columns. InitVars has nothing to bind here.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istGroupDataTable = CType(MyBase.Clone,istGroupDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class create istGroupDataTable copies, which keeps the cast in Clone
        ''' valid.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istGroupDataTable
        End Function
        
        ''' <summary>
        ''' Empty because this table keeps no column fields. A cloned or rebuilt table needs no
        ''' rebinding.
        ''' </summary>
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            ' An id and the letter or number the list shows and the service keeps (ValueMember "Name").
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Id", GetType(Integer)))
            ' Name sits at ItemArray position 1, after Id at 0. The two-argument DataColumn
            ' constructor leaves the mapping as Element and nulls allowed.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Name", GetType(String)))
        End Sub
        
        ''' <summary>
        ''' Both Id and Name start as DBNull on the detached row.
        ''' </summary>
        Public Function NewistGroupRow() As istGroupRow
            Return CType(Me.NewRow,istGroupRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istGroupRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istGroupRow)
        End Function
        
        ''' <summary>
        ''' The base RowChanged handlers run before the typed ones.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istGroupRowChangedEvent) Is Nothing) Then
                RaiseEvent istGroupRowChanged(Me, New istGroupRowChangeEvent(CType(e.Row,istGroupRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istGroupRowChangingEvent) Is Nothing) Then
                RaiseEvent istGroupRowChanging(Me, New istGroupRowChangeEvent(CType(e.Row,istGroupRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istGroupRowDeletedEvent) Is Nothing) Then
                RaiseEvent istGroupRowDeleted(Me, New istGroupRowChangeEvent(CType(e.Row,istGroupRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istGroupRowDeletingEvent) Is Nothing) Then
                RaiseEvent istGroupRowDeleting(Me, New istGroupRowChangeEvent(CType(e.Row,istGroupRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes outright, so no Deleted state is kept.
        ''' </summary>
        Public Sub RemoveistGroupRow(ByVal row As istGroupRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istGroupRow
        Inherits Global.System.Data.DataRow
        
        Private tableistGroup As istGroupDataTable
        
        ''' <summary>
        ''' Only the typed table reference is cached. The class adds no accessors, so callers index
        ''' the row by column name.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistGroup = CType(Me.Table,istGroupDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istGroupRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istGroupRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Carries the typed row and its action from the base event.
        ''' </summary>
        Public Sub New(ByVal row As istGroupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istGroupRow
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
        ''' The typed handler signature used by the four istGroup events.
        ''' </summary>
        Public Delegate Sub istGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As istGroupRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istHeadcountDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' headcount_UniId is the column that istProgramService's progserv_headcount_UniId column
        ''' shares a stem with. No relation joins them.
        ''' </summary>
        Private columnheadcount_UniId As Global.System.Data.DataColumn
        
        Private columnheadcount_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the table "istHeadcount" with its two typed columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istHeadcount")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings without columns. The source must belong to a dataset, or table.DataSet
        ''' throws NullReferenceException.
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
        ''' Counts every row in Rows, including rows marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property headcount_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheadcount_UniId
            End Get
        End Property
        
        Friend ReadOnly Property headcount_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheadcount_Name
            End Get
        End Property
        
        ''' <summary>
        ''' An index outside 0 to Count minus 1 throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istHeadcountRow
            Get
                Return CType(Me.Rows(index),istHeadcountRow)
            End Get
        End Property
        
        Public Event istHeadcountRowDeleting As istHeadcountRowChangeEventHandler
        
        Public Event istHeadcountRowDeleted As istHeadcountRowChangeEventHandler
        
        Public Event istHeadcountRowChanging As istHeadcountRowChangeEventHandler
        
        Public Event istHeadcountRowChanged As istHeadcountRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add sets the row to Added, and throws ArgumentException for a row that is not
        ''' detached from this table.
        ''' </summary>
        Public Overloads Sub AddistHeadcountRow(ByVal row As istHeadcountRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Binds the copy's column fields after the base copy of the schema.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istHeadcountDataTable = CType(MyBase.Clone,istHeadcountDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istHeadcountDataTable
        End Function
        
        ''' <summary>
        ''' Names must match InitClass exactly, or the fields end up Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnheadcount_UniId = MyBase.Columns("headcount_UniId")
            Me.columnheadcount_Name = MyBase.Columns("headcount_Name")
        End Sub
        
        ''' <summary>
        ''' headcount_UniId at position 0 and headcount_Name at position 1. Both are nullable, with
        ''' no key.
        ''' </summary>
        Private Sub InitClass()
            Me.columnheadcount_UniId = New Global.System.Data.DataColumn("headcount_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheadcount_UniId)
            Me.columnheadcount_Name = New Global.System.Data.DataColumn("headcount_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheadcount_Name)
        End Sub
        
        ''' <summary>
        ''' The row is detached and all DBNull until added.
        ''' </summary>
        Public Function NewistHeadcountRow() As istHeadcountRow
            Return CType(Me.NewRow,istHeadcountRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istHeadcountRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istHeadcountRow)
        End Function
        
        ''' <summary>
        ''' Typed handlers run after the untyped RowChanged handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istHeadcountRowChangedEvent) Is Nothing) Then
                RaiseEvent istHeadcountRowChanged(Me, New istHeadcountRowChangeEvent(CType(e.Row,istHeadcountRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istHeadcountRowChangingEvent) Is Nothing) Then
                RaiseEvent istHeadcountRowChanging(Me, New istHeadcountRowChangeEvent(CType(e.Row,istHeadcountRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istHeadcountRowDeletedEvent) Is Nothing) Then
                RaiseEvent istHeadcountRowDeleted(Me, New istHeadcountRowChangeEvent(CType(e.Row,istHeadcountRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istHeadcountRowDeletingEvent) Is Nothing) Then
                RaiseEvent istHeadcountRowDeleting(Me, New istHeadcountRowChangeEvent(CType(e.Row,istHeadcountRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is gone at once, with no Deleted state left to act on.
        ''' </summary>
        Public Sub RemoveistHeadcountRow(ByVal row As istHeadcountRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istHeadcountRow
        Inherits Global.System.Data.DataRow
        
        Private tableistHeadcount As istHeadcountDataTable
        
        ''' <summary>
        ''' The builder has already set Me.Table, and the cast holds because NewRowFromBuilder
        ''' creates every row here.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistHeadcount = CType(Me.Table,istHeadcountDataTable)
        End Sub
        
        ''' <summary>
        ''' Throws StrongTypingException for DBNull. Isheadcount_UniIdNull is the guard.
        ''' </summary>
        Public Property headcount_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistHeadcount.headcount_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistHeadcount.headcount_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull name throws rather than returning Nothing.
        ''' </summary>
        Public Property headcount_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistHeadcount.headcount_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistHeadcount.headcount_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True for a new row until a value is assigned.
        ''' </summary>
        Public Function Isheadcount_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistHeadcount.headcount_UniIdColumn)
        End Function
        
        Public Sub Setheadcount_UniIdNull()
            Me(Me.tableistHeadcount.headcount_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isheadcount_NameNull() As Boolean
            Return Me.IsNull(Me.tableistHeadcount.headcount_NameColumn)
        End Function
        
        Public Sub Setheadcount_NameNull()
            Me(Me.tableistHeadcount.headcount_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istHeadcountRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istHeadcountRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the typed row and the action without checking either.
        ''' </summary>
        Public Sub New(ByVal row As istHeadcountRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istHeadcountRow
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
        ''' The typed handler signature used by the four istHeadcount events.
        ''' </summary>
        Public Delegate Sub istHeadcountRowChangeEventHandler(ByVal sender As Object, ByVal e As istHeadcountRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istNonGroupDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Creates the table "istNonGroup". Like istGroup, it keeps no column fields and is reached
        ''' by column name.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istNonGroup")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings only. No Id or Name column exists on a table built this way.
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
        ''' Includes rows marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Returns an istNonGroupRow. Values are read by column name, because the row class has no
        ''' accessors.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istNonGroupRow
            Get
                Return CType(Me.Rows(index),istNonGroupRow)
            End Get
        End Property
        
        Public Event istNonGroupRowDeleting As istNonGroupRowChangeEventHandler
        
        Public Event istNonGroupRowDeleted As istNonGroupRowChangeEventHandler
        
        Public Event istNonGroupRowChanging As istNonGroupRowChangeEventHandler
        
        Public Event istNonGroupRowChanged As istNonGroupRowChangeEventHandler
        
        ''' <summary>
        ''' The row must be detached and made by NewistNonGroupRow. Otherwise Rows.Add throws
        ''' ArgumentException.
        ''' </summary>
        Public Overloads Sub AddistNonGroupRow(ByVal row As istNonGroupRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base clone copies the two name-accessed columns, and InitVars has nothing further to
        ''' do.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istNonGroupDataTable = CType(MyBase.Clone,istNonGroupDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istNonGroupDataTable
        End Function
        
        ''' <summary>
        ''' Empty, because no column fields exist to rebind.
        ''' </summary>
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
            ' An id and the letter or number the list shows and the service keeps (ValueMember "Name").
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Id", GetType(Integer)))
            ' Name becomes position 1 and Id position 0 in each row's ItemArray.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Name", GetType(String)))
        End Sub
        
        ''' <summary>
        ''' Id and Name are DBNull on the new detached row.
        ''' </summary>
        Public Function NewistNonGroupRow() As istNonGroupRow
            Return CType(Me.NewRow,istNonGroupRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istNonGroupRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istNonGroupRow)
        End Function
        
        ''' <summary>
        ''' Typed handlers follow the base RowChanged handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istNonGroupRowChangedEvent) Is Nothing) Then
                RaiseEvent istNonGroupRowChanged(Me, New istNonGroupRowChangeEvent(CType(e.Row,istNonGroupRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istNonGroupRowChangingEvent) Is Nothing) Then
                RaiseEvent istNonGroupRowChanging(Me, New istNonGroupRowChangeEvent(CType(e.Row,istNonGroupRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istNonGroupRowDeletedEvent) Is Nothing) Then
                RaiseEvent istNonGroupRowDeleted(Me, New istNonGroupRowChangeEvent(CType(e.Row,istNonGroupRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istNonGroupRowDeletingEvent) Is Nothing) Then
                RaiseEvent istNonGroupRowDeleting(Me, New istNonGroupRowChangeEvent(CType(e.Row,istNonGroupRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes without leaving a Deleted state.
        ''' </summary>
        Public Sub RemoveistNonGroupRow(ByVal row As istNonGroupRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istNonGroupRow
        Inherits Global.System.Data.DataRow
        
        Private tableistNonGroup As istNonGroupDataTable
        
        ''' <summary>
        ''' Caches only the typed table. Callers use row("Id") and row("Name") for values.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistNonGroup = CType(Me.Table,istNonGroupDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istNonGroupRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istNonGroupRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Holds the typed row and the action from the base event.
        ''' </summary>
        Public Sub New(ByVal row As istNonGroupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istNonGroupRow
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
        ''' The typed handler signature used by the four istNonGroup events.
        ''' </summary>
        Public Delegate Sub istNonGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As istNonGroupRowChangeEvent)

    Partial Public Class istProgramServiceDataTable
        ''' <summary>
        ''' Each column of istProgramService has a cached field. Several, such as
        ''' progserv_accom_UniId, progserv_supply_UniId and progserv_headcount_UniId, share name
        ''' stems with the lookup tables of this dataset, but no relation ties them.
        ''' </summary>
        Private columnprogserv_UniId As Global.System.Data.DataColumn
        Private columnprogserv_SysActive As Global.System.Data.DataColumn
        Private columnprogserv_prog_UniId As Global.System.Data.DataColumn
        Private columnprogserv_accomroomtype_UniId As Global.System.Data.DataColumn
        Private columnprogserv_servtype_UniId As Global.System.Data.DataColumn
        Private columnprogserv_realizeservice_TechId As Global.System.Data.DataColumn
        Private columnprogserv_client_TechId As Global.System.Data.DataColumn
        Private columnprogserv_accom_UniId As Global.System.Data.DataColumn
        Private columnprogserv_transgroup_UniId As Global.System.Data.DataColumn
        Private columnprogserv_transdirection_UniId As Global.System.Data.DataColumn
        Private columnprogserv_supply_UniId As Global.System.Data.DataColumn
        Private columnprogserv_Required As Global.System.Data.DataColumn
        ''' <summary>
        ''' The service's name as kept on the row. It is a separate column from accom_Name,
        ''' city_Name and client_Name, which sit in the same row.
        ''' </summary>
        Private columnprogserv_Name As Global.System.Data.DataColumn
        Private columnprogserv_ForeignName As Global.System.Data.DataColumn
        Private columnprogserv_Comment As Global.System.Data.DataColumn
        Private columnprogserv_B2B As Global.System.Data.DataColumn
        Private columnprogserv_B2C As Global.System.Data.DataColumn
        Private columnprogserv_Insured As Global.System.Data.DataColumn
        Private columnprogserv_Invoiceable As Global.System.Data.DataColumn
        Private columnprogserv_MoreTurn As Global.System.Data.DataColumn
        ''' <summary>
        ''' progserv_ts is read and written as a String by the row's progserv_ts property.
        ''' </summary>
        Private columnprogserv_ts As Global.System.Data.DataColumn
        ''' <summary>
        ''' progserv_Group, progserv_SubGroup and progserv_NonGroup are String columns on the row.
        ''' The istGroup and istNonGroup tables keep their Name as a String too.
        ''' </summary>
        Private columnprogserv_Group As Global.System.Data.DataColumn
        Private columnprogserv_SubGroup As Global.System.Data.DataColumn
        Private columnprogserv_NonGroup As Global.System.Data.DataColumn
        Private columnprogserv_headcount_UniId As Global.System.Data.DataColumn
        Private columnaccom_Name As Global.System.Data.DataColumn
        Private columnaccom_Code As Global.System.Data.DataColumn
        Private columnclient_Name As Global.System.Data.DataColumn
        Private columncity_Name As Global.System.Data.DataColumn
        Private columncity_UniId As Global.System.Data.DataColumn
        ''' <summary>
        ''' progserv_Checked is a column of the table in its own right. The class reaches it through
        ''' progserv_CheckedColumn like any other.
        ''' </summary>
        Private columnprogserv_Checked As Global.System.Data.DataColumn
        Private columnroomtype_Name As Global.System.Data.DataColumn
        ''' <summary>
        ''' progserv_MID is read and written as an Integer by the row's progserv_MID property.
        ''' </summary>
        Private columnprogserv_MID As Global.System.Data.DataColumn
        ''' <summary>
        ''' Creates the table under the fixed name "istProgramService", the name that the dataset's
        ''' InitVars looks up.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istProgramService")
            Me.InitClass
        End Sub
        ''' <summary>
        ''' Copies settings from another table without columns or rows. A source with no DataSet
        ''' makes table.DataSet throw NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive is copied only when the source overrides its dataset's value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is compared by culture name, so an inherited hu-HU is not copied.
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
        ''' Counts all rows in Rows, including those marked Deleted but not accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' The Friend column accessors give the row class direct column objects, so the rows avoid
        ''' lookups by name.
        ''' </summary>
        Friend ReadOnly Property progserv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_UniId
            End Get
        End Property
        Friend ReadOnly Property progserv_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_SysActive
            End Get
        End Property
        Friend ReadOnly Property progserv_prog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_prog_UniId
            End Get
        End Property
        Friend ReadOnly Property progserv_accomroomtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_accomroomtype_UniId
            End Get
        End Property
        Friend ReadOnly Property progserv_servtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_servtype_UniId
            End Get
        End Property
        ''' <summary>
        ''' progserv_realizeservice_TechId shares its name stem with realserv_TechId in
        ''' istRealizeService. No relation in this dataset links the two.
        ''' </summary>
        Friend ReadOnly Property progserv_realizeservice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_realizeservice_TechId
            End Get
        End Property
        Friend ReadOnly Property progserv_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_client_TechId
            End Get
        End Property
        Friend ReadOnly Property progserv_RequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_Required
            End Get
        End Property
        Friend ReadOnly Property progserv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_Name
            End Get
        End Property
        Friend ReadOnly Property progserv_ForeignNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_ForeignName
            End Get
        End Property
        Friend ReadOnly Property progserv_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_Comment
            End Get
        End Property
        Friend ReadOnly Property progserv_B2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_B2B
            End Get
        End Property
        Friend ReadOnly Property progserv_B2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_B2C
            End Get
        End Property
        ''' <summary>
        ''' The row's progserv_ts property goes through this accessor, and its values are handled as
        ''' strings.
        ''' </summary>
        Friend ReadOnly Property progserv_tsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_ts
            End Get
        End Property
        ''' <summary>
        ''' client_Name is a column of this table. It has no table of its own in this dataset.
        ''' </summary>
        Friend ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property
        ''' <summary>
        ''' Exposes the progserv_Checked column object to the rest of the assembly.
        ''' </summary>
        Friend ReadOnly Property progserv_CheckedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_Checked
            End Get
        End Property
        ''' <summary>
        ''' Typed counterparts of the base row events, carrying istProgramServiceRow arguments.
        ''' </summary>
        Public Event istProgramServiceRowDeleting As istProgramServiceRowChangeEventHandler
        Public Event istProgramServiceRowDeleted As istProgramServiceRowChangeEventHandler
        Public Event istProgramServiceRowChanging As istProgramServiceRowChangeEventHandler
        Public Event istProgramServiceRowChanged As istProgramServiceRowChangeEventHandler
    End Class

    Partial Public Class istProgramServiceRow
        ''' <summary>
        ''' Reads the transport-group id as an Integer. DBNull becomes StrongTypingException, so a
        ''' row without a value must not be read this way.
        ''' </summary>
        Public Property progserv_transgroup_UniId() As Integer
            Get
                Try 
                    ' CType of DBNull.Value to Integer throws InvalidCastException, which the
                    ' Catch rewraps.
                    Return CType(Me(Me.tableistProgramService.progserv_transgroup_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores through the DataRow indexer, which raises RowChanging and RowChanged on
                ' the table.
                Me(Me.tableistProgramService.progserv_transgroup_UniIdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Same pattern for the transport direction id. Reading throws when the value is DBNull.
        ''' </summary>
        Public Property progserv_transdirection_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_transdirection_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_transdirection_UniIdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Reading a DBNull supply id throws StrongTypingException instead of returning 0.
        ''' </summary>
        Public Property progserv_supply_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_supply_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_supply_UniIdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' The value comes back as a String. DBNull throws rather than giving Nothing.
        ''' </summary>
        Public Property progserv_ts() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_tsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_tsColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' progserv_Group is handled as a String. A row without a group throws when read, so
        ''' callers must test for null before reading.
        ''' </summary>
        Public Property progserv_Group() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_GroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_GroupColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' The subgroup is a String column with the same DBNull behaviour as progserv_Group.
        ''' </summary>
        Public Property progserv_SubGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_SubGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_SubGroupColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' The non-group value is a String as well, and it throws on DBNull like the other two.
        ''' </summary>
        Public Property progserv_NonGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_NonGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_NonGroupColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' progserv_headcount_UniId is an Integer that throws on DBNull.
        ''' </summary>
        Public Property progserv_headcount_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_headcount_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_headcount_UniIdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' accom_Name is a column of this table in its own right, separate from the column of the
        ''' same name in istAccomodation. Setting it changes only this row.
        ''' </summary>
        Public Property accom_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.accom_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.accom_NameColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' accom_Code is stored as a String and throws when it is DBNull.
        ''' </summary>
        Public Property accom_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.accom_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.accom_CodeColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' city_Name here is independent of istCity. Changing istCity does not update this column.
        ''' </summary>
        Public Property city_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.city_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.city_NameColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' city_UniId throws StrongTypingException when the row holds DBNull.
        ''' </summary>
        Public Property city_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.city_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.city_UniIdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' roomtype_Name is kept on this row and is separate from istRoomType's column of the same
        ''' name.
        ''' </summary>
        Public Property roomtype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.roomtype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.roomtype_NameColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' progserv_MID throws on DBNull like every other Integer getter here.
        ''' </summary>
        Public Property progserv_MID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_MIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning stores the Integer through the DataRow indexer and raises the change
                ' events.
                Me(Me.tableistProgramService.progserv_MIDColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istProgramServiceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istProgramServiceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs the typed row with the action, such as Add, Change or Delete, taken from the base
        ''' event.
        ''' </summary>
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
        ''' <summary>
        ''' The typed handler signature used by the four istProgramService events.
        ''' </summary>
        Public Delegate Sub istProgramServiceRowChangeEventHandler(ByVal sender As Object, ByVal e As istProgramServiceRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRealizeServiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' realserv_TechId shares its name stem with istProgramService's
        ''' progserv_realizeservice_TechId column. No relation joins them here.
        ''' </summary>
        Private columnrealserv_TechId As Global.System.Data.DataColumn
        
        Private columnrealserv_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' realserv_Margin is the one Decimal column of this table. The others are an Integer id
        ''' and strings.
        ''' </summary>
        Private columnrealserv_Margin As Global.System.Data.DataColumn
        
        Private columnpretence_Package As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' vat_Multiply is typed String, not numeric, so any arithmetic on it needs an explicit
        ''' conversion by the caller.
        ''' </summary>
        Private columnvat_Multiply As Global.System.Data.DataColumn
        
        Private columnFullName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the table "istRealizeService" with its six columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istRealizeService")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings only. All six column fields stay Nothing until InitVars runs.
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
        ''' Counts rows marked Deleted as well.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property realserv_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_TechId
            End Get
        End Property
        
        Friend ReadOnly Property realserv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Name
            End Get
        End Property
        
        Friend ReadOnly Property realserv_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrealserv_Margin
            End Get
        End Property
        
        Friend ReadOnly Property pretence_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_Package
            End Get
        End Property
        
        Friend ReadOnly Property vat_MultiplyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvat_Multiply
            End Get
        End Property
        
        Friend ReadOnly Property FullNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullName
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position. An index at or beyond Count throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istRealizeServiceRow
            Get
                Return CType(Me.Rows(index),istRealizeServiceRow)
            End Get
        End Property
        
        Public Event istRealizeServiceRowDeleting As istRealizeServiceRowChangeEventHandler
        
        Public Event istRealizeServiceRowDeleted As istRealizeServiceRowChangeEventHandler
        
        Public Event istRealizeServiceRowChanging As istRealizeServiceRowChangeEventHandler
        
        Public Event istRealizeServiceRowChanged As istRealizeServiceRowChangeEventHandler
        
        ''' <summary>
        ''' Requires a detached row of this table. Anything else makes Rows.Add throw
        ''' ArgumentException.
        ''' </summary>
        Public Overloads Sub AddistRealizeServiceRow(ByVal row As istRealizeServiceRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' InitVars binds the six column fields of the copy after the base clone.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istRealizeServiceDataTable = CType(MyBase.Clone,istRealizeServiceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istRealizeServiceDataTable
        End Function
        
        ''' <summary>
        ''' A renamed column would leave its field Nothing, and the matching row property would then
        ''' fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnrealserv_TechId = MyBase.Columns("realserv_TechId")
            Me.columnrealserv_Name = MyBase.Columns("realserv_Name")
            Me.columnrealserv_Margin = MyBase.Columns("realserv_Margin")
            Me.columnpretence_Package = MyBase.Columns("pretence_Package")
            Me.columnvat_Multiply = MyBase.Columns("vat_Multiply")
            Me.columnFullName = MyBase.Columns("FullName")
        End Sub
        
        ''' <summary>
        ''' ItemArray order follows the Adds: realserv_TechId 0, realserv_Name 1, realserv_Margin 2,
        ''' pretence_Package 3, vat_Multiply 4, FullName 5. No column is a key or required.
        ''' </summary>
        Private Sub InitClass()
            Me.columnrealserv_TechId = New Global.System.Data.DataColumn("realserv_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_TechId)
            Me.columnrealserv_Name = New Global.System.Data.DataColumn("realserv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Name)
            ' Decimal keeps the margin's digits exactly. A value such as 12.5 is stored without
            ' binary rounding.
            Me.columnrealserv_Margin = New Global.System.Data.DataColumn("realserv_Margin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Margin)
            Me.columnpretence_Package = New Global.System.Data.DataColumn("pretence_Package", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_Package)
            Me.columnvat_Multiply = New Global.System.Data.DataColumn("vat_Multiply", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvat_Multiply)
            Me.columnFullName = New Global.System.Data.DataColumn("FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullName)
        End Sub
        
        ''' <summary>
        ''' All six values are DBNull on the new detached row.
        ''' </summary>
        Public Function NewistRealizeServiceRow() As istRealizeServiceRow
            Return CType(Me.NewRow,istRealizeServiceRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istRealizeServiceRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istRealizeServiceRow)
        End Function
        
        ''' <summary>
        ''' The typed event is raised only after the base RowChanged handlers, and only if someone
        ''' listens.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istRealizeServiceRowChangedEvent) Is Nothing) Then
                RaiseEvent istRealizeServiceRowChanged(Me, New istRealizeServiceRowChangeEvent(CType(e.Row,istRealizeServiceRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istRealizeServiceRowChangingEvent) Is Nothing) Then
                RaiseEvent istRealizeServiceRowChanging(Me, New istRealizeServiceRowChangeEvent(CType(e.Row,istRealizeServiceRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istRealizeServiceRowDeletedEvent) Is Nothing) Then
                RaiseEvent istRealizeServiceRowDeleted(Me, New istRealizeServiceRowChangeEvent(CType(e.Row,istRealizeServiceRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istRealizeServiceRowDeletingEvent) Is Nothing) Then
                RaiseEvent istRealizeServiceRowDeleting(Me, New istRealizeServiceRowChangeEvent(CType(e.Row,istRealizeServiceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes immediately, with no Deleted state kept.
        ''' </summary>
        Public Sub RemoveistRealizeServiceRow(ByVal row As istRealizeServiceRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRealizeServiceRow
        Inherits Global.System.Data.DataRow
        
        Private tableistRealizeService As istRealizeServiceDataTable
        
        ''' <summary>
        ''' Caches the typed table. The cast holds because this table's NewRowFromBuilder creates
        ''' every row of it.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistRealizeService = CType(Me.Table,istRealizeServiceDataTable)
        End Sub
        
        ''' <summary>
        ''' Throws StrongTypingException when the id is DBNull. Isrealserv_TechIdNull guards the
        ''' read.
        ''' </summary>
        Public Property realserv_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistRealizeService.realserv_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRealizeService.realserv_TechIdColumn) = value
            End Set
        End Property
        
        Public Property realserv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistRealizeService.realserv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRealizeService.realserv_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType of DBNull to Decimal throws, so a missing margin surfaces as StrongTypingException
        ''' and not as 0.
        ''' </summary>
        Public Property realserv_Margin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistRealizeService.realserv_MarginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRealizeService.realserv_MarginColumn) = value
            End Set
        End Property
        
        Public Property pretence_Package() As String
            Get
                Try 
                    Return CType(Me(Me.tableistRealizeService.pretence_PackageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRealizeService.pretence_PackageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored string unchanged. Any numeric meaning is left to the caller.
        ''' </summary>
        Public Property vat_Multiply() As String
            Get
                Try 
                    Return CType(Me(Me.tableistRealizeService.vat_MultiplyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRealizeService.vat_MultiplyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FullName throws on DBNull. IsFullNameNull is the test.
        ''' </summary>
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tableistRealizeService.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRealizeService.FullNameColumn) = value
            End Set
        End Property
        
        Public Function Isrealserv_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_TechIdColumn)
        End Function
        
        Public Sub Setrealserv_TechIdNull()
            Me(Me.tableistRealizeService.realserv_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_NameNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_NameColumn)
        End Function
        
        Public Sub Setrealserv_NameNull()
            Me(Me.tableistRealizeService.realserv_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Answers True for a new row, or after Setrealserv_MarginNull.
        ''' </summary>
        Public Function Isrealserv_MarginNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_MarginColumn)
        End Function
        
        Public Sub Setrealserv_MarginNull()
            Me(Me.tableistRealizeService.realserv_MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_PackageNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.pretence_PackageColumn)
        End Function
        
        Public Sub Setpretence_PackageNull()
            Me(Me.tableistRealizeService.pretence_PackageColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isvat_MultiplyNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.vat_MultiplyColumn)
        End Function
        
        Public Sub Setvat_MultiplyNull()
            Me(Me.tableistRealizeService.vat_MultiplyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFullNameNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.FullNameColumn)
        End Function
        
        Public Sub SetFullNameNull()
            Me(Me.tableistRealizeService.FullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRealizeServiceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istRealizeServiceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the typed row and the action from the base event for the typed handlers.
        ''' </summary>
        Public Sub New(ByVal row As istRealizeServiceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istRealizeServiceRow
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
        ''' The typed handler signature used by the four istRealizeService events.
        ''' </summary>
        Public Delegate Sub istRealizeServiceRowChangeEventHandler(ByVal sender As Object, ByVal e As istRealizeServiceRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRoomTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' accomroomtype_UniId shares its stem with istProgramService's
        ''' progserv_accomroomtype_UniId column, and accomroomtype_accom_UniId with accom_UniId. No
        ''' relation is declared between them.
        ''' </summary>
        Private columnaccomroomtype_UniId As Global.System.Data.DataColumn
        
        Private columnroomtype_Name As Global.System.Data.DataColumn
        
        Private columnroomtype_Code As Global.System.Data.DataColumn
        
        Private columnaccomroomtype_accom_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the table "istRoomType" with its four typed columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istRoomType")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies the settings of another table, without columns or rows.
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
        ''' Includes rows marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property accomroomtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_UniId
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
        
        Friend ReadOnly Property accomroomtype_accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_accom_UniId
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given position. Out-of-range indices throw
        ''' IndexOutOfRangeException.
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
        ''' Requires a detached row from NewistRoomTypeRow. Other rows make Rows.Add throw
        ''' ArgumentException.
        ''' </summary>
        Public Overloads Sub AddistRoomTypeRow(ByVal row As istRoomTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Rebinds the four column fields of the copy after the base clone.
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
        ''' Looks up all four columns by the names InitClass gives them.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnaccomroomtype_UniId = MyBase.Columns("accomroomtype_UniId")
            Me.columnroomtype_Name = MyBase.Columns("roomtype_Name")
            Me.columnroomtype_Code = MyBase.Columns("roomtype_Code")
            Me.columnaccomroomtype_accom_UniId = MyBase.Columns("accomroomtype_accom_UniId")
        End Sub
        
        ''' <summary>
        ''' ItemArray positions: accomroomtype_UniId 0, roomtype_Name 1, roomtype_Code 2,
        ''' accomroomtype_accom_UniId 3. All allow DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnaccomroomtype_UniId = New Global.System.Data.DataColumn("accomroomtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_UniId)
            Me.columnroomtype_Name = New Global.System.Data.DataColumn("roomtype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroomtype_Name)
            Me.columnroomtype_Code = New Global.System.Data.DataColumn("roomtype_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroomtype_Code)
            Me.columnaccomroomtype_accom_UniId = New Global.System.Data.DataColumn("accomroomtype_accom_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_accom_UniId)
        End Sub
        
        ''' <summary>
        ''' The new row is detached with all four values DBNull.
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
        ''' Removes the row outright instead of marking it Deleted.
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
        
        Private tableistRoomType As istRoomTypeDataTable
        
        ''' <summary>
        ''' The builder sets Me.Table first, and the cast relies on this table's NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistRoomType = CType(Me.Table,istRoomTypeDataTable)
        End Sub
        
        ''' <summary>
        ''' Reading a DBNull id throws StrongTypingException.
        ''' </summary>
        Public Property accomroomtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistRoomType.accomroomtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRoomType.accomroomtype_UniIdColumn) = value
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
        ''' The accommodation id is an Integer that throws on DBNull. The value is not checked
        ''' against istAccomodation.
        ''' </summary>
        Public Property accomroomtype_accom_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistRoomType.accomroomtype_accom_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistRoomType.accomroomtype_accom_UniIdColumn) = value
            End Set
        End Property
        
        Public Function Isaccomroomtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistRoomType.accomroomtype_UniIdColumn)
        End Function
        
        Public Sub Setaccomroomtype_UniIdNull()
            Me(Me.tableistRoomType.accomroomtype_UniIdColumn) = Global.System.Convert.DBNull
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
        ''' Tests for DBNull in the accommodation id column.
        ''' </summary>
        Public Function Isaccomroomtype_accom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistRoomType.accomroomtype_accom_UniIdColumn)
        End Function
        
        Public Sub Setaccomroomtype_accom_UniIdNull()
            Me(Me.tableistRoomType.accomroomtype_accom_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istRoomTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istRoomTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Holds the typed row and the action for the typed handlers.
        ''' </summary>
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
        ''' The typed handler signature used by the four istRoomType events.
        ''' </summary>
        Public Delegate Sub istRoomTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As istRoomTypeRowChangeEvent)

    Partial Public Class istServicePriceDataTable
        ''' <summary>
        ''' Each price column has a cached field. Several id columns, such as
        ''' servprice_progserv_UniId, servprice_servrule_UniId and the currency and unit-type ids,
        ''' share name stems with other tables here, but no relation ties them.
        ''' </summary>
        Private columnservprice_UniId As Global.System.Data.DataColumn
        Private columnservprice_TechId As Global.System.Data.DataColumn
        Private columnservprice_SysActive As Global.System.Data.DataColumn
        Private columnservprice_brokzonename_UniId As Global.System.Data.DataColumn
        Private columnservprice_progserv_UniId As Global.System.Data.DataColumn
        Private columnservprice_supplycurr_UniId As Global.System.Data.DataColumn
        Private columnservprice_supplyunittype_UniId As Global.System.Data.DataColumn
        Private columnservprice_pricecurr_UniId As Global.System.Data.DataColumn
        Private columnservprice_priceunittype_UniId As Global.System.Data.DataColumn
        Private columnservprice_servrule_UniId As Global.System.Data.DataColumn
        ''' <summary>
        ''' servprice_SupplyPrice and servprice_SupplyPriceCurrencyRate sit next to each other. The
        ''' class does nothing to combine them.
        ''' </summary>
        Private columnservprice_SupplyPrice As Global.System.Data.DataColumn
        Private columnservprice_SupplyPriceCurrencyRate As Global.System.Data.DataColumn
        ''' <summary>
        ''' Gross, net and VAT price columns are each stored as given. Nothing in this class keeps
        ''' them consistent with one another.
        ''' </summary>
        Private columnservprice_PriceGross As Global.System.Data.DataColumn
        Private columnservprice_PriceNet As Global.System.Data.DataColumn
        Private columnservprice_PriceVat As Global.System.Data.DataColumn
        Private columnservprice_Margin As Global.System.Data.DataColumn
        Private columnservprice_MarginPercent As Global.System.Data.DataColumn
        Private columnservprice_Brokerage As Global.System.Data.DataColumn
        Private columnservprice_BrokeragePercent As Global.System.Data.DataColumn
        Private columnservprice_DateFrom As Global.System.Data.DataColumn
        Private columnservprice_DateTo As Global.System.Data.DataColumn
        Private columnservprice_Gross As Global.System.Data.DataColumn
        Private columnservprice_Net As Global.System.Data.DataColumn
        ''' <summary>
        ''' servprice_MarginPrecentBit is spelled as it stands. InitVars-style lookups by name would
        ''' need that exact spelling.
        ''' </summary>
        Private columnservprice_MarginPrecentBit As Global.System.Data.DataColumn
        Private columnservprice_BrokeragePercentBit As Global.System.Data.DataColumn
        Private columnservprice_B2B As Global.System.Data.DataColumn
        Private columnservprice_B2C As Global.System.Data.DataColumn
        Private columnservprice_PricePercent As Global.System.Data.DataColumn
        Private columnservprice_PricePercentBit As Global.System.Data.DataColumn
        Private columnservprice_Supply As Global.System.Data.DataColumn
        Private columnservprice_ExtensionFrom As Global.System.Data.DataColumn
        Private columnservprice_ExtensionTo As Global.System.Data.DataColumn
        ''' <summary>
        ''' There is one column for each weekday, from Monday to Sunday, each reached through its
        ''' own accessor.
        ''' </summary>
        Private columnservprice_Monday As Global.System.Data.DataColumn
        Private columnservprice_Tuesday As Global.System.Data.DataColumn
        Private columnservprice_Wednesday As Global.System.Data.DataColumn
        Private columnservprice_Thursday As Global.System.Data.DataColumn
        Private columnservprice_Friday As Global.System.Data.DataColumn
        Private columnservprice_Saturday As Global.System.Data.DataColumn
        Private columnservprice_Sunday As Global.System.Data.DataColumn
        ''' <summary>
        ''' servrule_Name is a column of this table, separate from istServiceRule's column of the
        ''' same name.
        ''' </summary>
        Private columnservrule_Name As Global.System.Data.DataColumn
        Private columnservprice_Name As Global.System.Data.DataColumn
        Private columnservprice_AgeFrom As Global.System.Data.DataColumn
        Private columnservprice_AgeTo As Global.System.Data.DataColumn
        Private columnservprice_HeadCountFree As Global.System.Data.DataColumn
        Private columnservprice_HeadCountBooked As Global.System.Data.DataColumn
        ''' <summary>
        ''' servprice_MID is one more column with its own field, reached through
        ''' servprice_MIDColumn.
        ''' </summary>
        Private columnservprice_MID As Global.System.Data.DataColumn
        ''' <summary>
        ''' Creates the table under the fixed name "istServicePrice" that the dataset's InitVars
        ''' looks up.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istServicePrice")
            Me.InitClass
        End Sub
        ''' <summary>
        ''' Copies settings from another table without columns or rows. A source with no DataSet
        ''' throws NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Compares cultures by name, so only a locale that differs from the source's dataset
            ' is copied.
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
        ''' Counts all rows, including those marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' The Friend accessors hand the column objects to code in this assembly, such as the row
        ''' class.
        ''' </summary>
        Friend ReadOnly Property servprice_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_UniId
            End Get
        End Property
        Friend ReadOnly Property servprice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_TechId
            End Get
        End Property
        Friend ReadOnly Property servprice_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_SysActive
            End Get
        End Property
        Friend ReadOnly Property servprice_brokzonename_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_brokzonename_UniId
            End Get
        End Property
        ''' <summary>
        ''' This accessor exposes the column that holds an istProgramService id on each price row.
        ''' </summary>
        Friend ReadOnly Property servprice_progserv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_progserv_UniId
            End Get
        End Property
        Friend ReadOnly Property servprice_supplycurr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_supplycurr_UniId
            End Get
        End Property
        Friend ReadOnly Property servprice_supplyunittype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_supplyunittype_UniId
            End Get
        End Property
        Friend ReadOnly Property servprice_pricecurr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_pricecurr_UniId
            End Get
        End Property
        Friend ReadOnly Property servprice_priceunittype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_priceunittype_UniId
            End Get
        End Property
        Friend ReadOnly Property servprice_servrule_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_servrule_UniId
            End Get
        End Property
        Friend ReadOnly Property servprice_SupplyPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_SupplyPrice
            End Get
        End Property
        Friend ReadOnly Property servprice_SupplyPriceCurrencyRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_SupplyPriceCurrencyRate
            End Get
        End Property
        Friend ReadOnly Property servprice_PriceGrossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_PriceGross
            End Get
        End Property
        Friend ReadOnly Property servprice_PriceNetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_PriceNet
            End Get
        End Property
        Friend ReadOnly Property servprice_PriceVatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_PriceVat
            End Get
        End Property
        Friend ReadOnly Property servprice_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Margin
            End Get
        End Property
        Friend ReadOnly Property servprice_MarginPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_MarginPercent
            End Get
        End Property
        Friend ReadOnly Property servprice_BrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Brokerage
            End Get
        End Property
        Friend ReadOnly Property servprice_BrokeragePercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_BrokeragePercent
            End Get
        End Property
        ''' <summary>
        ''' servprice_DateFrom and servprice_DateTo are exposed separately. Nothing here checks that
        ''' one comes before the other.
        ''' </summary>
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
        Friend ReadOnly Property servprice_GrossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Gross
            End Get
        End Property
        Friend ReadOnly Property servprice_NetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Net
            End Get
        End Property
        Friend ReadOnly Property servprice_MarginPrecentBitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_MarginPrecentBit
            End Get
        End Property
        Friend ReadOnly Property servprice_BrokeragePercentBitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_BrokeragePercentBit
            End Get
        End Property
        Friend ReadOnly Property servprice_B2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_B2B
            End Get
        End Property
        Friend ReadOnly Property servprice_B2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_B2C
            End Get
        End Property
        Friend ReadOnly Property servprice_PricePercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_PricePercent
            End Get
        End Property
        Friend ReadOnly Property servprice_PricePercentBitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_PricePercentBit
            End Get
        End Property
        Friend ReadOnly Property servprice_SupplyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Supply
            End Get
        End Property
        Friend ReadOnly Property servprice_ExtensionFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_ExtensionFrom
            End Get
        End Property
        Friend ReadOnly Property servprice_ExtensionToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_ExtensionTo
            End Get
        End Property
        ''' <summary>
        ''' One accessor for each weekday column, starting with Monday.
        ''' </summary>
        Friend ReadOnly Property servprice_MondayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Monday
            End Get
        End Property
        Friend ReadOnly Property servprice_TuesdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Tuesday
            End Get
        End Property
        Friend ReadOnly Property servprice_WednesdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Wednesday
            End Get
        End Property
        Friend ReadOnly Property servprice_ThursdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Thursday
            End Get
        End Property
        Friend ReadOnly Property servprice_FridayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Friday
            End Get
        End Property
        Friend ReadOnly Property servprice_SaturdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Saturday
            End Get
        End Property
        Friend ReadOnly Property servprice_SundayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Sunday
            End Get
        End Property
        Friend ReadOnly Property servrule_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Name
            End Get
        End Property
        Friend ReadOnly Property servprice_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_Name
            End Get
        End Property
        Friend ReadOnly Property servprice_AgeFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_AgeFrom
            End Get
        End Property
        Friend ReadOnly Property servprice_AgeToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_AgeTo
            End Get
        End Property
        Friend ReadOnly Property servprice_HeadCountFreeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_HeadCountFree
            End Get
        End Property
        Friend ReadOnly Property servprice_HeadCountBookedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_HeadCountBooked
            End Get
        End Property
        ''' <summary>
        ''' Exposes the servprice_MID column.
        ''' </summary>
        Friend ReadOnly Property servprice_MIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_MID
            End Get
        End Property
        ''' <summary>
        ''' Casts the row at the given position to istServicePriceRow. An out-of-range index throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istServicePriceRow
            Get
                Return CType(Me.Rows(index),istServicePriceRow)
            End Get
        End Property
        ''' <summary>
        ''' Typed counterparts of the base row events, carrying istServicePriceRow arguments.
        ''' </summary>
        Public Event istServicePriceRowDeleting As istServicePriceRowChangeEventHandler
        Public Event istServicePriceRowDeleted As istServicePriceRowChangeEventHandler
        Public Event istServicePriceRowChanging As istServicePriceRowChangeEventHandler
        Public Event istServicePriceRowChanged As istServicePriceRowChangeEventHandler
        ''' <summary>
        ''' Attaches a detached row to this table and sets it to Added. A row from another table, or
        ''' one already attached, throws ArgumentException.
        ''' </summary>
        Public Overloads Sub AddistServicePriceRow(ByVal row As istServicePriceRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class istServicePriceRow
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istServicePriceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istServicePriceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the typed row and the action without checking either.
        ''' </summary>
        Public Sub New(ByVal row As istServicePriceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istServicePriceRow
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
        ''' The typed handler signature used by the four istServicePrice events.
        ''' </summary>
        Public Delegate Sub istServicePriceRowChangeEventHandler(ByVal sender As Object, ByVal e As istServicePriceRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istServiceRuleDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' servrule_UniId shares its name stem with servprice_servrule_UniId in istServicePrice.
        ''' Nothing here joins them.
        ''' </summary>
        Private columnservrule_UniId As Global.System.Data.DataColumn
        
        Private columnservrule_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' servrule_Day, servrule_WeekDays and servrule_Age are Boolean columns.
        ''' </summary>
        Private columnservrule_Day As Global.System.Data.DataColumn
        
        Private columnservrule_WeekDays As Global.System.Data.DataColumn
        
        Private columnservrule_servruletype_UniId As Global.System.Data.DataColumn
        
        Private columnservrule_Age As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the table "istServiceRule" with its six columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istServiceRule")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings without columns, so all six column fields start as Nothing.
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
        ''' Includes rows marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property servrule_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_UniId
            End Get
        End Property
        
        Friend ReadOnly Property servrule_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Name
            End Get
        End Property
        
        Friend ReadOnly Property servrule_DayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Day
            End Get
        End Property
        
        Friend ReadOnly Property servrule_WeekDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_WeekDays
            End Get
        End Property
        
        Friend ReadOnly Property servrule_servruletype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_servruletype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property servrule_AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservrule_Age
            End Get
        End Property
        
        ''' <summary>
        ''' An index outside 0 to Count minus 1 throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istServiceRuleRow
            Get
                Return CType(Me.Rows(index),istServiceRuleRow)
            End Get
        End Property
        
        Public Event istServiceRuleRowDeleting As istServiceRuleRowChangeEventHandler
        
        Public Event istServiceRuleRowDeleted As istServiceRuleRowChangeEventHandler
        
        Public Event istServiceRuleRowChanging As istServiceRuleRowChangeEventHandler
        
        Public Event istServiceRuleRowChanged As istServiceRuleRowChangeEventHandler
        
        ''' <summary>
        ''' The row must be detached and made by NewistServiceRuleRow, or Rows.Add throws
        ''' ArgumentException.
        ''' </summary>
        Public Overloads Sub AddistServiceRuleRow(ByVal row As istServiceRuleRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Rebinds the six column fields after the base clone.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istServiceRuleDataTable = CType(MyBase.Clone,istServiceRuleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istServiceRuleDataTable
        End Function
        
        ''' <summary>
        ''' Each lookup must match the name InitClass uses, or the field becomes Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnservrule_UniId = MyBase.Columns("servrule_UniId")
            Me.columnservrule_Name = MyBase.Columns("servrule_Name")
            Me.columnservrule_Day = MyBase.Columns("servrule_Day")
            Me.columnservrule_WeekDays = MyBase.Columns("servrule_WeekDays")
            Me.columnservrule_servruletype_UniId = MyBase.Columns("servrule_servruletype_UniId")
            Me.columnservrule_Age = MyBase.Columns("servrule_Age")
        End Sub
        
        ''' <summary>
        ''' ItemArray order: servrule_UniId 0, servrule_Name 1, servrule_Day 2, servrule_WeekDays 3,
        ''' servrule_servruletype_UniId 4, servrule_Age 5.
        ''' </summary>
        Private Sub InitClass()
            Me.columnservrule_UniId = New Global.System.Data.DataColumn("servrule_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_UniId)
            Me.columnservrule_Name = New Global.System.Data.DataColumn("servrule_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_Name)
            Me.columnservrule_Day = New Global.System.Data.DataColumn("servrule_Day", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_Day)
            Me.columnservrule_WeekDays = New Global.System.Data.DataColumn("servrule_WeekDays", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_WeekDays)
            Me.columnservrule_servruletype_UniId = New Global.System.Data.DataColumn("servrule_servruletype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_servruletype_UniId)
            Me.columnservrule_Age = New Global.System.Data.DataColumn("servrule_Age", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_Age)
        End Sub
        
        ''' <summary>
        ''' The new detached row holds DBNull in all six columns, including the Boolean ones.
        ''' </summary>
        Public Function NewistServiceRuleRow() As istServiceRuleRow
            Return CType(Me.NewRow,istServiceRuleRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istServiceRuleRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istServiceRuleRow)
        End Function
        
        ''' <summary>
        ''' Typed handlers follow the base RowChanged handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istServiceRuleRowChangedEvent) Is Nothing) Then
                RaiseEvent istServiceRuleRowChanged(Me, New istServiceRuleRowChangeEvent(CType(e.Row,istServiceRuleRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istServiceRuleRowChangingEvent) Is Nothing) Then
                RaiseEvent istServiceRuleRowChanging(Me, New istServiceRuleRowChangeEvent(CType(e.Row,istServiceRuleRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istServiceRuleRowDeletedEvent) Is Nothing) Then
                RaiseEvent istServiceRuleRowDeleted(Me, New istServiceRuleRowChangeEvent(CType(e.Row,istServiceRuleRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istServiceRuleRowDeletingEvent) Is Nothing) Then
                RaiseEvent istServiceRuleRowDeleting(Me, New istServiceRuleRowChangeEvent(CType(e.Row,istServiceRuleRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes outright, leaving no Deleted state.
        ''' </summary>
        Public Sub RemoveistServiceRuleRow(ByVal row As istServiceRuleRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istServiceRuleRow
        Inherits Global.System.Data.DataRow
        
        Private tableistServiceRule As istServiceRuleDataTable
        
        ''' <summary>
        ''' Caches the typed owning table, which the builder has already set.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistServiceRule = CType(Me.Table,istServiceRuleDataTable)
        End Sub
        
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
        ''' A DBNull flag throws StrongTypingException instead of reading as False. Use
        ''' Isservrule_DayNull first.
        ''' </summary>
        Public Property servrule_Day() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_DayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_DayColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull rule for the weekdays flag.
        ''' </summary>
        Public Property servrule_WeekDays() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_WeekDaysColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_WeekDaysColumn) = value
            End Set
        End Property
        
        Public Property servrule_servruletype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_servruletype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_servruletype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The age flag also throws on DBNull rather than defaulting to False.
        ''' </summary>
        Public Property servrule_Age() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistServiceRule.servrule_AgeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceRule.servrule_AgeColumn) = value
            End Set
        End Property
        
        Public Function Isservrule_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_UniIdColumn)
        End Function
        
        Public Sub Setservrule_UniIdNull()
            Me(Me.tableistServiceRule.servrule_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_NameNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_NameColumn)
        End Function
        
        Public Sub Setservrule_NameNull()
            Me(Me.tableistServiceRule.servrule_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Distinguishes a flag that was never set (True here) from one set to False.
        ''' </summary>
        Public Function Isservrule_DayNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_DayColumn)
        End Function
        
        Public Sub Setservrule_DayNull()
            Me(Me.tableistServiceRule.servrule_DayColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_WeekDaysNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_WeekDaysColumn)
        End Function
        
        Public Sub Setservrule_WeekDaysNull()
            Me(Me.tableistServiceRule.servrule_WeekDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_servruletype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_servruletype_UniIdColumn)
        End Function
        
        Public Sub Setservrule_servruletype_UniIdNull()
            Me(Me.tableistServiceRule.servrule_servruletype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservrule_AgeNull() As Boolean
            Return Me.IsNull(Me.tableistServiceRule.servrule_AgeColumn)
        End Function
        
        Public Sub Setservrule_AgeNull()
            Me(Me.tableistServiceRule.servrule_AgeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istServiceRuleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istServiceRuleRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs the typed row with its action for the typed handlers.
        ''' </summary>
        Public Sub New(ByVal row As istServiceRuleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istServiceRuleRow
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
        ''' The typed handler signature used by the four istServiceRule events.
        ''' </summary>
        Public Delegate Sub istServiceRuleRowChangeEventHandler(ByVal sender As Object, ByVal e As istServiceRuleRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istServiceTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' servtype_UniId shares its stem with istProgramService's progserv_servtype_UniId column.
        ''' The Boolean flag columns that follow each have a field.
        ''' </summary>
        Private columnservtype_UniId As Global.System.Data.DataColumn
        
        Private columnservtype_Supplier As Global.System.Data.DataColumn
        
        Private columnservtype_Accomodation As Global.System.Data.DataColumn
        
        Private columnservtype_RoomType As Global.System.Data.DataColumn
        
        Private columnservtype_Supply As Global.System.Data.DataColumn
        
        Private columnservtype_Transport As Global.System.Data.DataColumn
        
        Private columnservtype_HeadCount As Global.System.Data.DataColumn
        
        Private columnservtype_StornoInsurance As Global.System.Data.DataColumn
        
        Private columnservtype_Invoiceable As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the table "istServiceType". It has eleven columns, two of which are reached only
        ''' by name.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istServiceType")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings only. None of the eleven columns exists on a table built this way until
        ''' columns are added.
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
        ''' Includes rows marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property servtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property servtype_SupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservtype_Supplier
            End Get
        End Property
        
        Friend ReadOnly Property servtype_AccomodationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservtype_Accomodation
            End Get
        End Property
        
        Friend ReadOnly Property servtype_RoomTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservtype_RoomType
            End Get
        End Property
        
        Friend ReadOnly Property servtype_SupplyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservtype_Supply
            End Get
        End Property
        
        Friend ReadOnly Property servtype_TransportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservtype_Transport
            End Get
        End Property
        
        Friend ReadOnly Property servtype_HeadCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservtype_HeadCount
            End Get
        End Property
        
        Friend ReadOnly Property servtype_StornoInsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservtype_StornoInsurance
            End Get
        End Property
        
        Friend ReadOnly Property servtype_InvoiceableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservtype_Invoiceable
            End Get
        End Property
        
        ''' <summary>
        ''' An out-of-range index throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istServiceTypeRow
            Get
                Return CType(Me.Rows(index),istServiceTypeRow)
            End Get
        End Property
        
        Public Event istServiceTypeRowDeleting As istServiceTypeRowChangeEventHandler
        
        Public Event istServiceTypeRowDeleted As istServiceTypeRowChangeEventHandler
        
        Public Event istServiceTypeRowChanging As istServiceTypeRowChangeEventHandler
        
        Public Event istServiceTypeRowChanged As istServiceTypeRowChangeEventHandler
        
        ''' <summary>
        ''' Requires a detached row from NewistServiceTypeRow. Otherwise Rows.Add throws
        ''' ArgumentException.
        ''' </summary>
        Public Overloads Sub AddistServiceTypeRow(ByVal row As istServiceTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base clone copies all eleven columns, but InitVars rebinds only the nine with
        ''' fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istServiceTypeDataTable = CType(MyBase.Clone,istServiceTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istServiceTypeDataTable
        End Function
        
        ''' <summary>
        ''' servtype_SysActive and servtype_Name are not looked up here, because they have no
        ''' fields. They stay reachable by name on the copy.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnservtype_UniId = MyBase.Columns("servtype_UniId")
            Me.columnservtype_Supplier = MyBase.Columns("servtype_Supplier")
            Me.columnservtype_Accomodation = MyBase.Columns("servtype_Accomodation")
            Me.columnservtype_RoomType = MyBase.Columns("servtype_RoomType")
            Me.columnservtype_Supply = MyBase.Columns("servtype_Supply")
            Me.columnservtype_Transport = MyBase.Columns("servtype_Transport")
            Me.columnservtype_HeadCount = MyBase.Columns("servtype_HeadCount")
            Me.columnservtype_StornoInsurance = MyBase.Columns("servtype_StornoInsurance")
            Me.columnservtype_Invoiceable = MyBase.Columns("servtype_Invoiceable")
        End Sub
        
        ''' <summary>
        ''' Positions in ItemArray: servtype_UniId 0, servtype_SysActive 1, servtype_Name 2, then
        ''' Supplier 3, Accomodation 4, RoomType 5, Supply 6, Transport 7, HeadCount 8,
        ''' StornoInsurance 9, Invoiceable 10. Moving an Add shifts every later position.
        ''' </summary>
        Private Sub InitClass()
            Me.columnservtype_UniId = New Global.System.Data.DataColumn("servtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservtype_UniId)
            ' The list's empty row gives its values in the order of istServiceType.*: id, SysActive, name, flags.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("servtype_SysActive", GetType(Boolean)))
            ' servtype_Name has no typed accessor, so rows read it as row("servtype_Name").
            MyBase.Columns.Add(New Global.System.Data.DataColumn("servtype_Name", GetType(String)))
            ' The flag columns are Boolean and nullable, and each has a field and a typed row
            ' property.
            Me.columnservtype_Supplier = New Global.System.Data.DataColumn("servtype_Supplier", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservtype_Supplier)
            Me.columnservtype_Accomodation = New Global.System.Data.DataColumn("servtype_Accomodation", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservtype_Accomodation)
            Me.columnservtype_RoomType = New Global.System.Data.DataColumn("servtype_RoomType", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservtype_RoomType)
            Me.columnservtype_Supply = New Global.System.Data.DataColumn("servtype_Supply", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservtype_Supply)
            Me.columnservtype_Transport = New Global.System.Data.DataColumn("servtype_Transport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservtype_Transport)
            Me.columnservtype_HeadCount = New Global.System.Data.DataColumn("servtype_HeadCount", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservtype_HeadCount)
            Me.columnservtype_StornoInsurance = New Global.System.Data.DataColumn("servtype_StornoInsurance", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservtype_StornoInsurance)
            Me.columnservtype_Invoiceable = New Global.System.Data.DataColumn("servtype_Invoiceable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservtype_Invoiceable)
        End Sub
        
        ''' <summary>
        ''' The new row holds DBNull in all eleven columns until values are set.
        ''' </summary>
        Public Function NewistServiceTypeRow() As istServiceTypeRow
            Return CType(Me.NewRow,istServiceTypeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istServiceTypeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istServiceTypeRow)
        End Function
        
        ''' <summary>
        ''' Typed handlers run after the base RowChanged handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istServiceTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent istServiceTypeRowChanged(Me, New istServiceTypeRowChangeEvent(CType(e.Row,istServiceTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istServiceTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent istServiceTypeRowChanging(Me, New istServiceTypeRowChangeEvent(CType(e.Row,istServiceTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istServiceTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istServiceTypeRowDeleted(Me, New istServiceTypeRowChangeEvent(CType(e.Row,istServiceTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istServiceTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istServiceTypeRowDeleting(Me, New istServiceTypeRowChangeEvent(CType(e.Row,istServiceTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes without leaving a Deleted state.
        ''' </summary>
        Public Sub RemoveistServiceTypeRow(ByVal row As istServiceTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istServiceTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableistServiceType As istServiceTypeDataTable
        
        ''' <summary>
        ''' Caches the typed table. The cast relies on this table's NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistServiceType = CType(Me.Table,istServiceTypeDataTable)
        End Sub
        
        Public Property servtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistServiceType.servtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceType.servtype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull flag throws StrongTypingException. Isservtype_SupplierNull is the guard.
        ''' </summary>
        Public Property servtype_Supplier() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistServiceType.servtype_SupplierColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceType.servtype_SupplierColumn) = value
            End Set
        End Property
        
        Public Property servtype_Accomodation() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistServiceType.servtype_AccomodationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceType.servtype_AccomodationColumn) = value
            End Set
        End Property
        
        Public Property servtype_RoomType() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistServiceType.servtype_RoomTypeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceType.servtype_RoomTypeColumn) = value
            End Set
        End Property
        
        Public Property servtype_Supply() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistServiceType.servtype_SupplyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceType.servtype_SupplyColumn) = value
            End Set
        End Property
        
        Public Property servtype_Transport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistServiceType.servtype_TransportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceType.servtype_TransportColumn) = value
            End Set
        End Property
        
        Public Property servtype_HeadCount() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistServiceType.servtype_HeadCountColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceType.servtype_HeadCountColumn) = value
            End Set
        End Property
        
        Public Property servtype_StornoInsurance() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistServiceType.servtype_StornoInsuranceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceType.servtype_StornoInsuranceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The invoiceable flag has the same DBNull rule as the other flags.
        ''' </summary>
        Public Property servtype_Invoiceable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistServiceType.servtype_InvoiceableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistServiceType.servtype_InvoiceableColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True for a new row until the id is set.
        ''' </summary>
        Public Function Isservtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistServiceType.servtype_UniIdColumn)
        End Function
        
        Public Sub Setservtype_UniIdNull()
            Me(Me.tableistServiceType.servtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservtype_SupplierNull() As Boolean
            Return Me.IsNull(Me.tableistServiceType.servtype_SupplierColumn)
        End Function
        
        Public Sub Setservtype_SupplierNull()
            Me(Me.tableistServiceType.servtype_SupplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservtype_AccomodationNull() As Boolean
            Return Me.IsNull(Me.tableistServiceType.servtype_AccomodationColumn)
        End Function
        
        Public Sub Setservtype_AccomodationNull()
            Me(Me.tableistServiceType.servtype_AccomodationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservtype_RoomTypeNull() As Boolean
            Return Me.IsNull(Me.tableistServiceType.servtype_RoomTypeColumn)
        End Function
        
        Public Sub Setservtype_RoomTypeNull()
            Me(Me.tableistServiceType.servtype_RoomTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservtype_SupplyNull() As Boolean
            Return Me.IsNull(Me.tableistServiceType.servtype_SupplyColumn)
        End Function
        
        Public Sub Setservtype_SupplyNull()
            Me(Me.tableistServiceType.servtype_SupplyColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservtype_TransportNull() As Boolean
            Return Me.IsNull(Me.tableistServiceType.servtype_TransportColumn)
        End Function
        
        Public Sub Setservtype_TransportNull()
            Me(Me.tableistServiceType.servtype_TransportColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservtype_HeadCountNull() As Boolean
            Return Me.IsNull(Me.tableistServiceType.servtype_HeadCountColumn)
        End Function
        
        Public Sub Setservtype_HeadCountNull()
            Me(Me.tableistServiceType.servtype_HeadCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservtype_StornoInsuranceNull() As Boolean
            Return Me.IsNull(Me.tableistServiceType.servtype_StornoInsuranceColumn)
        End Function
        
        Public Sub Setservtype_StornoInsuranceNull()
            Me(Me.tableistServiceType.servtype_StornoInsuranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isservtype_InvoiceableNull() As Boolean
            Return Me.IsNull(Me.tableistServiceType.servtype_InvoiceableColumn)
        End Function
        
        Public Sub Setservtype_InvoiceableNull()
            Me(Me.tableistServiceType.servtype_InvoiceableColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istServiceTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istServiceTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the typed row and the action from the base event.
        ''' </summary>
        Public Sub New(ByVal row As istServiceTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istServiceTypeRow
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
        ''' The typed handler signature used by the four istServiceType events.
        ''' </summary>
        Public Delegate Sub istServiceTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As istServiceTypeRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istSupplyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' supply_UniId shares its name stem with istProgramService's progserv_supply_UniId column.
        ''' No relation exists here.
        ''' </summary>
        Private columnsupply_UniId As Global.System.Data.DataColumn
        
        Private columnsupply_NameHun As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the table "istSupply" with its two columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istSupply")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings only. The column fields remain Nothing until InitVars.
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
        ''' Includes rows marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property supply_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_UniId
            End Get
        End Property
        
        Friend ReadOnly Property supply_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_NameHun
            End Get
        End Property
        
        ''' <summary>
        ''' An out-of-range index throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istSupplyRow
            Get
                Return CType(Me.Rows(index),istSupplyRow)
            End Get
        End Property
        
        Public Event istSupplyRowDeleting As istSupplyRowChangeEventHandler
        
        Public Event istSupplyRowDeleted As istSupplyRowChangeEventHandler
        
        Public Event istSupplyRowChanging As istSupplyRowChangeEventHandler
        
        Public Event istSupplyRowChanged As istSupplyRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add throws ArgumentException for a row that is not detached or belongs elsewhere.
        ''' </summary>
        Public Overloads Sub AddistSupplyRow(ByVal row As istSupplyRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Rebinds both column fields after the base clone.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istSupplyDataTable = CType(MyBase.Clone,istSupplyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istSupplyDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnsupply_UniId = MyBase.Columns("supply_UniId")
            Me.columnsupply_NameHun = MyBase.Columns("supply_NameHun")
        End Sub
        
        ''' <summary>
        ''' supply_UniId at position 0 and supply_NameHun at position 1. Both allow DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnsupply_UniId = New Global.System.Data.DataColumn("supply_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupply_UniId)
            Me.columnsupply_NameHun = New Global.System.Data.DataColumn("supply_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupply_NameHun)
        End Sub
        
        ''' <summary>
        ''' Both values are DBNull on the new detached row.
        ''' </summary>
        Public Function NewistSupplyRow() As istSupplyRow
            Return CType(Me.NewRow,istSupplyRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istSupplyRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istSupplyRow)
        End Function
        
        ''' <summary>
        ''' Typed handlers run after the base RowChanged handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istSupplyRowChangedEvent) Is Nothing) Then
                RaiseEvent istSupplyRowChanged(Me, New istSupplyRowChangeEvent(CType(e.Row,istSupplyRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istSupplyRowChangingEvent) Is Nothing) Then
                RaiseEvent istSupplyRowChanging(Me, New istSupplyRowChangeEvent(CType(e.Row,istSupplyRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istSupplyRowDeletedEvent) Is Nothing) Then
                RaiseEvent istSupplyRowDeleted(Me, New istSupplyRowChangeEvent(CType(e.Row,istSupplyRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istSupplyRowDeletingEvent) Is Nothing) Then
                RaiseEvent istSupplyRowDeleting(Me, New istSupplyRowChangeEvent(CType(e.Row,istSupplyRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes outright instead of marking the row Deleted.
        ''' </summary>
        Public Sub RemoveistSupplyRow(ByVal row As istSupplyRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istSupplyRow
        Inherits Global.System.Data.DataRow
        
        Private tableistSupply As istSupplyDataTable
        
        ''' <summary>
        ''' Caches the typed owning table set by the builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistSupply = CType(Me.Table,istSupplyDataTable)
        End Sub
        
        ''' <summary>
        ''' Reading a DBNull id throws StrongTypingException.
        ''' </summary>
        Public Property supply_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSupply.supply_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupply.supply_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The name column throws on DBNull rather than returning Nothing.
        ''' </summary>
        Public Property supply_NameHun() As String
            Get
                Try 
                    Return CType(Me(Me.tableistSupply.supply_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupply.supply_NameHunColumn) = value
            End Set
        End Property
        
        Public Function Issupply_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistSupply.supply_UniIdColumn)
        End Function
        
        Public Sub Setsupply_UniIdNull()
            Me(Me.tableistSupply.supply_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupply_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableistSupply.supply_NameHunColumn)
        End Function
        
        Public Sub Setsupply_NameHunNull()
            Me(Me.tableistSupply.supply_NameHunColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istSupplyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istSupplyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs the typed row with its action.
        ''' </summary>
        Public Sub New(ByVal row As istSupplyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istSupplyRow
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
        ''' The typed handler signature used by the four istSupply events.
        ''' </summary>
        Public Delegate Sub istSupplyRowChangeEventHandler(ByVal sender As Object, ByVal e As istSupplyRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportDirectionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' transdirection_UniId shares its stem with istProgramService's
        ''' progserv_transdirection_UniId column. Nothing links them here.
        ''' </summary>
        Private columntransdirection_UniId As Global.System.Data.DataColumn
        
        Private columntransdirection_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the table "istTransportDirection" with its two columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istTransportDirection")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings without columns or rows.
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
        ''' Includes rows marked Deleted.
        ''' </summary>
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
        
        ''' <summary>
        ''' An out-of-range index throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportDirectionRow
            Get
                Return CType(Me.Rows(index),istTransportDirectionRow)
            End Get
        End Property
        
        Public Event istTransportDirectionRowDeleting As istTransportDirectionRowChangeEventHandler
        
        Public Event istTransportDirectionRowDeleted As istTransportDirectionRowChangeEventHandler
        
        Public Event istTransportDirectionRowChanging As istTransportDirectionRowChangeEventHandler
        
        Public Event istTransportDirectionRowChanged As istTransportDirectionRowChangeEventHandler
        
        ''' <summary>
        ''' Requires a detached row of this table, or Rows.Add throws ArgumentException.
        ''' </summary>
        Public Overloads Sub AddistTransportDirectionRow(ByVal row As istTransportDirectionRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Rebinds both column fields of the copy.
        ''' </summary>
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
        ''' transdirection_UniId at position 0 and transdirection_Name at position 1, both nullable.
        ''' </summary>
        Private Sub InitClass()
            Me.columntransdirection_UniId = New Global.System.Data.DataColumn("transdirection_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransdirection_UniId)
            Me.columntransdirection_Name = New Global.System.Data.DataColumn("transdirection_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransdirection_Name)
        End Sub
        
        ''' <summary>
        ''' The new row is detached and all DBNull.
        ''' </summary>
        Public Function NewistTransportDirectionRow() As istTransportDirectionRow
            Return CType(Me.NewRow,istTransportDirectionRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTransportDirectionRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTransportDirectionRow)
        End Function
        
        ''' <summary>
        ''' Typed handlers follow the base RowChanged handlers.
        ''' </summary>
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
        
        ''' <summary>
        ''' Removes the row at once, leaving no Deleted state.
        ''' </summary>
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
        
        ''' <summary>
        ''' Caches the typed table set by the builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTransportDirection = CType(Me.Table,istTransportDirectionDataTable)
        End Sub
        
        ''' <summary>
        ''' Throws StrongTypingException when the id is DBNull.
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
        
        ''' <summary>
        ''' Stores the typed row and the action.
        ''' </summary>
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
        ''' <summary>
        ''' The typed handler signature used by the four istTransportDirection events.
        ''' </summary>
        Public Delegate Sub istTransportDirectionRowChangeEventHandler(ByVal sender As Object, ByVal e As istTransportDirectionRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istTransportGroupDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' transgroup_UniId shares its stem with istProgramService's progserv_transgroup_UniId
        ''' column. No relation ties them.
        ''' </summary>
        Private columntransgroup_UniId As Global.System.Data.DataColumn
        
        Private columntransgroup_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the table "istTransportGroup" with its two columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istTransportGroup")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings only, without columns.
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
        ''' Includes rows marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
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
        ''' An out-of-range index throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportGroupRow
            Get
                Return CType(Me.Rows(index),istTransportGroupRow)
            End Get
        End Property
        
        Public Event istTransportGroupRowDeleting As istTransportGroupRowChangeEventHandler
        
        Public Event istTransportGroupRowDeleted As istTransportGroupRowChangeEventHandler
        
        Public Event istTransportGroupRowChanging As istTransportGroupRowChangeEventHandler
        
        Public Event istTransportGroupRowChanged As istTransportGroupRowChangeEventHandler
        
        ''' <summary>
        ''' Requires a detached row of this table, or Rows.Add throws ArgumentException.
        ''' </summary>
        Public Overloads Sub AddistTransportGroupRow(ByVal row As istTransportGroupRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Rebinds both column fields after the base clone.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTransportGroupDataTable = CType(MyBase.Clone,istTransportGroupDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTransportGroupDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columntransgroup_UniId = MyBase.Columns("transgroup_UniId")
            Me.columntransgroup_Name = MyBase.Columns("transgroup_Name")
        End Sub
        
        ''' <summary>
        ''' transgroup_UniId at position 0 and transgroup_Name at position 1, with no key.
        ''' </summary>
        Private Sub InitClass()
            Me.columntransgroup_UniId = New Global.System.Data.DataColumn("transgroup_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransgroup_UniId)
            Me.columntransgroup_Name = New Global.System.Data.DataColumn("transgroup_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransgroup_Name)
        End Sub
        
        ''' <summary>
        ''' Detached, with both values DBNull.
        ''' </summary>
        Public Function NewistTransportGroupRow() As istTransportGroupRow
            Return CType(Me.NewRow,istTransportGroupRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTransportGroupRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTransportGroupRow)
        End Function
        
        ''' <summary>
        ''' Typed handlers run after the base handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istTransportGroupRowChangedEvent) Is Nothing) Then
                RaiseEvent istTransportGroupRowChanged(Me, New istTransportGroupRowChangeEvent(CType(e.Row,istTransportGroupRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istTransportGroupRowChangingEvent) Is Nothing) Then
                RaiseEvent istTransportGroupRowChanging(Me, New istTransportGroupRowChangeEvent(CType(e.Row,istTransportGroupRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istTransportGroupRowDeletedEvent) Is Nothing) Then
                RaiseEvent istTransportGroupRowDeleted(Me, New istTransportGroupRowChangeEvent(CType(e.Row,istTransportGroupRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istTransportGroupRowDeletingEvent) Is Nothing) Then
                RaiseEvent istTransportGroupRowDeleting(Me, New istTransportGroupRowChangeEvent(CType(e.Row,istTransportGroupRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes outright, with no Deleted state.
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
        
        Private tableistTransportGroup As istTransportGroupDataTable
        
        ''' <summary>
        ''' Caches the typed owning table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTransportGroup = CType(Me.Table,istTransportGroupDataTable)
        End Sub
        
        ''' <summary>
        ''' A DBNull id throws StrongTypingException.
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
        
        Public Function Istransgroup_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportGroup.transgroup_UniIdColumn)
        End Function
        
        Public Sub Settransgroup_UniIdNull()
            Me(Me.tableistTransportGroup.transgroup_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Istransgroup_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTransportGroup.transgroup_NameColumn)
        End Function
        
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
        
        Private eventRow As istTransportGroupRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the typed row and the action.
        ''' </summary>
        Public Sub New(ByVal row As istTransportGroupRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istTransportGroupRow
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
        ''' The typed handler signature used by the four istTransportGroup events.
        ''' </summary>
        Public Delegate Sub istTransportGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As istTransportGroupRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istUnitTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' unittype_UniId shares its stem with istServicePrice's servprice_supplyunittype_UniId and
        ''' servprice_priceunittype_UniId columns. No relation joins them.
        ''' </summary>
        Private columnunittype_UniId As Global.System.Data.DataColumn
        
        Private columnunittype_Name As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the table "istUnitType" with its two columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istUnitType")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Copies settings only, without columns or rows.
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
        ''' Includes rows marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Friend ReadOnly Property unittype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunittype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property unittype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunittype_Name
            End Get
        End Property
        
        ''' <summary>
        ''' An out-of-range index throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istUnitTypeRow
            Get
                Return CType(Me.Rows(index),istUnitTypeRow)
            End Get
        End Property
        
        Public Event istUnitTypeRowDeleting As istUnitTypeRowChangeEventHandler
        
        Public Event istUnitTypeRowDeleted As istUnitTypeRowChangeEventHandler
        
        Public Event istUnitTypeRowChanging As istUnitTypeRowChangeEventHandler
        
        Public Event istUnitTypeRowChanged As istUnitTypeRowChangeEventHandler
        
        ''' <summary>
        ''' Requires a detached row from NewistUnitTypeRow, or Rows.Add throws ArgumentException.
        ''' </summary>
        Public Overloads Sub AddistUnitTypeRow(ByVal row As istUnitTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Rebinds both column fields after the base clone.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istUnitTypeDataTable = CType(MyBase.Clone,istUnitTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istUnitTypeDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnunittype_UniId = MyBase.Columns("unittype_UniId")
            Me.columnunittype_Name = MyBase.Columns("unittype_Name")
        End Sub
        
        ''' <summary>
        ''' unittype_UniId at position 0 and unittype_Name at position 1, both nullable.
        ''' </summary>
        Private Sub InitClass()
            Me.columnunittype_UniId = New Global.System.Data.DataColumn("unittype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunittype_UniId)
            Me.columnunittype_Name = New Global.System.Data.DataColumn("unittype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunittype_Name)
        End Sub
        
        ''' <summary>
        ''' The new row is detached and all DBNull.
        ''' </summary>
        Public Function NewistUnitTypeRow() As istUnitTypeRow
            Return CType(Me.NewRow,istUnitTypeRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istUnitTypeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istUnitTypeRow)
        End Function
        
        ''' <summary>
        ''' Typed handlers run after the base RowChanged handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istUnitTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent istUnitTypeRowChanged(Me, New istUnitTypeRowChangeEvent(CType(e.Row,istUnitTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istUnitTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent istUnitTypeRowChanging(Me, New istUnitTypeRowChangeEvent(CType(e.Row,istUnitTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istUnitTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istUnitTypeRowDeleted(Me, New istUnitTypeRowChangeEvent(CType(e.Row,istUnitTypeRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istUnitTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istUnitTypeRowDeleting(Me, New istUnitTypeRowChangeEvent(CType(e.Row,istUnitTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row at once, leaving no Deleted state.
        ''' </summary>
        Public Sub RemoveistUnitTypeRow(ByVal row As istUnitTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istUnitTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableistUnitType As istUnitTypeDataTable
        
        ''' <summary>
        ''' Caches the typed owning table set by the builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUnitType = CType(Me.Table,istUnitTypeDataTable)
        End Sub
        
        ''' <summary>
        ''' Reading a DBNull id throws StrongTypingException. Isunittype_UniIdNull is the guard.
        ''' </summary>
        Public Property unittype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUnitType.unittype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUnitType.unittype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull name throws rather than returning Nothing.
        ''' </summary>
        Public Property unittype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUnitType.unittype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUnitType.unittype_NameColumn) = value
            End Set
        End Property
        
        Public Function Isunittype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistUnitType.unittype_UniIdColumn)
        End Function
        
        Public Sub Setunittype_UniIdNull()
            Me(Me.tableistUnitType.unittype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isunittype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistUnitType.unittype_NameColumn)
        End Function
        
        Public Sub Setunittype_NameNull()
            Me(Me.tableistUnitType.unittype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istUnitTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As istUnitTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs the typed row with its action for the typed handlers.
        ''' </summary>
        Public Sub New(ByVal row As istUnitTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istUnitTypeRow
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
        ''' The typed handler signature used by the four istUnitType events.
        ''' </summary>
        Public Delegate Sub istUnitTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As istUnitTypeRowChangeEvent)

End Class
