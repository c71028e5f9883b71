' Declares part of the SeatingDS DataSet: typed table, row and event-argument classes that wrap
' plain DataTable and DataRow storage for a reservation-detail table, a passenger table and a seat
' table. Each typed table builds its columns and integer primary key in InitClass and keeps them
' in private fields. Rows come from NewRow through the NewRowFromBuilder override, so every row is
' a typed row that caches its owning table and reads its fields through that table's Friend column
' properties. Row change notifications pass through the On... overrides, which wrap each
' DataRowChangeEventArgs in a typed event object and raise a table-specific event. After any Clone
' or schema copy, InitVars must run so that the column fields point at the columns the table
' actually holds.
Imports System
Imports System.Data


Partial Public Class SeatingDS
    Inherits DataSet

    Partial Public Class istReservationDetailRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Holds the row and the action exactly as passed in and never changes them, so every
        ''' handler of one raised event sees the same pair.
        ''' </summary>
        Public Sub New(ByVal row As istReservationDetailRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns the typed row the change applies to; during a delete event the row may already
        ''' be marked Deleted, so reading its values can fail.
        ''' </summary>
        Public ReadOnly Property Row() As istReservationDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Says which DataRowAction (Add, Change, Delete and so on) produced the notification.
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Typed table for reservation detail records: one auto-numbered integer key plus three
    ''' nullable integer columns; DebuggerStepThrough makes the debugger step over its members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istReservationDetailContDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The four typed events mirror the base DataTable row events; each is raised from the
        ''' matching On... override after the base event has fired.
        ''' </summary>
        Public Event istReservationDetailContRowDeleted As istReservationDetailContRowChangeEventHandler
        Public Event istReservationDetailContRowDeleting As istReservationDetailContRowChangeEventHandler
        Public Event istReservationDetailContRowChanging As istReservationDetailContRowChangeEventHandler
        Public Event istReservationDetailContRowChanged As istReservationDetailContRowChangeEventHandler

        ''' <summary>
        ''' The column fields are filled by InitClass for a new table or by InitVars after cloning;
        ''' until one of them runs, the typed row accessors have no column to read.
        ''' </summary>
        Private columnresdetcont_UniId As DataColumn
        Private columnresdetcont_headcont_UniId As DataColumn
        Private columnresdetcont_transcont_UniId As DataColumn
        Private columnresdetcont_transstage_UniId As DataColumn

        ''' <summary>
        ''' Creates an empty table named "istReservationDetailCont" with its full schema, because
        ''' InitClass runs right away.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istReservationDetailCont")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing table but builds no columns; the source
        ''' table must belong to a DataSet, since its DataSet is read for comparison and a table
        ''' without one would fail here. CaseSensitive, Locale and Namespace are copied only when
        ''' they differ from the DataSet's own value, so a table that matches keeps following the
        ''' DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name string rather than by object identity.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied unconditionally, because
            ' the DataSet holds no value that they could inherit.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Browsable(False) hides Count from designer property grids; it simply reports Rows.Count,
        ''' including rows marked Deleted but not yet accepted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The column properties are Friend so that the typed row class can index its values by
        ''' DataColumn instead of by name.
        ''' </summary>
        Friend ReadOnly Property resdetcont_UniIdColumn() As DataColumn
            Get
                Return Me.columnresdetcont_UniId
            End Get
        End Property

        Friend ReadOnly Property resdetcont_headcont_UniIdColumn() As DataColumn
            Get
                Return Me.columnresdetcont_headcont_UniId
            End Get
        End Property

        Friend ReadOnly Property resdetcont_transcont_UniIdColumn() As DataColumn
            Get
                Return Me.columnresdetcont_transcont_UniId
            End Get
        End Property

        Friend ReadOnly Property resdetcont_transstage_UniIdColumn() As DataColumn
            Get
                Return Me.columnresdetcont_transstage_UniId
            End Get
        End Property

        ''' <summary>
        ''' Index access casts the stored row to the typed row; an index outside 0 to Count-1 throws
        ''' from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istReservationDetailContRow
            Get
                Return CType(Me.Rows(index), istReservationDetailContRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row the caller built with NewistReservationDetailContRow; a row that already
        ''' belongs to a table, or that duplicates an existing key, is rejected by Rows.Add.
        ''' </summary>
        Public Overloads Sub AddistReservationDetailContRow(ByVal row As istReservationDetailContRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and attaches a row in one call and returns it so that the caller can read
        ''' the generated key.
        ''' </summary>
        Public Overloads Function AddistReservationDetailContRow(ByVal resdetcont_headcont_UniId As Integer, ByVal resdetcont_transcont_UniId As Integer, ByVal resdetcont_transstage_UniId As Integer) As istReservationDetailContRow
            Dim rowistReservationDetailContRow As istReservationDetailContRow = CType(Me.NewRow, istReservationDetailContRow)
            With rowistReservationDetailContRow
                ' The values follow column order, key first; the key slot is Nothing so the caller
                ' never supplies it and the auto-increment column provides it.
                .ItemArray = New Object() {Nothing, resdetcont_headcont_UniId, resdetcont_transcont_UniId, resdetcont_transstage_UniId}
            End With
            Me.Rows.Add(rowistReservationDetailContRow)
            Return rowistReservationDetailContRow
        End Function

        ''' <summary>
        ''' Rows.Find searches the primary key set up in InitClass; when no row has that key the
        ''' result is Nothing, so callers must check before use.
        ''' </summary>
        Public Function FindByresdetcont_UniId(ByVal resdetcont_UniId As Integer) As istReservationDetailContRow
            Return CType(Me.Rows.Find(New Object() {resdetcont_UniId}), istReservationDetailContRow)
        End Function

        ''' <summary>
        ''' Makes the table usable in For Each; items come out as Object and need a cast to
        ''' istReservationDetailContRow.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone copies the schema into an instance made by CreateInstance; InitVars then
        ''' re-reads the column fields by name, so the typed accessors of the copy use the copy's
        ''' own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istReservationDetailContDataTable = CType(MyBase.Clone, istReservationDetailContDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets the DataTable base class create copies of the typed class rather than a plain
        ''' DataTable.
        ''' </summary>
        Protected Overloads Overrides Function CreateInstance() As DataTable
            Return New istReservationDetailContDataTable
        End Function

        ''' <summary>
        ''' Looks columns up by their exact names; if a name is not in the collection the lookup
        ''' returns Nothing, so renaming a column in InitClass requires the same change here.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnresdetcont_UniId = MyBase.Columns("resdetcont_UniId")
            Me.columnresdetcont_headcont_UniId = MyBase.Columns("resdetcont_headcont_UniId")
            Me.columnresdetcont_transcont_UniId = MyBase.Columns("resdetcont_transcont_UniId")
            Me.columnresdetcont_transstage_UniId = MyBase.Columns("resdetcont_transstage_UniId")
        End Sub

        ''' <summary>
        ''' Every column is an Integer mapped as an XML element. The unique constraint is flagged as
        ''' primary key, which makes resdetcont_UniId the key that Rows.Find uses.
        ''' </summary>
        Private Sub InitClass()
            Me.columnresdetcont_UniId = New DataColumn("resdetcont_UniId", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_UniId)
            Me.columnresdetcont_headcont_UniId = New DataColumn("resdetcont_headcont_UniId", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_headcont_UniId)
            Me.columnresdetcont_transcont_UniId = New DataColumn("resdetcont_transcont_UniId", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_transcont_UniId)
            Me.columnresdetcont_transstage_UniId = New DataColumn("resdetcont_transstage_UniId", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_transstage_UniId)
            Me.Constraints.Add(New UniqueConstraint("SeatingDSKey4", New DataColumn() {Me.columnresdetcont_UniId}, True))
            ' AutoIncrement with the default seed and step gives new rows 0, 1, 2 and so on in the
            ' order they are created. ReadOnly stops the key from being changed after the row is
            ' added, so the row's resdetcont_UniId setter is refused for attached rows.
            Me.columnresdetcont_UniId.AutoIncrement = True
            Me.columnresdetcont_UniId.AllowDBNull = False
            Me.columnresdetcont_UniId.ReadOnly = True
            Me.columnresdetcont_UniId.Unique = True
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with the table's schema; it becomes part of the table only
        ''' after AddistReservationDetailContRow or Rows.Add.
        ''' </summary>
        Public Function NewistReservationDetailContRow() As istReservationDetailContRow
            Return CType(Me.NewRow, istReservationDetailContRow)
        End Function

        ''' <summary>
        ''' NewRow calls this hook, which is why every row of this table is an
        ''' istReservationDetailContRow and the casts elsewhere succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istReservationDetailContRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base table so that its internal row handling uses
        ''' that type.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istReservationDetailContRow)
        End Function

        ''' <summary>
        ''' The base call runs first, so subscribers to the plain RowChanged event are notified
        ''' before subscribers to the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istReservationDetailContRowChanged(Me, New istReservationDetailContRowChangeEvent(CType(e.Row, istReservationDetailContRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the change is committed; an exception thrown by a handler here stops the
        ''' change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istReservationDetailContRowChanging(Me, New istReservationDetailContRowChangeEvent(CType(e.Row, istReservationDetailContRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istReservationDetailContRowDeleted(Me, New istReservationDetailContRowChangeEvent(CType(e.Row, istReservationDetailContRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion; as with Changing, a handler that throws prevents the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istReservationDetailContRowDeleting(Me, New istReservationDetailContRowChangeEvent(CType(e.Row, istReservationDetailContRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row from the collection at once, unlike Delete, which only marks it for
        ''' removal until changes are accepted.
        ''' </summary>
        Public Sub RemoveistReservationDetailContRow(ByVal row As istReservationDetailContRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    ''' <summary>
    ''' Typed row for istReservationDetailContDataTable; each property reads and writes through the
    ''' column objects that its table exposes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istReservationDetailContRow
        Inherits DataRow

        ''' <summary>
        ''' Cached once at construction so the property accessors avoid casting Me.Table on every
        ''' call.
        ''' </summary>
        Private tableistReservationDetailCont As istReservationDetailContDataTable

        ''' <summary>
        ''' Only the table's NewRowFromBuilder creates these rows, so the cast of Me.Table to the
        ''' typed table holds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistReservationDetailCont = CType(Me.Table, istReservationDetailContDataTable)
        End Sub

        ''' <summary>
        ''' Reads without a DBNull guard because the key column disallows nulls; the setter is
        ''' refused by the ReadOnly column once the row is in the table.
        ''' </summary>
        Public Property resdetcont_UniId() As Integer
            Get
                Return CType(Me(Me.tableistReservationDetailCont.resdetcont_UniIdColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistReservationDetailCont.resdetcont_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull value cannot be cast to Integer, so the getter turns the resulting
        ''' InvalidCastException into a StrongTypingException; check Isresdetcont_headcont_UniIdNull
        ''' first to avoid it.
        ''' </summary>
        Public Property resdetcont_headcont_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_headcont_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistReservationDetailCont.resdetcont_headcont_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same null rule as resdetcont_headcont_UniId: a stored DBNull throws
        ''' StrongTypingException on read.
        ''' </summary>
        Public Property resdetcont_transcont_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_transcont_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistReservationDetailCont.resdetcont_transcont_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same null rule as the other optional integers; assigning any Integer, including 0,
        ''' stores a real value and not DBNull.
        ''' </summary>
        Public Property resdetcont_transstage_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistReservationDetailCont.resdetcont_transstage_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistReservationDetailCont.resdetcont_transstage_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True when the column holds DBNull, which is the state a row starts in when no
        ''' value was supplied.
        ''' </summary>
        Public Function Isresdetcont_headcont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_headcont_UniIdColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value, the only way to clear the value, since the Integer setter cannot
        ''' take Nothing as null.
        ''' </summary>
        Public Sub Setresdetcont_headcont_UniIdNull()
            Me(Me.tableistReservationDetailCont.resdetcont_headcont_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isresdetcont_transcont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_transcont_UniIdColumn)
        End Function

        Public Sub Setresdetcont_transcont_UniIdNull()
            Me(Me.tableistReservationDetailCont.resdetcont_transcont_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for resdetcont_transstage_UniId: reading that property while this is True throws.
        ''' </summary>
        Public Function Isresdetcont_transstage_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetailCont.resdetcont_transstage_UniIdColumn)
        End Function

        Public Sub Setresdetcont_transstage_UniIdNull()
            Me(Me.tableistReservationDetailCont.resdetcont_transstage_UniIdColumn) = System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Carries a typed row and its DataRowAction to handlers of the four istReservationDetailCont
    ''' events.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istReservationDetailContRowChangeEvent
        Inherits EventArgs

        Private eventRow As istReservationDetailContRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istReservationDetailContRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istReservationDetailContRow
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
    ''' Typed passenger table: an auto-numbered integer key and one nullable name string, built with
    ''' the same pattern as istReservationDetailContDataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istReservationPassengerDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each event is raised by the matching On... override below, after the base DataTable
        ''' event of the same kind.
        ''' </summary>
        Public Event istReservationPassengerRowChanging As istReservationPassengerRowChangeEventHandler

        Public Event istReservationPassengerRowDeleted As istReservationPassengerRowChangeEventHandler

        Public Event istReservationPassengerRowDeleting As istReservationPassengerRowChangeEventHandler

        Public Event istReservationPassengerRowChanged As istReservationPassengerRowChangeEventHandler

        Private columnrespass_UniId As DataColumn
        Private columnrespass_Name As DataColumn

        Friend Sub New()
            MyBase.New("istReservationPassenger")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies table settings without creating columns; as above, the source must be attached to
        ''' a DataSet, and the column fields stay empty until InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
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
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property respass_UniIdColumn() As DataColumn
            Get
                Return Me.columnrespass_UniId
            End Get
        End Property

        Friend ReadOnly Property respass_NameColumn() As DataColumn
            Get
                Return Me.columnrespass_Name
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As istReservationPassengerRow
            Get
                Return CType(Me.Rows(index), istReservationPassengerRow)
            End Get
        End Property

        Public Overloads Sub AddistReservationPassengerRow(ByVal row As istReservationPassengerRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Adds a passenger with only a name; the key slot is Nothing so the auto-increment column
        ''' numbers the row, and the returned row exposes that number.
        ''' </summary>
        Public Overloads Function AddistReservationPassengerRow(ByVal respass_Name As String) As istReservationPassengerRow
            Dim rowistReservationPassengerRow As istReservationPassengerRow = CType(Me.NewRow, istReservationPassengerRow)
            With rowistReservationPassengerRow
                .ItemArray = New Object() {Nothing, respass_Name}
            End With
            Me.Rows.Add(rowistReservationPassengerRow)
            Return rowistReservationPassengerRow
        End Function

        ''' <summary>
        ''' Primary-key lookup on respass_UniId; returns Nothing when no passenger has that key.
        ''' </summary>
        Public Function FindByrespass_UniId(ByVal respass_UniId As Integer) As istReservationPassengerRow
            Return CType(Me.Rows.Find(New Object() {respass_UniId}), istReservationPassengerRow)
        End Function

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' After the base copy, InitVars rebinds both column fields to the clone's columns, which
        ''' the typed row accessors depend on.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istReservationPassengerDataTable = CType(MyBase.Clone, istReservationPassengerDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overloads Overrides Function CreateInstance() As DataTable
            Return New istReservationPassengerDataTable
        End Function

        ''' <summary>
        ''' Name lookups must match InitClass exactly, or the fields become Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnrespass_UniId = MyBase.Columns("respass_UniId")
            Me.columnrespass_Name = MyBase.Columns("respass_Name")
        End Sub

        ''' <summary>
        ''' respass_Name is a String column with no length or null restriction set here; the key
        ''' carries the primary-key constraint named "SeatingDSKey6".
        ''' </summary>
        Private Sub InitClass()
            Me.columnrespass_UniId = New DataColumn("respass_UniId", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_UniId)
            Me.columnrespass_Name = New DataColumn("respass_Name", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_Name)
            Me.Constraints.Add(New UniqueConstraint("SeatingDSKey6", New DataColumn() {Me.columnrespass_UniId}, True))
            ' Same key rules as the detail table: numbers start at 0 and step by 1, nulls are
            ' refused, and the value is fixed once the row is attached.
            Me.columnrespass_UniId.AutoIncrement = True
            Me.columnrespass_UniId.AllowDBNull = False
            Me.columnrespass_UniId.ReadOnly = True
            Me.columnrespass_UniId.Unique = True
        End Sub

        ''' <summary>
        ''' Returns a detached row; set respass_Name before adding it, or the name stays DBNull.
        ''' </summary>
        Public Function NewistReservationPassengerRow() As istReservationPassengerRow
            Return CType(Me.NewRow, istReservationPassengerRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istReservationPassengerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istReservationPassengerRow)
        End Function

        ''' <summary>
        ''' Base notification first, then the typed istReservationPassengerRowChanged event with the
        ''' row cast to its typed class.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istReservationPassengerRowChanged(Me, New istReservationPassengerRowChangeEvent(CType(e.Row, istReservationPassengerRow), e.Action))
        End Sub

        ''' <summary>
        ''' Handlers that throw here cancel the pending change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istReservationPassengerRowChanging(Me, New istReservationPassengerRowChangeEvent(CType(e.Row, istReservationPassengerRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istReservationPassengerRowDeleted(Me, New istReservationPassengerRowChangeEvent(CType(e.Row, istReservationPassengerRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istReservationPassengerRowDeleting(Me, New istReservationPassengerRowChangeEvent(CType(e.Row, istReservationPassengerRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row immediately instead of marking it Deleted, so no deleted version remains
        ''' to be reported.
        ''' </summary>
        Public Sub RemoveistReservationPassengerRow(ByVal row As istReservationPassengerRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    ''' <summary>
    ''' Typed passenger row whose properties go through the cached table's column objects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istReservationPassengerRow
        Inherits DataRow

        Private tableistReservationPassenger As istReservationPassengerDataTable

        ''' <summary>
        ''' NewRowFromBuilder is the only caller, which makes the cast of Me.Table to the passenger
        ''' table hold.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistReservationPassenger = CType(Me.Table, istReservationPassengerDataTable)
        End Sub

        Public Property respass_UniId() As Integer
            Get
                Return CType(Me(Me.tableistReservationPassenger.respass_UniIdColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistReservationPassenger.respass_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull name cannot be cast to String, so reading it throws StrongTypingException; an
        ''' empty string is a stored value, not a null.
        ''' </summary>
        Public Property respass_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistReservationPassenger.respass_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistReservationPassenger.respass_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Use this before reading respass_Name, since a row created without a name holds DBNull.
        ''' </summary>
        Public Function Isrespass_NameNull() As Boolean
            Return Me.IsNull(Me.tableistReservationPassenger.respass_NameColumn)
        End Function

        ''' <summary>
        ''' Clears the name by storing DBNull.Value; after this Isrespass_NameNull returns True.
        ''' </summary>
        Public Sub Setrespass_NameNull()
            Me(Me.tableistReservationPassenger.respass_NameColumn) = System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event arguments for passenger row changes, holding the typed row and the action unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istReservationPassengerRowChangeEvent
        Inherits EventArgs

        Private eventRow As istReservationPassengerRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istReservationPassengerRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istReservationPassengerRow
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
    Partial Public Class istSeatDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Seat table events follow the same order rule as the other tables: the typed event fires
        ''' after the base event.
        ''' </summary>
        Public Event istSeatRowDeleting As istSeatRowChangeEventHandler

        Public Event istSeatRowDeleted As istSeatRowChangeEventHandler

        Public Event istSeatRowChanging As istSeatRowChangeEventHandler

        Public Event istSeatRowChanged As istSeatRowChangeEventHandler

        ''' <summary>
        ''' Seven column fields: a key, a SysActive column and five reference columns for passenger,
        ''' bus map, head contract, transport contract and transport stage; the typed seat row reads
        ''' values through the Friend properties below.
        ''' </summary>
        Private columnseat_UniId As DataColumn
        Private columnseat_SysActive As DataColumn
        Private columnseat_respass_UniId As DataColumn
        Private columnseat_busmap_UniId As DataColumn
        Private columnseat_headcont_UniId As DataColumn
        Private columnseat_transcont_UniId As DataColumn
        Private columnseat_transstage_UniId As DataColumn

        Friend Sub New()
            MyBase.New("istSeat")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies table settings without columns, and the source table must belong to a DataSet, as
        ''' in the other typed tables.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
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
        End Sub

        ''' <summary>
        ''' Reports Rows.Count and is hidden from designer property grids.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Each Friend column property hands out the field as stored, so it returns Nothing until
        ''' the field has been assigned.
        ''' </summary>
        Friend ReadOnly Property seat_UniIdColumn() As DataColumn
            Get
                Return Me.columnseat_UniId
            End Get
        End Property

        Friend ReadOnly Property seat_SysActiveColumn() As DataColumn
            Get
                Return Me.columnseat_SysActive
            End Get
        End Property

        ''' <summary>
        ''' The passenger reference sits in the same integer space as respass_UniId of the passenger
        ''' table; no relation or constraint tying them together is declared here.
        ''' </summary>
        Friend ReadOnly Property seat_respass_UniIdColumn() As DataColumn
            Get
                Return Me.columnseat_respass_UniId
            End Get
        End Property

        Friend ReadOnly Property seat_busmap_UniIdColumn() As DataColumn
            Get
                Return Me.columnseat_busmap_UniId
            End Get
        End Property

        ''' <summary>
        ''' The head contract, transport contract and transport stage columns match the three
        ''' reference columns of the reservation detail table by role.
        ''' </summary>
        Friend ReadOnly Property seat_headcont_UniIdColumn() As DataColumn
            Get
                Return Me.columnseat_headcont_UniId
            End Get
        End Property

        Friend ReadOnly Property seat_transcont_UniIdColumn() As DataColumn
            Get
                Return Me.columnseat_transcont_UniId
            End Get
        End Property

        Friend ReadOnly Property seat_transstage_UniIdColumn() As DataColumn
            Get
                Return Me.columnseat_transstage_UniId
            End Get
        End Property

    End Class

End Class
