' Defines typed tables, rows and change-event arguments for a reservation search DataSet, built on
' the standard System.Data DataTable and DataRow classes. Each table class defines or rebinds its
' columns, adds rows from plain values, finds rows by their integer id key and re-raises the base
' row events as typed events. Each row class reads and writes its fields through column objects
' cached on its owning table, so those cached fields must be set before any row accessor runs.
' Typed getters turn a DBNull cast failure into a StrongTypingException, so callers check the
' matching Is...Null method first.
Option Strict Off
Option Explicit On

Partial Public Class ReservationSearchDS
    Inherits DataSet

    Partial Public Class istClientRow
        Inherits DataRow

        ''' <summary>
        ''' Each Is...Null and Set...Null pair in this row class follows one pattern: the test
        ''' returns True when the stored value is DBNull, read through the column object cached on
        ''' the owning table.
        ''' </summary>
        Public Function Isclient_OrganizerAgentNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_OrganizerAgentColumn)
        End Function

        ''' <summary>
        ''' Storing Convert.DBNull runs through the normal DataRow indexer, so it raises the table's
        ''' row change events and throws if that column does not allow nulls.
        ''' </summary>
        Public Sub Setclient_OrganizerAgentNull()
            Me(Me.tableistClient.client_OrganizerAgentColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_OrganizerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_OrganizerConsigneeColumn)
        End Function

        Public Sub Setclient_OrganizerConsigneeNull()
            Me(Me.tableistClient.client_OrganizerConsigneeColumn) = System.Convert.DBNull
        End Sub

        Public Function Istrag_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistClient.trag_trag_UniIdColumn)
        End Function

        Public Sub Settrag_trag_UniIdNull()
            Me(Me.tableistClient.trag_trag_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_ResellerNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_ResellerColumn)
        End Function

        Public Sub Setclient_ResellerNull()
            Me(Me.tableistClient.client_ResellerColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_ResellerAgentNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_ResellerAgentColumn)
        End Function

        Public Sub Setclient_ResellerAgentNull()
            Me(Me.tableistClient.client_ResellerAgentColumn) = System.Convert.DBNull
        End Sub

        Public Function Istrag_UIDNull() As Boolean
            Return Me.IsNull(Me.tableistClient.trag_UIDColumn)
        End Function

        Public Sub Settrag_UIDNull()
            Me(Me.tableistClient.trag_UIDColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_ResellerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_ResellerConsigneeColumn)
        End Function

        Public Sub Setclient_ResellerConsigneeNull()
            Me(Me.tableistClient.client_ResellerConsigneeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_ResellerMixedNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_ResellerMixedColumn)
        End Function

        Public Sub Setclient_ResellerMixedNull()
            Me(Me.tableistClient.client_ResellerMixedColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_OrganizerMixedNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_OrganizerMixedColumn)
        End Function

        Public Sub Setclient_OrganizerMixedNull()
            Me(Me.tableistClient.client_OrganizerMixedColumn) = System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istClientRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Both fields are set once by the constructor and only exposed through read-only
        ''' properties, so handlers cannot swap the row or action they were given.
        ''' </summary>
        Private eventRow As istClientRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istClientRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istClientRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Typed table whose id column is an auto-incremented primary key; rows are created as
    ''' istCountryRow through the NewRowFromBuilder override.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCountryDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' These typed events are raised by the On... overrides below, always after the matching
        ''' base DataTable event has been raised.
        ''' </summary>
        Public Event istCountryRowChanging As istCountryRowChangeEventHandler

        Public Event istCountryRowDeleting As istCountryRowChangeEventHandler

        Public Event istCountryRowDeleted As istCountryRowChangeEventHandler

        Public Event istCountryRowChanged As istCountryRowChangeEventHandler

        ''' <summary>
        ''' Cached column references used by istCountryRow; InitClass creates them and InitVars
        ''' rebinds them by name, and a row accessor fails if they are still Nothing.
        ''' </summary>
        Private columncountry_UniId As DataColumn

        Private columncountry_NameHun As DataColumn

        Private columncountry_IsHungary As DataColumn

        ''' <summary>
        ''' Builds the full schema, so a table made here can take rows at once.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istCountry")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from an existing table; it does not call InitClass, so
        ''' columns and the cached column fields must come from elsewhere before rows are used.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its DataSet, so values inherited from the DataSet stay inherited; the source
            ' must belong to a DataSet or these reads throw NullReferenceException.
            If Not table.CaseSensitive = table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If Not table.Locale.ToString = table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If Not table.Namespace = table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Hidden from designer property grids; simply the number of rows in the Rows collection,
        ''' including rows marked Deleted but not yet accepted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property country_UniIdColumn() As DataColumn
            Get
                Return Me.columncountry_UniId
            End Get
        End Property

        Friend ReadOnly Property country_NameHunColumn() As DataColumn
            Get
                Return Me.columncountry_NameHun
            End Get
        End Property

        Friend ReadOnly Property country_IsHungaryColumn() As DataColumn
            Get
                Return Me.columncountry_IsHungary
            End Get
        End Property

        ''' <summary>
        ''' Casts the positional row to the typed row; an index outside the row range throws from
        ''' the Rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCountryRow
            Get
                Return CType(Me.Rows(index), istCountryRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row that was created by NewistCountryRow; the row must not already belong to a
        ''' table.
        ''' </summary>
        Public Overloads Sub AddistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds a row from values and adds it in one step; the id is not a parameter because the
        ''' table generates it.
        ''' </summary>
        Public Overloads Function AddistCountryRow(ByVal country_NameHun As String, ByVal country_IsHungary As Boolean) As istCountryRow
            Dim rowistCountryRow As istCountryRow = CType(Me.NewRow, istCountryRow)
            ' Nothing in the id slot lets the auto-increment column supply the value; with the
            ' default seed 0 and step 1, three rows added this way get ids 0, 1 and 2.
            Dim columnValuesArray() As Object = New Object() {Nothing, country_NameHun, country_IsHungary}
            rowistCountryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCountryRow)
            Return rowistCountryRow
        End Function

        ''' <summary>
        ''' Searches by the primary key set in InitClass and returns Nothing when no row has that
        ''' id.
        ''' </summary>
        Public Function FindBycountry_UniId(ByVal country_UniId As Integer) As istCountryRow
            Return CType(Me.Rows.Find(New Object() {country_UniId}), istCountryRow)
        End Function

        ''' <summary>
        ''' Lets the table be used directly in a For Each, yielding the same rows as the Rows
        ''' collection.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' The base Clone copies the schema into a new instance from CreateInstance; InitVars then
        ''' rebinds the cached column fields to the clone's own columns so its rows do not use
        ''' another table's column objects.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istCountryDataTable = CType(MyBase.Clone, istCountryDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Called by the base class when it needs a new empty table of this type, for example
        ''' during Clone or Copy.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istCountryDataTable
        End Function

        ''' <summary>
        ''' Looks columns up by name, so renaming a column in InitClass without changing it here
        ''' leaves the field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncountry_UniId = Me.Columns("country_UniId")
            Me.columncountry_NameHun = Me.Columns("country_NameHun")
            Me.columncountry_IsHungary = Me.Columns("country_IsHungary")
        End Sub

        ''' <summary>
        ''' Column order here must match the value order in AddistCountryRow: id, name, flag.
        ''' </summary>
        Private Sub InitClass()
            Me.columncountry_UniId = New DataColumn("country_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncountry_UniId)
            Me.columncountry_NameHun = New DataColumn("country_NameHun", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncountry_NameHun)
            Me.columncountry_IsHungary = New DataColumn("country_IsHungary", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncountry_IsHungary)
            ' The True argument makes this unique constraint the table's primary key, which
            ' FindBycountry_UniId relies on; the constraint name must be unique within the
            ' DataSet.
            Me.Constraints.Add(New UniqueConstraint("ReservationSearchDSKey2", New DataColumn() {Me.columncountry_UniId}, True))
            ' The id is generated, required and read-only, so it is assigned when a row is created
            ' and cannot be changed once the row is in the table.
            Me.columncountry_UniId.AutoIncrement = True
            Me.columncountry_UniId.AllowDBNull = False
            Me.columncountry_UniId.ReadOnly = True
            Me.columncountry_UniId.Unique = True
        End Sub

        ''' <summary>
        ''' Creates a detached typed row that already has its generated id; it joins the table only
        ''' when passed to AddistCountryRow.
        ''' </summary>
        Public Function NewistCountryRow() As istCountryRow
            Return CType(Me.NewRow, istCountryRow)
        End Function

        ''' <summary>
        ''' Called by the base NewRow so every row in this table is an istCountryRow, which is what
        ''' the casts elsewhere in this class assume.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istCountryRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to create when it builds rows internally.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istCountryRow)
        End Function

        ''' <summary>
        ''' The base call runs first so plain RowChanged handlers see the change before typed
        ''' handlers; the typed event carries the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCountryRowChanged(Me, New istCountryRowChangeEvent(CType(e.Row, istCountryRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the change is committed; an exception thrown by a handler propagates out
        ''' of the edit that caused it.
        ''' </summary>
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
        ''' Rows.Remove deletes the row and accepts that deletion at once, so no Deleted row is left
        ''' behind for a later update to act on.
        ''' </summary>
        Public Sub RemoveistCountryRow(ByVal row As istCountryRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    ''' <summary>
    ''' Typed row whose properties read and write the current values through the columns cached on
    ''' its istCountryDataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCountryRow
        Inherits DataRow

        ''' <summary>
        ''' Set once in the constructor; every accessor depends on it, so rows must be created
        ''' through the table rather than copied into another table type.
        ''' </summary>
        Private tableistCountry As istCountryDataTable

        ''' <summary>
        ''' Only reached through NewRowFromBuilder, so the cast to istCountryDataTable holds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCountry = CType(Me.Table, istCountryDataTable)
        End Sub

        ''' <summary>
        ''' The getter has no DBNull guard because the column disallows nulls; the setter throws
        ''' once the row is in the table because the column is read-only.
        ''' </summary>
        Public Property country_UniId() As Integer
            Get
                Return CType(Me(Me.tableistCountry.country_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistCountry.country_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull value makes the cast throw InvalidCastException, which is rethrown as
        ''' StrongTypingException with the original as inner exception.
        ''' </summary>
        Public Property country_NameHun() As String
            Get
                Try
                    Return CType(Me(Me.tableistCountry.country_NameHunColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCountry.country_NameHunColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull guard as the name getter; a stored DBNull cannot be read as a Boolean.
        ''' </summary>
        Public Property country_IsHungary() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCountry.country_IsHungaryColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistCountry.country_IsHungaryColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Call this before reading country_NameHun to avoid the StrongTypingException.
        ''' </summary>
        Public Function Iscountry_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableistCountry.country_NameHunColumn)
        End Function

        ''' <summary>
        ''' The name column allows nulls by default, so this succeeds and raises the usual change
        ''' events.
        ''' </summary>
        Public Sub Setcountry_NameHunNull()
            Me(Me.tableistCountry.country_NameHunColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscountry_IsHungaryNull() As Boolean
            Return Me.IsNull(Me.tableistCountry.country_IsHungaryColumn)
        End Function

        Public Sub Setcountry_IsHungaryNull()
            Me(Me.tableistCountry.country_IsHungaryColumn) = System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCountryRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Same immutable row-and-action pair as the client event arguments, typed for country
        ''' rows.
        ''' </summary>
        Private eventRow As istCountryRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istCountryRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istCountryRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Mirrors istCountryDataTable with two columns: an auto-incremented id primary key and a name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCityDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Public Event istCityRowChanging As istCityRowChangeEventHandler

        Public Event istCityRowDeleting As istCityRowChangeEventHandler

        Public Event istCityRowDeleted As istCityRowChangeEventHandler

        Public Event istCityRowChanged As istCityRowChangeEventHandler

        ''' <summary>
        ''' Cached for istCityRow accessors; set by InitClass or rebound by InitVars.
        ''' </summary>
        Private columncity_UniId As DataColumn

        Private columncity_Name As DataColumn

        Friend Sub New()
            MyBase.New("istCity")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' As for the country table, only table-level settings are copied and the source must
        ''' belong to a DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If Not table.CaseSensitive = table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If Not table.Locale.ToString = table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If Not table.Namespace = table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property city_UniIdColumn() As DataColumn
            Get
                Return Me.columncity_UniId
            End Get
        End Property

        Friend ReadOnly Property city_NameColumn() As DataColumn
            Get
                Return Me.columncity_Name
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istCityRow
            Get
                Return CType(Me.Rows(index), istCityRow)
            End Get
        End Property

        Public Overloads Sub AddistCityRow(ByVal row As istCityRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The value array order is id then name; passing Nothing for the id lets the table
        ''' generate it, so the first city added to an empty table gets id 0.
        ''' </summary>
        Public Overloads Function AddistCityRow(ByVal city_Name As String) As istCityRow
            Dim rowistCityRow As istCityRow = CType(Me.NewRow, istCityRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, city_Name}
            rowistCityRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCityRow)
            Return rowistCityRow
        End Function

        ''' <summary>
        ''' Returns Nothing when no row has the given id.
        ''' </summary>
        Public Function FindBycity_UniId(ByVal city_UniId As Integer) As istCityRow
            Return CType(Me.Rows.Find(New Object() {city_UniId}), istCityRow)
        End Function

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' InitVars after the base Clone makes the clone's cached fields point at its own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istCityDataTable = CType(MyBase.Clone, istCityDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istCityDataTable
        End Function

        Friend Sub InitVars()
            Me.columncity_UniId = Me.Columns("city_UniId")
            Me.columncity_Name = Me.Columns("city_Name")
        End Sub

        ''' <summary>
        ''' Column creation order fixes the value positions used by AddistCityRow.
        ''' </summary>
        Private Sub InitClass()
            Me.columncity_UniId = New DataColumn("city_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncity_UniId)
            Me.columncity_Name = New DataColumn("city_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncity_Name)
            ' Marks city_UniId as the primary key under a DataSet-unique constraint name, which
            ' makes FindBycity_UniId work.
            Me.Constraints.Add(New UniqueConstraint("ReservationSearchDSKey3", New DataColumn() {Me.columncity_UniId}, True))
            ' Generated, required and read-only, exactly as the country id.
            Me.columncity_UniId.AutoIncrement = True
            Me.columncity_UniId.AllowDBNull = False
            Me.columncity_UniId.ReadOnly = True
            Me.columncity_UniId.Unique = True
        End Sub

        Public Function NewistCityRow() As istCityRow
            Return CType(Me.NewRow, istCityRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istCityRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istCityRow)
        End Function

        ''' <summary>
        ''' Base event first, then the typed event, for all four row notifications below.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCityRowChanged(Me, New istCityRowChangeEvent(CType(e.Row, istCityRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCityRowChanging(Me, New istCityRowChangeEvent(CType(e.Row, istCityRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCityRowDeleted(Me, New istCityRowChangeEvent(CType(e.Row, istCityRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCityRowDeleting(Me, New istCityRowChangeEvent(CType(e.Row, istCityRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removal is accepted immediately; the row does not remain in a Deleted state.
        ''' </summary>
        Public Sub RemoveistCityRow(ByVal row As istCityRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    ''' <summary>
    ''' Typed city row reading values through the columns cached on its owning istCityDataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCityRow
        Inherits DataRow

        Private tableistCity As istCityDataTable

        ''' <summary>
        ''' Created only through NewRowFromBuilder, so the table cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCity = CType(Me.Table, istCityDataTable)
        End Sub

        ''' <summary>
        ''' No DBNull guard is needed because the column disallows nulls; setting it after the row
        ''' is added throws because the column is read-only.
        ''' </summary>
        Public Property city_UniId() As Integer
            Get
                Return CType(Me(Me.tableistCity.city_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistCity.city_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull name surfaces as StrongTypingException; test with Iscity_NameNull first.
        ''' </summary>
        Public Property city_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistCity.city_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCity.city_NameColumn) = Value
            End Set
        End Property

        Public Function Iscity_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCity.city_NameColumn)
        End Function

        ''' <summary>
        ''' Allowed because the name column keeps the default that permits nulls.
        ''' </summary>
        Public Sub Setcity_NameNull()
            Me(Me.tableistCity.city_NameColumn) = System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCityRowChangeEvent
        Inherits EventArgs

        Private eventRow As istCityRow
        Private eventAction As DataRowAction

        ''' <summary>
        ''' Captures the row and action once for city row event handlers.
        ''' </summary>
        Public Sub New(ByVal row As istCityRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istCityRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class istRegionDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Raised by the table's change notifications after the base events, as in the other
        ''' tables.
        ''' </summary>
        Public Event istRegionRowChanging As istRegionRowChangeEventHandler

        Public Event istRegionRowDeleting As istRegionRowChangeEventHandler

        Public Event istRegionRowChanged As istRegionRowChangeEventHandler

        Public Event istRegionRowDeleted As istRegionRowChangeEventHandler

        ''' <summary>
        ''' Cached for region row accessors and rebound by InitVars after cloning.
        ''' </summary>
        Private columnregion_UniId As DataColumn

        Private columnregion_Name As DataColumn

        ''' <summary>
        ''' Builds the schema through InitClass before any row can be added.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istRegion")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies table-level settings only; the source table must belong to a DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If Not table.CaseSensitive = table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If Not table.Locale.ToString = table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If Not table.Namespace = table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property region_UniIdColumn() As DataColumn
            Get
                Return Me.columnregion_UniId
            End Get
        End Property

        Friend ReadOnly Property region_NameColumn() As DataColumn
            Get
                Return Me.columnregion_Name
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istRegionRow
            Get
                Return CType(Me.Rows(index), istRegionRow)
            End Get
        End Property

        Public Overloads Sub AddistRegionRow(ByVal row As istRegionRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Nothing in the first slot lets the id column supply its own value; the name goes into
        ''' the second column.
        ''' </summary>
        Public Overloads Function AddistRegionRow(ByVal region_Name As String) As istRegionRow
            Dim rowistRegionRow As istRegionRow = CType(Me.NewRow, istRegionRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, region_Name}
            rowistRegionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistRegionRow)
            Return rowistRegionRow
        End Function

        ''' <summary>
        ''' Looks up by the table's primary key and returns Nothing when the id is absent.
        ''' </summary>
        Public Function FindByregion_UniId(ByVal region_UniId As Integer) As istRegionRow
            Return CType(Me.Rows.Find(New Object() {region_UniId}), istRegionRow)
        End Function

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' The clone's cached column fields are rebound to its own columns before it is returned.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istRegionDataTable = CType(MyBase.Clone, istRegionDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istRegionDataTable()
        End Function

        ''' <summary>
        ''' Name lookup only; a column missing under these names leaves the matching field Nothing
        ''' and later accessors fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnregion_UniId = Me.Columns("region_UniId")
            Me.columnregion_Name = Me.Columns("region_Name")
        End Sub

    End Class

End Class
