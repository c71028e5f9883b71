' Typed DataSet members for three tables. One part adds null test and null set helpers and change
' event arguments to the center row. Two small lookup tables, travel agencies and invoice types,
' each get a DataTable subclass, a row class and an event argument class that work the same way.
' InitClass builds the columns and the primary key, NewRow goes through NewRowFromBuilder to
' create typed rows that cache their table, and the OnRow overrides re-raise each base row event
' as a typed event. Clone and the copy constructor rely on InitVars to bind the column fields by
' name.
Option Strict On

Imports System
Imports System.Data

Partial Public Class [CenterDS]
    Inherits DataSet
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class istCenterRow
        Inherits DataRow


        ''' <summary>
        ''' Each Set…Null writes DBNull through the row indexer, and each Is…Null asks the base
        ''' IsNull for the same column in tableistCenter, so a caller should test before reading a
        ''' typed value. On a row already in its table, the assignment raises the usual column and
        ''' row change events and can move the row state to Modified.
        ''' </summary>
        Public Sub Setcenter_FPinvoiceAskNull()
            Me(Me.tableistCenter.center_FPinvoiceAskColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True only when the stored value is DBNull, so an empty string or zero still
        ''' counts as not null.
        ''' </summary>
        Public Function Iscenter_DefaultBSPWithPositionNumberPretence_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_DefaultBSPWithPositionNumberPretence_UniIdColumn)
        End Function

        ''' <summary>
        ''' Assigning DBNull follows the column's own rules, so the write throws if the column does
        ''' not allow nulls.
        ''' </summary>
        Public Sub Setcenter_DefaultBSPWithPositionNumberPretence_UniIdNull()
            Me(Me.tableistCenter.center_DefaultBSPWithPositionNumberPretence_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_InvoiceMustPrintNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceMustPrintColumn)
        End Function

        Public Sub Setcenter_InvoiceMustPrintNull()
            Me(Me.tableistCenter.center_InvoiceMustPrintColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_FTInvoiceAirlineNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FTInvoiceAirlineColumn)
        End Function

        Public Sub Setcenter_FTInvoiceAirlineNull()
            Me(Me.tableistCenter.center_FTInvoiceAirlineColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The Begin columns come in interior and exterior pairs for customer, advance, payment
        ''' request and oppress, and each column has its own pair of helpers. Nulling one column of
        ''' a pair leaves the other column unchanged.
        ''' </summary>
        Public Function Iscenter_CustomerInteriorBeginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CustomerInteriorBeginColumn)
        End Function

        Public Sub Setcenter_CustomerInteriorBeginNull()
            Me(Me.tableistCenter.center_CustomerInteriorBeginColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_CustomerExteriorBeginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CustomerExteriorBeginColumn)
        End Function

        Public Sub Setcenter_CustomerExteriorBeginNull()
            Me(Me.tableistCenter.center_CustomerExteriorBeginColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_AdvanceInteriorBeginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_AdvanceInteriorBeginColumn)
        End Function

        Public Sub Setcenter_AdvanceInteriorBeginNull()
            Me(Me.tableistCenter.center_AdvanceInteriorBeginColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_AdvanceExteriorBeginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_AdvanceExteriorBeginColumn)
        End Function

        Public Sub Setcenter_AdvanceExteriorBeginNull()
            Me(Me.tableistCenter.center_AdvanceExteriorBeginColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_PaymentrequestInteriorBeginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PaymentrequestInteriorBeginColumn)
        End Function

        Public Sub Setcenter_PaymentrequestInteriorBeginNull()
            Me(Me.tableistCenter.center_PaymentrequestInteriorBeginColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_PaymentrequestExteriorBeginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PaymentrequestExteriorBeginColumn)
        End Function

        Public Sub Setcenter_PaymentrequestExteriorBeginNull()
            Me(Me.tableistCenter.center_PaymentrequestExteriorBeginColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_OppressInteriorBeginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_OppressInteriorBeginColumn)
        End Function

        Public Sub Setcenter_OppressInteriorBeginNull()
            Me(Me.tableistCenter.center_OppressInteriorBeginColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_OppressExteriorBeginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_OppressExteriorBeginColumn)
        End Function

        Public Sub Setcenter_OppressExteriorBeginNull()
            Me(Me.tableistCenter.center_OppressExteriorBeginColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_IsResdetDateOnVoucherNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_IsResdetDateOnVoucherColumn)
        End Function

        Public Sub Setcenter_IsResdetDateOnVoucherNull()
            Me(Me.tableistCenter.center_IsResdetDateOnVoucherColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_XAirplusTextOnInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_XAirplusTextOnInvoiceColumn)
        End Function

        Public Sub Setcenter_XAirplusTextOnInvoiceNull()
            Me(Me.tableistCenter.center_XAirplusTextOnInvoiceColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_RouteToCommentNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_RouteToCommentColumn)
        End Function

        Public Sub Setcenter_RouteToCommentNull()
            Me(Me.tableistCenter.center_RouteToCommentColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The three Norrivik columns (From, Email, Subject) are checked and cleared one at a time,
        ''' so any mix of them can be null.
        ''' </summary>
        Public Function Iscenter_NorrivikFromNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NorrivikFromColumn)
        End Function

        Public Sub Setcenter_NorrivikFromNull()
            Me(Me.tableistCenter.center_NorrivikFromColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_NorrivikEmailNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NorrivikEmailColumn)
        End Function

        Public Sub Setcenter_NorrivikEmailNull()
            Me(Me.tableistCenter.center_NorrivikEmailColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_NorrivikSubjectNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NorrivikSubjectColumn)
        End Function

        Public Sub Setcenter_NorrivikSubjectNull()
            Me(Me.tableistCenter.center_NorrivikSubjectColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_VATDetailVisibleNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_VATDetailVisibleColumn)
        End Function

        Public Sub Setcenter_VATDetailVisibleNull()
            Me(Me.tableistCenter.center_VATDetailVisibleColumn) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCenterRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The row reference and action are captured once in the constructor and exposed read-only.
        ''' The row itself stays live, so its values can change after the event is raised.
        ''' </summary>
        Private eventRow As istCenterRow
        Private eventAction As DataRowAction

        ''' <summary>
        ''' Takes the base event's row, already cast to the typed row, together with the action such
        ''' as Add, Change or Delete.
        ''' </summary>
        Public Sub New(ByVal row As istCenterRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istCenterRow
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
    ''' Typed table of travel agencies with an auto-numbered key column and a name column. The
    ''' DebuggerStepThrough attribute makes the debugger step over its members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istTravelAgencyDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The four events carry typed event arguments and are raised from the OnRow overrides
        ''' further down, each after the matching base DataTable event.
        ''' </summary>
        Public Event istTravelAgencyRowChanging As istTravelAgencyRowChangeEventHandler

        Public Event istTravelAgencyRowDeleted As istTravelAgencyRowChangeEventHandler

        Public Event istTravelAgencyRowDeleting As istTravelAgencyRowChangeEventHandler

        Public Event istTravelAgencyRowChanged As istTravelAgencyRowChangeEventHandler

        ''' <summary>
        ''' These column fields are set either by InitClass when the table is built or by InitVars
        ''' when it is rebuilt. The typed row accessors index rows with them directly.
        ''' </summary>
        Private columntrag_UniId As DataColumn

        Private columntrag_Name As DataColumn

        ''' <summary>
        ''' Parameterless form used by CreateInstance and the owning DataSet. It names the table
        ''' istTravelAgency and builds its schema at once.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istTravelAgency")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing table but builds no columns and leaves the
        ''' column fields unset, so InitVars must run before typed access. The source table must
        ''' belong to a DataSet, because its DataSet's settings are read for comparison.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are copied only when the source differs from its
            ' DataSet, so a value inherited from the DataSet is not fixed on this table. Locales
            ' are compared through ToString.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then Me.CaseSensitive = table.CaseSensitive
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then Me.Locale = table.Locale
            If table.Namespace <> table.DataSet.Namespace Then Me.Namespace = table.Namespace
            ' Prefix, MinimumCapacity and DisplayExpression are copied every time, without a
            ' comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Hidden from property grids by Browsable(False). It returns the number of rows in the
        ''' collection, deleted rows still attached included.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property trag_UniIdColumn() As DataColumn
            Get
                Return Me.columntrag_UniId
            End Get
        End Property

        Friend ReadOnly Property trag_NameColumn() As DataColumn
            Get
                Return Me.columntrag_Name
            End Get
        End Property

        ''' <summary>
        ''' Positional access cast to the typed row. An index outside 0 to Count minus 1 throws from
        ''' the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istTravelAgencyRow
            Get
                Return CType(Me.Rows(index), istTravelAgencyRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row made by NewistTravelAgencyRow. A row already in a table, or one whose key
        ''' clashes with an existing key, is rejected by Rows.Add.
        ''' </summary>
        Public Overloads Sub AddistTravelAgencyRow(ByVal row As istTravelAgencyRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one call. The Nothing in the first slot leaves the key value
        ''' that NewRow assigned from the auto-increment. With the default seed 0 and step 1, the
        ''' first agency added gets trag_UniId 0 and the second gets 1.
        ''' </summary>
        Public Overloads Function AddistTravelAgencyRow(ByVal trag_Name As String) As istTravelAgencyRow
            Dim rowistTravelAgencyRow As istTravelAgencyRow = CType(Me.NewRow, istTravelAgencyRow)
            ' A Nothing name also leaves the column at its default, so
            ' AddistTravelAgencyRow(Nothing) stores an empty string, not DBNull.
            rowistTravelAgencyRow.ItemArray = New Object() {Nothing, trag_Name}
            Me.Rows.Add(rowistTravelAgencyRow)
            Return rowistTravelAgencyRow
        End Function

        ''' <summary>
        ''' Searches by primary key, which the UniqueConstraint created with True defines. Returns
        ''' Nothing when no row has that key.
        ''' </summary>
        Public Function FindBytrag_UniId(ByVal trag_UniId As Integer) As istTravelAgencyRow
            Return CType(Me.Rows.Find(New Object() {trag_UniId}), istTravelAgencyRow)
        End Function

        ''' <summary>
        ''' Lets For Each run over the table itself. Items come back as DataRow objects in
        ''' collection order and need a cast to istTravelAgencyRow.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone creates the copy through CreateInstance and copies the schema. InitVars
        ''' then binds the copy's column fields to its own columns by name, so typed accessors on
        ''' the clone never use this table's column objects.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istTravelAgencyDataTable = CType(MyBase.Clone, istTravelAgencyDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Needed so the base Clone and Copy produce this typed class instead of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istTravelAgencyDataTable
        End Function

        ''' <summary>
        ''' Looks the columns up by name, so it finds them only if the table holds columns called
        ''' trag_UniId and trag_Name. A missing name leaves the field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columntrag_UniId = Me.Columns("trag_UniId")
            Me.columntrag_Name = Me.Columns("trag_Name")
        End Sub

        ''' <summary>
        ''' Column order matters: ItemArray in AddistTravelAgencyRow is positional, key first and
        ''' name second.
        ''' </summary>
        Private Sub InitClass()
            Me.columntrag_UniId = New DataColumn("trag_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntrag_UniId)
            Me.columntrag_Name = New DataColumn("trag_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntrag_Name)
            ' The True argument makes trag_UniId the primary key, which FindBytrag_UniId depends
            ' on.
            Me.Constraints.Add(New UniqueConstraint("CenterDSKey4", New DataColumn() {Me.columntrag_UniId}, True))
            ' Auto-increment, not null, read-only and unique together mean the table assigns each
            ' key. Once a row is in the table, writing its key throws.
            Me.columntrag_UniId.AutoIncrement = True
            Me.columntrag_UniId.AllowDBNull = False
            Me.columntrag_UniId.ReadOnly = True
            Me.columntrag_UniId.Unique = True
            ' New rows start with an empty name instead of DBNull, so trag_Name reads safely
            ' unless Settrag_NameNull has been called or a null was loaded.
            Me.columntrag_Name.DefaultValue = ""
        End Sub

        ''' <summary>
        ''' The returned row is detached and must go through AddistTravelAgencyRow to join the
        ''' table. Its key value is already drawn from the auto-increment.
        ''' </summary>
        Public Function NewistTravelAgencyRow() As istTravelAgencyRow
            Return CType(Me.NewRow, istTravelAgencyRow)
        End Function

        ''' <summary>
        ''' NewRow calls this override, which is why the CType casts on NewRow results succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istTravelAgencyRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class it holds, so arrays of rows it builds use the typed
        ''' class.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istTravelAgencyRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers are notified before the
        ''' typed event is raised.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istTravelAgencyRowChanged(Me, New istTravelAgencyRowChangeEvent(CType(e.Row, istTravelAgencyRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the change is committed. An exception thrown by a subscriber propagates to
        ''' the code making the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istTravelAgencyRowChanging(Me, New istTravelAgencyRowChangeEvent(CType(e.Row, istTravelAgencyRow), e.Action))
        End Sub

        ''' <summary>
        ''' After a delete the row is in the Deleted state, so a handler reading its current column
        ''' values gets an exception.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istTravelAgencyRowDeleted(Me, New istTravelAgencyRowChangeEvent(CType(e.Row, istTravelAgencyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istTravelAgencyRowDeleting(Me, New istTravelAgencyRowChangeEvent(CType(e.Row, istTravelAgencyRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row from the collection outright instead of marking it Deleted, so no
        ''' deletion remains to send to a data source.
        ''' </summary>
        Public Sub RemoveistTravelAgencyRow(ByVal row As istTravelAgencyRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istTravelAgencyRow
        Inherits DataRow

        ''' <summary>
        ''' Cached in the constructor, so every accessor reaches its column objects without a cast
        ''' on each call.
        ''' </summary>
        Private tableistTravelAgency As istTravelAgencyDataTable

        ''' <summary>
        ''' Called only from NewRowFromBuilder. The cast holds because the builder belongs to an
        ''' istTravelAgencyDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTravelAgency = CType(Me.Table, istTravelAgencyDataTable)
        End Sub

        ''' <summary>
        ''' The getter casts the stored Int32. The setter writes only on a row that is not yet
        ''' attached, because the column is read-only once the row is in the table.
        ''' </summary>
        Public Property trag_UniId() As Integer
            Get
                Return CType(Me(Me.tableistTravelAgency.trag_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistTravelAgency.trag_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Casting DBNull to String raises InvalidCastException, which is rethrown as
        ''' StrongTypingException. Callers can check Istrag_NameNull first to avoid it.
        ''' </summary>
        Public Property trag_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistTravelAgency.trag_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistTravelAgency.trag_NameColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Only an explicit null counts. The default empty string returns False.
        ''' </summary>
        Public Function Istrag_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTravelAgency.trag_NameColumn)
        End Function

        ''' <summary>
        ''' After this call the trag_Name getter throws until a string is assigned again.
        ''' </summary>
        Public Sub Settrag_NameNull()
            Me(Me.tableistTravelAgency.trag_NameColumn) = System.Convert.DBNull
        End Sub
    End Class
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istTravelAgencyRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Event payload for the travel agency table. It holds the same pair, row and action, as
        ''' the center row payload.
        ''' </summary>
        Private eventRow As istTravelAgencyRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istTravelAgencyRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istTravelAgencyRow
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
    ''' Typed table of invoice types. It mirrors the travel agency table, with the invtype_ columns,
    ''' table name istInvoiceType and key constraint CenterDSKey5.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInvoiceTypeDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Public Event istInvoiceTypeRowChanging As istInvoiceTypeRowChangeEventHandler

        Public Event istInvoiceTypeRowDeleted As istInvoiceTypeRowChangeEventHandler

        Public Event istInvoiceTypeRowDeleting As istInvoiceTypeRowChangeEventHandler

        Public Event istInvoiceTypeRowChanged As istInvoiceTypeRowChangeEventHandler

        ''' <summary>
        ''' Bound by InitClass or InitVars and used by istInvoiceTypeRow to reach its columns.
        ''' </summary>
        Private columninvtype_UniId As DataColumn

        Private columninvtype_Name As DataColumn

        Friend Sub New()
            MyBase.New("istInvoiceType")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Leaves the column fields unset, like the travel agency version. The source must belong
        ''' to a DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then Me.CaseSensitive = table.CaseSensitive
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then Me.Locale = table.Locale
            If table.Namespace <> table.DataSet.Namespace Then Me.Namespace = table.Namespace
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

        Friend ReadOnly Property invtype_UniIdColumn() As DataColumn
            Get
                Return Me.columninvtype_UniId
            End Get
        End Property

        Friend ReadOnly Property invtype_NameColumn() As DataColumn
            Get
                Return Me.columninvtype_Name
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As istInvoiceTypeRow
            Get
                Return CType(Me.Rows(index), istInvoiceTypeRow)
            End Get
        End Property

        Public Overloads Sub AddistInvoiceTypeRow(ByVal row As istInvoiceTypeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The key slot is Nothing, so the auto-increment value stays. A Nothing name keeps the
        ''' empty-string default.
        ''' </summary>
        Public Overloads Function AddistInvoiceTypeRow(ByVal invtype_Name As String) As istInvoiceTypeRow
            Dim rowistInvoiceTypeRow As istInvoiceTypeRow = CType(Me.NewRow, istInvoiceTypeRow)
            rowistInvoiceTypeRow.ItemArray = New Object() {Nothing, invtype_Name}
            Me.Rows.Add(rowistInvoiceTypeRow)
            Return rowistInvoiceTypeRow
        End Function

        ''' <summary>
        ''' Returns Nothing when no invoice type has the given key.
        ''' </summary>
        Public Function FindByinvtype_UniId(ByVal invtype_UniId As Integer) As istInvoiceTypeRow
            Return CType(Me.Rows.Find(New Object() {invtype_UniId}), istInvoiceTypeRow)
        End Function

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' InitVars must follow the base clone so the typed accessors point at the copy's own
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istInvoiceTypeDataTable = CType(MyBase.Clone, istInvoiceTypeDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istInvoiceTypeDataTable
        End Function

        Friend Sub InitVars()
            Me.columninvtype_UniId = Me.Columns("invtype_UniId")
            Me.columninvtype_Name = Me.Columns("invtype_Name")
        End Sub

        ''' <summary>
        ''' The key is built first and the name second, matching the positional ItemArray used when
        ''' adding by name.
        ''' </summary>
        Private Sub InitClass()
            Me.columninvtype_UniId = New DataColumn("invtype_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columninvtype_UniId)
            Me.columninvtype_Name = New DataColumn("invtype_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columninvtype_Name)
            ' The primary key constraint makes FindByinvtype_UniId possible. The column settings
            ' that follow turn the key into a table-assigned, read-only value.
            Me.Constraints.Add(New UniqueConstraint("CenterDSKey5", New DataColumn() {Me.columninvtype_UniId}, True))
            Me.columninvtype_UniId.AutoIncrement = True
            Me.columninvtype_UniId.AllowDBNull = False
            Me.columninvtype_UniId.ReadOnly = True
            Me.columninvtype_UniId.Unique = True
            Me.columninvtype_Name.DefaultValue = ""
        End Sub

        Public Function NewistInvoiceTypeRow() As istInvoiceTypeRow
            Return CType(Me.NewRow, istInvoiceTypeRow)
        End Function

        ''' <summary>
        ''' Lets NewRow return istInvoiceTypeRow objects, which the CType calls rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istInvoiceTypeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istInvoiceTypeRow)
        End Function

        ''' <summary>
        ''' The base event is raised before the typed one.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istInvoiceTypeRowChanged(Me, New istInvoiceTypeRowChangeEvent(CType(e.Row, istInvoiceTypeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istInvoiceTypeRowChanging(Me, New istInvoiceTypeRowChangeEvent(CType(e.Row, istInvoiceTypeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istInvoiceTypeRowDeleted(Me, New istInvoiceTypeRowChangeEvent(CType(e.Row, istInvoiceTypeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istInvoiceTypeRowDeleting(Me, New istInvoiceTypeRowChangeEvent(CType(e.Row, istInvoiceTypeRow), e.Action))
        End Sub

        Public Sub RemoveistInvoiceTypeRow(ByVal row As istInvoiceTypeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInvoiceTypeRow
        Inherits DataRow

        Private tableistInvoiceType As istInvoiceTypeDataTable

        ''' <summary>
        ''' Caches the owning table for the invtype_ column accessors.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistInvoiceType = CType(Me.Table, istInvoiceTypeDataTable)
        End Sub

        Public Property invtype_UniId() As Integer
            Get
                Return CType(Me(Me.tableistInvoiceType.invtype_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistInvoiceType.invtype_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Reading a DBNull name raises StrongTypingException instead of returning Nothing. Use
        ''' Isinvtype_NameNull to test first.
        ''' </summary>
        Public Property invtype_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistInvoiceType.invtype_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistInvoiceType.invtype_NameColumn) = Value
            End Set
        End Property

        Public Function Isinvtype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistInvoiceType.invtype_NameColumn)
        End Function

        ''' <summary>
        ''' Unlike the default empty string, this null makes the invtype_Name getter throw until a
        ''' new value is set.
        ''' </summary>
        Public Sub Setinvtype_NameNull()
            Me(Me.tableistInvoiceType.invtype_NameColumn) = System.Convert.DBNull
        End Sub
    End Class
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInvoiceTypeRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Row and action are fixed by the constructor and exposed only through read-only
        ''' properties.
        ''' </summary>
        Private eventRow As istInvoiceTypeRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istInvoiceTypeRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istInvoiceTypeRow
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
    Partial Public Class istRealizeServiceDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The three column fields hold the realserv_ columns so that rows can be indexed by column
        ''' object instead of by name.
        ''' </summary>
        Private columnrealserv_TechId As DataColumn

        Private columnrealserv_pretence_TechId As DataColumn

        Private columnrealserv_Name As DataColumn

    End Class

End Class
