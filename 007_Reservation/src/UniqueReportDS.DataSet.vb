Partial Public Class UniqueReportDS
    ''' <summary>
    ''' Cached typed reference to the istUniqueReport table. InitClass assigns it at construction
    ''' and InitVars re-reads it by name, and the istUniqueReport property returns it as is. Once no
    ''' table of that name is left in Tables and InitVars has run, it holds Nothing instead of the
    ''' detached table.
    ''' </summary>
    Private tableistUniqueReport As istUniqueReportDataTable
    ''' <summary>
    ''' Cached istCenter table, kept in step with the Tables collection only through InitClass and
    ''' InitVars. Direct changes to Tables are picked up here only after one of those runs.
    ''' </summary>
    Private tableistCenter As istCenterDataTable
    ''' <summary>
    ''' Cached istUser table. It becomes Nothing after a removal of the table named istUser, because
    ''' SchemaChanged then calls InitVars.
    ''' </summary>
    Private tableistUser As istUserDataTable
    ''' <summary>
    ''' Cached istReservation table. It is assigned before the table is added in InitClass, so the
    ''' field and the collection entry refer to one object.
    ''' </summary>
    Private tableistReservation As istReservationDataTable
    ''' <summary>
    ''' Cached istReservationDetail table. It is the last of the five to be created and added, so it
    ''' sits at index 4 of Tables after construction.
    ''' </summary>
    Private tableistReservationDetail As istReservationDetailDataTable

    ''' <summary>
    ''' Builds the whole schema first and only then subscribes to collection changes, so the five
    ''' Tables.Add calls inside InitClass happen with no handler attached. The handler would ignore
    ''' those additions anyway, since it acts only on removals.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' The typed properties depend on this call: until InitClass has assigned the five fields,
        ' each property would return Nothing.
        Me.InitClass
        ' A single delegate instance is attached to both collections, so a removal from either
        ' Tables or Relations leads to the same refresh of the typed fields.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        ' Relations is watched as well. Removing any relation re-runs InitVars, which looks every
        ' table up again by name and calls its InitVars, so column fields are rebound while row
        ' data is left as it is.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Hidden from the property grid. Content visibility tells designer serialization to write the
    ''' table's contents rather than assign the reference, which fits a property that has no setter.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istUniqueReport() As istUniqueReportDataTable
        Get
            ' Returns the cached field rather than searching Tables, so the result is only as
            ' current as the last InitClass or InitVars call.
            Return Me.tableistUniqueReport
        End Get
    End Property

    ''' <summary>
    ''' Same designer attributes as istUniqueReport. The getter yields Nothing when InitVars last
    ''' ran with no table named istCenter in the collection.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCenter() As istCenterDataTable
        Get
            ' A cached reference with no lookup. If a different table object were put under the
            ' name istCenter without a removal or Clone, this would still return the old object.
            Return Me.tableistCenter
        End Get
    End Property

    ''' <summary>
    ''' Exposes the istUser table with the same attribute pair. The typed table gives column access
    ''' through its Friend accessors and row access through its default Item property.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istUser() As istUserDataTable
        Get
            Return Me.tableistUser
        End Get
    End Property

    ''' <summary>
    ''' Exposes the istReservation table. Like the others it is read-only: callers can change the
    ''' table's contents but cannot swap the table object through this property.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istReservation() As istReservationDataTable
        Get
            Return Me.tableistReservation
        End Get
    End Property

    ''' <summary>
    ''' Exposes the istReservationDetail table, whose InitVars binds 48 column fields, the most of
    ''' the four tables whose binding appears here.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istReservationDetail() As istReservationDetailDataTable
        Get
            Return Me.tableistReservationDetail
        End Get
    End Property

    ''' <summary>
    ''' Lets the base class produce the copy of the schema, then calls InitVars on the copy. That
    ''' makes the clone's typed properties return exactly the tables held in the clone's own Tables
    ''' collection, matched by name, instead of whatever its fields held before.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast assumes the base Clone returns an instance of this same class. If it returned a
        ' plain DataSet, CType would throw InvalidCastException here.
        Dim cln As UniqueReportDS = CType(MyBase.Clone,UniqueReportDS)
        ' Without this call the clone's fields would not be tied to the tables that the base Clone
        ' put into its collection, and the typed properties could disagree with Tables.
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Re-synchronises the five typed fields with the Tables collection by name; it is called from
    ''' Clone and from SchemaChanged on every removal. For each name the lookup returns Nothing when
    ''' absent, the CType of Nothing stays Nothing, and the nested InitVars is skipped. When the
    ''' table is present, its own InitVars rebinds its column fields. A table stored under one of
    ''' these names but not of the matching typed class makes CType throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        ' Example: after ds.Tables.Remove(ds.istUniqueReport), this lookup returns Nothing, the
        ' field is cleared, and the istUniqueReport property returns Nothing from then on.
        Me.tableistUniqueReport = CType(Me.Tables("istUniqueReport"),istUniqueReportDataTable)
        ' This guard keeps a removed table from causing a NullReferenceException. Only tables
        ' still present get their column fields refreshed.
        If (Not (Me.tableistUniqueReport) Is Nothing) Then
            Me.tableistUniqueReport.InitVars
        End If
        ' Same pattern for istCenter: a by-name lookup, then a column rebind through that table's
        ' own InitVars when it exists.
        Me.tableistCenter = CType(Me.Tables("istCenter"),istCenterDataTable)
        If (Not (Me.tableistCenter) Is Nothing) Then
            Me.tableistCenter.InitVars
        End If
        ' istUser is refreshed the same way. Its InitVars re-reads 26 column fields by name.
        Me.tableistUser = CType(Me.Tables("istUser"),istUserDataTable)
        If (Not (Me.tableistUser) Is Nothing) Then
            Me.tableistUser.InitVars
        End If
        ' istReservation is refreshed the same way. Its InitVars re-reads 55 column fields by
        ' name.
        Me.tableistReservation = CType(Me.Tables("istReservation"),istReservationDataTable)
        If (Not (Me.tableistReservation) Is Nothing) Then
            Me.tableistReservation.InitVars
        End If
        ' istReservationDetail is refreshed last. The order has no effect here, because no table's
        ' refresh depends on another.
        Me.tableistReservationDetail = CType(Me.Tables("istReservationDetail"),istReservationDetailDataTable)
        If (Not (Me.tableistReservationDetail) Is Nothing) Then
            Me.tableistReservationDetail.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets up the fixed schema: data-set level settings first, then one instance of each typed
    ''' table, each stored in its field before it is added. The order of the Add calls fixes their
    ''' indexes in Tables: istUniqueReport 0, istCenter 1, istUser 2, istReservation 3,
    ''' istReservationDetail 4. No DataRelation or cross-table constraint is created here.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the set is written or read as XML.
        Me.DataSetName = "UniqueReportDS"
        ' An empty prefix means XML produced from this set carries no namespace prefix on its
        ' elements.
        Me.Prefix = ""
        ' The XML namespace applied when the set is serialized. Data read from XML must use the
        ' same namespace to map onto these tables.
        Me.Namespace = "http://www.tempuri.org/UniqueReportDS.xsd"
        ' A fixed culture, so string comparison and sorting in Select, filters, expressions and
        ' constraints follow Hungarian rules whatever the machine's culture is. Tables inherit it
        ' unless their own Locale is set differently.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' Case-insensitive comparisons: in filters, Select and unique constraints, "ABC" and "abc"
        ' count as equal, so a unique string column would reject the second of them. The tables
        ' inherit this setting.
        Me.CaseSensitive = false
        ' With constraints enforced, a change that breaks a key or unique constraint raises
        ' ConstraintException at once instead of waiting for EnforceConstraints to be switched
        ' back on.
        Me.EnforceConstraints = true
        ' The parameterless constructor names the table "istUniqueReport". That name must stay
        ' identical to the string used in InitVars, or the field is cleared on the next refresh.
        Me.tableistUniqueReport = New istUniqueReportDataTable
        Me.Tables.Add(Me.tableistUniqueReport)
        ' A new istCenter table is created and registered. Its columns come from its own
        ' constructor.
        Me.tableistCenter = New istCenterDataTable
        Me.Tables.Add(Me.tableistCenter)
        Me.tableistUser = New istUserDataTable
        Me.Tables.Add(Me.tableistUser)
        Me.tableistReservation = New istReservationDataTable
        Me.Tables.Add(Me.tableistReservation)
        ' The detail table is created and registered last, so Tables.Count is 5 after
        ' construction.
        Me.tableistReservationDetail = New istReservationDetailDataTable
        Me.Tables.Add(Me.tableistReservationDetail)
    End Sub

    ''' <summary>
    ''' Only the Remove action triggers a refresh; Add and Refresh actions are ignored. Example:
    ''' Tables.Remove(ds.istCenter) raises CollectionChanged with Remove, InitVars runs, and
    ''' ds.istCenter returns Nothing. If a table named istCenter is added again later, the property
    ''' stays Nothing until another removal or a Clone calls InitVars.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    Partial Public Class istUniqueReportDataTable
        ''' <summary>
        ''' The column fields of istUniqueReport. Each is exposed only through a Friend accessor, so
        ''' code in other assemblies cannot reach these DataColumn objects this way. Each accessor
        ''' returns its field exactly as stored.
        ''' </summary>
        Private columnunirep_Name As Global.System.Data.DataColumn
        Private columnunirep_PostCode As Global.System.Data.DataColumn
        Private columnunirep_City As Global.System.Data.DataColumn
        Private columnunirep_Address As Global.System.Data.DataColumn
        Private columnunirep_Email As Global.System.Data.DataColumn
        Private columnunirep_Headcount As Global.System.Data.DataColumn
        Private columnunirep_Comment As Global.System.Data.DataColumn
        ''' <summary>
        ''' Shares its Date suffix with other columns, but nothing in this class fixes a data type
        ''' for it. Any type is decided where the column itself is created.
        ''' </summary>
        Private columnunirep_Date As Global.System.Data.DataColumn
        Private columnunirep_Printed As Global.System.Data.DataColumn
        Private columnunirep_PassName As Global.System.Data.DataColumn
        Private columnunirep_PassPostCode As Global.System.Data.DataColumn
        Private columnunirep_PassCity As Global.System.Data.DataColumn
        Private columnunirep_PassAddress As Global.System.Data.DataColumn
        Private columnunirep_PassEmail As Global.System.Data.DataColumn
        Private columnunirep_Fax As Global.System.Data.DataColumn
        Private columnunirep_PassFax As Global.System.Data.DataColumn
        Private columnunirep_Telephone As Global.System.Data.DataColumn
        Private columnunirep_PassTelephone As Global.System.Data.DataColumn
        Private columnunirep_ChildCount As Global.System.Data.DataColumn
        Private columnunirep_Infantcount As Global.System.Data.DataColumn
        Private columnunirep_Services As Global.System.Data.DataColumn
        Private columnunirep_ReservationNumber As Global.System.Data.DataColumn
        ''' <summary>
        ''' The only field in this table, besides res_Number, that lacks the unirep_ prefix. Its
        ''' accessor is UgyeletitelColumn.
        ''' </summary>
        Private columnUgyeletitel As Global.System.Data.DataColumn
        Private columnunirep_ClientAgent_TechId As Global.System.Data.DataColumn
        ''' <summary>
        ''' Has the same column name as res_Number in istReservation. The data set's InitClass adds
        ''' no DataRelation, so nothing here links the two columns.
        ''' </summary>
        Private columnres_Number As Global.System.Data.DataColumn
        Private columnunirep_UniId As Global.System.Data.DataColumn
        Private columnunirep_SysActive As Global.System.Data.DataColumn
        Private columnunirep_unireptype_UniId As Global.System.Data.DataColumn
        Private columnunirep_resstat_UniId As Global.System.Data.DataColumn
        Private columnunirep_user_TechId As Global.System.Data.DataColumn
        Private columnunirep_office_TechId As Global.System.Data.DataColumn
        ''' <summary>
        ''' Its name echoes res_TechId in istReservation, but no relation between the tables is
        ''' built in the data set's InitClass, so any matching is left to the code using them.
        ''' </summary>
        Private columnunirep_res_TechId As Global.System.Data.DataColumn
        Private columnunirep_country_UniId As Global.System.Data.DataColumn
        Private columnunirep_PassCountry_UniId As Global.System.Data.DataColumn
        Private columnunirep_language_UniId As Global.System.Data.DataColumn
        Private columnunirep_pass_UniId As Global.System.Data.DataColumn
        Private columnunirep_client_UniId As Global.System.Data.DataColumn
        Private columnunirep_Number As Global.System.Data.DataColumn
        Private columnunirep_ProgramName As Global.System.Data.DataColumn
        Private columnunirep_TripFrom As Global.System.Data.DataColumn
        Private columnunirep_TripTo As Global.System.Data.DataColumn
        Private columnunirep_PositionNumber As Global.System.Data.DataColumn
        ''' <summary>
        ''' Fixes the table name that the data set's InitVars looks up. Renaming it here alone would
        ''' leave the istUniqueReport property Nothing after any Clone or removal.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istUniqueReport")
            Me.InitClass
        End Sub
        ''' <summary>
        ''' Takes over table-level settings from another table, but not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when the source overrides its data
        ''' set's value, so a table that merely inherited them keeps inheriting from the set it
        ''' joins. The source must belong to a DataSet: table.DataSet is dereferenced in each
        ''' comparison, and a standalone table causes NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString, so two separate CultureInfo
            ' objects with the same name count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied unconditionally, unlike the
            ' three inherited settings above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        ''' <summary>
        ''' Hidden from the property grid. It mirrors Rows.Count, so it is 0 for an empty table and
        ''' rises by one with each successful Add.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Friend accessors are visible within this assembly only. Each returns the stored
        ''' DataColumn, which lets callers index rows by column object instead of by name string.
        ''' </summary>
        Friend ReadOnly Property unirep_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_Name
            End Get
        End Property
        Friend ReadOnly Property unirep_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_PostCode
            End Get
        End Property
        Friend ReadOnly Property unirep_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_City
            End Get
        End Property
        Friend ReadOnly Property unirep_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_Address
            End Get
        End Property
        Friend ReadOnly Property unirep_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_Email
            End Get
        End Property
        Friend ReadOnly Property unirep_HeadcountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_Headcount
            End Get
        End Property
        Friend ReadOnly Property unirep_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_Comment
            End Get
        End Property
        Friend ReadOnly Property unirep_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_Date
            End Get
        End Property
        Friend ReadOnly Property unirep_PrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_Printed
            End Get
        End Property
        Friend ReadOnly Property unirep_PassNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_PassName
            End Get
        End Property
        Friend ReadOnly Property unirep_PassPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_PassPostCode
            End Get
        End Property
        Friend ReadOnly Property unirep_PassCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_PassCity
            End Get
        End Property
        Friend ReadOnly Property unirep_PassAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_PassAddress
            End Get
        End Property
        Friend ReadOnly Property unirep_PassEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_PassEmail
            End Get
        End Property
        Friend ReadOnly Property unirep_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_Fax
            End Get
        End Property
        Friend ReadOnly Property unirep_PassFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_PassFax
            End Get
        End Property
        Friend ReadOnly Property unirep_TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_Telephone
            End Get
        End Property
        Friend ReadOnly Property unirep_PassTelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_PassTelephone
            End Get
        End Property
        Friend ReadOnly Property unirep_ChildCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_ChildCount
            End Get
        End Property
        Friend ReadOnly Property unirep_InfantcountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_Infantcount
            End Get
        End Property
        Friend ReadOnly Property unirep_ServicesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_Services
            End Get
        End Property
        Friend ReadOnly Property unirep_ReservationNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_ReservationNumber
            End Get
        End Property
        ''' <summary>
        ''' Accessor for the only column of this table not named with a lowercase prefix. The name
        ''' is used as it stands.
        ''' </summary>
        Friend ReadOnly Property UgyeletitelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUgyeletitel
            End Get
        End Property
        Friend ReadOnly Property unirep_ClientAgent_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_ClientAgent_TechId
            End Get
        End Property
        ''' <summary>
        ''' Returns the res_Number field. Its column name matches the one istReservation binds, but
        ''' the two columns belong to different tables.
        ''' </summary>
        Friend ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property
        Friend ReadOnly Property unirep_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_UniId
            End Get
        End Property
        Friend ReadOnly Property unirep_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_SysActive
            End Get
        End Property
        Friend ReadOnly Property unirep_unireptype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_unireptype_UniId
            End Get
        End Property
        Friend ReadOnly Property unirep_resstat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_resstat_UniId
            End Get
        End Property
        Friend ReadOnly Property unirep_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_user_TechId
            End Get
        End Property
        Friend ReadOnly Property unirep_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_office_TechId
            End Get
        End Property
        Friend ReadOnly Property unirep_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_res_TechId
            End Get
        End Property
        Friend ReadOnly Property unirep_country_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_country_UniId
            End Get
        End Property
        Friend ReadOnly Property unirep_PassCountry_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_PassCountry_UniId
            End Get
        End Property
        Friend ReadOnly Property unirep_language_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_language_UniId
            End Get
        End Property
        Friend ReadOnly Property unirep_pass_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_pass_UniId
            End Get
        End Property
        Friend ReadOnly Property unirep_client_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_client_UniId
            End Get
        End Property
        Friend ReadOnly Property unirep_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_Number
            End Get
        End Property
        Friend ReadOnly Property unirep_ProgramNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_ProgramName
            End Get
        End Property
        Friend ReadOnly Property unirep_TripFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_TripFrom
            End Get
        End Property
        Friend ReadOnly Property unirep_TripToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_TripTo
            End Get
        End Property
        Friend ReadOnly Property unirep_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunirep_PositionNumber
            End Get
        End Property
        ''' <summary>
        ''' The default property, so table(i) returns a typed row. Rows(index) throws
        ''' IndexOutOfRangeException for an index below 0 or at least Count, and CType throws
        ''' InvalidCastException if the row there is not an istUniqueReportRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istUniqueReportRow
            Get
                Return CType(Me.Rows(index),istUniqueReportRow)
            End Get
        End Property
        ''' <summary>
        ''' Events typed to this table's row. Handlers receive an istUniqueReportRowChangeEvent
        ''' carrying the row and the action.
        ''' </summary>
        Public Event istUniqueReportRowDeleting As istUniqueReportRowChangeEventHandler
        Public Event istUniqueReportRowDeleted As istUniqueReportRowChangeEventHandler
        Public Event istUniqueReportRowChanging As istUniqueReportRowChangeEventHandler
        Public Event istUniqueReportRowChanged As istUniqueReportRowChangeEventHandler
        ''' <summary>
        ''' Adds a typed row. Rows.Add raises ArgumentException if the row belongs to another table
        ''' or is already in one. With EnforceConstraints on, a duplicate key raises
        ''' ConstraintException and the row is not added.
        ''' </summary>
        Public Overloads Sub AddistUniqueReportRow(ByVal row As istUniqueReportRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class istUniqueReportRow
    End Class

    ''' <summary>
    ''' Handler signature for the four row events of istUniqueReport: the sender plus typed event
    ''' arguments.
    ''' </summary>
    Public Delegate Sub istUniqueReportRowChangeEventHandler(ByVal sender As Object, ByVal e As istUniqueReportRowChangeEvent)

    Partial Public Class istCenterDataTable
    End Class

    Partial Public Class istCenterRow
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istCenterRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the row passed to the constructor by reference, so reading Row later shows that
        ''' row's current values, not a snapshot.
        ''' </summary>
        Private eventRow As istCenterRow
        
        ''' <summary>
        ''' The DataRowAction that caused the event, for example Add, Change or Delete. It is fixed
        ''' at construction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments without checks, so a Nothing row is accepted and is simply
        ''' returned by Row.
        ''' </summary>
        Public Sub New(ByVal row As istCenterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Read-only. Together with the absent setter on Action, this makes each event argument
        ''' immutable after construction.
        ''' </summary>
        Public ReadOnly Property Row() As istCenterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored action unchanged. Handlers can branch on it to tell a deletion from
        ''' an edit.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        ''' <summary>
        ''' Handler signature for the istCenter row events. The typed argument saves handlers a cast
        ''' from a plain DataRow.
        ''' </summary>
        Public Delegate Sub istCenterRowChangeEventHandler(ByVal sender As Object, ByVal e As istCenterRowChangeEvent)

    Partial Public Class istUserDataTable
        ''' <summary>
        ''' The column fields of istUser. This table's InitVars fills them by column name, and any
        ''' name not found leaves its field Nothing.
        ''' </summary>
        Private columnuser_UniId As Global.System.Data.DataColumn
        Private columnuser_TechId As Global.System.Data.DataColumn
        Private columnuser_SysActive As Global.System.Data.DataColumn
        Private columnuser_office_TechId As Global.System.Data.DataColumn
        Private columnuser_changeoffice_TechId As Global.System.Data.DataColumn
        Private columnuser_ChangeDateTo As Global.System.Data.DataColumn
        Private columnuser_ChangeDateFrom As Global.System.Data.DataColumn
        Private columnuser_Login As Global.System.Data.DataColumn
        ''' <summary>
        ''' Like every other field here, it is bound by name in InitVars and handed out only through
        ''' a Friend accessor.
        ''' </summary>
        Private columnuser_Password As Global.System.Data.DataColumn
        Private columnuser_Name As Global.System.Data.DataColumn
        Private columnuser_Nick As Global.System.Data.DataColumn
        Private columnuser_Active As Global.System.Data.DataColumn
        Private columnuser_Code As Global.System.Data.DataColumn
        Private columnuser_Activity As Global.System.Data.DataColumn
        Private columnuser_DateOfBirth As Global.System.Data.DataColumn
        Private columnuser_BirthPlace As Global.System.Data.DataColumn
        Private columnuser_MotherName As Global.System.Data.DataColumn
        Private columnuser_MaidenName As Global.System.Data.DataColumn
        Private columnuser_IDCardNumber As Global.System.Data.DataColumn
        Private columnuser_TAJNumber As Global.System.Data.DataColumn
        Private columnuser_TaxNumber As Global.System.Data.DataColumn
        Private columnuser_PensionOrg As Global.System.Data.DataColumn
        Private columnuser_PensionNumber As Global.System.Data.DataColumn
        Private columnuser_DateOfJoin As Global.System.Data.DataColumn
        Private columnuser_DateOfLeave As Global.System.Data.DataColumn
        Private columnuser_Holidays As Global.System.Data.DataColumn
        ''' <summary>
        ''' Names the table "istUser", the exact string the data set's InitVars uses to find it
        ''' again.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istUser")
            Me.InitClass
        End Sub
        ''' <summary>
        ''' The same copy rules as the other tables: only overridden CaseSensitive, Locale and
        ''' Namespace are taken, and the source table must be attached to a DataSet.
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
        ''' Row count of istUser, taken straight from Rows.Count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Returns the field set by InitVars. It is Nothing if InitVars found no column named
        ''' user_UniId.
        ''' </summary>
        Friend ReadOnly Property user_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_UniId
            End Get
        End Property
        Friend ReadOnly Property user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TechId
            End Get
        End Property
        Friend ReadOnly Property user_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_SysActive
            End Get
        End Property
        Friend ReadOnly Property user_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_office_TechId
            End Get
        End Property
        Friend ReadOnly Property user_changeoffice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_changeoffice_TechId
            End Get
        End Property
        Friend ReadOnly Property user_ChangeDateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ChangeDateTo
            End Get
        End Property
        Friend ReadOnly Property user_ChangeDateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_ChangeDateFrom
            End Get
        End Property
        Friend ReadOnly Property user_LoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Login
            End Get
        End Property
        Friend ReadOnly Property user_PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Password
            End Get
        End Property
        Friend ReadOnly Property user_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Name
            End Get
        End Property
        Friend ReadOnly Property user_NickColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Nick
            End Get
        End Property
        Friend ReadOnly Property user_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Active
            End Get
        End Property
        Friend ReadOnly Property user_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Code
            End Get
        End Property
        Friend ReadOnly Property user_ActivityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Activity
            End Get
        End Property
        Friend ReadOnly Property user_DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfBirth
            End Get
        End Property
        Friend ReadOnly Property user_BirthPlaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_BirthPlace
            End Get
        End Property
        Friend ReadOnly Property user_MotherNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_MotherName
            End Get
        End Property
        Friend ReadOnly Property user_MaidenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_MaidenName
            End Get
        End Property
        Friend ReadOnly Property user_IDCardNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_IDCardNumber
            End Get
        End Property
        Friend ReadOnly Property user_TAJNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TAJNumber
            End Get
        End Property
        Friend ReadOnly Property user_TaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TaxNumber
            End Get
        End Property
        Friend ReadOnly Property user_PensionOrgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_PensionOrg
            End Get
        End Property
        Friend ReadOnly Property user_PensionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_PensionNumber
            End Get
        End Property
        Friend ReadOnly Property user_DateOfJoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfJoin
            End Get
        End Property
        Friend ReadOnly Property user_DateOfLeaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_DateOfLeave
            End Get
        End Property
        Friend ReadOnly Property user_HolidaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Holidays
            End Get
        End Property
        ''' <summary>
        ''' Typed indexer over Rows. It throws for an index out of range and on a row of another
        ''' class.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istUserRow
            Get
                Return CType(Me.Rows(index),istUserRow)
            End Get
        End Property
        ''' <summary>
        ''' Row events for istUser. Subscribers get the typed row through istUserRowChangeEvent.Row.
        ''' </summary>
        Public Event istUserRowDeleting As istUserRowChangeEventHandler
        Public Event istUserRowDeleted As istUserRowChangeEventHandler
        Public Event istUserRowChanging As istUserRowChangeEventHandler
        Public Event istUserRowChanged As istUserRowChangeEventHandler
        ''' <summary>
        ''' Inserts the row at the end of Rows. The row must come from this table and not already be
        ''' in one, or ArgumentException is raised.
        ''' </summary>
        Public Overloads Sub AddistUserRow(ByVal row As istUserRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Implements IEnumerable by handing out the Rows enumerator, so For Each over the table
        ''' visits each DataRow in index order. Items come back as Object, and a typed loop variable
        ''' casts each one.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' The base DataTable.Clone builds the copy through CreateInstance and copies the schema
        ''' without rows. InitVars then rebinds the clone's column fields by name, so its accessors
        ''' return the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast relies on CreateInstance returning istUserDataTable. If that override
            ' returned another type, this line would throw InvalidCastException.
            Dim cln As istUserDataTable = CType(MyBase.Clone,istUserDataTable)
            cln.InitVars
            Return cln
        End Function
        ''' <summary>
        ''' DataTable.Clone obtains its new table from this method, so returning the typed class is
        ''' what makes the copy an istUserDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istUserDataTable
        End Function
        ''' <summary>
        ''' Looks up each column by name. A missing name sets that field to Nothing without raising
        ''' an error, so a missing column only shows up where its accessor's result is used. It is
        ''' called from this table's Clone and from the data set's InitVars.
        ''' </summary>
        Friend Sub InitVars()
            ' Each string must match a column name defined for the table exactly as spelled. A
            ' mismatch leaves the field Nothing.
            Me.columnuser_UniId = MyBase.Columns("user_UniId")
            Me.columnuser_TechId = MyBase.Columns("user_TechId")
            Me.columnuser_SysActive = MyBase.Columns("user_SysActive")
            Me.columnuser_office_TechId = MyBase.Columns("user_office_TechId")
            Me.columnuser_changeoffice_TechId = MyBase.Columns("user_changeoffice_TechId")
            Me.columnuser_ChangeDateTo = MyBase.Columns("user_ChangeDateTo")
            Me.columnuser_ChangeDateFrom = MyBase.Columns("user_ChangeDateFrom")
            Me.columnuser_Login = MyBase.Columns("user_Login")
            Me.columnuser_Password = MyBase.Columns("user_Password")
            Me.columnuser_Name = MyBase.Columns("user_Name")
            Me.columnuser_Nick = MyBase.Columns("user_Nick")
            Me.columnuser_Active = MyBase.Columns("user_Active")
            Me.columnuser_Code = MyBase.Columns("user_Code")
            Me.columnuser_Activity = MyBase.Columns("user_Activity")
            Me.columnuser_DateOfBirth = MyBase.Columns("user_DateOfBirth")
            Me.columnuser_BirthPlace = MyBase.Columns("user_BirthPlace")
            Me.columnuser_MotherName = MyBase.Columns("user_MotherName")
            Me.columnuser_MaidenName = MyBase.Columns("user_MaidenName")
            Me.columnuser_IDCardNumber = MyBase.Columns("user_IDCardNumber")
            Me.columnuser_TAJNumber = MyBase.Columns("user_TAJNumber")
            Me.columnuser_TaxNumber = MyBase.Columns("user_TaxNumber")
            Me.columnuser_PensionOrg = MyBase.Columns("user_PensionOrg")
            Me.columnuser_PensionNumber = MyBase.Columns("user_PensionNumber")
            Me.columnuser_DateOfJoin = MyBase.Columns("user_DateOfJoin")
            Me.columnuser_DateOfLeave = MyBase.Columns("user_DateOfLeave")
            ' The last of 26 bindings. The number and order of lookups have no effect beyond
            ' setting each field.
            Me.columnuser_Holidays = MyBase.Columns("user_Holidays")
        End Sub
    End Class

    Partial Public Class istUserRow
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istUserRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Reference to the istUser row involved in the event. It is not copied, so it reflects
        ''' later edits.
        ''' </summary>
        Private eventRow As istUserRow
        
        ''' <summary>
        ''' The action recorded for the row. It is set once in the constructor.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action as given, with no validation of either.
        ''' </summary>
        Public Sub New(ByVal row As istUserRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Exposes the stored row unchanged.
        ''' </summary>
        Public ReadOnly Property Row() As istUserRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the stored action unchanged.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        ''' <summary>
        ''' Handler signature for the istUser row events declared on its table class.
        ''' </summary>
        Public Delegate Sub istUserRowChangeEventHandler(ByVal sender As Object, ByVal e As istUserRowChangeEvent)

    Partial Public Class istReservationDataTable
        ''' <summary>
        ''' The column fields of istReservation, filled by name in InitVars. Several names end in
        ''' _TechId or _UniId, but no DataRelation is built in the data set's InitClass to tie them
        ''' to other tables.
        ''' </summary>
        Private columnres_UniId As Global.System.Data.DataColumn
        Private columnres_TechId As Global.System.Data.DataColumn
        Private columnres_SysActive As Global.System.Data.DataColumn
        Private columnres_client_TechId_TourOperator As Global.System.Data.DataColumn
        Private columnres_client_TechId_Sales As Global.System.Data.DataColumn
        Private columnres_user_TechId As Global.System.Data.DataColumn
        Private columnres_office_TechId As Global.System.Data.DataColumn
        Private columnres_curr_UniId As Global.System.Data.DataColumn
        Private columnres_client_TechId As Global.System.Data.DataColumn
        Private columnres_resstat_UniId As Global.System.Data.DataColumn
        Private columnres_restype_UniId As Global.System.Data.DataColumn
        Private columnres_program_UniId As Global.System.Data.DataColumn
        Private columnres_catalog_UniId As Global.System.Data.DataColumn
        Private columnres_transtype_UniId As Global.System.Data.DataColumn
        ''' <summary>
        ''' Shares its name with a column in istUniqueReport. Each table holds its own separate
        ''' DataColumn object.
        ''' </summary>
        Private columnres_Number As Global.System.Data.DataColumn
        Private columnres_NumberSales As Global.System.Data.DataColumn
        Private columnres_PositionNumber As Global.System.Data.DataColumn
        Private columnres_DateFrom As Global.System.Data.DataColumn
        Private columnres_DateTo As Global.System.Data.DataColumn
        Private columnres_BookingDate As Global.System.Data.DataColumn
        Private columnres_ConditionalDate As Global.System.Data.DataColumn
        Private columnres_DeadlineDate As Global.System.Data.DataColumn
        Private columnres_Adult As Global.System.Data.DataColumn
        Private columnres_Child As Global.System.Data.DataColumn
        Private columnres_Infant As Global.System.Data.DataColumn
        Private columnres_Comment As Global.System.Data.DataColumn
        ''' <summary>
        ''' Res_Price, res_Margin, res_Brokerage and res_Discount are stored as separate columns,
        ''' and no code in this class computes one from another.
        ''' </summary>
        Private columnres_Price As Global.System.Data.DataColumn
        Private columnres_Margin As Global.System.Data.DataColumn
        Private columnres_Brokerage As Global.System.Data.DataColumn
        Private columnres_Discount As Global.System.Data.DataColumn
        Private columnres_ContractPrinted As Global.System.Data.DataColumn
        Private columnres_VoucherPrinted As Global.System.Data.DataColumn
        Private columnres_OrderFormPrinted As Global.System.Data.DataColumn
        Private columnres_TravCondPrinted As Global.System.Data.DataColumn
        Private columnres_TravelTicketPrinted As Global.System.Data.DataColumn
        Private columnres_ClientName As Global.System.Data.DataColumn
        Private columnres_ClientPostCode As Global.System.Data.DataColumn
        Private columnres_ClientCity As Global.System.Data.DataColumn
        Private columnres_ClientAddress As Global.System.Data.DataColumn
        Private columnres_ClientCountry_UniId As Global.System.Data.DataColumn
        Private columnres_ClientPhone As Global.System.Data.DataColumn
        Private columnres_ClientMobile As Global.System.Data.DataColumn
        Private columnres_ClientFax As Global.System.Data.DataColumn
        Private columnres_ClientMail As Global.System.Data.DataColumn
        Private columnres_Program As Global.System.Data.DataColumn
        Private columnres_ConfirmationPrinted As Global.System.Data.DataColumn
        Private columnres_SubNumber As Global.System.Data.DataColumn
        Private columnres_admin_TechId As Global.System.Data.DataColumn
        Private columnres_orgstatus_UniId As Global.System.Data.DataColumn
        Private columnres_Several As Global.System.Data.DataColumn
        Private columnres_Accomodation As Global.System.Data.DataColumn
        Private columnres_ResellerAgent As Global.System.Data.DataColumn
        Private columnres_ResellerConsignee As Global.System.Data.DataColumn
        Private columnres_media_UniId As Global.System.Data.DataColumn
        Private columnres_StornoInsurance As Global.System.Data.DataColumn
        ''' <summary>
        ''' Names the table "istReservation". That name must stay equal to the lookup string in the
        ''' data set's InitVars.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istReservation")
            Me.InitClass
        End Sub
        ''' <summary>
        ''' Copy constructor with the same rules as the other tables. Columns and rows of the source
        ''' are not taken over.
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
        ''' The number of reservation rows, read live from Rows.Count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Returns the bound res_UniId column, or Nothing when InitVars found no such column.
        ''' </summary>
        Friend ReadOnly Property res_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_UniId
            End Get
        End Property
        Friend ReadOnly Property res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TechId
            End Get
        End Property
        Friend ReadOnly Property res_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SysActive
            End Get
        End Property
        Friend ReadOnly Property res_client_TechId_TourOperatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_TourOperator
            End Get
        End Property
        Friend ReadOnly Property res_client_TechId_SalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId_Sales
            End Get
        End Property
        Friend ReadOnly Property res_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_user_TechId
            End Get
        End Property
        Friend ReadOnly Property res_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_office_TechId
            End Get
        End Property
        Friend ReadOnly Property res_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_curr_UniId
            End Get
        End Property
        Friend ReadOnly Property res_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_client_TechId
            End Get
        End Property
        Friend ReadOnly Property res_resstat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_resstat_UniId
            End Get
        End Property
        Friend ReadOnly Property res_restype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_restype_UniId
            End Get
        End Property
        Friend ReadOnly Property res_program_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_program_UniId
            End Get
        End Property
        Friend ReadOnly Property res_catalog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_catalog_UniId
            End Get
        End Property
        Friend ReadOnly Property res_transtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_transtype_UniId
            End Get
        End Property
        ''' <summary>
        ''' Accessor for res_Number. Callers can use it to read that value from a reservation row by
        ''' column object.
        ''' </summary>
        Friend ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property
        Friend ReadOnly Property res_NumberSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_NumberSales
            End Get
        End Property
        Friend ReadOnly Property res_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_PositionNumber
            End Get
        End Property
        Friend ReadOnly Property res_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property
        Friend ReadOnly Property res_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property
        Friend ReadOnly Property res_BookingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_BookingDate
            End Get
        End Property
        Friend ReadOnly Property res_ConditionalDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ConditionalDate
            End Get
        End Property
        Friend ReadOnly Property res_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DeadlineDate
            End Get
        End Property
        Friend ReadOnly Property res_AdultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Adult
            End Get
        End Property
        Friend ReadOnly Property res_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Child
            End Get
        End Property
        Friend ReadOnly Property res_InfantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Infant
            End Get
        End Property
        Friend ReadOnly Property res_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Comment
            End Get
        End Property
        Friend ReadOnly Property res_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Price
            End Get
        End Property
        Friend ReadOnly Property res_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Margin
            End Get
        End Property
        Friend ReadOnly Property res_BrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Brokerage
            End Get
        End Property
        Friend ReadOnly Property res_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Discount
            End Get
        End Property
        Friend ReadOnly Property res_ContractPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ContractPrinted
            End Get
        End Property
        Friend ReadOnly Property res_VoucherPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_VoucherPrinted
            End Get
        End Property
        Friend ReadOnly Property res_OrderFormPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_OrderFormPrinted
            End Get
        End Property
        Friend ReadOnly Property res_TravCondPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TravCondPrinted
            End Get
        End Property
        Friend ReadOnly Property res_TravelTicketPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TravelTicketPrinted
            End Get
        End Property
        Friend ReadOnly Property res_ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientName
            End Get
        End Property
        Friend ReadOnly Property res_ClientPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientPostCode
            End Get
        End Property
        Friend ReadOnly Property res_ClientCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientCity
            End Get
        End Property
        Friend ReadOnly Property res_ClientAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientAddress
            End Get
        End Property
        Friend ReadOnly Property res_ClientCountry_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientCountry_UniId
            End Get
        End Property
        Friend ReadOnly Property res_ClientPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientPhone
            End Get
        End Property
        Friend ReadOnly Property res_ClientMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientMobile
            End Get
        End Property
        Friend ReadOnly Property res_ClientFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientFax
            End Get
        End Property
        Friend ReadOnly Property res_ClientMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ClientMail
            End Get
        End Property
        Friend ReadOnly Property res_ProgramColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Program
            End Get
        End Property
        Friend ReadOnly Property res_ConfirmationPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ConfirmationPrinted
            End Get
        End Property
        Friend ReadOnly Property res_SubNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_SubNumber
            End Get
        End Property
        Friend ReadOnly Property res_admin_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_admin_TechId
            End Get
        End Property
        Friend ReadOnly Property res_orgstatus_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_orgstatus_UniId
            End Get
        End Property
        Friend ReadOnly Property res_SeveralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Several
            End Get
        End Property
        Friend ReadOnly Property res_AccomodationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Accomodation
            End Get
        End Property
        Friend ReadOnly Property res_ResellerAgentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ResellerAgent
            End Get
        End Property
        Friend ReadOnly Property res_ResellerConsigneeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_ResellerConsignee
            End Get
        End Property
        Friend ReadOnly Property res_media_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_media_UniId
            End Get
        End Property
        Friend ReadOnly Property res_StornoInsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_StornoInsurance
            End Get
        End Property
        ''' <summary>
        ''' Typed default indexer. An out-of-range index throws IndexOutOfRangeException, and a row
        ''' of another class throws InvalidCastException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istReservationRow
            Get
                Return CType(Me.Rows(index),istReservationRow)
            End Get
        End Property
        ''' <summary>
        ''' Row events for istReservation, each delivering an istReservationRowChangeEvent.
        ''' </summary>
        Public Event istReservationRowDeleting As istReservationRowChangeEventHandler
        Public Event istReservationRowDeleted As istReservationRowChangeEventHandler
        Public Event istReservationRowChanging As istReservationRowChangeEventHandler
        Public Event istReservationRowChanged As istReservationRowChangeEventHandler
        ''' <summary>
        ''' Adds a reservation row. It fails with ArgumentException for a row from another table,
        ''' and with ConstraintException on a key violation while constraints are enforced.
        ''' </summary>
        Public Overloads Sub AddistReservationRow(ByVal row As istReservationRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Makes the table itself enumerable by returning the Rows enumerator, which yields rows in
        ''' index order.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' Copies the schema through the base Clone, then binds the clone's 55 column fields to the
        ''' clone's own columns by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istReservationDataTable = CType(MyBase.Clone,istReservationDataTable)
            cln.InitVars
            Return cln
        End Function
        ''' <summary>
        ''' Supplies the typed instance that DataTable.Clone fills, so the cast in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istReservationDataTable
        End Function
        ''' <summary>
        ''' Binds all 55 reservation column fields by name. Any name absent from Columns yields
        ''' Nothing for that field only; the rest are still bound.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnres_UniId = MyBase.Columns("res_UniId")
            Me.columnres_TechId = MyBase.Columns("res_TechId")
            Me.columnres_SysActive = MyBase.Columns("res_SysActive")
            Me.columnres_client_TechId_TourOperator = MyBase.Columns("res_client_TechId_TourOperator")
            Me.columnres_client_TechId_Sales = MyBase.Columns("res_client_TechId_Sales")
            Me.columnres_user_TechId = MyBase.Columns("res_user_TechId")
            Me.columnres_office_TechId = MyBase.Columns("res_office_TechId")
            Me.columnres_curr_UniId = MyBase.Columns("res_curr_UniId")
            Me.columnres_client_TechId = MyBase.Columns("res_client_TechId")
            Me.columnres_resstat_UniId = MyBase.Columns("res_resstat_UniId")
            Me.columnres_restype_UniId = MyBase.Columns("res_restype_UniId")
            Me.columnres_program_UniId = MyBase.Columns("res_program_UniId")
            Me.columnres_catalog_UniId = MyBase.Columns("res_catalog_UniId")
            Me.columnres_transtype_UniId = MyBase.Columns("res_transtype_UniId")
            Me.columnres_Number = MyBase.Columns("res_Number")
            Me.columnres_NumberSales = MyBase.Columns("res_NumberSales")
            Me.columnres_PositionNumber = MyBase.Columns("res_PositionNumber")
            Me.columnres_DateFrom = MyBase.Columns("res_DateFrom")
            Me.columnres_DateTo = MyBase.Columns("res_DateTo")
            Me.columnres_BookingDate = MyBase.Columns("res_BookingDate")
            Me.columnres_ConditionalDate = MyBase.Columns("res_ConditionalDate")
            Me.columnres_DeadlineDate = MyBase.Columns("res_DeadlineDate")
            Me.columnres_Adult = MyBase.Columns("res_Adult")
            Me.columnres_Child = MyBase.Columns("res_Child")
            Me.columnres_Infant = MyBase.Columns("res_Infant")
            Me.columnres_Comment = MyBase.Columns("res_Comment")
            Me.columnres_Price = MyBase.Columns("res_Price")
            Me.columnres_Margin = MyBase.Columns("res_Margin")
            Me.columnres_Brokerage = MyBase.Columns("res_Brokerage")
            Me.columnres_Discount = MyBase.Columns("res_Discount")
            Me.columnres_ContractPrinted = MyBase.Columns("res_ContractPrinted")
            Me.columnres_VoucherPrinted = MyBase.Columns("res_VoucherPrinted")
            Me.columnres_OrderFormPrinted = MyBase.Columns("res_OrderFormPrinted")
            Me.columnres_TravCondPrinted = MyBase.Columns("res_TravCondPrinted")
            Me.columnres_TravelTicketPrinted = MyBase.Columns("res_TravelTicketPrinted")
            Me.columnres_ClientName = MyBase.Columns("res_ClientName")
            Me.columnres_ClientPostCode = MyBase.Columns("res_ClientPostCode")
            Me.columnres_ClientCity = MyBase.Columns("res_ClientCity")
            Me.columnres_ClientAddress = MyBase.Columns("res_ClientAddress")
            Me.columnres_ClientCountry_UniId = MyBase.Columns("res_ClientCountry_UniId")
            Me.columnres_ClientPhone = MyBase.Columns("res_ClientPhone")
            Me.columnres_ClientMobile = MyBase.Columns("res_ClientMobile")
            Me.columnres_ClientFax = MyBase.Columns("res_ClientFax")
            Me.columnres_ClientMail = MyBase.Columns("res_ClientMail")
            Me.columnres_Program = MyBase.Columns("res_Program")
            Me.columnres_ConfirmationPrinted = MyBase.Columns("res_ConfirmationPrinted")
            Me.columnres_SubNumber = MyBase.Columns("res_SubNumber")
            Me.columnres_admin_TechId = MyBase.Columns("res_admin_TechId")
            Me.columnres_orgstatus_UniId = MyBase.Columns("res_orgstatus_UniId")
            Me.columnres_Several = MyBase.Columns("res_Several")
            Me.columnres_Accomodation = MyBase.Columns("res_Accomodation")
            Me.columnres_ResellerAgent = MyBase.Columns("res_ResellerAgent")
            Me.columnres_ResellerConsignee = MyBase.Columns("res_ResellerConsignee")
            Me.columnres_media_UniId = MyBase.Columns("res_media_UniId")
            ' The last lookup. A column added to the schema without a field and a line here would
            ' be reachable only by name.
            Me.columnres_StornoInsurance = MyBase.Columns("res_StornoInsurance")
        End Sub
    End Class

    Partial Public Class istReservationRow
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The reservation row the event concerns, held by reference.
        ''' </summary>
        Private eventRow As istReservationRow
        
        ''' <summary>
        ''' The action applied to that row, fixed when the argument object is created.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values. Because the class has no setters, one instance cannot later describe
        ''' another row.
        ''' </summary>
        Public Sub New(ByVal row As istReservationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored reservation row.
        ''' </summary>
        Public ReadOnly Property Row() As istReservationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored action.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        ''' <summary>
        ''' Handler signature for the istReservation row events.
        ''' </summary>
        Public Delegate Sub istReservationRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationRowChangeEvent)

    Partial Public Class istReservationDetailDataTable
        ''' <summary>
        ''' The column fields of istReservationDetail. Besides resdet_ names, this one table also
        ''' holds columns named with accom_, client_, progserv_, supply_, roomtype_, transgroup_ and
        ''' resdetcont_ prefixes, all bound by name in InitVars.
        ''' </summary>
        Private columnresdet_UniId As Global.System.Data.DataColumn
        Private columnresdet_SysActive As Global.System.Data.DataColumn
        ''' <summary>
        ''' Its name matches the res_TechId pattern of istReservation, but the data set's InitClass
        ''' creates no relation, so linking detail rows to reservations is up to the code that uses
        ''' them.
        ''' </summary>
        Private columnresdet_res_TechId As Global.System.Data.DataColumn
        Private columnresdet_progserv_UniId As Global.System.Data.DataColumn
        Private columnresdet_accom_UniId As Global.System.Data.DataColumn
        Private columnresdet_transgroup_UniId As Global.System.Data.DataColumn
        Private columnresdet_client_TechId As Global.System.Data.DataColumn
        Private columnresdet_unittype_UniId As Global.System.Data.DataColumn
        Private columnresdet_realizeservice_TechId As Global.System.Data.DataColumn
        Private columnresdet_Name As Global.System.Data.DataColumn
        Private columnresdet_PriceGross As Global.System.Data.DataColumn
        Private columnresdet_Margin As Global.System.Data.DataColumn
        Private columnresdet_PriceVAT As Global.System.Data.DataColumn
        Private columnresdet_Brokerage As Global.System.Data.DataColumn
        Private columnresdet_Discount As Global.System.Data.DataColumn
        Private columnresdet_Person As Global.System.Data.DataColumn
        Private columnresdet_Amount As Global.System.Data.DataColumn
        ''' <summary>
        ''' Resdet_PriceSum is its own column. Nothing in this class derives it from
        ''' resdet_PriceGross, resdet_Person or resdet_Amount.
        ''' </summary>
        Private columnresdet_PriceSum As Global.System.Data.DataColumn
        Private columnresdet_DateFrom As Global.System.Data.DataColumn
        Private columnresdet_DateTo As Global.System.Data.DataColumn
        Private columnresdet_UniId_DataSet As Global.System.Data.DataColumn
        Private columnaccom_Name As Global.System.Data.DataColumn
        Private columnaccom_Code As Global.System.Data.DataColumn
        Private columnaccom_PostCode As Global.System.Data.DataColumn
        Private columnaccom_Address As Global.System.Data.DataColumn
        Private columnaccom_Phone As Global.System.Data.DataColumn
        Private columnclient_TechIdSupplier As Global.System.Data.DataColumn
        Private columnprogserv_client_TechId As Global.System.Data.DataColumn
        Private columnprogserv_client_TechIdAccomodation As Global.System.Data.DataColumn
        Private columnprogserv_client_TechIdTransThere As Global.System.Data.DataColumn
        Private columnprogserv_client_TechIdTransBack As Global.System.Data.DataColumn
        Private columnclient_Name As Global.System.Data.DataColumn
        Private columnresdet_supply_UniId As Global.System.Data.DataColumn
        Private columnsupply_NameHun As Global.System.Data.DataColumn
        Private columnsupply_NameEng As Global.System.Data.DataColumn
        Private columnresdetcont_Amount As Global.System.Data.DataColumn
        Private columnroomtype_Name As Global.System.Data.DataColumn
        Private columnroomtype_ForeignName As Global.System.Data.DataColumn
        Private columnresdet_Room As Global.System.Data.DataColumn
        Private columntransgroup_Name As Global.System.Data.DataColumn
        Private columnresdet_DiscountPercent As Global.System.Data.DataColumn
        ''' <summary>
        ''' Each percent value has a separate ...Bit column beside it, bound independently in
        ''' InitVars. No code here reads one to interpret the other.
        ''' </summary>
        Private columnresdet_DiscountPercentBit As Global.System.Data.DataColumn
        Private columnresdet_BrokeragePercent As Global.System.Data.DataColumn
        Private columnresdet_BrokeragePercentBit As Global.System.Data.DataColumn
        Private columnresdet_SupplyPrice As Global.System.Data.DataColumn
        Private columnresdet_servprice_UniId As Global.System.Data.DataColumn
        Private columnresdet_ForeignName As Global.System.Data.DataColumn
        Private columnprogserv_Name As Global.System.Data.DataColumn
        ''' <summary>
        ''' Names the table "istReservationDetail", the string the data set's InitVars uses to find
        ''' it.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istReservationDetail")
            Me.InitClass
        End Sub
        ''' <summary>
        ''' The same copy rules as the sibling tables. The source must be attached to a DataSet, or
        ''' the first comparison raises NullReferenceException.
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
        ''' Row count of the detail table, read from Rows.Count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Returns the field bound to resdet_UniId, or Nothing if that column was absent when
        ''' InitVars ran.
        ''' </summary>
        Friend ReadOnly Property resdet_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_UniId
            End Get
        End Property
        Friend ReadOnly Property resdet_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_SysActive
            End Get
        End Property
        Friend ReadOnly Property resdet_res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_res_TechId
            End Get
        End Property
        Friend ReadOnly Property resdet_progserv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_progserv_UniId
            End Get
        End Property
        Friend ReadOnly Property resdet_accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_accom_UniId
            End Get
        End Property
        Friend ReadOnly Property resdet_transgroup_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_transgroup_UniId
            End Get
        End Property
        Friend ReadOnly Property resdet_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_client_TechId
            End Get
        End Property
        Friend ReadOnly Property resdet_unittype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_unittype_UniId
            End Get
        End Property
        Friend ReadOnly Property resdet_realizeservice_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_realizeservice_TechId
            End Get
        End Property
        Friend ReadOnly Property resdet_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Name
            End Get
        End Property
        Friend ReadOnly Property resdet_PriceGrossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_PriceGross
            End Get
        End Property
        Friend ReadOnly Property resdet_MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Margin
            End Get
        End Property
        Friend ReadOnly Property resdet_PriceVATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_PriceVAT
            End Get
        End Property
        Friend ReadOnly Property resdet_BrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Brokerage
            End Get
        End Property
        Friend ReadOnly Property resdet_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Discount
            End Get
        End Property
        Friend ReadOnly Property resdet_PersonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Person
            End Get
        End Property
        Friend ReadOnly Property resdet_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Amount
            End Get
        End Property
        Friend ReadOnly Property resdet_PriceSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_PriceSum
            End Get
        End Property
        Friend ReadOnly Property resdet_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_DateFrom
            End Get
        End Property
        Friend ReadOnly Property resdet_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_DateTo
            End Get
        End Property
        Friend ReadOnly Property resdet_UniId_DataSetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_UniId_DataSet
            End Get
        End Property
        ''' <summary>
        ''' Accessor for a column with the accom_ prefix, which lives in this detail table. It is
        ''' read from detail rows like any resdet_ column.
        ''' </summary>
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
        Friend ReadOnly Property client_TechIdSupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_TechIdSupplier
            End Get
        End Property
        Friend ReadOnly Property progserv_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_client_TechId
            End Get
        End Property
        Friend ReadOnly Property progserv_client_TechIdAccomodationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_client_TechIdAccomodation
            End Get
        End Property
        Friend ReadOnly Property progserv_client_TechIdTransThereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_client_TechIdTransThere
            End Get
        End Property
        Friend ReadOnly Property progserv_client_TechIdTransBackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_client_TechIdTransBack
            End Get
        End Property
        Friend ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property
        Friend ReadOnly Property resdet_supply_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_supply_UniId
            End Get
        End Property
        Friend ReadOnly Property supply_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_NameHun
            End Get
        End Property
        Friend ReadOnly Property supply_NameEngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupply_NameEng
            End Get
        End Property
        Friend ReadOnly Property resdetcont_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdetcont_Amount
            End Get
        End Property
        Friend ReadOnly Property roomtype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroomtype_Name
            End Get
        End Property
        Friend ReadOnly Property roomtype_ForeignNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroomtype_ForeignName
            End Get
        End Property
        Friend ReadOnly Property resdet_RoomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_Room
            End Get
        End Property
        Friend ReadOnly Property transgroup_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransgroup_Name
            End Get
        End Property
        Friend ReadOnly Property resdet_DiscountPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_DiscountPercent
            End Get
        End Property
        Friend ReadOnly Property resdet_DiscountPercentBitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_DiscountPercentBit
            End Get
        End Property
        Friend ReadOnly Property resdet_BrokeragePercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_BrokeragePercent
            End Get
        End Property
        Friend ReadOnly Property resdet_BrokeragePercentBitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_BrokeragePercentBit
            End Get
        End Property
        Friend ReadOnly Property resdet_SupplyPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_SupplyPrice
            End Get
        End Property
        Friend ReadOnly Property resdet_servprice_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_servprice_UniId
            End Get
        End Property
        Friend ReadOnly Property resdet_ForeignNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresdet_ForeignName
            End Get
        End Property
        Friend ReadOnly Property progserv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogserv_Name
            End Get
        End Property
        ''' <summary>
        ''' Typed default indexer with the same failure cases as the other tables: a bad index or a
        ''' row of the wrong class.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istReservationDetailRow
            Get
                Return CType(Me.Rows(index),istReservationDetailRow)
            End Get
        End Property
        ''' <summary>
        ''' Row events for the detail table, carrying istReservationDetailRowChangeEvent arguments.
        ''' </summary>
        Public Event istReservationDetailRowDeleting As istReservationDetailRowChangeEventHandler
        Public Event istReservationDetailRowDeleted As istReservationDetailRowChangeEventHandler
        Public Event istReservationDetailRowChanging As istReservationDetailRowChangeEventHandler
        Public Event istReservationDetailRowChanged As istReservationDetailRowChangeEventHandler
        ''' <summary>
        ''' Adds a detail row. The same ArgumentException and ConstraintException cases as the other
        ''' Add methods apply.
        ''' </summary>
        Public Overloads Sub AddistReservationDetailRow(ByVal row As istReservationDetailRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Returns the Rows enumerator, so For Each over this table visits every detail row in
        ''' index order.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' Base Clone copies the schema without rows, and InitVars rebinds the 48 column fields to
        ''' the clone's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istReservationDetailDataTable = CType(MyBase.Clone,istReservationDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        ''' <summary>
        ''' Returns a new typed detail table for DataTable.Clone to fill.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istReservationDetailDataTable
        End Function
        ''' <summary>
        ''' Binds all 48 detail column fields by name, whatever their prefix. Any name not present
        ''' leaves only that field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnresdet_UniId = MyBase.Columns("resdet_UniId")
            Me.columnresdet_SysActive = MyBase.Columns("resdet_SysActive")
            Me.columnresdet_res_TechId = MyBase.Columns("resdet_res_TechId")
            Me.columnresdet_progserv_UniId = MyBase.Columns("resdet_progserv_UniId")
            Me.columnresdet_accom_UniId = MyBase.Columns("resdet_accom_UniId")
            Me.columnresdet_transgroup_UniId = MyBase.Columns("resdet_transgroup_UniId")
            Me.columnresdet_client_TechId = MyBase.Columns("resdet_client_TechId")
            Me.columnresdet_unittype_UniId = MyBase.Columns("resdet_unittype_UniId")
            Me.columnresdet_realizeservice_TechId = MyBase.Columns("resdet_realizeservice_TechId")
            Me.columnresdet_Name = MyBase.Columns("resdet_Name")
            Me.columnresdet_PriceGross = MyBase.Columns("resdet_PriceGross")
            Me.columnresdet_Margin = MyBase.Columns("resdet_Margin")
            Me.columnresdet_PriceVAT = MyBase.Columns("resdet_PriceVAT")
            Me.columnresdet_Brokerage = MyBase.Columns("resdet_Brokerage")
            Me.columnresdet_Discount = MyBase.Columns("resdet_Discount")
            Me.columnresdet_Person = MyBase.Columns("resdet_Person")
            Me.columnresdet_Amount = MyBase.Columns("resdet_Amount")
            Me.columnresdet_PriceSum = MyBase.Columns("resdet_PriceSum")
            Me.columnresdet_DateFrom = MyBase.Columns("resdet_DateFrom")
            Me.columnresdet_DateTo = MyBase.Columns("resdet_DateTo")
            Me.columnresdet_UniId_DataSet = MyBase.Columns("resdet_UniId_DataSet")
            Me.columnaccom_Name = MyBase.Columns("accom_Name")
            Me.columnaccom_Code = MyBase.Columns("accom_Code")
            Me.columnaccom_PostCode = MyBase.Columns("accom_PostCode")
            Me.columnaccom_Address = MyBase.Columns("accom_Address")
            Me.columnaccom_Phone = MyBase.Columns("accom_Phone")
            Me.columnclient_TechIdSupplier = MyBase.Columns("client_TechIdSupplier")
            Me.columnprogserv_client_TechId = MyBase.Columns("progserv_client_TechId")
            Me.columnprogserv_client_TechIdAccomodation = MyBase.Columns("progserv_client_TechIdAccomodation")
            Me.columnprogserv_client_TechIdTransThere = MyBase.Columns("progserv_client_TechIdTransThere")
            Me.columnprogserv_client_TechIdTransBack = MyBase.Columns("progserv_client_TechIdTransBack")
            Me.columnclient_Name = MyBase.Columns("client_Name")
            Me.columnresdet_supply_UniId = MyBase.Columns("resdet_supply_UniId")
            Me.columnsupply_NameHun = MyBase.Columns("supply_NameHun")
            Me.columnsupply_NameEng = MyBase.Columns("supply_NameEng")
            Me.columnresdetcont_Amount = MyBase.Columns("resdetcont_Amount")
            Me.columnroomtype_Name = MyBase.Columns("roomtype_Name")
            Me.columnroomtype_ForeignName = MyBase.Columns("roomtype_ForeignName")
            Me.columnresdet_Room = MyBase.Columns("resdet_Room")
            Me.columntransgroup_Name = MyBase.Columns("transgroup_Name")
            Me.columnresdet_DiscountPercent = MyBase.Columns("resdet_DiscountPercent")
            Me.columnresdet_DiscountPercentBit = MyBase.Columns("resdet_DiscountPercentBit")
            Me.columnresdet_BrokeragePercent = MyBase.Columns("resdet_BrokeragePercent")
            Me.columnresdet_BrokeragePercentBit = MyBase.Columns("resdet_BrokeragePercentBit")
            Me.columnresdet_SupplyPrice = MyBase.Columns("resdet_SupplyPrice")
            Me.columnresdet_servprice_UniId = MyBase.Columns("resdet_servprice_UniId")
            Me.columnresdet_ForeignName = MyBase.Columns("resdet_ForeignName")
            ' The final binding. As with the other tables, the lookup order does not matter
            ' because each line sets one independent field.
            Me.columnprogserv_Name = MyBase.Columns("progserv_Name")
        End Sub
    End Class

    Partial Public Class istReservationDetailRow
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istReservationDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The detail row the event refers to, kept as a reference rather than a copy.
        ''' </summary>
        Private eventRow As istReservationDetailRow
        
        ''' <summary>
        ''' The DataRowAction for that row, set once.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores row and action as given. Nothing is validated, so a Nothing row passes through to
        ''' Row.
        ''' </summary>
        Public Sub New(ByVal row As istReservationDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored detail row.
        ''' </summary>
        Public ReadOnly Property Row() As istReservationDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored action.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        ''' <summary>
        ''' Handler signature for the istReservationDetail row events.
        ''' </summary>
        Public Delegate Sub istReservationDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationDetailRowChangeEvent)

End Class
