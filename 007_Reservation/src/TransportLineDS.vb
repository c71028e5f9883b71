' Defines a typed ADO.NET DataSet with three typed tables, istCountry, istAirport and
' istTransportCont, each paired with a typed row class and a row-change event-argument class. Each
' table overrides NewRowFromBuilder and GetRowType, so NewRow and the Rows collection hand back
' its own row class, and the typed Add, Find and Item members can safely cast with DirectCast.
' Each row keeps a reference to its owning typed table and reads and writes values through that
' table's Friend column properties. InitClass builds the columns when a table is constructed, and
' InitVars re-reads them by name when the schema was built some other way, such as by Clone. Every
' base row event is forwarded after the base handler runs, as a typed event carrying the cast row
' and its DataRowAction.
Partial Public Class TransportLineDS
    Inherits DataSet

    Partial Public Class istCountryDataTable
        Inherits DataTable

        ''' <summary>
        ''' The four typed events are raised only from the OnRow overrides below, after the base
        ''' DataTable has raised its own untyped event for the same change.
        ''' </summary>
        Public Event istCountryRowChanging As istCountryRowChangeEventHandler

        Public Event istCountryRowDeleted As istCountryRowChangeEventHandler

        Public Event istCountryRowDeleting As istCountryRowChangeEventHandler

        Public Event istCountryRowChanged As istCountryRowChangeEventHandler

        ''' <summary>
        ''' Both column fields are filled either by InitClass or by InitVars; the row class reaches
        ''' the columns through these fields, never by column name.
        ''' </summary>
        Private columncountry_UniId As DataColumn

        Private columncountry_NameHun As DataColumn

        ''' <summary>
        ''' DataTable calls CreateInstance when it needs a new table of the same type, for example
        ''' inside Clone, so copies stay istCountryDataTable rather than plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istCountryDataTable()
        End Function

        ''' <summary>
        ''' Re-reads the column fields by name from the columns already in the table; if no column
        ''' has the given name, Columns(name) returns Nothing and the matching field becomes
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncountry_UniId = MyBase.Columns("country_UniId")
            Me.columncountry_NameHun = MyBase.Columns("country_NameHun")
        End Sub 'InitVars

        ''' <summary>
        ''' Builds the schema in a fixed order, so the id is column 0 and the name is column 1; any
        ''' ItemArray written to this table must follow the same order.
        ''' </summary>
        Private Sub InitClass()
            Me.columncountry_UniId = New DataColumn("country_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_UniId)
            Me.columncountry_NameHun = New DataColumn("country_NameHun", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_NameHun)
            ' AutoIncrement with the default seed 0 and step 1 gives rows the ids 0, 1, 2 and so
            ' on as NewRow creates them, so callers normally never supply the id.
            Me.columncountry_UniId.AutoIncrement = True
            ' Not null and read-only together make the generated id the only source of the key,
            ' and once a row is stored in the table ADO.NET refuses to change it through the
            ' indexer.
            Me.columncountry_UniId.AllowDBNull = False
            Me.columncountry_UniId.ReadOnly = True
        End Sub 'InitClass

        ''' <summary>
        ''' The DirectCast cannot fail, because NewRow builds its row through the NewRowFromBuilder
        ''' override below; the row it returns is detached until it is added to Rows.
        ''' </summary>
        Public Function NewistCountryRow() As istCountryRow
            Return DirectCast(Me.NewRow, istCountryRow)
        End Function

        ''' <summary>
        ''' Factory hook used by NewRow and by the internal row-loading paths; it is the single
        ''' place where istCountryRow instances are created.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istCountryRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it when it builds typed
        ''' row arrays, for example for Select results.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istCountryRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so subscribers to the plain RowChanged event see each
            ' change before subscribers to the typed event; the same order holds in the three
            ' overrides that follow.
            MyBase.OnRowChanged(e)
            RaiseEvent istCountryRowChanged(Me, New istCountryRowChangeEvent(DirectCast(e.Row, istCountryRow), e.Action))
        End Sub 'OnRowChanged

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCountryRowChanging(Me, New istCountryRowChangeEvent(DirectCast(e.Row, istCountryRow), e.Action))
        End Sub 'OnRowChanging

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCountryRowDeleted(Me, New istCountryRowChangeEvent(DirectCast(e.Row, istCountryRow), e.Action))
        End Sub 'OnRowDeleted

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCountryRowDeleting(Me, New istCountryRowChangeEvent(DirectCast(e.Row, istCountryRow), e.Action))
        End Sub 'OnRowDeleting

        ''' <summary>
        ''' Rows.Remove detaches the row at once, without marking it Deleted, so an adapter update
        ''' later has no deletion to send; a row from another table makes Remove throw.
        ''' </summary>
        Public Sub RemoveistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Remove(row)
        End Sub 'RemoveistCountryRow

    End Class 'istCountryDataTable

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCountryRow
        Inherits DataRow

        ''' <summary>
        ''' Cached typed owner, set once in the constructor, so every property accessor reaches the
        ''' column objects without casting Me.Table each time.
        ''' </summary>
        Private tableistCountry As istCountryDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Rows are built only by the owning table's NewRowFromBuilder, so Me.Table is already
            ' an istCountryDataTable here; any other table type would make the DirectCast throw.
            Me.tableistCountry = DirectCast(Me.Table, istCountryDataTable)
        End Sub 'New

        Public Property country_UniId() As Integer
            Get
                ' This getter has no DBNull guard; the column disallows nulls, but a DBNull value
                ' reaching CInt would surface as a plain InvalidCastException.
                Return (CInt((Me(Me.tableistCountry.country_UniIdColumn))))
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistCountry.country_UniIdColumn) = Value
            End Set
        End Property 'country_UniId

        Public Property country_NameHun() As String
            Get
                ' CStr on DBNull.Value throws InvalidCastException, which is rewrapped as
                ' StrongTypingException; callers that allow missing names should test
                ' Iscountry_NameHunNull first.
                Try
                    Return (CStr((Me(Me.tableistCountry.country_NameHunColumn))))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCountry.country_NameHunColumn) = Value
            End Set
        End Property 'country_NameHun

        ''' <summary>
        ''' IsNull checks the row's current version, so for a Deleted row this call throws rather
        ''' than returning a value.
        ''' </summary>
        Public Function Iscountry_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableistCountry.country_NameHunColumn)
        End Function 'Iscountry_NameHunNull

        Public Sub Setcountry_NameHunNull()
            ' Writing DBNull goes through the normal indexer, so it raises the Changing and
            ' Changed events like any other edit and shows up as a modification.
            Me(Me.tableistCountry.country_NameHunColumn) = System.Convert.DBNull
        End Sub 'Setcountry_NameHunNull

    End Class 'istCountryRow

    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCountryRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Both fields are set only in the constructor and exposed only through read-only
        ''' properties, so handlers cannot alter the reported row or action.
        ''' </summary>
        Private eventRow As istCountryRow

        Private eventAction As DataRowAction

        ''' <summary>
        ''' Built by the table's OnRow overrides with the base event's row, cast to the typed row,
        ''' and its Action, such as Add, Change, Delete or Commit.
        ''' </summary>
        Public Sub New(ByVal row As istCountryRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub 'New

        Public ReadOnly Property Row() As istCountryRow
            Get
                Return Me.eventRow
            End Get
        End Property 'Row

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property 'Action

    End Class 'istCountryRowChangeEvent

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istAirportDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Public Event istAirportRowChanged As istAirportRowChangeEventHandler

        Public Event istAirportRowDeleted As istAirportRowChangeEventHandler

        Public Event istAirportRowChanging As istAirportRowChangeEventHandler

        Public Event istAirportRowDeleting As istAirportRowChangeEventHandler

        Private columnairport_UniId As DataColumn

        Private columnairport_Name As DataColumn

        Private columncountry_UniId As DataColumn

        Private columnregion_UniId As DataColumn

        Private columncity_UniId As DataColumn

        ''' <summary>
        ''' The parameterless constructor always gives the table the name istAirport and builds its
        ''' full schema at once through InitClass.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istAirport")
            Me.InitClass()
        End Sub 'New

        ''' <summary>
        ''' Copies table-level settings from an existing table but creates no columns; InitVars must
        ''' run after columns are added, or every column field stays Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' The source table must belong to a DataSet, because each comparison reads
            ' table.DataSet. A setting is copied only where the table differs from its DataSet, so
            ' settings it shares with the DataSet are left at this table's own defaults.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied unconditionally, since the
            ' DataSet has no matching setting to inherit from.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub 'New

        ''' <summary>
        ''' Browsable(False) hides Count from design-time property grids; at runtime it is simply
        ''' Rows.Count.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property 'Count

        ''' <summary>
        ''' The column properties are Friend, so istAirportRow and other code in this assembly can
        ''' index rows by column object; outside code has to use column names.
        ''' </summary>
        Friend ReadOnly Property airport_UniIdColumn() As DataColumn
            Get
                Return Me.columnairport_UniId
            End Get
        End Property 'airport_UniIdColumn

        Friend ReadOnly Property airport_NameColumn() As DataColumn
            Get
                Return Me.columnairport_Name
            End Get
        End Property 'airport_NameColumn

        Friend ReadOnly Property country_UniIdColumn() As DataColumn
            Get
                Return Me.columncountry_UniId
            End Get
        End Property 'country_UniIdColumn

        Friend ReadOnly Property region_UniIdColumn() As DataColumn
            Get
                Return Me.columnregion_UniId
            End Get
        End Property 'region_UniIdColumn

        Friend ReadOnly Property city_UniIdColumn() As DataColumn
            Get
                Return Me.columncity_UniId
            End Get
        End Property 'city_UniIdColumn

        ''' <summary>
        ''' The index is a position in Rows, not an airport id; a position outside 0 to Count-1
        ''' makes Rows(index) throw IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istAirportRow
            Get
                Return DirectCast(Me.Rows(index), istAirportRow)
            End Get
        End Property 'Item

        ''' <summary>
        ''' Adding a row that already belongs to a table, or whose airport id duplicates a stored
        ''' one, makes Rows.Add throw.
        ''' </summary>
        Public Overloads Sub AddistAirportRow(ByVal row As istAirportRow)
            Me.Rows.Add(row)
        End Sub 'AddistAirportRow

        ''' <summary>
        ''' Convenience overload that builds, fills and stores a row in one call and returns it, so
        ''' the caller can read the generated airport_UniId afterwards.
        ''' </summary>
        Public Overloads Function AddistAirportRow(ByVal airport_Name As String, ByVal country_UniId As Integer, ByVal region_UniId As Integer, ByVal city_UniId As Integer) As istAirportRow
            Dim rowistAirportRow As istAirportRow = DirectCast(Me.NewRow, istAirportRow)
            ' Array order must match the column order created in InitClass. The leading Nothing
            ' makes ItemArray skip the id column, so the auto-increment value NewRow assigned
            ' stays: in an empty table, AddistAirportRow("A", 1, 2, 3) yields id 0, and a second
            ' call yields id 1.
            rowistAirportRow.ItemArray = New Object() {Nothing, airport_Name, country_UniId, region_UniId, city_UniId}
            ' The row is attached here, which raises the Changing and Changed events with action
            ' Add and checks the unique key on airport_UniId.
            Me.Rows.Add(rowistAirportRow)
            Return rowistAirportRow
        End Function 'AddistAirportRow

        ''' <summary>
        ''' Rows.Find searches by primary key, which the UniqueConstraint built in InitClass sets
        ''' up; when no row matches, Find returns Nothing and DirectCast passes Nothing through.
        ''' </summary>
        Public Function FindByairport_UniId(ByVal airport_UniId As Integer) As istAirportRow
            Return DirectCast(Me.Rows.Find(New Object() {airport_UniId}), istAirportRow)
        End Function 'FindByairport_UniId

        ''' <summary>
        ''' Lets For Each run directly over the table; items come out typed as Object, so loops
        ''' should declare the loop variable as istAirportRow.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function 'GetEnumerator

        ''' <summary>
        ''' The base Clone builds the copy's schema itself, so the column fields set when
        ''' CreateInstance constructed the copy may not point at the columns it ends up with;
        ''' InitVars rebinds them by name before the copy is returned.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istAirportDataTable = DirectCast(MyBase.Clone, istAirportDataTable)
            cln.InitVars()
            Return cln
        End Function 'Clone

        ''' <summary>
        ''' Called by the base class when it needs a new table of this type, for example during
        ''' Clone, so the result is a typed istAirportDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istAirportDataTable()
        End Function 'CreateInstance

        ''' <summary>
        ''' Rebinds all five column fields by name; names must match those used in InitClass
        ''' exactly, or a field becomes Nothing and the row accessors using it fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnairport_UniId = MyBase.Columns("airport_UniId")
            Me.columnairport_Name = MyBase.Columns("airport_Name")
            Me.columncountry_UniId = MyBase.Columns("country_UniId")
            Me.columnregion_UniId = MyBase.Columns("region_UniId")
            Me.columncity_UniId = MyBase.Columns("city_UniId")
        End Sub 'InitVars

        ''' <summary>
        ''' Column order here sets the ItemArray order used by AddistAirportRow: airport_UniId,
        ''' airport_Name, country_UniId, region_UniId and city_UniId.
        ''' </summary>
        Private Sub InitClass()
            Me.columnairport_UniId = New DataColumn("airport_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairport_UniId)
            Me.columnairport_Name = New DataColumn("airport_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnairport_Name)
            Me.columncountry_UniId = New DataColumn("country_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_UniId)
            Me.columnregion_UniId = New DataColumn("region_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregion_UniId)
            Me.columncity_UniId = New DataColumn("city_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_UniId)
            ' The last argument, True, makes this constraint the table's primary key, which
            ' FindByairport_UniId depends on; without it, Rows.Find throws
            ' MissingPrimaryKeyException.
            Me.Constraints.Add(New UniqueConstraint("TransportLineDSKey9", New DataColumn() {Me.columnairport_UniId}, True))
            ' Auto-increment starts at the default seed 0 with step 1, and the id is non-null,
            ' read-only and unique, so the key is generated by the table rather than supplied by
            ' callers.
            Me.columnairport_UniId.AutoIncrement = True
            Me.columnairport_UniId.AllowDBNull = False
            Me.columnairport_UniId.ReadOnly = True
            Me.columnairport_UniId.Unique = True
        End Sub 'InitClass

        ''' <summary>
        ''' Returns a detached typed row with its id already generated; it joins the table only when
        ''' passed to AddistAirportRow or Rows.Add.
        ''' </summary>
        Public Function NewistAirportRow() As istAirportRow
            Return DirectCast(Me.NewRow, istAirportRow)
        End Function 'NewistAirportRow

        ''' <summary>
        ''' Single factory for istAirportRow, used by NewRow and by loading paths, so every row in
        ''' this table is typed and the DirectCast calls elsewhere hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istAirportRow(builder)
        End Function 'NewRowFromBuilder

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istAirportRow)
        End Function 'GetRowType

        ''' <summary>
        ''' The base event fires first, then the typed event with the row cast to istAirportRow; the
        ''' other three overrides keep the same order.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istAirportRowChanged(Me, New istAirportRowChangeEvent(DirectCast(e.Row, istAirportRow), e.Action))
        End Sub 'OnRowChanged

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istAirportRowChanging(Me, New istAirportRowChangeEvent(DirectCast(e.Row, istAirportRow), e.Action))
        End Sub 'OnRowChanging

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istAirportRowDeleted(Me, New istAirportRowChangeEvent(DirectCast(e.Row, istAirportRow), e.Action))
        End Sub 'OnRowDeleted

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istAirportRowDeleting(Me, New istAirportRowChangeEvent(DirectCast(e.Row, istAirportRow), e.Action))
        End Sub 'OnRowDeleting

        ''' <summary>
        ''' Rows.Remove drops the row immediately without marking it Deleted, unlike calling Delete
        ''' on the row, so no deletion remains for a later adapter update.
        ''' </summary>
        Public Sub RemoveistAirportRow(ByVal row As istAirportRow)
            Me.Rows.Remove(row)
        End Sub 'RemoveistAirportRow

    End Class 'istAirportDataTable

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istAirportRow
        Inherits DataRow

        ''' <summary>
        ''' Typed owner, set once in the constructor and used by every accessor to reach the Friend
        ''' column properties.
        ''' </summary>
        Private tableistAirport As istAirportDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Only the owning table creates rows through NewRowFromBuilder, so this cast matches
            ' by construction.
            Me.tableistAirport = DirectCast(Me.Table, istAirportDataTable)
        End Sub 'New

        Public Property airport_UniId() As Integer
            Get
                Return (CInt((Me(Me.tableistAirport.airport_UniIdColumn))))
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistAirport.airport_UniIdColumn) = Value
            End Set
        End Property 'airport_UniId

        Public Property airport_Name() As String
            Get
                ' CStr(DBNull.Value) throws InvalidCastException, which is reported as
                ' StrongTypingException; check Isairport_NameNull before reading when the name may
                ' be missing.
                Try
                    Return (CStr((Me(Me.tableistAirport.airport_NameColumn))))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistAirport.airport_NameColumn) = Value
            End Set
        End Property 'airport_Name

        Public Property country_UniId() As Integer
            Get
                Try
                    ' The three foreign-id getters follow the same pattern: an Integer cannot hold
                    ' DBNull, so a null value surfaces as StrongTypingException rather than as 0.
                    Return (CInt((Me(Me.tableistAirport.country_UniIdColumn))))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistAirport.country_UniIdColumn) = Value
            End Set
        End Property 'country_UniId

        Public Property region_UniId() As Integer
            Get
                Try
                    Return (CInt((Me(Me.tableistAirport.region_UniIdColumn))))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistAirport.region_UniIdColumn) = Value
            End Set
        End Property 'region_UniId

        Public Property city_UniId() As Integer
            Get
                Try
                    Return (CInt((Me(Me.tableistAirport.city_UniIdColumn))))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistAirport.city_UniIdColumn) = Value
            End Set
        End Property 'city_UniId

        ''' <summary>
        ''' Each Is...Null and Set...Null pair covers one nullable column: test before reading the
        ''' typed property, and write DBNull instead of assigning a placeholder number.
        ''' </summary>
        Public Function Isairport_NameNull() As Boolean
            Return Me.IsNull(Me.tableistAirport.airport_NameColumn)
        End Function 'Isairport_NameNull

        Public Sub Setairport_NameNull()
            Me(Me.tableistAirport.airport_NameColumn) = System.Convert.DBNull
        End Sub 'Setairport_NameNull

        Public Function Iscountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAirport.country_UniIdColumn)
        End Function 'Iscountry_UniIdNull

        Public Sub Setcountry_UniIdNull()
            ' Storing DBNull through the indexer counts as a normal change, so it fires the row
            ' events and can be rolled back with RejectChanges.
            Me(Me.tableistAirport.country_UniIdColumn) = System.Convert.DBNull
        End Sub 'Setcountry_UniIdNull

        Public Function Isregion_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAirport.region_UniIdColumn)
        End Function 'Isregion_UniIdNull

        Public Sub Setregion_UniIdNull()
            Me(Me.tableistAirport.region_UniIdColumn) = System.Convert.DBNull
        End Sub 'Setregion_UniIdNull

        Public Function Iscity_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAirport.city_UniIdColumn)
        End Function 'Iscity_UniIdNull

        Public Sub Setcity_UniIdNull()
            Me(Me.tableistAirport.city_UniIdColumn) = System.Convert.DBNull
        End Sub 'Setcity_UniIdNull

    End Class 'istAirportRow

    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istAirportRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Immutable event payload: the row and the action are set in the constructor and exposed
        ''' read-only.
        ''' </summary>
        Private eventRow As istAirportRow

        Private eventAction As DataRowAction

        ''' <summary>
        ''' Created only inside the table's OnRow overrides, so Row is the same row object the base
        ''' event reported.
        ''' </summary>
        Public Sub New(ByVal row As istAirportRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub 'New

        Public ReadOnly Property Row() As istAirportRow
            Get
                Return Me.eventRow
            End Get
        End Property 'Row

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property 'Action

    End Class 'istAirportRowChangeEvent

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class istTransportContDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Raised after the base RowDeleting event, by OnRowDeleting overrides with the same
        ''' pattern as the airport table's.
        ''' </summary>
        Public Event istTransportContRowDeleting As istTransportContRowChangeEventHandler

        Public Event istTransportContRowChanged As istTransportContRowChangeEventHandler

        Public Event istTransportContRowChanging As istTransportContRowChangeEventHandler

        Public Event istTransportContRowDeleted As istTransportContRowChangeEventHandler

        ''' <summary>
        ''' Twelve column fields in all, filled by InitVars; row accessors and the typed Add
        ''' overload rely on this column set and order.
        ''' </summary>
        Private columntranscont_UniId As DataColumn

        Private columntranscont_SysActive As DataColumn

        Private columntranscont_transline_UniId As DataColumn

        Private columntranscont_bustype_UniId As DataColumn

        Private columntranscont_DateTimeFrom As DataColumn

        Private columntranscont_DateTimeTo As DataColumn

        Private columntranscont_Amount As DataColumn

        Private columntranscont_B2B As DataColumn

        Private columntranscont_B2C As DataColumn

        Private columntranscont_Active As DataColumn

        Private columndeleted As DataColumn

        Private columntranscont_ttt_UniId As DataColumn

        ''' <summary>
        ''' The parameterless constructor always names the table istTransportCont and builds its
        ''' schema through InitClass.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istTransportCont")
            Me.InitClass()
        End Sub 'New

        ''' <summary>
        ''' Copies only table-level settings and needs table.DataSet to be non-null; columns are
        ''' added separately and then bound with InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' Case sensitivity, locale and namespace are copied only where the source table
            ' differs from its DataSet, so settings it shares with the DataSet are left at this
            ' table's defaults.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub 'New

        ''' <summary>
        ''' Hidden from designers by Browsable(False); the value equals Rows.Count, including rows
        ''' marked Deleted but not yet accepted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property 'Count

        ''' <summary>
        ''' The Friend column properties are how the typed row class and in-assembly code read and
        ''' write cells without looking up columns by name.
        ''' </summary>
        Friend ReadOnly Property transcont_UniIdColumn() As DataColumn
            Get
                Return Me.columntranscont_UniId
            End Get
        End Property 'transcont_UniIdColumn

        Friend ReadOnly Property transcont_SysActiveColumn() As DataColumn
            Get
                Return Me.columntranscont_SysActive
            End Get
        End Property 'transcont_SysActiveColumn

        Friend ReadOnly Property transcont_transline_UniIdColumn() As DataColumn
            Get
                Return Me.columntranscont_transline_UniId
            End Get
        End Property 'transcont_transline_UniIdColumn

        Friend ReadOnly Property transcont_bustype_UniIdColumn() As DataColumn
            Get
                Return Me.columntranscont_bustype_UniId
            End Get
        End Property 'transcont_bustype_UniIdColumn

        Friend ReadOnly Property transcont_DateTimeFromColumn() As DataColumn
            Get
                Return Me.columntranscont_DateTimeFrom
            End Get
        End Property 'transcont_DateTimeFromColumn

        Friend ReadOnly Property transcont_DateTimeToColumn() As DataColumn
            Get
                Return Me.columntranscont_DateTimeTo
            End Get
        End Property 'transcont_DateTimeToColumn

        Friend ReadOnly Property transcont_AmountColumn() As DataColumn
            Get
                Return Me.columntranscont_Amount
            End Get
        End Property 'transcont_AmountColumn

        Friend ReadOnly Property transcont_B2BColumn() As DataColumn
            Get
                Return Me.columntranscont_B2B
            End Get
        End Property 'transcont_B2BColumn

        Friend ReadOnly Property transcont_B2CColumn() As DataColumn
            Get
                Return Me.columntranscont_B2C
            End Get
        End Property 'transcont_B2CColumn

        Friend ReadOnly Property transcont_ActiveColumn() As DataColumn
            Get
                Return Me.columntranscont_Active
            End Get
        End Property 'transcont_ActiveColumn

        Friend ReadOnly Property deletedColumn() As DataColumn
            Get
                Return Me.columndeleted
            End Get
        End Property 'deletedColumn

        Friend ReadOnly Property transcont_ttt_UniIdColumn() As DataColumn
            Get
                Return Me.columntranscont_ttt_UniId
            End Get
        End Property 'transcont_ttt_UniIdColumn

        ''' <summary>
        ''' The position in Rows, not transcont_UniId; an out-of-range position throws
        ''' IndexOutOfRangeException, and a row of another type would make the cast throw.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istTransportContRow
            Get
                Return DirectCast(Me.Rows(index), istTransportContRow)
            End Get
        End Property 'Item

        ''' <summary>
        ''' Stores a row made by NewRow on this table; adding a row that already belongs to a table
        ''' throws.
        ''' </summary>
        Public Overloads Sub AddistTransportContRow(ByVal row As istTransportContRow)
            Me.Rows.Add(row)
        End Sub 'AddistTransportContRow

        ''' <summary>
        ''' Takes eleven values, one for each column after transcont_UniId; the id itself is left
        ''' for the table to supply.
        ''' </summary>
        Public Overloads Function AddistTransportContRow(ByVal transcont_SysActive As Boolean, ByVal transcont_transline_UniId As Integer, ByVal transcont_bustype_UniId As Integer, ByVal transcont_DateTimeFrom As Date, ByVal transcont_DateTimeTo As Date, ByVal transcont_Amount As Integer, ByVal transcont_B2B As Integer, ByVal transcont_B2C As Integer, ByVal transcont_Active As Boolean, ByVal deleted As Boolean, ByVal transcont_ttt_UniId As Integer) As istTransportContRow
            Dim rowistTransportContRow As istTransportContRow = DirectCast(Me.NewRow, istTransportContRow)
            ' The twelve-element array must follow the column order of the table; the leading
            ' Nothing makes ItemArray leave the id column unchanged, so whatever value the row
            ' already holds there is kept.
            rowistTransportContRow.ItemArray = New Object() {Nothing, transcont_SysActive, transcont_transline_UniId, transcont_bustype_UniId, transcont_DateTimeFrom, transcont_DateTimeTo, transcont_Amount, transcont_B2B, transcont_B2C, transcont_Active, deleted, transcont_ttt_UniId}
            Me.Rows.Add(rowistTransportContRow)
            Return rowistTransportContRow
        End Function 'AddistTransportContRow

        ''' <summary>
        ''' Rows.Find returns Nothing when no row has this id, and throws MissingPrimaryKeyException
        ''' when the table has no primary key defined.
        ''' </summary>
        Public Function FindBytranscont_UniId(ByVal transcont_UniId As Integer) As istTransportContRow
            Return DirectCast(Me.Rows.Find(New Object() {transcont_UniId}), istTransportContRow)
        End Function 'FindBytranscont_UniId

        ''' <summary>
        ''' Enumerates Rows, so For Each works on the table itself; each item is an Object holding
        ''' an istTransportContRow.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function 'GetEnumerator

        ''' <summary>
        ''' The base Clone copies only the schema, not the data; InitVars then rebinds all twelve
        ''' column fields so the copy's typed accessors use the copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istTransportContDataTable = DirectCast(MyBase.Clone, istTransportContDataTable)
            cln.InitVars()
            Return cln
        End Function 'Clone

        ''' <summary>
        ''' Keeps clones and other base-created copies typed as istTransportContDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istTransportContDataTable()
        End Function 'CreateInstance

        ''' <summary>
        ''' Looks up each column by exact name; a name with no matching column leaves that field
        ''' Nothing, and any accessor that uses the field then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columntranscont_UniId = MyBase.Columns("transcont_UniId")
            Me.columntranscont_SysActive = MyBase.Columns("transcont_SysActive")
            Me.columntranscont_transline_UniId = MyBase.Columns("transcont_transline_UniId")
            Me.columntranscont_bustype_UniId = MyBase.Columns("transcont_bustype_UniId")
            Me.columntranscont_DateTimeFrom = MyBase.Columns("transcont_DateTimeFrom")
            Me.columntranscont_DateTimeTo = MyBase.Columns("transcont_DateTimeTo")
            Me.columntranscont_Amount = MyBase.Columns("transcont_Amount")
            Me.columntranscont_B2B = MyBase.Columns("transcont_B2B")
            Me.columntranscont_B2C = MyBase.Columns("transcont_B2C")
            Me.columntranscont_Active = MyBase.Columns("transcont_Active")
            Me.columndeleted = MyBase.Columns("deleted")
            Me.columntranscont_ttt_UniId = MyBase.Columns("transcont_ttt_UniId")
        End Sub 'InitVars

    End Class 'istTransportContDataTable

End Class 'TransportLineDS
