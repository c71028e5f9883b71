' Defines a typed DataSet holding two typed tables: a small date-interval table with an
' auto-numbered key, and a client table with ids, a name and a set of Boolean role flags. Each
' table creates its columns in InitClass and keeps references to them in private fields. After a
' Clone, InitVars binds those fields again by column name. Row creation is routed through
' NewRowFromBuilder, so NewRow and the typed factory methods produce typed row objects. Each typed
' row caches its owning table and reads column references through it. Row change and delete
' notifications from DataTable are re-raised as typed events that carry the typed row and its
' DataRowAction.
Imports System.ComponentModel

Partial Public Class ReservationSearchDS
    Inherits DataSet

#Region "istDateInterval DataTable"
    Partial Public Class istDateIntervalDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references used by the typed row accessors. InitClass sets them when it
        ''' creates the columns, and InitVars sets them again on a cloned table, where the columns
        ''' already exist.
        ''' </summary>
        Private columndateint_UniId As DataColumn
        Private columndateint_Name As DataColumn
        Private columndateint_Value As DataColumn

        ''' <summary>
        ''' MyBase.Clone obtains a fresh instance through CreateInstance and copies the column
        ''' schema into it. InitVars then points the copy's cached fields at the copy's own columns,
        ''' so typed rows of the clone read and write their own table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istDateIntervalDataTable = CType(MyBase.Clone, istDateIntervalDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' DataTable calls this factory when it needs a new empty table of the same kind, as in
        ''' Clone. Returning this subclass keeps the typed row factory and the typed events on the
        ''' copy.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istDateIntervalDataTable()
        End Function

        ''' <summary>
        ''' Finds each column by its exact name in the collection. If a name is not present, the
        ''' string indexer yields Nothing and the field stays Nothing, so a renamed column must be
        ''' renamed here and in InitClass together.
        ''' </summary>
        Friend Sub InitVars()
            Me.columndateint_UniId = MyBase.Columns("dateint_UniId")
            Me.columndateint_Name = MyBase.Columns("dateint_Name")
            Me.columndateint_Value = MyBase.Columns("dateint_Value")
        End Sub

        ''' <summary>
        ''' The order of Columns.Add fixes the ordinal of each column: dateint_UniId is 0,
        ''' dateint_Name is 1 and dateint_Value is 2. Anything that fills rows by position, such as
        ''' ItemArray, depends on this order.
        ''' </summary>
        Private Sub InitClass()
            Me.columndateint_UniId = New DataColumn("dateint_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateint_UniId)
            Me.columndateint_Name = New DataColumn("dateint_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateint_Name)
            Me.columndateint_Value = New DataColumn("dateint_Value", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateint_Value)
            ' The final True makes this unique constraint the table's primary key on
            ' dateint_UniId. Adding a row whose id duplicates an existing row's id raises a
            ' ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("ReservationSearchDSKey1", New DataColumn() {Me.columndateint_UniId}, True))
            ' With the default seed of 0 and step of 1, the first three rows created get ids 0, 1
            ' and 2 without any caller assigning them. ReadOnly then rejects any change to the id
            ' once the row belongs to the table, and AllowDBNull False keeps the key from being
            ' cleared.
            Me.columndateint_UniId.AutoIncrement = True
            Me.columndateint_UniId.AllowDBNull = False
            Me.columndateint_UniId.ReadOnly = True
            Me.columndateint_UniId.Unique = True
        End Sub

        ''' <summary>
        ''' NewRow returns a detached row built by NewRowFromBuilder, so this cast always succeeds.
        ''' The row joins the table only when it is added to Rows.
        ''' </summary>
        Public Function NewistDateIntervalRow() As istDateIntervalRow
            Return CType(Me.NewRow, istDateIntervalRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istDateIntervalRow(builder)
        End Function

        ''' <summary>
        ''' DataTable uses this type whenever it allocates arrays of rows, for example for Select
        ''' results, so those arrays can be cast to arrays of istDateIntervalRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istDateIntervalRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so subscribers to the plain RowChanged event see the change
        ''' before the typed event fires. The cast holds because every row in this table comes from
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istDateIntervalRowChanged(Me, New istDateIntervalRowChangeEvent(CType(e.Row, istDateIntervalRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the row's new values take effect. Handlers receive the same row and action
        ''' as the untyped RowChanging event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istDateIntervalRowChanging(Me, New istDateIntervalRowChangeEvent(CType(e.Row, istDateIntervalRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires after a row has been marked deleted. Reading current values from that row at this
        ''' point is no longer possible.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istDateIntervalRowDeleted(Me, New istDateIntervalRowChangeEvent(CType(e.Row, istDateIntervalRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires while the row still holds its values, so a handler can inspect what is about to be
        ''' deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istDateIntervalRowDeleting(Me, New istDateIntervalRowChangeEvent(CType(e.Row, istDateIntervalRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table completely instead of marking it Deleted. No
        ''' deleted row is left behind for a later update to act on.
        ''' </summary>
        Public Sub RemoveistDateIntervalRow(ByVal row As istDateIntervalRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The four typed events mirror DataTable's RowDeleting, RowDeleted, RowChanging and
        ''' RowChanged, with the row already cast to istDateIntervalRow.
        ''' </summary>
        Public Event istDateIntervalRowDeleting As istDateIntervalRowChangeEventHandler
        Public Event istDateIntervalRowDeleted As istDateIntervalRowChangeEventHandler
        Public Event istDateIntervalRowChanging As istDateIntervalRowChangeEventHandler
        Public Event istDateIntervalRowChanged As istDateIntervalRowChangeEventHandler
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istDateIntervalRow
        Inherits DataRow

        ''' <summary>
        ''' Owning table, captured once when the row is built. Every typed accessor reaches its
        ''' DataColumn through this reference.
        ''' </summary>
        Private tableistDateInterval As istDateIntervalDataTable
        ''' <summary>
        ''' Only the table's NewRowFromBuilder creates rows. The Table of the builder's row is cast
        ''' here, so a row of this type always belongs to an istDateIntervalDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistDateInterval = CType(Me.Table, istDateIntervalDataTable)
        End Sub

        ''' <summary>
        ''' The getter has no DBNull guard, because the column disallows DBNull and auto-increment
        ''' fills it when the row is created. Because the column is ReadOnly, the setter throws once
        ''' the row has been added to the table.
        ''' </summary>
        Public Property dateint_UniId() As Integer
            Get
                Return CType(Me(Me.tableistDateInterval.dateint_UniIdColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistDateInterval.dateint_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Converting DBNull to String raises InvalidCastException, which is rethrown as
        ''' StrongTypingException. Call Isdateint_NameNull before reading a value that may be unset.
        ''' </summary>
        Public Property dateint_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistDateInterval.dateint_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistDateInterval.dateint_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An unset value throws StrongTypingException instead of returning 0. Check
        ''' Isdateint_ValueNull before reading.
        ''' </summary>
        Public Property dateint_Value() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistDateInterval.dateint_ValueColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistDateInterval.dateint_ValueColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests for DBNull directly, without going through the typed getter, so it never throws
        ''' for an unset value.
        ''' </summary>
        Public Function Isdateint_NameNull() As Boolean
            Return Me.IsNull(Me.tableistDateInterval.dateint_NameColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, after which the typed getter throws until a new value is assigned.
        ''' </summary>
        Public Sub Setdateint_NameNull()
            Me(Me.tableistDateInterval.dateint_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isdateint_ValueNull() As Boolean
            Return Me.IsNull(Me.tableistDateInterval.dateint_ValueColumn)
        End Function

        Public Sub Setdateint_ValueNull()
            Me(Me.tableistDateInterval.dateint_ValueColumn) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istDateIntervalRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The row and the action are captured at construction and exposed read-only. Handlers
        ''' cannot change which row or action an event refers to.
        ''' </summary>
        Private eventRow As istDateIntervalRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istDateIntervalRow, ByVal action As DataRowAction)
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istDateIntervalRow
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
#End Region



#Region "istClient DataTable"
    ''' <summary>
    ''' Typed table named istClient with fourteen columns. No key or unique constraint is declared,
    ''' and every column accepts DBNull.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istClientDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column references for the fourteen client columns. InitClass fills them on construction
        ''' and InitVars fills them again after Clone.
        ''' </summary>
        Private columnclient_UniId As DataColumn
        Private columnclient_TechId As DataColumn
        Private columnclient_Name As DataColumn
        Private columnclient_trag_UniId As DataColumn
        Private columnclient_organizer As DataColumn
        Private columnclient_OrganizerAgent As DataColumn
        Private columnclient_OrganizerConsignee As DataColumn
        Private columntrag_trag_UniId As DataColumn
        Private columnclient_Reseller As DataColumn
        Private columnclient_ResellerAgent As DataColumn
        Private columntrag_UID As DataColumn
        Private columnclient_ResellerConsignee As DataColumn
        Private columnclient_ResellerMixed As DataColumn
        Private columnclient_OrganizerMixed As DataColumn

        ''' <summary>
        ''' Names the table istClient and builds its columns, so a table created this way is ready
        ''' for typed rows immediately.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istClient")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies table-level settings from another table. CaseSensitive, Locale and Namespace are
        ''' copied only when they differ from the source's DataSet, so otherwise this table keeps
        ''' following its own DataSet's values. The source table must belong to a DataSet, because
        ''' table.DataSet is dereferenced without a check. This constructor builds no columns.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture-name strings rather than by reference.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Browsable(False) hides Count from designer property grids. The value is simply the
        ''' number of rows in Rows, including rows marked Deleted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Friend accessors that the typed row class uses to reach each column without looking it
        ''' up by name.
        ''' </summary>
        Friend ReadOnly Property client_UniIdColumn() As DataColumn
            Get
                Return Me.columnclient_UniId
            End Get
        End Property

        Friend ReadOnly Property client_TechIdColumn() As DataColumn
            Get
                Return Me.columnclient_TechId
            End Get
        End Property

        Friend ReadOnly Property client_NameColumn() As DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property

        Friend ReadOnly Property client_trag_UniIdColumn() As DataColumn
            Get
                Return Me.columnclient_trag_UniId
            End Get
        End Property

        Friend ReadOnly Property client_organizerColumn() As DataColumn
            Get
                Return Me.columnclient_organizer
            End Get
        End Property

        Friend ReadOnly Property client_OrganizerAgentColumn() As DataColumn
            Get
                Return Me.columnclient_OrganizerAgent
            End Get
        End Property

        Friend ReadOnly Property client_OrganizerConsigneeColumn() As DataColumn
            Get
                Return Me.columnclient_OrganizerConsignee
            End Get
        End Property

        Friend ReadOnly Property trag_trag_UniIdColumn() As DataColumn
            Get
                Return Me.columntrag_trag_UniId
            End Get
        End Property

        Friend ReadOnly Property client_ResellerColumn() As DataColumn
            Get
                Return Me.columnclient_Reseller
            End Get
        End Property

        Friend ReadOnly Property client_ResellerAgentColumn() As DataColumn
            Get
                Return Me.columnclient_ResellerAgent
            End Get
        End Property

        Friend ReadOnly Property trag_UIDColumn() As DataColumn
            Get
                Return Me.columntrag_UID
            End Get
        End Property

        Friend ReadOnly Property client_ResellerConsigneeColumn() As DataColumn
            Get
                Return Me.columnclient_ResellerConsignee
            End Get
        End Property

        Friend ReadOnly Property client_ResellerMixedColumn() As DataColumn
            Get
                Return Me.columnclient_ResellerMixed
            End Get
        End Property

        Friend ReadOnly Property client_OrganizerMixedColumn() As DataColumn
            Get
                Return Me.columnclient_OrganizerMixed
            End Get
        End Property

        ''' <summary>
        ''' Indexes by position in Rows. An index outside 0 to Count minus 1 throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istClientRow
            Get
                Return CType(Me.Rows(index), istClientRow)
            End Get
        End Property

        Public Event istClientRowDeleted As istClientRowChangeEventHandler

        Public Event istClientRowDeleting As istClientRowChangeEventHandler

        Public Event istClientRowChanged As istClientRowChangeEventHandler

        Public Event istClientRowChanging As istClientRowChangeEventHandler

        ''' <summary>
        ''' The row must come from this table's NewistClientRow and must still be detached,
        ''' otherwise Rows.Add rejects it.
        ''' </summary>
        Public Overloads Sub AddistClientRow(ByVal row As istClientRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The values are assigned by position, so the array order must match the Columns.Add order
        ''' in InitClass. For example, client_UniId lands in column 0, trag_UID in column 10 and
        ''' client_OrganizerMixed in column 13. No unique constraint exists, so two rows with the
        ''' same client_UniId are both accepted.
        ''' </summary>
        Public Overloads Function AddistClientRow(ByVal client_UniId As Integer, ByVal client_TechId As Integer, ByVal client_Name As String, ByVal client_trag_UniId As Integer, ByVal client_organizer As Boolean, ByVal client_OrganizerAgent As Boolean, ByVal client_OrganizerConsignee As Boolean, ByVal trag_trag_UniId As Integer, ByVal client_Reseller As Boolean, ByVal client_ResellerAgent As Boolean, ByVal trag_UID As String, ByVal client_ResellerConsignee As Boolean, ByVal client_ResellerMixed As Boolean, ByVal client_OrganizerMixed As Boolean) As istClientRow
            Dim rowistClientRow As istClientRow = CType(Me.NewRow, istClientRow)
            rowistClientRow.ItemArray = New Object() {client_UniId, client_TechId, client_Name, client_trag_UniId, client_organizer, client_OrganizerAgent, client_OrganizerConsignee, trag_trag_UniId, client_Reseller, client_ResellerAgent, trag_UID, client_ResellerConsignee, client_ResellerMixed, client_OrganizerMixed}
            Me.Rows.Add(rowistClientRow)
            Return rowistClientRow
        End Function

        ''' <summary>
        ''' Enumerates the underlying Rows collection. For Each therefore yields istClientRow
        ''' objects typed as Object, including rows marked Deleted.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' As for the interval table, InitVars re-binds the cached column fields of the clone to
        ''' the clone's own columns after the base copies the schema.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istClientDataTable = CType(MyBase.Clone, istClientDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istClientDataTable()
        End Function

        ''' <summary>
        ''' Lookup by exact column name. A missing name leaves its field Nothing, and the matching
        ''' typed accessor then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnclient_UniId = Me.Columns("client_UniId")
            Me.columnclient_TechId = Me.Columns("client_TechId")
            Me.columnclient_Name = Me.Columns("client_Name")
            Me.columnclient_trag_UniId = Me.Columns("client_trag_UniId")
            Me.columnclient_organizer = Me.Columns("client_organizer")
            Me.columnclient_OrganizerAgent = Me.Columns("client_OrganizerAgent")
            Me.columnclient_OrganizerConsignee = Me.Columns("client_OrganizerConsignee")
            Me.columntrag_trag_UniId = Me.Columns("trag_trag_UniId")
            Me.columnclient_Reseller = Me.Columns("client_Reseller")
            Me.columnclient_ResellerAgent = Me.Columns("client_ResellerAgent")
            Me.columntrag_UID = Me.Columns("trag_UID")
            Me.columnclient_ResellerConsignee = Me.Columns("client_ResellerConsignee")
            Me.columnclient_ResellerMixed = Me.Columns("client_ResellerMixed")
            Me.columnclient_OrganizerMixed = Me.Columns("client_OrganizerMixed")
        End Sub

        ''' <summary>
        ''' None of these columns sets a default value, so every column of a new row starts as
        ''' DBNull. Their add order defines the positions relied on by the ItemArray form of
        ''' AddistClientRow.
        ''' </summary>
        Private Sub InitClass()
            Me.columnclient_UniId = New DataColumn("client_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnclient_UniId)
            Me.columnclient_TechId = New DataColumn("client_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnclient_TechId)
            Me.columnclient_Name = New DataColumn("client_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnclient_Name)
            Me.columnclient_trag_UniId = New DataColumn("client_trag_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnclient_trag_UniId)
            Me.columnclient_organizer = New DataColumn("client_organizer", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnclient_organizer)
            Me.columnclient_OrganizerAgent = New DataColumn("client_OrganizerAgent", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnclient_OrganizerAgent)
            Me.columnclient_OrganizerConsignee = New DataColumn("client_OrganizerConsignee", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnclient_OrganizerConsignee)
            Me.columntrag_trag_UniId = New DataColumn("trag_trag_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntrag_trag_UniId)
            Me.columnclient_Reseller = New DataColumn("client_Reseller", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnclient_Reseller)
            Me.columnclient_ResellerAgent = New DataColumn("client_ResellerAgent", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnclient_ResellerAgent)
            Me.columntrag_UID = New DataColumn("trag_UID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntrag_UID)
            Me.columnclient_ResellerConsignee = New DataColumn("client_ResellerConsignee", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnclient_ResellerConsignee)
            Me.columnclient_ResellerMixed = New DataColumn("client_ResellerMixed", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnclient_ResellerMixed)
            Me.columnclient_OrganizerMixed = New DataColumn("client_OrganizerMixed", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnclient_OrganizerMixed)
        End Sub

        ''' <summary>
        ''' The returned row is detached and all of its values are DBNull. Every typed getter throws
        ''' StrongTypingException until the matching value is set.
        ''' </summary>
        Public Function NewistClientRow() As istClientRow
            Return CType(Me.NewRow, istClientRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istClientRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istClientRow)
        End Function

        ''' <summary>
        ''' The base event fires before the typed one, matching the interval table. The cast is
        ''' valid because NewRowFromBuilder produces every row.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istClientRowChanged(Me, New istClientRowChangeEvent(CType(e.Row, istClientRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the new values take effect, carrying the same row and action as the
        ''' untyped RowChanging event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istClientRowChanging(Me, New istClientRowChangeEvent(CType(e.Row, istClientRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires after the row has been marked deleted. Its current values can no longer be read at
        ''' this point.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istClientRowDeleted(Me, New istClientRowChangeEvent(CType(e.Row, istClientRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires while the row still holds its values, before deletion completes.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istClientRowDeleting(Me, New istClientRowChangeEvent(CType(e.Row, istClientRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveistClientRow(ByVal row As istClientRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class istClientRow
        Inherits DataRow

        ''' <summary>
        ''' Owning table, cast once in the constructor and used by every typed accessor to reach its
        ''' column.
        ''' </summary>
        Private tableistClient As istClientDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistClient = CType(Me.Table, istClientDataTable)
        End Sub

        ''' <summary>
        ''' Unlike dateint_UniId, this id column is nullable and has no auto-increment. Reading it
        ''' before it is assigned throws StrongTypingException.
        ''' </summary>
        Public Property client_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistClient.client_UniIdColumn) = value
            End Set
        End Property

        Public Property client_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistClient.client_TechIdColumn) = value
            End Set
        End Property

        Public Property client_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClient.client_NameColumn) = value
            End Set
        End Property

        Public Property client_trag_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_trag_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistClient.client_trag_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull flag does not read as False. It throws StrongTypingException, so a row whose
        ''' flags were never set cannot be tested with the typed property alone.
        ''' </summary>
        Public Property client_organizer() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_organizerColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_organizerColumn) = value
            End Set
        End Property

        Public Property client_OrganizerAgent() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_OrganizerAgentColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_OrganizerAgentColumn) = value
            End Set
        End Property

        Public Property client_OrganizerConsignee() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_OrganizerConsigneeColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_OrganizerConsigneeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored independently of client_trag_UniId in its own Int32 column. Nothing in this table
        ''' keeps the two values in step.
        ''' </summary>
        Public Property trag_trag_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistClient.trag_trag_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistClient.trag_trag_UniIdColumn) = value
            End Set
        End Property

        Public Property client_Reseller() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_ResellerColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_ResellerColumn) = value
            End Set
        End Property

        Public Property client_ResellerAgent() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_ResellerAgentColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_ResellerAgentColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The string getter follows the same rule as the other columns: DBNull throws
        ''' StrongTypingException rather than returning Nothing.
        ''' </summary>
        Public Property trag_UID() As String
            Get
                Try
                    Return CType(Me(Me.tableistClient.trag_UIDColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClient.trag_UIDColumn) = value
            End Set
        End Property

        Public Property client_ResellerConsignee() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_ResellerConsigneeColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_ResellerConsigneeColumn) = value
            End Set
        End Property

        Public Property client_ResellerMixed() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_ResellerMixedColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_ResellerMixedColumn) = value
            End Set
        End Property

        Public Property client_OrganizerMixed() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_OrganizerMixedColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClient.client_OrganizerMixedColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Null helpers exist for five columns: client_UniId, client_TechId, client_Name,
        ''' client_trag_UniId and client_organizer. For the other flags and ids, callers test with
        ''' the row's IsNull using the column name.
        ''' </summary>
        Public Function Isclient_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_UniIdColumn)
        End Function

        ''' <summary>
        ''' Writing DBNull is accepted because the column allows nulls. Afterwards the typed getter
        ''' for client_UniId throws until it is set again.
        ''' </summary>
        Public Sub Setclient_UniIdNull()
            Me(Me.tableistClient.client_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_TechIdColumn)
        End Function

        Public Sub Setclient_TechIdNull()
            Me(Me.tableistClient.client_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_NameColumn)
        End Function

        Public Sub Setclient_NameNull()
            Me(Me.tableistClient.client_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_trag_UniIdColumn)
        End Function

        Public Sub Setclient_trag_UniIdNull()
            Me(Me.tableistClient.client_trag_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Distinguishes an unset organizer flag from False, which the typed getter cannot do.
        ''' </summary>
        Public Function Isclient_organizerNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_organizerColumn)
        End Function

        Public Sub Setclient_organizerNull()
            Me(Me.tableistClient.client_organizerColumn) = System.Convert.DBNull
        End Sub
    End Class

#End Region

End Class
