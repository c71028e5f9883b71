' Defines a typed ADO.NET DataSet with two strongly typed tables: one holding an integer key and a
' name, the other holding bank account records, each paired with a typed row class and an
' event-argument class. Each table builds its columns and key constraint in InitClass, and after a
' clone InitVars re-binds the cached column fields by name to the copy's own columns. Rows are
' produced through NewRowFromBuilder, so NewRow and the Add helpers yield the typed row classes,
' whose constructor caches the owning table so properties can index values by column object. Row
' change notifications flow from the DataTable base overrides into typed events that wrap the row
' and its action.
Partial Public Class CenterDS
    Inherits DataSet

    Partial Public Class istBookKeeperDataTable
        Inherits DataTable
        Implements IEnumerable

        ''' <summary>
        ''' Cached column references used by the row accessors; InitClass sets them when the schema
        ''' is built and InitVars after Clone, and a name lookup that finds no column leaves the
        ''' field Nothing.
        ''' </summary>
        Private columnbookkeep_UniId As DataColumn
        Private columnbookkeep_Name As DataColumn

        ''' <summary>
        ''' Each typed event is raised by the matching On... override right after the base handler,
        ''' carrying the typed row and the DataRowAction.
        ''' </summary>
        Public Event istBookKeeperRowDeleting As istBookKeeperRowChangeEventHandler
        Public Event istBookKeeperRowChanged As istBookKeeperRowChangeEventHandler
        Public Event istBookKeeperRowChanging As istBookKeeperRowChangeEventHandler
        Public Event istBookKeeperRowDeleted As istBookKeeperRowChangeEventHandler
        ''' <summary>
        ''' Enumerates Rows directly, so For Each over the table yields rows in collection order,
        ''' including rows marked Deleted that have not yet been accepted.
        ''' </summary>
        Public Overloads Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' MyBase.Clone copies the schema into an instance obtained from CreateInstance, which is
        ''' why the cast succeeds; the copy's columns are new objects, so InitVars must run or the
        ''' clone's rows would index by the source table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istBookKeeperDataTable = CType(MyBase.Clone, istBookKeeperDataTable)
            cln.InitVars()
            Return cln
        End Function
        ''' <summary>
        ''' Called by the DataTable base during Clone and Copy to get the empty instance; returning
        ''' the typed class is what makes the cast in Clone valid.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istBookKeeperDataTable()
        End Function
        ''' <summary>
        ''' Looks each column up by name in this table's own collection, so the names here must
        ''' match those given in InitClass exactly.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnbookkeep_UniId = MyBase.Columns("bookkeep_UniId")
            Me.columnbookkeep_Name = MyBase.Columns("bookkeep_Name")
        End Sub
        ''' <summary>
        ''' Builds the schema once, adding columns in order, so bookkeep_UniId is at index 0 and
        ''' bookkeep_Name at index 1.
        ''' </summary>
        Private Sub InitClass()
            Me.columnbookkeep_UniId = New DataColumn("bookkeep_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookkeep_UniId)
            Me.columnbookkeep_Name = New DataColumn("bookkeep_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbookkeep_Name)
            ' The final True makes this unique constraint the table's primary key, which is what
            ' Rows.Find searches.
            Me.Constraints.Add(New UniqueConstraint("CenterDSKey2", New DataColumn() {Me.columnbookkeep_UniId}, True))
            ' No seed or step is set, so keys start at 0 and rise by 1 per new row: the first
            ' three rows get 0, 1 and 2.
            Me.columnbookkeep_UniId.AutoIncrement = True
            Me.columnbookkeep_UniId.AllowDBNull = False
            Me.columnbookkeep_UniId.ReadOnly = True
            Me.columnbookkeep_UniId.Unique = True
            ' New rows get an empty string rather than DBNull, so the bookkeep_Name getter only
            ' throws after the value is explicitly nulled or loaded as null.
            Me.columnbookkeep_Name.DefaultValue = ""
        End Sub

        ''' <summary>
        ''' NewRow routes through NewRowFromBuilder, so the result is already typed but detached; it
        ''' takes the next auto-increment key at creation, so a row never added still uses up a
        ''' number.
        ''' </summary>
        Public Function NewistBookKeeperRow() As istBookKeeperRow
            Return CType(Me.NewRow, istBookKeeperRow)
        End Function

        ''' <summary>
        ''' Base factory hook behind NewRow; every row of this table is therefore an
        ''' istBookKeeperRow, which the casts in the event overrides rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istBookKeeperRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base which row type to use when it allocates row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istBookKeeperRow)
        End Function

        ''' <summary>
        ''' The base call runs first, so handlers of the untyped RowChanged event see the change
        ''' before handlers of the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istBookKeeperRowChanged(Me, New istBookKeeperRowChangeEvent(CType(e.Row, istBookKeeperRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs before the change is committed; a typed handler that throws propagates out of the
        ''' call that made the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istBookKeeperRowChanging(Me, New istBookKeeperRowChangeEvent(CType(e.Row, istBookKeeperRow), e.Action))
        End Sub

        ''' <summary>
        ''' After deletion the row's current values can't be read, so handlers here should not call
        ''' the typed getters on the row.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istBookKeeperRowDeleted(Me, New istBookKeeperRowChangeEvent(CType(e.Row, istBookKeeperRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the row is marked deleted, while its values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istBookKeeperRowDeleting(Me, New istBookKeeperRowChangeEvent(CType(e.Row, istBookKeeperRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, unlike Delete, so no pending
        ''' deletion is left for a data adapter to send.
        ''' </summary>
        Public Sub RemoveistBookKeeperRow(ByVal row As istBookKeeperRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istBookKeeperRow
        Inherits DataRow

        ''' <summary>
        ''' Owning table captured once in the constructor; every accessor reaches its column through
        ''' this reference.
        ''' </summary>
        Private tableistBookKeeper As istBookKeeperDataTable

        ''' <summary>
        ''' Reached through the table's NewRowFromBuilder; the builder has already set Table, so the
        ''' cast yields the typed owner.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistBookKeeper = CType(Me.Table, istBookKeeperDataTable)
        End Sub

        ''' <summary>
        ''' Unlike the other getters this one has no DBNull guard, relying on the key column
        ''' disallowing DBNull.
        ''' </summary>
        Public Property bookkeep_UniId() As Integer
            Get
                Return CType(Me(Me.tableistBookKeeper.bookkeep_UniIdColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistBookKeeper.bookkeep_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull value makes CType throw InvalidCastException, which is rethrown as
        ''' StrongTypingException with the original as inner exception; test Isbookkeep_NameNull
        ''' first.
        ''' </summary>
        Public Property bookkeep_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistBookKeeper.bookkeep_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistBookKeeper.bookkeep_NameColumn) = value
            End Set
        End Property


        ''' <summary>
        ''' Compares the current value with DBNull so callers can avoid the getter's exception.
        ''' </summary>
        Public Function Isbookkeep_NameNull() As Boolean
            Return Me.IsNull(Me.tableistBookKeeper.bookkeep_NameColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, after which the getter throws until a string is set again; this differs
        ''' from the empty-string default.
        ''' </summary>
        Public Sub Setbookkeep_NameNull()
            Me(Me.tableistBookKeeper.bookkeep_NameColumn) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istBookKeeperRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Row and action fixed at construction and exposed read-only, so one handler can't change
        ''' what later handlers see.
        ''' </summary>
        Private eventRow As istBookKeeperRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istBookKeeperRow, ByVal action As DataRowAction)
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istBookKeeperRow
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
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istBankAccountDataTable
        Inherits DataTable
        Implements IEnumerable

        ''' <summary>
        ''' Fields are listed in the order InitClass adds the columns and AddistBankAccountRow fills
        ''' its value array; reordering columns means reordering that array too.
        ''' </summary>
        Private columnbankacc_UniId As DataColumn
        Private columnbankacc_TechId As DataColumn
        Private columnbankacc_SysActive As DataColumn
        Private columnbankacc_AccountNumber As DataColumn
        Private columnbankacc_BankName As DataColumn
        Private columnbankacc_curr_UniId As DataColumn
        Private columnbankacc_DateFrom As DataColumn
        Private columnbankacc_DateTo As DataColumn
        Private columnbankacc_user_TechId As DataColumn
        Private columnbankacc_office_TechId As DataColumn
        Private columnbankacc_center_TechId As DataColumn
        Private columnbankacc_SWIFT As DataColumn
        Private columnbankacc_EUAccountNumber As DataColumn
        Private columnbankacc_Default As DataColumn

        ''' <summary>
        ''' Builds the full schema under the table name istBankAccount.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istBankAccount")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies table-level settings from another table, taking CaseSensitive, Locale and
        ''' Namespace only where the source differs from its DataSet so that the rest stay
        ''' inherited; the source must belong to a DataSet, since table.DataSet is read without a
        ''' check.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than by object identity.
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
        ''' Browsable(False) hides this property from designer property grids; the value equals
        ''' Rows.Count, so rows marked deleted are counted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Friend column accessors let the row class index values by column object instead of by
        ''' name or position.
        ''' </summary>
        Friend ReadOnly Property bankacc_UniIdColumn() As DataColumn
            Get
                Return Me.columnbankacc_UniId
            End Get
        End Property

        Friend ReadOnly Property bankacc_TechIdColumn() As DataColumn
            Get
                Return Me.columnbankacc_TechId
            End Get
        End Property

        Friend ReadOnly Property bankacc_SysActiveColumn() As DataColumn
            Get
                Return Me.columnbankacc_SysActive
            End Get
        End Property

        Friend ReadOnly Property bankacc_AccountNumberColumn() As DataColumn
            Get
                Return Me.columnbankacc_AccountNumber
            End Get
        End Property

        Friend ReadOnly Property bankacc_BankNameColumn() As DataColumn
            Get
                Return Me.columnbankacc_BankName
            End Get
        End Property

        Friend ReadOnly Property bankacc_curr_UniIdColumn() As DataColumn
            Get
                Return Me.columnbankacc_curr_UniId
            End Get
        End Property

        Friend ReadOnly Property bankacc_DateFromColumn() As DataColumn
            Get
                Return Me.columnbankacc_DateFrom
            End Get
        End Property

        Friend ReadOnly Property bankacc_DateToColumn() As DataColumn
            Get
                Return Me.columnbankacc_DateTo
            End Get
        End Property

        Friend ReadOnly Property bankacc_user_TechIdColumn() As DataColumn
            Get
                Return Me.columnbankacc_user_TechId
            End Get
        End Property

        Friend ReadOnly Property bankacc_office_TechIdColumn() As DataColumn
            Get
                Return Me.columnbankacc_office_TechId
            End Get
        End Property

        Friend ReadOnly Property bankacc_center_TechIdColumn() As DataColumn
            Get
                Return Me.columnbankacc_center_TechId
            End Get
        End Property

        Friend ReadOnly Property bankacc_SWIFTColumn() As DataColumn
            Get
                Return Me.columnbankacc_SWIFT
            End Get
        End Property

        Friend ReadOnly Property bankacc_EUAccountNumberColumn() As DataColumn
            Get
                Return Me.columnbankacc_EUAccountNumber
            End Get
        End Property

        Friend ReadOnly Property bankacc_DefaultColumn() As DataColumn
            Get
                Return Me.columnbankacc_Default
            End Get
        End Property

        ''' <summary>
        ''' Typed access by position in Rows; an index outside the range throws from the collection,
        ''' and a row marked deleted is still returned.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istBankAccountRow
            Get
                Return CType(Me.Rows(index), istBankAccountRow)
            End Get
        End Property


        ''' <summary>
        ''' Typed counterparts of the base row events, raised by the On... overrides below.
        ''' </summary>
        Public Event istBankAccountRowDeleted As istBankAccountRowChangeEventHandler

        Public Event istBankAccountRowChanged As istBankAccountRowChangeEventHandler

        Public Event istBankAccountRowChanging As istBankAccountRowChangeEventHandler

        Public Event istBankAccountRowDeleting As istBankAccountRowChangeEventHandler


        ''' <summary>
        ''' Adds a row made by NewistBankAccountRow; fails if the row already belongs to a table or
        ''' repeats an existing key.
        ''' </summary>
        Public Overloads Sub AddistBankAccountRow(ByVal row As istBankAccountRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call and returns it, so the key the counter
        ''' assigned can be read back from the result.
        ''' </summary>
        Public Overloads Function AddistBankAccountRow(ByVal bankacc_TechId As Integer, ByVal bankacc_SysActive As Boolean, ByVal bankacc_AccountNumber As String, ByVal bankacc_BankName As String, ByVal bankacc_curr_UniId As Integer, ByVal bankacc_DateFrom As Date, ByVal bankacc_DateTo As Date, ByVal bankacc_user_TechId As Integer, ByVal bankacc_office_TechId As Integer, ByVal bankacc_center_TechId As Integer, ByVal bankacc_SWIFT As String, ByVal bankacc_EUAccountNumber As String, ByVal bankacc_Default As Boolean) As istBankAccountRow
            Dim rowistBankAccountRow As istBankAccountRow = CType(Me.NewRow, istBankAccountRow)
            ' The leading Nothing leaves bankacc_UniId to the auto-increment counter; the other
            ' values must follow the column order of InitClass, or they land in the wrong columns
            ' or fail type conversion.
            rowistBankAccountRow.ItemArray = New Object() {Nothing, bankacc_TechId, bankacc_SysActive, bankacc_AccountNumber, bankacc_BankName, bankacc_curr_UniId, bankacc_DateFrom, bankacc_DateTo, bankacc_user_TechId, bankacc_office_TechId, bankacc_center_TechId, bankacc_SWIFT, bankacc_EUAccountNumber, bankacc_Default}
            Me.Rows.Add(rowistBankAccountRow)
            Return rowistBankAccountRow
        End Function

        ''' <summary>
        ''' Rows.Find searches the primary key set by CenterDSKey3 and returns Nothing when no row
        ''' has that bankacc_UniId.
        ''' </summary>
        Public Function FindBybankacc_UniId(ByVal bankacc_UniId As Integer) As istBankAccountRow
            Return CType(Me.Rows.Find(New Object() {bankacc_UniId}), istBankAccountRow)
        End Function

        ''' <summary>
        ''' Enumerates Rows directly, so rows marked Deleted are included.
        ''' </summary>
        Public Overloads Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' InitVars re-binds the cached fields to the clone's own column objects; without it the
        ''' clone's rows would index the source table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istBankAccountDataTable = CType(MyBase.Clone, istBankAccountDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Gives the base an empty typed instance during Clone and Copy.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istBankAccountDataTable()
        End Function

        ''' <summary>
        ''' Re-binds every column field by name; each name must match the one used in InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnbankacc_UniId = MyBase.Columns("bankacc_UniId")
            Me.columnbankacc_TechId = MyBase.Columns("bankacc_TechId")
            Me.columnbankacc_SysActive = MyBase.Columns("bankacc_SysActive")
            Me.columnbankacc_AccountNumber = MyBase.Columns("bankacc_AccountNumber")
            Me.columnbankacc_BankName = MyBase.Columns("bankacc_BankName")
            Me.columnbankacc_curr_UniId = MyBase.Columns("bankacc_curr_UniId")
            Me.columnbankacc_DateFrom = MyBase.Columns("bankacc_DateFrom")
            Me.columnbankacc_DateTo = MyBase.Columns("bankacc_DateTo")
            Me.columnbankacc_user_TechId = MyBase.Columns("bankacc_user_TechId")
            Me.columnbankacc_office_TechId = MyBase.Columns("bankacc_office_TechId")
            Me.columnbankacc_center_TechId = MyBase.Columns("bankacc_center_TechId")
            Me.columnbankacc_SWIFT = MyBase.Columns("bankacc_SWIFT")
            Me.columnbankacc_EUAccountNumber = MyBase.Columns("bankacc_EUAccountNumber")
            Me.columnbankacc_Default = MyBase.Columns("bankacc_Default")
        End Sub

        ''' <summary>
        ''' Adds all fourteen columns in a fixed order, then sets the key constraint, key behaviour
        ''' and defaults.
        ''' </summary>
        Private Sub InitClass()
            Me.columnbankacc_UniId = New DataColumn("bankacc_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankacc_UniId)
            Me.columnbankacc_TechId = New DataColumn("bankacc_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankacc_TechId)
            Me.columnbankacc_SysActive = New DataColumn("bankacc_SysActive", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankacc_SysActive)
            Me.columnbankacc_AccountNumber = New DataColumn("bankacc_AccountNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankacc_AccountNumber)
            Me.columnbankacc_BankName = New DataColumn("bankacc_BankName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankacc_BankName)
            Me.columnbankacc_curr_UniId = New DataColumn("bankacc_curr_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankacc_curr_UniId)
            Me.columnbankacc_DateFrom = New DataColumn("bankacc_DateFrom", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankacc_DateFrom)
            Me.columnbankacc_DateTo = New DataColumn("bankacc_DateTo", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankacc_DateTo)
            Me.columnbankacc_user_TechId = New DataColumn("bankacc_user_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankacc_user_TechId)
            Me.columnbankacc_office_TechId = New DataColumn("bankacc_office_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankacc_office_TechId)
            Me.columnbankacc_center_TechId = New DataColumn("bankacc_center_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankacc_center_TechId)
            Me.columnbankacc_SWIFT = New DataColumn("bankacc_SWIFT", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankacc_SWIFT)
            Me.columnbankacc_EUAccountNumber = New DataColumn("bankacc_EUAccountNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankacc_EUAccountNumber)
            Me.columnbankacc_Default = New DataColumn("bankacc_Default", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankacc_Default)
            ' True marks this constraint as the primary key used by FindBybankacc_UniId.
            Me.Constraints.Add(New UniqueConstraint("CenterDSKey3", New DataColumn() {Me.columnbankacc_UniId}, True))
            Me.columnbankacc_UniId.AutoIncrement = True
            ' Negative seed and step give new rows keys -1, -2, -3 and so on, keeping keys made
            ' here apart from any zero or positive keys already present.
            Me.columnbankacc_UniId.AutoIncrementSeed = -1
            Me.columnbankacc_UniId.AutoIncrementStep = -1
            Me.columnbankacc_UniId.AllowDBNull = False
            Me.columnbankacc_UniId.ReadOnly = True
            Me.columnbankacc_UniId.Unique = True
            ' With these defaults a fresh row reads without StrongTypingException in every column
            ' except the two dates, which have no default and start as DBNull.
            Me.columnbankacc_TechId.DefaultValue = 0
            Me.columnbankacc_SysActive.DefaultValue = True
            Me.columnbankacc_AccountNumber.DefaultValue = ""
            Me.columnbankacc_BankName.DefaultValue = ""
            Me.columnbankacc_curr_UniId.DefaultValue = 0
            Me.columnbankacc_user_TechId.DefaultValue = 0
            Me.columnbankacc_office_TechId.DefaultValue = 0
            Me.columnbankacc_center_TechId.DefaultValue = 0
            Me.columnbankacc_SWIFT.DefaultValue = ""
            Me.columnbankacc_EUAccountNumber.DefaultValue = ""
            Me.columnbankacc_Default.DefaultValue = False
        End Sub

        ''' <summary>
        ''' Returns a detached typed row whose key is already drawn from the counter; it joins the
        ''' table only through AddistBankAccountRow or Rows.Add.
        ''' </summary>
        Public Function NewistBankAccountRow() As istBankAccountRow
            Return CType(Me.NewRow, istBankAccountRow)
        End Function

        ''' <summary>
        ''' All rows of this table are created here, which keeps the casts in the event overrides
        ''' valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istBankAccountRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base which row type to use when it allocates row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istBankAccountRow)
        End Function

        ''' <summary>
        ''' Base handlers run before the typed event, so untyped RowChanged subscribers are notified
        ''' first.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istBankAccountRowChanged(Me, New istBankAccountRowChangeEvent(CType(e.Row, istBankAccountRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs before the change is committed; an exception from a typed handler propagates out of
        ''' the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istBankAccountRowChanging(Me, New istBankAccountRowChangeEvent(CType(e.Row, istBankAccountRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row's current values can't be read once it is deleted, so handlers should not call
        ''' its typed getters.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istBankAccountRowDeleted(Me, New istBankAccountRowChangeEvent(CType(e.Row, istBankAccountRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the row's values are still readable, before it is marked deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istBankAccountRowDeleting(Me, New istBankAccountRowChangeEvent(CType(e.Row, istBankAccountRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, leaving no pending deletion for a data adapter.
        ''' </summary>
        Public Sub RemoveistBankAccountRow(ByVal row As istBankAccountRow)
            Me.Rows.Remove(row)
        End Sub
    End Class


    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class istBankAccountRow
        Inherits DataRow

        ''' <summary>
        ''' Owning table cached at construction; every accessor goes through its column properties.
        ''' </summary>
        Private tableistBankAccount As istBankAccountDataTable

        ''' <summary>
        ''' The builder has set Table before this cast, so the typed owner is available to every
        ''' property.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistBankAccount = CType(Me.Table, istBankAccountDataTable)
        End Sub

        ''' <summary>
        ''' No DBNull guard here, since the key column disallows DBNull.
        ''' </summary>
        Public Property bankacc_UniId() As Integer
            Get
                Return CType(Me(Me.tableistBankAccount.bankacc_UniIdColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistBankAccount.bankacc_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull value fails the cast and surfaces as StrongTypingException; all the guarded
        ''' getters below follow this pattern.
        ''' </summary>
        Public Property bankacc_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistBankAccount.bankacc_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistBankAccount.bankacc_TechIdColumn) = value
            End Set
        End Property

        Public Property bankacc_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistBankAccount.bankacc_SysActiveColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistBankAccount.bankacc_SysActiveColumn) = value
            End Set
        End Property

        Public Property bankacc_AccountNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistBankAccount.bankacc_AccountNumberColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistBankAccount.bankacc_AccountNumberColumn) = value
            End Set
        End Property

        Public Property bankacc_BankName() As String
            Get
                Try
                    Return CType(Me(Me.tableistBankAccount.bankacc_BankNameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistBankAccount.bankacc_BankNameColumn) = value
            End Set
        End Property

        Public Property bankacc_curr_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistBankAccount.bankacc_curr_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistBankAccount.bankacc_curr_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' No default is set for this column, so on a fresh row this getter throws until a date is
        ''' assigned; callers can test with the base IsNull first.
        ''' </summary>
        Public Property bankacc_DateFrom() As Date
            Get
                Try
                    Return CType(Me(Me.tableistBankAccount.bankacc_DateFromColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistBankAccount.bankacc_DateFromColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Like DateFrom, starts as DBNull on a new row and throws when read before a value is set.
        ''' </summary>
        Public Property bankacc_DateTo() As Date
            Get
                Try
                    Return CType(Me(Me.tableistBankAccount.bankacc_DateToColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistBankAccount.bankacc_DateToColumn) = value
            End Set
        End Property

        Public Property bankacc_user_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistBankAccount.bankacc_user_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistBankAccount.bankacc_user_TechIdColumn) = value
            End Set
        End Property

        Public Property bankacc_office_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistBankAccount.bankacc_office_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistBankAccount.bankacc_office_TechIdColumn) = value
            End Set
        End Property

        Public Property bankacc_center_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistBankAccount.bankacc_center_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistBankAccount.bankacc_center_TechIdColumn) = value
            End Set
        End Property

        Public Property bankacc_SWIFT() As String
            Get
                Try
                    Return CType(Me(Me.tableistBankAccount.bankacc_SWIFTColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistBankAccount.bankacc_SWIFTColumn) = value
            End Set
        End Property

        Public Property bankacc_EUAccountNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistBankAccount.bankacc_EUAccountNumberColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistBankAccount.bankacc_EUAccountNumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Defaults to False on a new row, so the getter succeeds unless a null was stored or
        ''' loaded.
        ''' </summary>
        Public Property bankacc_Default() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistBankAccount.bankacc_DefaultColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistBankAccount.bankacc_DefaultColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Since bankacc_TechId defaults to 0, this returns True only after DBNull is explicitly
        ''' stored or loaded into the column.
        ''' </summary>
        Public Function Isbankacc_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistBankAccount.bankacc_TechIdColumn)
        End Function

    End Class

End Class
