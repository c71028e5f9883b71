' The typed DataSet itself for the centre and settings screens (daldelorCenter, daldelorSetFinance):
' its tables, the lookup tables the pieces CenterDS*.vb lack (currency, legal title, invoice item)
' and the table members those pieces leave out.
Partial Public Class CenterDS
    Inherits DataSet

    ''' <summary>
    ''' These fields hold the eleven tables that InitClass adds. The typed properties return them
    ''' directly, so Clone must re-point them through InitVars, or a clone's properties would hand
    ''' back this instance's tables.
    ''' </summary>
    Private tableistBankAccount As istBankAccountDataTable
    Private tableistBookKeeper As istBookKeeperDataTable
    Private tableistCenter As istCenterDataTable
    Private tableistCurrency As istCurrencyDataTable
    Private tableistInvoiceType As istInvoiceTypeDataTable
    Private tableistOffice As istOfficeDataTable
    Private tableistPretence As istPretenceDataTable
    Private tableistRealizeService As istRealizeServiceDataTable
    Private tableistTokenStatus As istTokenStatusDataTable
    Private tableistTravelAgency As istTravelAgencyDataTable
    Private tableistUser As istUserDataTable

    ''' <summary>
    ''' Builds the full schema on construction, so a new set already holds all eleven empty tables
    ''' before any screen fills them.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Tables are added in alphabetical order at indexes 0 to 10, so Tables(3) is istCurrency and
    ''' Tables(10) is istUser. Each name comes from the table's own constructor, and adding two
    ''' tables under one name would throw DuplicateNameException.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "CenterDS"
        ' Hungarian culture, which the tables added afterwards take over, decides string
        ' comparison and sort order in Select filters, expressions and views. Hungarian treats
        ' digraphs such as cs as letters of their own, so names starting with Cs may sort after
        ' names starting with Cu.
        Me.Locale = New System.Globalization.CultureInfo("hu-HU")
        Me.tableistBankAccount = New istBankAccountDataTable()
        MyBase.Tables.Add(Me.tableistBankAccount)
        Me.tableistBookKeeper = New istBookKeeperDataTable()
        MyBase.Tables.Add(Me.tableistBookKeeper)
        Me.tableistCenter = New istCenterDataTable()
        MyBase.Tables.Add(Me.tableistCenter)
        ' istCurrencyDataTable's constructor runs InitClass before the table is attached, so the
        ' set sees curr_UniId and curr_Name from the start.
        Me.tableistCurrency = New istCurrencyDataTable()
        MyBase.Tables.Add(Me.tableistCurrency)
        Me.tableistInvoiceType = New istInvoiceTypeDataTable()
        MyBase.Tables.Add(Me.tableistInvoiceType)
        Me.tableistOffice = New istOfficeDataTable()
        MyBase.Tables.Add(Me.tableistOffice)
        Me.tableistPretence = New istPretenceDataTable()
        MyBase.Tables.Add(Me.tableistPretence)
        Me.tableistRealizeService = New istRealizeServiceDataTable()
        MyBase.Tables.Add(Me.tableistRealizeService)
        Me.tableistTokenStatus = New istTokenStatusDataTable()
        MyBase.Tables.Add(Me.tableistTokenStatus)
        Me.tableistTravelAgency = New istTravelAgencyDataTable()
        MyBase.Tables.Add(Me.tableistTravelAgency)
        Me.tableistUser = New istUserDataTable()
        MyBase.Tables.Add(Me.tableistUser)
    End Sub

    ''' <summary>
    ''' Browsable(False) hides these table properties from the designer's property grid; code still
    ''' reaches them normally.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istBankAccount() As istBankAccountDataTable
        Get
            Return Me.tableistBankAccount
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istBookKeeper() As istBookKeeperDataTable
        Get
            Return Me.tableistBookKeeper
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istCenter() As istCenterDataTable
        Get
            Return Me.tableistCenter
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached field rather than a lookup in Tables, so the result is correct only as
    ''' long as InitVars has run after any Clone.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istCurrency() As istCurrencyDataTable
        Get
            Return Me.tableistCurrency
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istInvoiceType() As istInvoiceTypeDataTable
        Get
            Return Me.tableistInvoiceType
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istOffice() As istOfficeDataTable
        Get
            Return Me.tableistOffice
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istPretence() As istPretenceDataTable
        Get
            Return Me.tableistPretence
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istRealizeService() As istRealizeServiceDataTable
        Get
            Return Me.tableistRealizeService
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istTokenStatus() As istTokenStatusDataTable
        Get
            Return Me.tableistTokenStatus
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istTravelAgency() As istTravelAgencyDataTable
        Get
            Return Me.tableistTravelAgency
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istUser() As istUserDataTable
        Get
            Return Me.tableistUser
        End Get
    End Property

    ''' <summary>
    ''' The base clone produces a CenterDS with the same schema and no rows. InitVars then swaps
    ''' every table field for the clone's own table, found by name, and each table re-points its
    ''' column fields.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As CenterDS = CType(MyBase.Clone, CenterDS)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Each table is looked up by the name its constructor registered. A table missing from Tables
    ''' leaves its field Nothing and skips its InitVars, so its property then returns Nothing. Only
    ''' these eleven names are re-bound, so a table added to Tables by other means gets no typed
    ''' field.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableistBankAccount = CType(MyBase.Tables("istBankAccount"), istBankAccountDataTable)
        If Not Me.tableistBankAccount Is Nothing Then Me.tableistBankAccount.InitVars()
        Me.tableistBookKeeper = CType(MyBase.Tables("istBookKeeper"), istBookKeeperDataTable)
        If Not Me.tableistBookKeeper Is Nothing Then Me.tableistBookKeeper.InitVars()
        Me.tableistCenter = CType(MyBase.Tables("istCenter"), istCenterDataTable)
        If Not Me.tableistCenter Is Nothing Then Me.tableistCenter.InitVars()
        ' Each pair of lines stands alone, so the order is not binding, but every name must stay
        ' in step with the name that table's constructor passes to its base.
        Me.tableistCurrency = CType(MyBase.Tables("istCurrency"), istCurrencyDataTable)
        If Not Me.tableistCurrency Is Nothing Then Me.tableistCurrency.InitVars()
        Me.tableistInvoiceType = CType(MyBase.Tables("istInvoiceType"), istInvoiceTypeDataTable)
        If Not Me.tableistInvoiceType Is Nothing Then Me.tableistInvoiceType.InitVars()
        Me.tableistOffice = CType(MyBase.Tables("istOffice"), istOfficeDataTable)
        If Not Me.tableistOffice Is Nothing Then Me.tableistOffice.InitVars()
        Me.tableistPretence = CType(MyBase.Tables("istPretence"), istPretenceDataTable)
        If Not Me.tableistPretence Is Nothing Then Me.tableistPretence.InitVars()
        Me.tableistRealizeService = CType(MyBase.Tables("istRealizeService"), istRealizeServiceDataTable)
        If Not Me.tableistRealizeService Is Nothing Then Me.tableistRealizeService.InitVars()
        Me.tableistTokenStatus = CType(MyBase.Tables("istTokenStatus"), istTokenStatusDataTable)
        If Not Me.tableistTokenStatus Is Nothing Then Me.tableistTokenStatus.InitVars()
        Me.tableistTravelAgency = CType(MyBase.Tables("istTravelAgency"), istTravelAgencyDataTable)
        If Not Me.tableistTravelAgency Is Nothing Then Me.tableistTravelAgency.InitVars()
        Me.tableistUser = CType(MyBase.Tables("istUser"), istUserDataTable)
        If Not Me.tableistUser Is Nothing Then Me.tableistUser.InitVars()
    End Sub

    ''' <summary>
    ''' A two-column table of currency ids and names. InitClass fixes the columns, NewRowFromBuilder
    ''' makes its rows typed, and the OnRow overrides raise typed events after the base ones.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCurrencyDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Set by InitClass on construction and re-read by InitVars after Clone; curr_UniIdColumn
        ''' and curr_NameColumn pass them to istCurrencyRow.
        ''' </summary>
        Private columncurr_UniId As DataColumn
        Private columncurr_Name As DataColumn

        ''' <summary>
        ''' Each one is raised by the matching OnRow override below, after the base untyped event,
        ''' with the row cast to istCurrencyRow and the action copied from the base arguments.
        ''' </summary>
        Public Event istCurrencyRowChanging As istCurrencyRowChangeEventHandler
        Public Event istCurrencyRowChanged As istCurrencyRowChangeEventHandler
        Public Event istCurrencyRowDeleting As istCurrencyRowChangeEventHandler
        Public Event istCurrencyRowDeleted As istCurrencyRowChangeEventHandler

        ''' <summary>
        ''' Friend, so only this assembly creates the table; the name istCurrency passed to the base
        ''' is the key the set's InitVars uses to find it again.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istCurrency")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until AcceptChanges, so after loading and
        ''' accepting four currencies and deleting one, this still returns 4.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at a zero-based position; an index below 0, or at Count or beyond, throws
        ''' from the Rows indexer.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCurrencyRow
            Get
                Return CType(Me.Rows(index), istCurrencyRow)
            End Get
        End Property

        ''' <summary>
        ''' The Friend accessors return the cached column fields that istCurrencyRow indexes with,
        ''' so they follow whatever InitClass or InitVars last stored.
        ''' </summary>
        Friend ReadOnly Property curr_UniIdColumn() As DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property

        Friend ReadOnly Property curr_NameColumn() As DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property

        ''' <summary>
        ''' Enumerates Rows in index order, Deleted rows included. For Each with a loop variable
        ''' typed istCurrencyRow casts each item, which succeeds because NewRowFromBuilder builds
        ''' the table's rows.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base clone copies the columns but not the rows; InitVars then points the column
        ''' fields at the clone's columns instead of at this table's.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istCurrencyDataTable = CType(MyBase.Clone, istCurrencyDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Base cloning and copying call this to create the new instance; returning the derived
        ''' type is what lets the CType in Clone succeed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istCurrencyDataTable()
        End Function

        ''' <summary>
        ''' Looks each column up by the exact name InitClass used; an unknown name yields Nothing,
        ''' and the row property that reads that column would then fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
        End Sub

        ''' <summary>
        ''' Ordinal 0 is curr_UniId as Integer and ordinal 1 is curr_Name as String. No key,
        ''' uniqueness rule or default is set, so two rows with curr_UniId 1 are both accepted, and
        ''' a new row holds DBNull in both columns.
        ''' </summary>
        Private Sub InitClass()
            Me.columncurr_UniId = New DataColumn("curr_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_UniId)
            Me.columncurr_Name = New DataColumn("curr_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
        End Sub

        ''' <summary>
        ''' Returns a detached typed row that belongs to the table only after Rows.Add. Before
        ''' curr_Name is set, reading it throws StrongTypingException and Iscurr_NameNull returns
        ''' True.
        ''' </summary>
        Public Function NewistCurrencyRow() As istCurrencyRow
            Return CType(Me.NewRow, istCurrencyRow)
        End Function

        ''' <summary>
        ''' The base table creates each of its rows through this hook, so every row it holds is an
        ''' istCurrencyRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istCurrencyRow(builder)
        End Function

        ''' <summary>
        ''' Reports the row class to the base table, which uses it to build row arrays of that type.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istCurrencyRow)
        End Function

        ''' <summary>
        ''' Calls the base first, so untyped RowChanged handlers run before the typed
        ''' istCurrencyRowChanged handlers, which receive the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCurrencyRowChanged(Me, New istCurrencyRowChangeEvent(CType(e.Row, istCurrencyRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs before the change is committed: base RowChanging handlers go first, then typed
        ''' ones. An exception thrown from either handler propagates to the code that made the
        ''' change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCurrencyRowChanging(Me, New istCurrencyRowChangeEvent(CType(e.Row, istCurrencyRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after a delete. The row is then in the Deleted state, so reading its fields
        ''' through the typed getters throws instead of returning the old values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCurrencyRowDeleted(Me, New istCurrencyRowChangeEvent(CType(e.Row, istCurrencyRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the delete takes effect, while the row's values can still be read through
        ''' the typed getters.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCurrencyRowDeleting(Me, New istCurrencyRowChangeEvent(CType(e.Row, istCurrencyRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change at once, so unlike calling Delete on
        ''' the row, it leaves no Deleted row behind for an adapter to send.
        ''' </summary>
        Public Sub RemoveistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    ''' <summary>
    ''' A typed row over the two currency columns; each property reads through the column accessors
    ''' of the table cached in the constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCurrencyRow
        Inherits DataRow

        Private tableistCurrency As istCurrencyDataTable

        ''' <summary>
        ''' Me.Table is already set by the builder; the cast stores it so the properties below can
        ''' reach its Friend column accessors.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCurrency = CType(Me.Table, istCurrencyDataTable)
        End Sub

        ''' <summary>
        ''' A DBNull value makes the Integer cast throw InvalidCastException, which is rethrown as
        ''' StrongTypingException with the original as inner exception; call Iscurr_UniIdNull first
        ''' when the id may be absent.
        ''' </summary>
        Public Property curr_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCurrency.curr_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Assigning through the indexer on an attached row outside an edit raises the
                ' table's changing and changed events, the typed ones included.
                Me(Me.tableistCurrency.curr_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True when the stored value is DBNull, which holds for any row whose id was never
        ''' assigned, since the column has no default.
        ''' </summary>
        Public Function Iscurr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCurrency.curr_UniIdColumn)
        End Function

        ''' <summary>
        ''' Follows the same DBNull rule as curr_UniId: the String cast of DBNull throws, so an
        ''' unset name surfaces as StrongTypingException rather than as Nothing or an empty string.
        ''' </summary>
        Public Property curr_Name() As String
            Get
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

    End Class

    ''' <summary>
    ''' Carries the affected row and its DataRowAction to typed handlers; both are fixed at
    ''' construction and exposed read-only.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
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
    ''' A four-column table with the same structure and event flow as the currency table; three of
    ''' its columns are Integer and one is String.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istPretenceDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Set by InitClass and re-bound by InitVars after Clone; the Friend accessors below pass
        ''' them to istPretenceRow.
        ''' </summary>
        Private columnpretence_TechId As DataColumn
        Private columnpretence_Name As DataColumn
        Private columnpretence_UniId As DataColumn
        Private columnpretence_pretencetype_UniId As DataColumn

        ''' <summary>
        ''' Raised after the base events by the OnRow overrides below, each with the row cast to
        ''' istPretenceRow.
        ''' </summary>
        Public Event istPretenceRowChanging As istPretenceRowChangeEventHandler
        Public Event istPretenceRowChanged As istPretenceRowChangeEventHandler
        Public Event istPretenceRowDeleting As istPretenceRowChangeEventHandler
        Public Event istPretenceRowDeleted As istPretenceRowChangeEventHandler

        ''' <summary>
        ''' The name istPretence is what CenterDS.InitVars searches for, so it must stay equal in
        ''' both places.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istPretence")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Includes Deleted rows until AcceptChanges, like the other Count properties.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based; an out-of-range index throws from the Rows indexer before the cast.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istPretenceRow
            Get
                Return CType(Me.Rows(index), istPretenceRow)
            End Get
        End Property

        Friend ReadOnly Property pretence_TechIdColumn() As DataColumn
            Get
                Return Me.columnpretence_TechId
            End Get
        End Property

        Friend ReadOnly Property pretence_NameColumn() As DataColumn
            Get
                Return Me.columnpretence_Name
            End Get
        End Property

        Friend ReadOnly Property pretence_UniIdColumn() As DataColumn
            Get
                Return Me.columnpretence_UniId
            End Get
        End Property

        Friend ReadOnly Property pretence_pretencetype_UniIdColumn() As DataColumn
            Get
                Return Me.columnpretence_pretencetype_UniId
            End Get
        End Property

        ''' <summary>
        ''' Enumerates in Rows order, Deleted rows included; the items are istPretenceRow instances
        ''' built by NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The clone has the four columns and no rows; InitVars re-points its column fields at the
        ''' clone's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istPretenceDataTable = CType(MyBase.Clone, istPretenceDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istPretenceDataTable()
        End Function

        ''' <summary>
        ''' Each lookup uses the exact name from InitClass; an unknown name leaves its field Nothing
        ''' and breaks the property that reads it.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnpretence_TechId = MyBase.Columns("pretence_TechId")
            Me.columnpretence_Name = MyBase.Columns("pretence_Name")
            Me.columnpretence_UniId = MyBase.Columns("pretence_UniId")
            Me.columnpretence_pretencetype_UniId = MyBase.Columns("pretence_pretencetype_UniId")
        End Sub

        ''' <summary>
        ''' The ordinals are pretence_TechId 0, pretence_Name 1, pretence_UniId 2 and
        ''' pretence_pretencetype_UniId 3, which is the order of ItemArray and LoadDataRow values;
        ''' an ItemArray of 7, a name, 12 and 3 sets pretence_UniId to 12. No key or default is set,
        ''' so any column may hold DBNull and duplicates are accepted.
        ''' </summary>
        Private Sub InitClass()
            Me.columnpretence_TechId = New DataColumn("pretence_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_TechId)
            Me.columnpretence_Name = New DataColumn("pretence_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_Name)
            Me.columnpretence_UniId = New DataColumn("pretence_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_UniId)
            Me.columnpretence_pretencetype_UniId = New DataColumn("pretence_pretencetype_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_pretencetype_UniId)
        End Sub

        ''' <summary>
        ''' The row stays detached until Rows.Add; all four fields start as DBNull, so each
        ''' Is...Null test returns True until its value is set.
        ''' </summary>
        Public Function NewistPretenceRow() As istPretenceRow
            Return CType(Me.NewRow, istPretenceRow)
        End Function

        ''' <summary>
        ''' The base table creates its rows through this hook, which is why the casts in Item and in
        ''' the event overrides do not fail.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istPretenceRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istPretenceRow)
        End Function

        ''' <summary>
        ''' Base handlers run first, then typed istPretenceRowChanged handlers with the same row and
        ''' action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istPretenceRowChanged(Me, New istPretenceRowChangeEvent(CType(e.Row, istPretenceRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istPretenceRowChanging(Me, New istPretenceRowChangeEvent(CType(e.Row, istPretenceRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istPretenceRowDeleted(Me, New istPretenceRowChangeEvent(CType(e.Row, istPretenceRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires while the row can still be read; by the time the Deleted event is raised, its
        ''' current values can no longer be read through the typed getters.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istPretenceRowDeleting(Me, New istPretenceRowChangeEvent(CType(e.Row, istPretenceRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, deleting and accepting in one step, so no Deleted row remains
        ''' for an adapter to send.
        ''' </summary>
        Public Sub RemoveistPretenceRow(ByVal row As istPretenceRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    ''' <summary>
    ''' A typed row over the four pretence columns; each getter throws StrongTypingException on
    ''' DBNull, and each column has an Is...Null companion.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istPretenceRow
        Inherits DataRow

        Private tableistPretence As istPretenceDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPretence = CType(Me.Table, istPretenceDataTable)
        End Sub

        Public Property pretence_TechId() As Integer
            Get
                Try
                    ' The cast of DBNull to Integer throws InvalidCastException, which is
                    ' rewrapped as StrongTypingException; call Ispretence_TechIdNull first when
                    ' the value may be unset.
                    Return CType(Me(Me.tableistPretence.pretence_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPretence.pretence_TechIdColumn) = value
            End Set
        End Property

        Public Function Ispretence_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistPretence.pretence_TechIdColumn)
        End Function

        Public Property pretence_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistPretence.pretence_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPretence.pretence_NameColumn) = value
            End Set
        End Property

        Public Function Ispretence_NameNull() As Boolean
            Return Me.IsNull(Me.tableistPretence.pretence_NameColumn)
        End Function

        Public Property pretence_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistPretence.pretence_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPretence.pretence_UniIdColumn) = value
            End Set
        End Property

        Public Function Ispretence_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistPretence.pretence_UniIdColumn)
        End Function

        ''' <summary>
        ''' Reads ordinal 3. With no default, a row loaded without this value throws
        ''' StrongTypingException here, so Ispretence_pretencetype_UniIdNull is the check to use.
        ''' </summary>
        Public Property pretence_pretencetype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistPretence.pretence_pretencetype_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPretence.pretence_pretencetype_UniIdColumn) = value
            End Set
        End Property

        Public Function Ispretence_pretencetype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistPretence.pretence_pretencetype_UniIdColumn)
        End Function

    End Class

    ''' <summary>
    ''' A read-only pair of row and action passed to the typed pretence handlers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istPretenceRowChangeEvent
        Inherits EventArgs

        Private eventRow As istPretenceRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istPretenceRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istPretenceRow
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

    Partial Public Class istRealizeServiceDataTable

        ''' <summary>
        ''' Raised by the OnRow overrides below after the base events, each carrying the row cast to
        ''' istRealizeServiceRow.
        ''' </summary>
        Public Event istRealizeServiceRowChanging As istRealizeServiceRowChangeEventHandler
        Public Event istRealizeServiceRowChanged As istRealizeServiceRowChangeEventHandler
        Public Event istRealizeServiceRowDeleting As istRealizeServiceRowChangeEventHandler
        Public Event istRealizeServiceRowDeleted As istRealizeServiceRowChangeEventHandler

        ''' <summary>
        ''' The name istRealizeService is what CenterDS.InitVars searches for, and InitClass builds
        ''' the three columns before the set adds the table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istRealizeService")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Counts Deleted rows as well, until AcceptChanges.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based cast of Rows(index); an out-of-range index throws from the indexer.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istRealizeServiceRow
            Get
                Return CType(Me.Rows(index), istRealizeServiceRow)
            End Get
        End Property

        ''' <summary>
        ''' istRealizeServiceRow uses these Friend accessors, which return whatever InitClass or
        ''' InitVars last stored.
        ''' </summary>
        Friend ReadOnly Property realserv_TechIdColumn() As DataColumn
            Get
                Return Me.columnrealserv_TechId
            End Get
        End Property

        Friend ReadOnly Property realserv_pretence_TechIdColumn() As DataColumn
            Get
                Return Me.columnrealserv_pretence_TechId
            End Get
        End Property

        Friend ReadOnly Property realserv_NameColumn() As DataColumn
            Get
                Return Me.columnrealserv_Name
            End Get
        End Property

        ''' <summary>
        ''' Enumerates in Rows order, Deleted rows included, each item an istRealizeServiceRow.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The clone carries the three columns without rows; InitVars re-points the column fields
        ''' at them.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istRealizeServiceDataTable = CType(MyBase.Clone, istRealizeServiceDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Base cloning and copying use this to create the derived type that the CType in Clone
        ''' expects.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istRealizeServiceDataTable()
        End Function

        ''' <summary>
        ''' Looks up the exact names from InitClass; a name not found leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnrealserv_TechId = MyBase.Columns("realserv_TechId")
            Me.columnrealserv_pretence_TechId = MyBase.Columns("realserv_pretence_TechId")
            Me.columnrealserv_Name = MyBase.Columns("realserv_Name")
        End Sub

        ''' <summary>
        ''' The ordinals are realserv_TechId 0, realserv_pretence_TechId 1 and realserv_Name 2. No
        ''' key, uniqueness rule or default is set, so duplicate ids and DBNull values are accepted.
        ''' </summary>
        Private Sub InitClass()
            Me.columnrealserv_TechId = New DataColumn("realserv_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_TechId)
            Me.columnrealserv_pretence_TechId = New DataColumn("realserv_pretence_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_pretence_TechId)
            Me.columnrealserv_Name = New DataColumn("realserv_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrealserv_Name)
        End Sub

        ''' <summary>
        ''' Returns a detached row with all three fields DBNull; it joins the table on Rows.Add.
        ''' </summary>
        Public Function NewistRealizeServiceRow() As istRealizeServiceRow
            Return CType(Me.NewRow, istRealizeServiceRow)
        End Function

        ''' <summary>
        ''' The base table creates its rows through this hook, so the casts in Item and in the
        ''' events below succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istRealizeServiceRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istRealizeServiceRow)
        End Function

        ''' <summary>
        ''' Base RowChanged handlers run before the typed ones.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istRealizeServiceRowChanged(Me, New istRealizeServiceRowChangeEvent(CType(e.Row, istRealizeServiceRow), e.Action))
        End Sub

        ''' <summary>
        ''' An exception thrown from a changing handler, base or typed, propagates to the code that
        ''' made the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istRealizeServiceRowChanging(Me, New istRealizeServiceRowChangeEvent(CType(e.Row, istRealizeServiceRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istRealizeServiceRowDeleted(Me, New istRealizeServiceRowChangeEvent(CType(e.Row, istRealizeServiceRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the row's values can still be read; after the delete, the typed getters can
        ''' no longer read them.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istRealizeServiceRowDeleting(Me, New istRealizeServiceRowChangeEvent(CType(e.Row, istRealizeServiceRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes and accepts at once, so the removed row leaves no pending change
        ''' behind.
        ''' </summary>
        Public Sub RemoveistRealizeServiceRow(ByVal row As istRealizeServiceRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    ''' <summary>
    ''' A typed row over the three istRealizeService columns, each with a getter that throws on
    ''' DBNull and an Is...Null test.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istRealizeServiceRow
        Inherits DataRow

        Private tableistRealizeService As istRealizeServiceDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistRealizeService = CType(Me.Table, istRealizeServiceDataTable)
        End Sub

        Public Property realserv_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.realserv_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistRealizeService.realserv_TechIdColumn) = value
            End Set
        End Property

        Public Function Isrealserv_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_TechIdColumn)
        End Function

        ''' <summary>
        ''' Reads ordinal 1 as Integer; DBNull surfaces as StrongTypingException, so test
        ''' Isrealserv_pretence_TechIdNull first when the value may be absent.
        ''' </summary>
        Public Property realserv_pretence_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.realserv_pretence_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistRealizeService.realserv_pretence_TechIdColumn) = value
            End Set
        End Property

        Public Function Isrealserv_pretence_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_pretence_TechIdColumn)
        End Function

        ''' <summary>
        ''' The String getter also throws on DBNull rather than returning Nothing, so an unset name
        ''' must be tested with Isrealserv_NameNull.
        ''' </summary>
        Public Property realserv_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistRealizeService.realserv_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistRealizeService.realserv_NameColumn) = value
            End Set
        End Property

        Public Function Isrealserv_NameNull() As Boolean
            Return Me.IsNull(Me.tableistRealizeService.realserv_NameColumn)
        End Function

    End Class

    ''' <summary>
    ''' A read-only pair of row and action for the typed istRealizeService events.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istRealizeServiceRowChangeEvent
        Inherits EventArgs

        Private eventRow As istRealizeServiceRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istRealizeServiceRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istRealizeServiceRow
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
    ''' A read-only pair of row and action for istBankAccount events; its Row property is already
    ''' typed as istBankAccountRow, so handlers need no cast.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istBankAccountRowChangeEvent
        Inherits EventArgs

        Private eventRow As istBankAccountRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istBankAccountRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istBankAccountRow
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

    Partial Public Class istCenterDataTable

        ''' <summary>
        ''' The name istCenter is what CenterDS.InitVars looks up, and InitClass runs here so the
        ''' columns exist before the set adds the table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istCenter")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Counts Deleted rows too, until AcceptChanges.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The column accessors are ordered by ordinal comparison of the column names, so
        ''' upper-case names come first; each one returns its cached field unchanged.
        ''' </summary>
        Friend ReadOnly Property center_AddressColumn() As DataColumn
            Get
                Return Me.columncenter_Address
            End Get
        End Property

        Friend ReadOnly Property center_BillAddressColumn() As DataColumn
            Get
                Return Me.columncenter_BillAddress
            End Get
        End Property

        Friend ReadOnly Property center_BillCityColumn() As DataColumn
            Get
                Return Me.columncenter_BillCity
            End Get
        End Property

        Friend ReadOnly Property center_BillPostCodeColumn() As DataColumn
            Get
                Return Me.columncenter_BillPostCode
            End Get
        End Property

        Friend ReadOnly Property center_BookKeepingMarkDeliveredColumn() As DataColumn
            Get
                Return Me.columncenter_BookKeepingMarkDelivered
            End Get
        End Property

        Friend ReadOnly Property center_CancelFeeColumn() As DataColumn
            Get
                Return Me.columncenter_CancelFee
            End Get
        End Property

        Friend ReadOnly Property center_CashReceiptNumberYearlyColumn() As DataColumn
            Get
                Return Me.columncenter_CashReceiptNumberYearly
            End Get
        End Property

        Friend ReadOnly Property center_CashReceiptandInvoiceColumn() As DataColumn
            Get
                Return Me.columncenter_CashReceiptandInvoice
            End Get
        End Property

        Friend ReadOnly Property center_CityColumn() As DataColumn
            Get
                Return Me.columncenter_City
            End Get
        End Property

        Friend ReadOnly Property center_ClientCodeIsNumberColumn() As DataColumn
            Get
                Return Me.columncenter_ClientCodeIsNumber
            End Get
        End Property

        Friend ReadOnly Property center_CompanyLogoColumn() As DataColumn
            Get
                Return Me.columncenter_CompanyLogo
            End Get
        End Property

        Friend ReadOnly Property center_CountryColumn() As DataColumn
            Get
                Return Me.columncenter_Country
            End Get
        End Property

        Friend ReadOnly Property center_CurrencyEnabledColumn() As DataColumn
            Get
                Return Me.columncenter_CurrencyEnabled
            End Get
        End Property

        Friend ReadOnly Property center_DateColumn() As DataColumn
            Get
                Return Me.columncenter_Date
            End Get
        End Property

        Friend ReadOnly Property center_DefaultSupplierCurrency_UniIdColumn() As DataColumn
            Get
                Return Me.columncenter_DefaultSupplierCurrency_UniId
            End Get
        End Property

        Friend ReadOnly Property center_DetailedAdvanceInvoiceColumn() As DataColumn
            Get
                Return Me.columncenter_DetailedAdvanceInvoice
            End Get
        End Property

        Friend ReadOnly Property center_DetailedInvoiceColumn() As DataColumn
            Get
                Return Me.columncenter_DetailedInvoice
            End Get
        End Property

        Friend ReadOnly Property center_EUTaxNumberColumn() As DataColumn
            Get
                Return Me.columncenter_EUTaxNumber
            End Get
        End Property

        Friend ReadOnly Property center_EmailColumn() As DataColumn
            Get
                Return Me.columncenter_Email
            End Get
        End Property

        Friend ReadOnly Property center_FaxColumn() As DataColumn
            Get
                Return Me.columncenter_Fax
            End Get
        End Property

        Friend ReadOnly Property center_FinancialCloseColumn() As DataColumn
            Get
                Return Me.columncenter_FinancialClose
            End Get
        End Property

        Friend ReadOnly Property center_FinancialCloseDateColumn() As DataColumn
            Get
                Return Me.columncenter_FinancialCloseDate
            End Get
        End Property

        Friend ReadOnly Property center_GeneralProfitColumn() As DataColumn
            Get
                Return Me.columncenter_GeneralProfit
            End Get
        End Property

        Friend ReadOnly Property center_GenerateDaysColumn() As DataColumn
            Get
                Return Me.columncenter_GenerateDays
            End Get
        End Property

        Friend ReadOnly Property center_GenerateInvoiceColumn() As DataColumn
            Get
                Return Me.columncenter_GenerateInvoice
            End Get
        End Property

        Friend ReadOnly Property center_InvoiceAdvanceColumn() As DataColumn
            Get
                Return Me.columncenter_InvoiceAdvance
            End Get
        End Property

        Friend ReadOnly Property center_InvoiceCheckFulFilmentColumn() As DataColumn
            Get
                Return Me.columncenter_InvoiceCheckFulFilment
            End Get
        End Property

        Friend ReadOnly Property center_InvoiceCopyColumn() As DataColumn
            Get
                Return Me.columncenter_InvoiceCopy
            End Get
        End Property

        Friend ReadOnly Property center_InvoiceDeadLineColumn() As DataColumn
            Get
                Return Me.columncenter_InvoiceDeadLine
            End Get
        End Property

        Friend ReadOnly Property center_InvoiceMarginColumn() As DataColumn
            Get
                Return Me.columncenter_InvoiceMargin
            End Get
        End Property

        Friend ReadOnly Property center_InvoiceNumberYearlyColumn() As DataColumn
            Get
                Return Me.columncenter_InvoiceNumberYearly
            End Get
        End Property

        Friend ReadOnly Property center_InvoiceOppressColumn() As DataColumn
            Get
                Return Me.columncenter_InvoiceOppress
            End Get
        End Property

        Friend ReadOnly Property center_InvoicePaymentrequestColumn() As DataColumn
            Get
                Return Me.columncenter_InvoicePaymentrequest
            End Get
        End Property

        Friend ReadOnly Property center_InvoiceRequiredColumn() As DataColumn
            Get
                Return Me.columncenter_InvoiceRequired
            End Get
        End Property

        Friend ReadOnly Property center_InvoiceWithoutInsuranceColumn() As DataColumn
            Get
                Return Me.columncenter_InvoiceWithoutInsurance
            End Get
        End Property

        Friend ReadOnly Property center_InvoiceandCashReceiptColumn() As DataColumn
            Get
                Return Me.columncenter_InvoiceandCashReceipt
            End Get
        End Property

        Friend ReadOnly Property center_LicenceColumn() As DataColumn
            Get
                Return Me.columncenter_Licence
            End Get
        End Property

        Friend ReadOnly Property center_LockColumn() As DataColumn
            Get
                Return Me.columncenter_Lock
            End Get
        End Property

        Friend ReadOnly Property center_MiteNia_UniIdColumn() As DataColumn
            Get
                Return Me.columncenter_MiteNia_UniId
            End Get
        End Property

        Friend ReadOnly Property center_ModifyFeeColumn() As DataColumn
            Get
                Return Me.columncenter_ModifyFee
            End Get
        End Property

        Friend ReadOnly Property center_NALoginColumn() As DataColumn
            Get
                Return Me.columncenter_NALogin
            End Get
        End Property

        Friend ReadOnly Property center_NAPasswordColumn() As DataColumn
            Get
                Return Me.columncenter_NAPassword
            End Get
        End Property

        Friend ReadOnly Property center_NUraIPColumn() As DataColumn
            Get
                Return Me.columncenter_NUraIP
            End Get
        End Property

        Friend ReadOnly Property center_NameColumn() As DataColumn
            Get
                Return Me.columncenter_Name
            End Get
        End Property

        Friend ReadOnly Property center_PdfFilesPathColumn() As DataColumn
            Get
                Return Me.columncenter_PdfFilesPath
            End Get
        End Property

        Friend ReadOnly Property center_PostCodeColumn() As DataColumn
            Get
                Return Me.columncenter_PostCode
            End Get
        End Property

        Friend ReadOnly Property center_QUALARAFilePathColumn() As DataColumn
            Get
                Return Me.columncenter_QUALARAFilePath
            End Get
        End Property

        Friend ReadOnly Property center_ReceiptRequiredColumn() As DataColumn
            Get
                Return Me.columncenter_ReceiptRequired
            End Get
        End Property

        Friend ReadOnly Property center_ReservationConditionalColumn() As DataColumn
            Get
                Return Me.columncenter_ReservationConditional
            End Get
        End Property

        Friend ReadOnly Property center_ReservationDeadlineColumn() As DataColumn
            Get
                Return Me.columncenter_ReservationDeadline
            End Get
        End Property

        Friend ReadOnly Property center_ReservationMaxLengthColumn() As DataColumn
            Get
                Return Me.columncenter_ReservationMaxLength
            End Get
        End Property

        Friend ReadOnly Property center_ShortNameColumn() As DataColumn
            Get
                Return Me.columncenter_ShortName
            End Get
        End Property

        Friend ReadOnly Property center_ShowMiteColumn() As DataColumn
            Get
                Return Me.columncenter_ShowMite
            End Get
        End Property

        Friend ReadOnly Property center_ShowPaymentInvoiceColumn() As DataColumn
            Get
                Return Me.columncenter_ShowPaymentInvoice
            End Get
        End Property

        Friend ReadOnly Property center_StornoAddColumn() As DataColumn
            Get
                Return Me.columncenter_StornoAdd
            End Get
        End Property

        Friend ReadOnly Property center_StornoDateFromColumn() As DataColumn
            Get
                Return Me.columncenter_StornoDateFrom
            End Get
        End Property

        Friend ReadOnly Property center_StornoFeeColumn() As DataColumn
            Get
                Return Me.columncenter_StornoFee
            End Get
        End Property

        Friend ReadOnly Property center_StornoIncColumn() As DataColumn
            Get
                Return Me.columncenter_StornoInc
            End Get
        End Property

        Friend ReadOnly Property center_StornoNoneColumn() As DataColumn
            Get
                Return Me.columncenter_StornoNone
            End Get
        End Property

        Friend ReadOnly Property center_SysActiveColumn() As DataColumn
            Get
                Return Me.columncenter_SysActive
            End Get
        End Property

        Friend ReadOnly Property center_TaxNumberColumn() As DataColumn
            Get
                Return Me.columncenter_TaxNumber
            End Get
        End Property

        Friend ReadOnly Property center_TechIdColumn() As DataColumn
            Get
                Return Me.columncenter_TechId
            End Get
        End Property

        Friend ReadOnly Property center_TelephoneColumn() As DataColumn
            Get
                Return Me.columncenter_Telephone
            End Get
        End Property

        Friend ReadOnly Property center_TicketColumn() As DataColumn
            Get
                Return Me.columncenter_Ticket
            End Get
        End Property

        Friend ReadOnly Property center_UniIdColumn() As DataColumn
            Get
                Return Me.columncenter_UniId
            End Get
        End Property

        Friend ReadOnly Property center_UniqueConfirmationColumn() As DataColumn
            Get
                Return Me.columncenter_UniqueConfirmation
            End Get
        End Property

        Friend ReadOnly Property center_UniqueOrderColumn() As DataColumn
            Get
                Return Me.columncenter_UniqueOrder
            End Get
        End Property

        Friend ReadOnly Property center_UniqueOrderFormColumn() As DataColumn
            Get
                Return Me.columncenter_UniqueOrderForm
            End Get
        End Property

        Friend ReadOnly Property center_UniqueRequestColumn() As DataColumn
            Get
                Return Me.columncenter_UniqueRequest
            End Get
        End Property

        Friend ReadOnly Property center_UniqueVoucherColumn() As DataColumn
            Get
                Return Me.columncenter_UniqueVoucher
            End Get
        End Property

        Friend ReadOnly Property center_UsePartnerBookingCodeColumn() As DataColumn
            Get
                Return Me.columncenter_UsePartnerBookingCode
            End Get
        End Property

        Friend ReadOnly Property center_VersionBuildColumn() As DataColumn
            Get
                Return Me.columncenter_VersionBuild
            End Get
        End Property

        Friend ReadOnly Property center_VersionMajorColumn() As DataColumn
            Get
                Return Me.columncenter_VersionMajor
            End Get
        End Property

        Friend ReadOnly Property center_VersionMinorColumn() As DataColumn
            Get
                Return Me.columncenter_VersionMinor
            End Get
        End Property

        Friend ReadOnly Property center_VoucherColumn() As DataColumn
            Get
                Return Me.columncenter_Voucher
            End Get
        End Property

        Friend ReadOnly Property center_WebColumn() As DataColumn
            Get
                Return Me.columncenter_Web
            End Get
        End Property

        ''' <summary>
        ''' The three column names with lower-case parts after the prefix sort after every
        ''' upper-case name under ordinal order, which is why they close the list.
        ''' </summary>
        Friend ReadOnly Property center_bookkeeper_UniIdColumn() As DataColumn
            Get
                Return Me.columncenter_bookkeeper_UniId
            End Get
        End Property

        Friend ReadOnly Property center_defaultcurrency_UniIdColumn() As DataColumn
            Get
                Return Me.columncenter_defaultcurrency_UniId
            End Get
        End Property

        Friend ReadOnly Property center_trag_UniIdColumn() As DataColumn
            Get
                Return Me.columncenter_trag_UniId
            End Get
        End Property

    End Class

    Partial Public Class istBookKeeperDataTable

        ''' <summary>
        ''' The name istBookKeeper is the key CenterDS.InitVars uses; InitClass runs before the set
        ''' adds the table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istBookKeeper")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Includes Deleted rows until AcceptChanges.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based cast of Rows(index) to istBookKeeperRow; an index outside 0 to Count - 1
        ''' throws from the indexer.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istBookKeeperRow
            Get
                Return CType(Me.Rows(index), istBookKeeperRow)
            End Get
        End Property

        ''' <summary>
        ''' These Friend accessors return the cached column fields for istBookKeeperRow.
        ''' </summary>
        Friend ReadOnly Property bookkeep_NameColumn() As DataColumn
            Get
                Return Me.columnbookkeep_Name
            End Get
        End Property

        Friend ReadOnly Property bookkeep_UniIdColumn() As DataColumn
            Get
                Return Me.columnbookkeep_UniId
            End Get
        End Property

    End Class

    Partial Public Class istTokenStatusDataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Typed events declared like the other tables' events, carrying istTokenStatusRow values
        ''' to istTokenStatusRowChangeEventHandler subscribers.
        ''' </summary>
        Public Event istTokenStatusRowChanging As istTokenStatusRowChangeEventHandler
        Public Event istTokenStatusRowChanged As istTokenStatusRowChangeEventHandler
        Public Event istTokenStatusRowDeleting As istTokenStatusRowChangeEventHandler
        Public Event istTokenStatusRowDeleted As istTokenStatusRowChangeEventHandler

        ''' <summary>
        ''' The name istTokenStatus is what CenterDS.InitVars searches for, and InitClass runs
        ''' before the set adds the table.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istTokenStatus")
            Me.InitClass()
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based cast of Rows(index) to istTokenStatusRow; an out-of-range index throws from
        ''' the indexer.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istTokenStatusRow
            Get
                Return CType(Me.Rows(index), istTokenStatusRow)
            End Get
        End Property

        Friend ReadOnly Property tokenstat_NameColumn() As DataColumn
            Get
                Return Me.columntokenstat_Name
            End Get
        End Property

        Friend ReadOnly Property tokenstat_UniIdColumn() As DataColumn
            Get
                Return Me.columntokenstat_UniId
            End Get
        End Property

        ''' <summary>
        ''' Enumerates Rows in index order, so For Each over the table visits each row, Deleted ones
        ''' included.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The clone has the same columns and no rows; InitVars re-points both column fields at the
        ''' clone's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istTokenStatusDataTable = CType(MyBase.Clone, istTokenStatusDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Base cloning calls this to make an istTokenStatusDataTable rather than a plain
        ''' DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istTokenStatusDataTable()
        End Function

        ''' <summary>
        ''' Re-reads tokenstat_UniId and tokenstat_Name by name; if either is missing, its field is
        ''' left Nothing, and the accessors above then return Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columntokenstat_UniId = MyBase.Columns("tokenstat_UniId")
            Me.columntokenstat_Name = MyBase.Columns("tokenstat_Name")
        End Sub
    End Class

End Class
