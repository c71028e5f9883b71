' Defines the typed tables, rows and event-argument classes nested in the SeatingDS dataset for
' three tables: a bus type record, a map of named cells at row and column positions, and a
' single-text-column print table. Each table overrides NewRowFromBuilder and GetRowType, so
' DataTable.NewRow and row loading produce the typed row class. Each row's constructor caches its
' owning table, and every property accessor reaches its column through that table's column fields.
' Those fields are filled by InitClass when a table builds its own schema, or by InitVars, which
' looks them up by name after Clone, so the column names in both places must stay identical. Row
' change notifications pass from the DataTable overrides into typed events that carry the typed
' row and the action.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class SeatingDS
  Inherits DataSet

  Partial Public Class istBusTypeUpperDataTable
    Inherits DataTable
    Implements System.Collections.IEnumerable

    Public Event istBusTypeUpperRowDeleting As istBusTypeUpperRowChangeEventHandler

    Public Event istBusTypeUpperRowDeleted As istBusTypeUpperRowChangeEventHandler

    Public Event istBusTypeUpperRowChanging As istBusTypeUpperRowChangeEventHandler

    Public Event istBusTypeUpperRowChanged As istBusTypeUpperRowChangeEventHandler

    ''' <summary>
    ''' Each column field is set once by InitClass and then used as the indexer key in the row
    ''' accessors, which is faster and safer against renames than looking columns up by string on
    ''' every read.
    ''' </summary>
    Private columnbustype_UniId As DataColumn

    Private columnbustype_Name As DataColumn

    Private columnbustype_Rows As DataColumn

    Private columnbustype_Cols As DataColumn

    Private columnbustype_MaxSpace As DataColumn

    Private columnbustype_UpperDeck As DataColumn

    Private columnbustype_lower_UniId As DataColumn

    ''' <summary>
    ''' Columns are added in a fixed order, and positional ItemArray assignments depend on that
    ''' order. The id column is generated rather than supplied: AutoIncrement with the default seed
    ''' 0 and step 1 gives successive new rows 0, 1, 2 and so on. ReadOnly rejects later edits to
    ''' it.
    ''' </summary>
    Private Sub InitClass()
      Me.columnbustype_UniId = New DataColumn("bustype_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnbustype_UniId)
      Me.columnbustype_Name = New DataColumn("bustype_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnbustype_Name)
      Me.columnbustype_Rows = New DataColumn("bustype_Rows", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnbustype_Rows)
      Me.columnbustype_Cols = New DataColumn("bustype_Cols", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnbustype_Cols)
      Me.columnbustype_MaxSpace = New DataColumn("bustype_MaxSpace", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnbustype_MaxSpace)
      Me.columnbustype_UpperDeck = New DataColumn("bustype_UpperDeck", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnbustype_UpperDeck)
      Me.columnbustype_lower_UniId = New DataColumn("bustype_lower_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(Me.columnbustype_lower_UniId)
      ' Passing True makes this unique constraint the table's primary key, so Rows.Find works on
      ' bustype_UniId and adding a second row with an existing id throws a ConstraintException.
      Me.Constraints.Add(New UniqueConstraint("SeatingDSKey10", New DataColumn() {Me.columnbustype_UniId}, True))
      Me.columnbustype_UniId.AutoIncrement = True
      Me.columnbustype_UniId.AllowDBNull = False
      Me.columnbustype_UniId.ReadOnly = True
      Me.columnbustype_UniId.Unique = True
    End Sub

    ''' <summary>
    ''' Returns a detached row with the auto-numbered id already assigned. It only becomes part of
    ''' the table, and raises change events, once it is passed to Rows.Add.
    ''' </summary>
    Public Function NewistBusTypeUpperRow() As istBusTypeUpperRow
      Return CType(Me.NewRow, istBusTypeUpperRow)
    End Function

    ''' <summary>
    ''' DataTable calls this for every row it creates, including rows read from XML or filled by an
    ''' adapter. This is why every CType to istBusTypeUpperRow in this class succeeds.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New istBusTypeUpperRow(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(istBusTypeUpperRow)
    End Function

    ''' <summary>
    ''' The base handler runs first, so untyped RowChanged subscribers are notified before the typed
    ''' event. A new event-argument object is allocated on every change, even when nobody is
    ''' subscribed.
    ''' </summary>
    Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
      MyBase.OnRowChanged(e)
      RaiseEvent istBusTypeUpperRowChanged(Me, New istBusTypeUpperRowChangeEvent(CType(e.Row, istBusTypeUpperRow), e.Action))
    End Sub

    ''' <summary>
    ''' Raised before the change is committed. An exception thrown by a handler propagates to the
    ''' code that made the change, and the change is not applied.
    ''' </summary>
    Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
      MyBase.OnRowChanging(e)
      RaiseEvent istBusTypeUpperRowChanging(Me, New istBusTypeUpperRowChangeEvent(CType(e.Row, istBusTypeUpperRow), e.Action))
    End Sub

    ''' <summary>
    ''' Raised after deletion, when the row's current values can no longer be read, so handlers that
    ''' need data must use the original version or the Deleting event.
    ''' </summary>
    Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
      MyBase.OnRowDeleted(e)
      RaiseEvent istBusTypeUpperRowDeleted(Me, New istBusTypeUpperRowChangeEvent(CType(e.Row, istBusTypeUpperRow), e.Action))
    End Sub

    ''' <summary>
    ''' Raised while the row's values are still readable, which makes this the place to inspect a
    ''' row that is about to be deleted.
    ''' </summary>
    Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
      MyBase.OnRowDeleting(e)
      RaiseEvent istBusTypeUpperRowDeleting(Me, New istBusTypeUpperRowChangeEvent(CType(e.Row, istBusTypeUpperRow), e.Action))
    End Sub

    ''' <summary>
    ''' Rows.Remove deletes the row and accepts that change at once, so the row becomes Detached
    ''' instead of staying in the Deleted state that an adapter update would need to see.
    ''' </summary>
    Public Sub RemoveistBusTypeUpperRow(ByVal row As istBusTypeUpperRow)
      Me.Rows.Remove(row)
    End Sub

  End Class

  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class istBusTypeUpperRow
    Inherits DataRow

    ''' <summary>
    ''' A cached, typed reference to the owning table, so each accessor can reach the column objects
    ''' without casting Me.Table again.
    ''' </summary>
    Private tableistBusTypeUpper As istBusTypeUpperDataTable

    ''' <summary>
    ''' The builder attaches the row to its table before MyBase.New returns, so Me.Table is already
    ''' set here. The cast fails if the row is built for any other table type.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      Me.tableistBusTypeUpper = CType(Me.Table, istBusTypeUpperDataTable)
    End Sub

    ''' <summary>
    ''' There is no DBNull guard here, because the column disallows nulls and AutoIncrement fills it
    ''' when the row is created.
    ''' </summary>
    Public Property bustype_UniId() As Integer
      Get
        Return CType(Me(Me.tableistBusTypeUpper.bustype_UniIdColumn), Integer)
      End Get
      Set(ByVal Value As Integer)
        Me(Me.tableistBusTypeUpper.bustype_UniIdColumn) = Value
      End Set
    End Property

    ''' <summary>
    ''' Reading a DBNull cell makes the String cast throw InvalidCastException, which is rethrown as
    ''' StrongTypingException with the cause attached. Callers should test Isbustype_NameNull before
    ''' reading.
    ''' </summary>
    Public Property bustype_Name() As String
      Get
        Try
          Return CType(Me(Me.tableistBusTypeUpper.bustype_NameColumn), String)
        Catch e As InvalidCastException
          Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
        End Try
      End Get
      Set(ByVal Value As String)
        Me(Me.tableistBusTypeUpper.bustype_NameColumn) = Value
      End Set
    End Property

    ''' <summary>
    ''' Uses the same DBNull guard as bustype_Name. A row added without a value in this column
    ''' throws on read rather than returning 0.
    ''' </summary>
    Public Property bustype_Rows() As Integer
      Get
        Try
          Return CType(Me(Me.tableistBusTypeUpper.bustype_RowsColumn), Integer)
        Catch e As InvalidCastException
          Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
        End Try
      End Get
      Set(ByVal Value As Integer)
        Me(Me.tableistBusTypeUpper.bustype_RowsColumn) = Value
      End Set
    End Property

    Public Property bustype_Cols() As Integer
      Get
        Try
          Return CType(Me(Me.tableistBusTypeUpper.bustype_ColsColumn), Integer)
        Catch e As InvalidCastException
          Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
        End Try
      End Get
      Set(ByVal Value As Integer)
        Me(Me.tableistBusTypeUpper.bustype_ColsColumn) = Value
      End Set
    End Property

    Public Property bustype_MaxSpace() As Integer
      Get
        Try
          Return CType(Me(Me.tableistBusTypeUpper.bustype_MaxSpaceColumn), Integer)
        Catch e As InvalidCastException
          Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
        End Try
      End Get
      Set(ByVal Value As Integer)
        Me(Me.tableistBusTypeUpper.bustype_MaxSpaceColumn) = Value
      End Set
    End Property

    ''' <summary>
    ''' A missing deck flag throws on read instead of reading as False, so callers must check
    ''' Isbustype_UpperDeckNull to tell "unset" apart from "False".
    ''' </summary>
    Public Property bustype_UpperDeck() As Boolean
      Get
        Try
          Return CType(Me(Me.tableistBusTypeUpper.bustype_UpperDeckColumn), Boolean)
        Catch e As InvalidCastException
          Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
        End Try
      End Get
      Set(ByVal Value As Boolean)
        Me(Me.tableistBusTypeUpper.bustype_UpperDeckColumn) = Value
      End Set
    End Property

    ''' <summary>
    ''' A plain nullable Int32. No relation or constraint in this table ties the value to any other
    ''' row, so any integer is accepted.
    ''' </summary>
    Public Property bustype_lower_UniId() As Integer
      Get
        Try
          Return CType(Me(Me.tableistBusTypeUpper.bustype_lower_UniIdColumn), Integer)
        Catch e As InvalidCastException
          Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
        End Try
      End Get
      Set(ByVal Value As Integer)
        Me(Me.tableistBusTypeUpper.bustype_lower_UniIdColumn) = Value
      End Set
    End Property

    ''' <summary>
    ''' Each IsXNull and SetXNull pair is the only way to test or store an empty value, because the
    ''' typed properties cannot carry DBNull.
    ''' </summary>
    Public Function Isbustype_NameNull() As Boolean
      Return Me.IsNull(Me.tableistBusTypeUpper.bustype_NameColumn)
    End Function

    ''' <summary>
    ''' Writing DBNull raises the usual changing and changed events. After this call, the typed
    ''' getter throws until a real value is assigned.
    ''' </summary>
    Public Sub Setbustype_NameNull()
      Me(Me.tableistBusTypeUpper.bustype_NameColumn) = System.Convert.DBNull
    End Sub

    Public Function Isbustype_RowsNull() As Boolean
      Return Me.IsNull(Me.tableistBusTypeUpper.bustype_RowsColumn)
    End Function

    Public Sub Setbustype_RowsNull()
      Me(Me.tableistBusTypeUpper.bustype_RowsColumn) = System.Convert.DBNull
    End Sub

    Public Function Isbustype_ColsNull() As Boolean
      Return Me.IsNull(Me.tableistBusTypeUpper.bustype_ColsColumn)
    End Function

    Public Sub Setbustype_ColsNull()
      Me(Me.tableistBusTypeUpper.bustype_ColsColumn) = System.Convert.DBNull
    End Sub

    Public Function Isbustype_MaxSpaceNull() As Boolean
      Return Me.IsNull(Me.tableistBusTypeUpper.bustype_MaxSpaceColumn)
    End Function

    Public Sub Setbustype_MaxSpaceNull()
      Me(Me.tableistBusTypeUpper.bustype_MaxSpaceColumn) = System.Convert.DBNull
    End Sub

    Public Function Isbustype_UpperDeckNull() As Boolean
      Return Me.IsNull(Me.tableistBusTypeUpper.bustype_UpperDeckColumn)
    End Function

    Public Sub Setbustype_UpperDeckNull()
      Me(Me.tableistBusTypeUpper.bustype_UpperDeckColumn) = System.Convert.DBNull
    End Sub

    Public Function Isbustype_lower_UniIdNull() As Boolean
      Return Me.IsNull(Me.tableistBusTypeUpper.bustype_lower_UniIdColumn)
    End Function

    Public Sub Setbustype_lower_UniIdNull()
      Me(Me.tableistBusTypeUpper.bustype_lower_UniIdColumn) = System.Convert.DBNull
    End Sub
  End Class

  ''' <summary>
  ''' Captures the row reference and action at the moment the event is raised, and exposes them
  ''' read-only to handlers.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class istBusTypeUpperRowChangeEvent
    Inherits EventArgs

    Private eventRow As istBusTypeUpperRow

    Private eventAction As DataRowAction

    Public Sub New(ByVal row As istBusTypeUpperRow, ByVal action As DataRowAction)
      MyBase.New()
      Me.eventRow = row
      Me.eventAction = action
    End Sub

    Public ReadOnly Property Row() As istBusTypeUpperRow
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
  ''' A typed table of named cells keyed by row and column numbers, with an auto-numbered id.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class istBusMapUpperDataTable
    Inherits DataTable
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Set by InitClass or InitVars and read by the istBusMapUpperRow accessors.
    ''' </summary>
    Private columnbusmap_UniId As DataColumn

    Private columnbusmap_Row As DataColumn

    Private columnbusmap_Col As DataColumn

    Private columnbusmap_Name As DataColumn

    Public Event istBusMapUpperRowDeleting As istBusMapUpperRowChangeEventHandler

    Public Event istBusMapUpperRowDeleted As istBusMapUpperRowChangeEventHandler

    Public Event istBusMapUpperRowChanged As istBusMapUpperRowChangeEventHandler

    Public Event istBusMapUpperRowChanging As istBusMapUpperRowChangeEventHandler

    ''' <summary>
    ''' Fixes the table name and builds the four columns, so a table made this way is ready to use
    ''' at once.
    ''' </summary>
    Friend Sub New()
      MyBase.New("istBusMapUpper")
      Me.InitClass()
    End Sub

    ''' <summary>
    ''' Copies table-level settings from an existing table, and only overrides case sensitivity,
    ''' locale and namespace when they differ from that table's dataset. table.DataSet must not be
    ''' Nothing. No columns are created here, so the column fields stay Nothing until InitVars is
    ''' called.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      If table.CaseSensitive <> table.DataSet.CaseSensitive Then
        Me.CaseSensitive = table.CaseSensitive
      End If
      If table.Locale.ToString() <> table.DataSet.Locale.ToString() Then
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
    ''' Hidden from designer property grids. The value is simply the number of rows in the Rows
    ''' collection, including rows in the Deleted state.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(False)> _
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    Friend ReadOnly Property busmap_UniIdColumn() As DataColumn
      Get
        Return Me.columnbusmap_UniId
      End Get
    End Property

    Friend ReadOnly Property busmap_RowColumn() As DataColumn
      Get
        Return Me.columnbusmap_Row
      End Get
    End Property

    Friend ReadOnly Property busmap_ColColumn() As DataColumn
      Get
        Return Me.columnbusmap_Col
      End Get
    End Property

    Friend ReadOnly Property busmap_NameColumn() As DataColumn
      Get
        Return Me.columnbusmap_Name
      End Get
    End Property

    ''' <summary>
    ''' Indexes by position in Rows, not by id. An index outside 0 to Count - 1 throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As istBusMapUpperRow
      Get
        Return CType(Me.Rows(index), istBusMapUpperRow)
      End Get
    End Property

    Public Sub AddistBusMapUpperRow(ByVal row As istBusMapUpperRow)
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Nothing in the first slot leaves the auto-number in place, and the other values map by
    ''' position onto the InitClass column order. For example, AddistBusMapUpperRow(2, 3, "A1") adds
    ''' a row with id 0 in a fresh table, busmap_Row 2, busmap_Col 3 and busmap_Name "A1".
    ''' </summary>
    Public Function AddistBusMapUpperRow(ByVal busmap_Row As Integer, ByVal busmap_Col As Integer, ByVal busmap_Name As String) As istBusMapUpperRow
      Dim rowistBusMapUpperRow As istBusMapUpperRow = CType(Me.NewRow, istBusMapUpperRow)
      rowistBusMapUpperRow.ItemArray = New [Object]() {Nothing, busmap_Row, busmap_Col, busmap_Name}
      Me.Rows.Add(rowistBusMapUpperRow)
      Return rowistBusMapUpperRow
    End Function

    ''' <summary>
    ''' Enumerates the underlying DataRow objects, so For Each items are typed as Object and must be
    ''' cast to istBusMapUpperRow.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' The base Clone copies the schema into a new instance from CreateInstance. InitVars then
    ''' rebinds the column fields by name, so accessors on the copy read the copy's own columns.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As istBusMapUpperDataTable = CType(MyBase.Clone, istBusMapUpperDataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' Used by the base Clone and Copy so that the copy keeps this typed class and its row factory.
    ''' </summary>
    Protected Overrides Function CreateInstance() As DataTable
      Return New istBusMapUpperDataTable
    End Function

    ''' <summary>
    ''' Looks each column up by name. A column name that is absent yields Nothing, and the matching
    ''' accessor then fails when it is used.
    ''' </summary>
    Friend Sub InitVars()
      Me.columnbusmap_UniId = MyBase.Columns("busmap_UniId")
      Me.columnbusmap_Row = MyBase.Columns("busmap_Row")
      Me.columnbusmap_Col = MyBase.Columns("busmap_Col")
      Me.columnbusmap_Name = MyBase.Columns("busmap_Name")
    End Sub

    ''' <summary>
    ''' The id is auto-numbered and non-null, but unlike the bus type table no unique or primary key
    ''' constraint is declared, so Rows.Find cannot be used on this table.
    ''' </summary>
    Private Sub InitClass()
      Me.columnbusmap_UniId = New DataColumn("busmap_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnbusmap_UniId)
      Me.columnbusmap_Row = New DataColumn("busmap_Row", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnbusmap_Row)
      Me.columnbusmap_Col = New DataColumn("busmap_Col", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnbusmap_Col)
      Me.columnbusmap_Name = New DataColumn("busmap_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnbusmap_Name)
      Me.columnbusmap_UniId.AutoIncrement = True
      Me.columnbusmap_UniId.AllowDBNull = False
      Me.columnbusmap_UniId.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Returns a detached typed row with its id already generated. Add it with
    ''' AddistBusMapUpperRow(row) to make it part of the table.
    ''' </summary>
    Public Function NewistBusMapUpperRow() As istBusMapUpperRow
      Return CType(Me.NewRow, istBusMapUpperRow)
    End Function

    ''' <summary>
    ''' This guarantees that every row in the table is an istBusMapUpperRow, which all the casts in
    ''' the event overrides rely on.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New istBusMapUpperRow(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(istBusMapUpperRow)
    End Function

    ''' <summary>
    ''' The untyped base event fires first, then the typed one with the same action.
    ''' </summary>
    Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
      MyBase.OnRowChanged(e)
      RaiseEvent istBusMapUpperRowChanged(Me, New istBusMapUpperRowChangeEvent(CType(e.Row, istBusMapUpperRow), e.Action))
    End Sub

    Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
      MyBase.OnRowChanging(e)
      RaiseEvent istBusMapUpperRowChanging(Me, New istBusMapUpperRowChangeEvent(CType(e.Row, istBusMapUpperRow), e.Action))
    End Sub

    Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
      MyBase.OnRowDeleted(e)
      RaiseEvent istBusMapUpperRowDeleted(Me, New istBusMapUpperRowChangeEvent(CType(e.Row, istBusMapUpperRow), e.Action))
    End Sub

    Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
      MyBase.OnRowDeleting(e)
      RaiseEvent istBusMapUpperRowDeleting(Me, New istBusMapUpperRowChangeEvent(CType(e.Row, istBusMapUpperRow), e.Action))
    End Sub

    ''' <summary>
    ''' Removes the row outright and leaves it Detached, rather than marking it Deleted.
    ''' </summary>
    Public Sub RemoveistBusMapUpperRow(ByVal row As istBusMapUpperRow)
      Me.Rows.Remove(row)
    End Sub

  End Class

  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class istBusMapUpperRow
    Inherits DataRow

    Private tableistBusMapUpper As istBusMapUpperDataTable

    ''' <summary>
    ''' Caches the owning table so the accessors below can reach its column fields directly.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      Me.tableistBusMapUpper = CType(Me.Table, istBusMapUpperDataTable)
    End Sub

    Public Property busmap_UniId() As Integer
      Get
        Return CType(Me(Me.tableistBusMapUpper.busmap_UniIdColumn), Integer)
      End Get
      Set(ByVal Value As Integer)
        Me(Me.tableistBusMapUpper.busmap_UniIdColumn) = Value
      End Set
    End Property

    ''' <summary>
    ''' A DBNull cell makes the Integer cast fail, and the failure is reported as
    ''' StrongTypingException. Check Isbusmap_RowNull before reading.
    ''' </summary>
    Public Property busmap_Row() As Integer
      Get
        Try
          Return CType(Me(Me.tableistBusMapUpper.busmap_RowColumn), Integer)
        Catch e As InvalidCastException
          Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
        End Try
      End Get
      Set(ByVal Value As Integer)
        Me(Me.tableistBusMapUpper.busmap_RowColumn) = Value
      End Set
    End Property

    Public Property busmap_Col() As Integer
      Get
        Try
          Return CType(Me(Me.tableistBusMapUpper.busmap_ColColumn), Integer)
        Catch e As InvalidCastException
          Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
        End Try
      End Get
      Set(ByVal Value As Integer)
        Me(Me.tableistBusMapUpper.busmap_ColColumn) = Value
      End Set
    End Property

    ''' <summary>
    ''' Reading an empty name throws rather than returning Nothing or an empty string.
    ''' </summary>
    Public Property busmap_Name() As String
      Get
        Try
          Return CType(Me(Me.tableistBusMapUpper.busmap_NameColumn), String)
        Catch e As InvalidCastException
          Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
        End Try
      End Get
      Set(ByVal Value As String)
        Me(Me.tableistBusMapUpper.busmap_NameColumn) = Value
      End Set
    End Property

    ''' <summary>
    ''' The id has no null pair, because its column disallows nulls. Only the three data columns can
    ''' be tested for or set to DBNull.
    ''' </summary>
    Public Function Isbusmap_RowNull() As Boolean
      Return Me.IsNull(Me.tableistBusMapUpper.busmap_RowColumn)
    End Function

    Public Sub Setbusmap_RowNull()
      Me(Me.tableistBusMapUpper.busmap_RowColumn) = System.Convert.DBNull
    End Sub

    Public Function Isbusmap_ColNull() As Boolean
      Return Me.IsNull(Me.tableistBusMapUpper.busmap_ColColumn)
    End Function

    Public Sub Setbusmap_ColNull()
      Me(Me.tableistBusMapUpper.busmap_ColColumn) = System.Convert.DBNull
    End Sub

    Public Function Isbusmap_NameNull() As Boolean
      Return Me.IsNull(Me.tableistBusMapUpper.busmap_NameColumn)
    End Function

    Public Sub Setbusmap_NameNull()
      Me(Me.tableistBusMapUpper.busmap_NameColumn) = System.Convert.DBNull
    End Sub
  End Class

  ''' <summary>
  ''' Immutable arguments for the four istBusMapUpper row events, holding the affected row and the
  ''' DataRowAction.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class istBusMapUpperRowChangeEvent
    Inherits EventArgs

    Private eventRow As istBusMapUpperRow

    Private eventAction As DataRowAction

    Public Sub New(ByVal row As istBusMapUpperRow, ByVal action As DataRowAction)
      MyBase.New()
      Me.eventRow = row
      Me.eventAction = action
    End Sub

    Public ReadOnly Property Row() As istBusMapUpperRow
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
  Partial Public Class BusSeatPrintDataTable
    Inherits DataTable
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Typed row events for the print table. Handlers receive the typed row and the action.
    ''' </summary>
    Public Event BusSeatPrintRowDeleted As BusSeatPrintRowChangeEventHandler

    Public Event BusSeatPrintRowChanged As BusSeatPrintRowChangeEventHandler

    Public Event BusSeatPrintRowDeleting As BusSeatPrintRowChangeEventHandler

    Public Event BusSeatPrintRowChanging As BusSeatPrintRowChangeEventHandler

    ''' <summary>
    ''' The only column in this table; each row holds a single text value.
    ''' </summary>
    Private columnrow As DataColumn

    ''' <summary>
    ''' Names the table and builds its single column immediately.
    ''' </summary>
    Friend Sub New()
      MyBase.New("BusSeatPrint")
      Me.InitClass()
    End Sub

    ''' <summary>
    ''' Copies only table-level settings. The column field stays Nothing until InitVars runs. The
    ''' source table must belong to a dataset, or the comparisons fail.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      If table.CaseSensitive <> table.DataSet.CaseSensitive Then
        Me.CaseSensitive = table.CaseSensitive
      End If
      If table.Locale.ToString() <> table.DataSet.Locale.ToString() Then
        Me.Locale = table.Locale
      End If
      If table.Namespace <> table.DataSet.Namespace Then
        Me.Namespace = table.Namespace
      End If
      Me.Prefix = table.Prefix
      Me.MinimumCapacity = table.MinimumCapacity
      Me.DisplayExpression = table.DisplayExpression
    End Sub

    <System.ComponentModel.BrowsableAttribute(False)> _
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    Friend ReadOnly Property rowColumn() As DataColumn
      Get
        Return Me.columnrow
      End Get
    End Property

    ''' <summary>
    ''' Indexes by position in Rows. It is a cast view, not a copy, so edits change the table.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As BusSeatPrintRow
      Get
        Return CType(Me.Rows(index), BusSeatPrintRow)
      End Get
    End Property

    Public Sub AddBusSeatPrintRow(ByVal row As BusSeatPrintRow)
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' The parameter named row is the cell text, not a row object. For example,
    ''' AddBusSeatPrintRow("A B") appends one row whose row column holds "A B".
    ''' </summary>
    Public Function AddBusSeatPrintRow(ByVal row As String) As BusSeatPrintRow
      Dim rowBusSeatPrintRow As BusSeatPrintRow = CType(Me.NewRow, BusSeatPrintRow)
      rowBusSeatPrintRow.ItemArray = New [Object]() {row}
      Me.Rows.Add(rowBusSeatPrintRow)
      Return rowBusSeatPrintRow
    End Function

    ''' <summary>
    ''' Returns the untyped Rows enumerator, so items need a cast to the typed row class.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' Rebinds columnrow to the copy's own "row" column after the base schema copy.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As BusSeatPrintDataTable = CType(MyBase.Clone, BusSeatPrintDataTable)
      cln.InitVars()
      Return cln
    End Function

    Protected Overrides Function CreateInstance() As DataTable
      Return New BusSeatPrintDataTable
    End Function

    ''' <summary>
    ''' A lookup by name. This must match the name used in InitClass, or columnrow becomes Nothing.
    ''' </summary>
    Friend Sub InitVars()
      Me.columnrow = MyBase.Columns("row")
    End Sub

    ''' <summary>
    ''' A single nullable string column with no key or constraint, so duplicate and empty values are
    ''' all accepted.
    ''' </summary>
    Private Sub InitClass()
      Me.columnrow = New DataColumn("row", GetType(System.String), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(Me.columnrow)
    End Sub

    Public Function NewBusSeatPrintRow() As BusSeatPrintRow
      Return CType(Me.NewRow, BusSeatPrintRow)
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New BusSeatPrintRow(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(BusSeatPrintRow)
    End Function

    ''' <summary>
    ''' Runs after the base RowChanged notification and forwards the same action with the row cast
    ''' to its typed class.
    ''' </summary>
    Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
      MyBase.OnRowChanged(e)
      RaiseEvent BusSeatPrintRowChanged(Me, New BusSeatPrintRowChangeEvent(CType(e.Row, BusSeatPrintRow), e.Action))
    End Sub
  End Class

End Class
