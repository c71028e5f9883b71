' Strongly typed wrappers over the ADO.NET DataTable and DataRow classes for two tables of
' ReservationBookingDS: a currency table with an auto-numbered id and a name, and a client table
' with eleven id, name, flag and string columns. Each table class either builds its columns or
' rebinds them, and keeps them in private fields. It overrides NewRowFromBuilder so that the rows
' it creates are its own typed row class. That row class holds a reference to its table and reads
' and writes every value through the cached columns. Row events from the base DataTable run
' through their base handlers first and are then raised again as typed events that carry the typed
' row and its DataRowAction. InitClass or InitVars must set the column fields before any typed row
' accessor is used, because every accessor indexes the row by those fields.
Imports System.ComponentModel


Partial Public Class ReservationBookingDS
    Inherits DataSet

    Partial Public Class istCurrencyDataTable
        Inherits DataTable
        Implements IEnumerable

        ''' <summary>
        ''' Copies only table-level settings from an existing table, not its columns or rows, so the
        ''' column fields stay unset until InitVars runs. The source table must belong to a DataSet,
        ''' because the DataSet's settings are read for comparison. Case sensitivity, locale and
        ''' namespace are copied only where the table differs from its DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            ' This parses as (a = b) = False, which is a not-equal test on the culture names. A
            ' de-DE table inside an en-US DataSet gives False = False, which is True, so the
            ' table's own locale is copied.
            If (table.Locale.ToString = table.DataSet.Locale.ToString = False) Then Me.Locale = table.Locale
            If (table.Namespace = table.DataSet.Namespace = False) Then Me.Namespace = table.Namespace
            ' Prefix, minimum capacity and display expression are copied whether or not they
            ' differ.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

#Region "properties"

        ''' <summary>
        ''' Hidden from designer property grids. The count reads the raw row collection, so it
        ''' includes rows marked Deleted whose changes have not yet been accepted.
        ''' </summary>
        <Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Used by istCurrencyRow to index its values. It returns whatever InitClass or InitVars
        ''' last stored, and Nothing if InitVars did not find the column.
        ''' </summary>
        Friend ReadOnly Property curr_UniIdColumn() As DataColumn
            Get
                Return columncurr_UniId
            End Get
        End Property

        Friend ReadOnly Property curr_NameColumn() As DataColumn
            Get
                Return columncurr_Name
            End Get
        End Property

#End Region

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder makes every row of this table an
        ''' istCurrencyRow. An index outside 0 to Count - 1 makes the row collection throw.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCurrencyRow
            Get
                Return CType(Me.Rows(index), istCurrencyRow)
            End Get
        End Property

#Region "Public Methods"

        ''' <summary>
        ''' Appends a row built with NewistCurrencyRow. The row collection rejects a row that
        ''' already belongs to this or another table.
        ''' </summary>
        Public Overloads Sub AddistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and appends a row in one call, then returns it so the caller can read its
        ''' generated id.
        ''' </summary>
        Public Overloads Function AddistCurrencyRow(ByVal curr_Name As String) As istCurrencyRow
            ' NewRow has already given the row its next auto-increment id. InitClass sets neither
            ' seed nor step, so they stay at 0 and 1, and the first three rows added get ids 0, 1
            ' and 2.
            Dim rowistCurrencyRow As istCurrencyRow = CType(Me.NewRow, istCurrencyRow)
            ' The array follows InitClass column order. ItemArray skips null entries, so Nothing
            ' in the id slot leaves the generated id in place, and a Nothing name leaves the name
            ' as DBNull.
            rowistCurrencyRow.ItemArray = New Object() {Nothing, curr_Name}
            Me.Rows.Add(rowistCurrencyRow)
            Return rowistCurrencyRow
        End Function

        ''' <summary>
        ''' Yields the rows as Object, including rows marked Deleted, so callers cast each one to
        ''' istCurrencyRow. Adding or removing rows while enumerating makes the enumerator throw.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone creates the copy through CreateInstance and gives it this table's schema.
        ''' InitVars then points the copy's column fields at the copy's own columns; without that,
        ''' typed accessors on cloned rows would not be bound to the copy's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istCurrencyDataTable = CType(MyBase.Clone, istCurrencyDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The DataTable base calls this whenever it needs a fresh instance, as Clone does, so
        ''' copies keep this typed class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istCurrencyDataTable
        End Function

        ''' <summary>
        ''' Rebinds the column fields by name to columns that already exist. A missing name yields
        ''' Nothing, and the typed row accessors then fail when they are used.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
        End Sub

        ''' <summary>
        ''' Creates the schema. The order in which columns are added fixes the ItemArray order that
        ''' AddistCurrencyRow relies on. MappingType.Element writes each column as an XML element.
        ''' </summary>
        Private Sub InitClass()
            Me.columncurr_UniId = New DataColumn("curr_UniId", GetType(System.Int32), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_UniId)
            Me.columncurr_Name = New DataColumn("curr_Name", GetType(System.String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
            ' The table generates the id, the id must always hold a value, and it may not be
            ' edited. For these reasons the row's getter for it needs no DBNull check.
            Me.columncurr_UniId.AutoIncrement = True
            Me.columncurr_UniId.AllowDBNull = False
            Me.columncurr_UniId.ReadOnly = True
        End Sub

        ''' <summary>
        ''' Returns a detached row that already carries its generated id. The row is not in the
        ''' table until it is passed to AddistCurrencyRow(row).
        ''' </summary>
        Public Function NewistCurrencyRow() As istCurrencyRow
            Return CType(Me.NewRow, istCurrencyRow)
        End Function

        ''' <summary>
        ''' The DataTable base calls this for each row it creates, which is what makes the casts to
        ''' istCurrencyRow elsewhere valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istCurrencyRow(builder)
        End Function

        ''' <summary>
        ''' Tells the DataTable base which row class this table produces.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istCurrencyRow)
        End Function

        ''' <summary>
        ''' Runs the base handlers first, then raises the typed event with the same row and action,
        ''' so listeners on either event see the same change.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCurrencyRowChanged(Me, New istCurrencyRowChangeEvent(CType(e.Row, istCurrencyRow), e.Action))
        End Sub

        ''' <summary>
        ''' Changing and Deleting fire before the change takes effect, so a handler of the typed
        ''' event that throws stops the change, just as with the base event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCurrencyRowChanging(Me, New istCurrencyRowChangeEvent(CType(e.Row, istCurrencyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCurrencyRowDeleted(Me, New istCurrencyRowChangeEvent(CType(e.Row, istCurrencyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCurrencyRowDeleting(Me, New istCurrencyRowChangeEvent(CType(e.Row, istCurrencyRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes and accepts the row at once, so the table keeps no Deleted state for
        ''' it. Calling Delete on the row instead keeps it marked Deleted until changes are
        ''' accepted.
        ''' </summary>
        Public Sub RemoveistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Remove(row)
        End Sub

#End Region

    End Class

    ''' <summary>
    ''' Typed row of istCurrencyDataTable. Its Friend constructor takes the DataRowBuilder that the
    ''' table supplies. DebuggerStepThrough makes the debugger step over its members.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class istCurrencyRow
        Inherits DataRow

        ''' <summary>
        ''' The owning table, cached once and used to reach the column objects on every property
        ''' access.
        ''' </summary>
        Private tableistCurrency As istCurrencyDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast requires the row to be built by an istCurrencyDataTable, which
            ' NewRowFromBuilder ensures.
            Me.tableistCurrency = CType(Me.Table, istCurrencyDataTable)
        End Sub

        Public Property curr_UniId() As Integer
            Get
                ' There is no DBNull guard here because InitClass forbids DBNull in this column
                ' and fills it automatically.
                Return CType(Me(Me.tableistCurrency.curr_UniIdColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCurrency.curr_UniIdColumn) = value
            End Set
        End Property

        Public Property curr_Name() As String
            Get
                ' Casting DBNull to String throws InvalidCastException, which is rewrapped here as
                ' StrongTypingException. Check Iscurr_NameNull first when the name may be unset,
                ' for example on a row added with AddistCurrencyRow(Nothing).
                Try
                    Return CType(Me(Me.tableistCurrency.curr_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCurrency.curr_NameColumn) = value
            End Set
        End Property

        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCurrency.curr_NameColumn)
        End Function

        ''' <summary>
        ''' Convert.DBNull is DBNull.Value. Storing it marks the name as unset, so Iscurr_NameNull
        ''' returns True afterwards.
        ''' </summary>
        Public Sub Setcurr_NameNull()
            Me(Me.tableistCurrency.curr_NameColumn) = System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data that pairs the typed row with the DataRowAction that caused the event. Both
    ''' values are fixed at construction.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class istCurrencyRowChangeEvent
        Inherits EventArgs

        Private eventRow As istCurrencyRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istCurrencyRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istCurrencyRow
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
    ''' Typed table for client records. Unlike the currency table, no column here is auto-numbered,
    ''' required or read-only. Every value may therefore be DBNull, and client_UniId is whatever the
    ''' caller supplies.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class istClientDataTable
        Inherits DataTable
        Implements IEnumerable

        ''' <summary>
        ''' Typed counterparts of the base row events, raised by the On* overrides below after the
        ''' base handlers have run.
        ''' </summary>
        Public Event istClientRowDeleted As istClientRowChangeEventHandler
        Public Event istClientRowChanging As istClientRowChangeEventHandler
        Public Event istClientRowDeleting As istClientRowChangeEventHandler
        Public Event istClientRowChanged As istClientRowChangeEventHandler


        ''' <summary>
        ''' Column objects cached by InitClass or InitVars. The row class reads every value through
        ''' these.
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

        ''' <summary>
        ''' Names the table and builds its eleven columns, so a table made this way can take rows at
        ''' once.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istClient")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings, in the same way as the currency table. The columns
        ''' must come from elsewhere and be bound with InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString = table.DataSet.Locale.ToString = False) Then Me.Locale = table.Locale
            If (table.Namespace = table.DataSet.Namespace = False) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

#Region "properties"
        ''' <summary>
        ''' Counts the raw row collection, including rows still marked Deleted.
        ''' </summary>
        <Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Friend accessors over the cached columns, used by istClientRow. Each returns Nothing
        ''' until InitClass or InitVars has assigned it.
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

#End Region

        ''' <summary>
        ''' The cast succeeds because NewRowFromBuilder makes every row here an istClientRow.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istClientRow
            Get
                Return CType(Me.Rows(index), istClientRow)
            End Get
        End Property

#Region "Public Methods"

        ''' <summary>
        ''' Appends a detached row from NewistClientRow. This is the route for rows that need some
        ''' columns left as DBNull.
        ''' </summary>
        Public Overloads Sub AddistClientRow(ByVal row As istClientRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Takes one value per column, in InitClass order. Value-type parameters cannot carry
        ''' DBNull, so a row with unset numbers or flags must be built with NewistClientRow and the
        ''' SetXNull methods instead. InitClass adds no key, so a repeated client_UniId is accepted.
        ''' </summary>
        Public Overloads Function AddistClientRow(ByVal client_UniId As Integer, ByVal client_TechId As Integer, ByVal client_Name As String, ByVal client_trag_UniId As Integer, ByVal client_organizer As Boolean, ByVal client_OrganizerAgent As Boolean, ByVal client_OrganizerConsignee As Boolean, ByVal trag_trag_UniId As Integer, ByVal client_Reseller As Boolean, ByVal client_ResellerAgent As Boolean, ByVal trag_UID As String) As istClientRow
            Dim rowistClientRow As istClientRow = CType(Me.NewRow, istClientRow)
            ' The eleven entries must stay in step with the columns added in InitClass. Reordering
            ' either side stores values in the wrong columns, or fails where the types differ,
            ' such as a String landing in an Int32 column.
            rowistClientRow.ItemArray = New Object() {client_UniId, _
                    client_TechId, client_Name, client_trag_UniId, client_organizer, _
                    client_OrganizerAgent, client_OrganizerConsignee, trag_trag_UniId, client_Reseller, _
                    client_ResellerAgent, trag_UID}
            Me.Rows.Add(rowistClientRow)
            Return rowistClientRow
        End Function

        ''' <summary>
        ''' Yields rows as Object, Deleted ones included, so callers cast each one to istClientRow.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Uses the same pattern as the currency table: the base copy's column fields are rebound
        ''' with InitVars so they refer to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istClientDataTable = CType(MyBase.Clone, istClientDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone produce an istClientDataTable rather than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istClientDataTable
        End Function

        ''' <summary>
        ''' Looks up each column by the same name InitClass uses. Renaming a column in one place but
        ''' not the other leaves that field as Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnclient_UniId = MyBase.Columns("client_UniId")
            Me.columnclient_TechId = MyBase.Columns("client_TechId")
            Me.columnclient_Name = MyBase.Columns("client_Name")
            Me.columnclient_trag_UniId = MyBase.Columns("client_trag_UniId")
            Me.columnclient_organizer = MyBase.Columns("client_organizer")
            Me.columnclient_OrganizerAgent = MyBase.Columns("client_OrganizerAgent")
            Me.columnclient_OrganizerConsignee = MyBase.Columns("client_OrganizerConsignee")
            Me.columntrag_trag_UniId = MyBase.Columns("trag_trag_UniId")
            Me.columnclient_Reseller = MyBase.Columns("client_Reseller")
            Me.columnclient_ResellerAgent = MyBase.Columns("client_ResellerAgent")
            Me.columntrag_UID = MyBase.Columns("trag_UID")
        End Sub

        ''' <summary>
        ''' The column order here is the ItemArray order that AddistClientRow depends on. No
        ''' AllowDBNull rule, default value or key is set, so a new row starts with every column as
        ''' DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnclient_UniId = New DataColumn("client_UniId", GetType(System.Int32), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_UniId)
            Me.columnclient_TechId = New DataColumn("client_TechId", GetType(System.Int32), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_TechId)
            Me.columnclient_Name = New DataColumn("client_Name", GetType(System.String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
            Me.columnclient_trag_UniId = New DataColumn("client_trag_UniId", GetType(System.Int32), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_trag_UniId)
            Me.columnclient_organizer = New DataColumn("client_organizer", GetType(System.Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_organizer)
            Me.columnclient_OrganizerAgent = New DataColumn("client_OrganizerAgent", GetType(System.Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_OrganizerAgent)
            Me.columnclient_OrganizerConsignee = New DataColumn("client_OrganizerConsignee", GetType(System.Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_OrganizerConsignee)
            Me.columntrag_trag_UniId = New DataColumn("trag_trag_UniId", GetType(System.Int32), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_trag_UniId)
            Me.columnclient_Reseller = New DataColumn("client_Reseller", GetType(System.Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Reseller)
            Me.columnclient_ResellerAgent = New DataColumn("client_ResellerAgent", GetType(System.Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_ResellerAgent)
            Me.columntrag_UID = New DataColumn("trag_UID", GetType(System.String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntrag_UID)
        End Sub

        ''' <summary>
        ''' Returns a detached row with every column DBNull. It joins the table only through
        ''' AddistClientRow(row).
        ''' </summary>
        Public Function NewistClientRow() As istClientRow
            Return CType(Me.NewRow, istClientRow)
        End Function

        ''' <summary>
        ''' Called by the DataTable base for every row it creates, which keeps the istClientRow
        ''' casts in this class valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istClientRow(builder)
        End Function

        ''' <summary>
        ''' Reports istClientRow as this table's row class to the DataTable base.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istClientRow)
        End Function

        ''' <summary>
        ''' The base handlers run first, then the typed event carries the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istClientRowChanged(Me, New istClientRowChangeEvent(CType(e.Row, istClientRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the change is applied, so a handler that throws prevents the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istClientRowChanging(Me, New istClientRowChangeEvent(CType(e.Row, istClientRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after the row has been marked Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istClientRowDeleted(Me, New istClientRowChangeEvent(CType(e.Row, istClientRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, so a throwing handler stops the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istClientRowDeleting(Me, New istClientRowChangeEvent(CType(e.Row, istClientRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, with no Deleted state left behind.
        ''' </summary>
        Public Sub RemoveistClientRow(ByVal row As istClientRow)
            Me.Rows.Remove(row)
        End Sub

#End Region

    End Class

    ''' <summary>
    ''' Typed row over istClientDataTable. Every getter turns a DBNull into a StrongTypingException,
    ''' and each column has an IsXNull and SetXNull pair for handling unset values.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class istClientRow
        Inherits DataRow

        ''' <summary>
        ''' The owning table, cached so each property can reach its column quickly.
        ''' </summary>
        Private tableistClient As istClientDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Only an istClientDataTable can build this row, which its NewRowFromBuilder override
            ' ensures.
            Me.tableistClient = CType(Me.Table, istClientDataTable)
        End Sub

        Public Property client_UniId() As Integer
            Get
                ' For example, a row from NewistClientRow with only client_Name set still holds
                ' DBNull here. This getter then throws StrongTypingException, while
                ' Isclient_UniIdNull returns True.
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

        Public Property client_organizer() As Boolean
            Get
                Try
                    ' CType from DBNull to Boolean fails in the same way as the numeric casts, so
                    ' an unset flag throws rather than reading as False.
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

        Public Property trag_UID() As String
            Get
                Try
                    ' trag_UID and client_Name are the two String columns. Both need their IsXNull
                    ' check before reading when they may be unset.
                    Return CType(Me(Me.tableistClient.trag_UIDColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClient.trag_UIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each IsXNull test asks DataRow.IsNull about the column cached on the table, so it works
        ''' on detached rows too.
        ''' </summary>
        Public Function Isclient_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_UniIdColumn)
        End Function

        ''' <summary>
        ''' Clearing client_UniId is allowed because InitClass sets no AllowDBNull rule or key on
        ''' it.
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

        Public Function Isclient_organizerNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_organizerColumn)
        End Function

        Public Sub Setclient_organizerNull()
            Me(Me.tableistClient.client_organizerColumn) = System.Convert.DBNull
        End Sub

        Public Function Isclient_OrganizerAgentNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_OrganizerAgentColumn)
        End Function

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

    End Class

    ''' <summary>
    ''' Event data for client row events: the typed row together with the DataRowAction, both fixed
    ''' when the event is raised.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class istClientRowChangeEvent
        Inherits EventArgs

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


End Class
