' Defines strongly typed DataTable and DataRow classes over ADO.NET for a table of numbered issue
' texts, plus a row class and change-event types for city rows. IssueNrDataTable creates its six
' columns in InitClass and keeps a field for each one. Its NewRow path goes through
' NewRowFromBuilder, so every row is an IssueNrRow that caches its table and reads and writes
' cells through those column fields. Each base row event is forwarded as a typed event that
' carries the cast row and its DataRowAction. Option Strict Off allows the late binding and
' implicit narrowing conversions that the file relies on.
Option Strict Off
Option Explicit On

Partial Public Class InsuranceInvoiceDS
    Inherits DataSet

#Region "istCityDataTable"
    Partial Public Class istCityRow
        Inherits DataRow

        ''' <summary>
        ''' Table whose column properties this row's accessors use to address cells; every property
        ''' and null helper below dereferences it.
        ''' </summary>
        Private tableistCity As istCityDataTable

        ''' <summary>
        ''' Getter casts the cell to String; a DBNull cell makes CType throw InvalidCastException,
        ''' which is rethrown as StrongTypingException, so callers should test Iscity_PostCodeNull
        ''' first.
        ''' </summary>
        Public Property city_PostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistCity.city_PostCodeColumn), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCity.city_PostCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests the city_NameColumn cell with DataRow.IsNull, which is true only when the cell
        ''' holds DBNull.
        ''' </summary>
        Public Function Iscity_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCity.city_NameColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull rather than Nothing, so Iscity_NameNull then returns True.
        ''' </summary>
        Public Sub Setcity_NameNull()
            Me(Me.tableistCity.city_NameColumn) = System.Convert.DBNull
        End Sub
        Public Function Iscity_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistCity.city_PostCodeColumn)
        End Function

        Public Sub Setcity_PostCodeNull()
            Me(Me.tableistCity.city_PostCodeColumn) = System.Convert.DBNull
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
        ''' Captures the row and the action exactly as passed; nothing is validated or copied.
        ''' </summary>
        Public Sub New(ByVal row As istCityRow, ByVal action As DataRowAction)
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
#End Region

    ''' <summary>
    ''' DataTable subclass that adds typed columns, a typed indexer and typed row events; rows must
    ''' be created through NewRow or NewIssueNrRow so they are IssueNrRow instances.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class IssueNrDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each of these four events is raised after the matching base handler has run, with the
        ''' row cast to IssueNrRow.
        ''' </summary>
        Public Event IssueNrRowDeleted As IssueNrRowChangeEventHandler
        Public Event IssueNrRowDeleting As IssueNrRowChangeEventHandler
        Public Event IssueNrRowChanging As IssueNrRowChangeEventHandler
        Public Event IssueNrRowChanged As IssueNrRowChangeEventHandler

        Private columnNr As DataColumn
        Private columninv_UniId As DataColumn
        Private columnIssueTextHun As DataColumn
        Private columnIssueTextGer As DataColumn
        Private columnIssueTextEng As DataColumn
        Private columnIssueTextFra As DataColumn

        ''' <summary>
        ''' Default construction builds the full schema through InitClass, so the column fields are
        ''' set as soon as the table exists.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IssueNr")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies settings from another table without adding columns or setting the column fields.
        ''' table.DataSet must not be Nothing, or the first comparison throws
        ''' NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are copied only where the source table differs
            ' from its DataSet, so otherwise this table keeps its own defaults for them.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Browsable(False) hides Count in designer property grids; it returns Rows.Count, which
        ''' includes rows marked Deleted but not yet accepted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property NrColumn() As DataColumn
            Get
                Return Me.columnNr
            End Get
        End Property

        Friend ReadOnly Property inv_UniIdColumn() As DataColumn
            Get
                Return Me.columninv_UniId
            End Get
        End Property

        Friend ReadOnly Property IssueTextHunColumn() As DataColumn
            Get
                Return Me.columnIssueTextHun
            End Get
        End Property

        Friend ReadOnly Property IssueTextGerColumn() As DataColumn
            Get
                Return Me.columnIssueTextGer
            End Get
        End Property

        Friend ReadOnly Property IssueTextEngColumn() As DataColumn
            Get
                Return Me.columnIssueTextEng
            End Get
        End Property

        Friend ReadOnly Property IssueTextFraColumn() As DataColumn
            Get
                Return Me.columnIssueTextFra
            End Get
        End Property

        ''' <summary>
        ''' An index outside 0 to Count-1 throws from the Rows collection; the cast relies on every
        ''' row being an IssueNrRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As IssueNrRow
            Get
                Return CType(Me.Rows(index), IssueNrRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row made by NewIssueNrRow; its Nr must be set first because the Nr column
        ''' disallows DBNull.
        ''' </summary>
        Public Sub AddIssueNrRow(ByVal row As IssueNrRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values are placed in ItemArray in the column order set up by InitClass. For example,
        ''' AddIssueNrRow(3, 17, "a", "b", "c", "d") gives Nr 3, inv_UniId 17 and IssueTextHun "a"
        ''' through IssueTextFra "d".
        ''' </summary>
        Public Function AddIssueNrRow(ByVal Nr As Integer, ByVal inv_UniId As Integer, ByVal IssueTextHun As String, ByVal IssueTextGer As String, ByVal IssueTextEng As String, ByVal IssueTextFra As String) As IssueNrRow
            Dim rowIssueNrRow As IssueNrRow = CType(Me.NewRow, IssueNrRow)
            rowIssueNrRow.ItemArray = New Object() {Nr, inv_UniId, IssueTextHun, IssueTextGer, IssueTextEng, IssueTextFra}
            Me.Rows.Add(rowIssueNrRow)
            Return rowIssueNrRow
        End Function

        ''' <summary>
        ''' Enumerates Rows, so each item is a DataRow that has to be cast to IssueNrRow. Rows
        ''' marked Deleted are included until changes are accepted.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' After the base clone, InitVars rebinds the column fields to the clone's own Columns by
        ''' name, so rows of the clone do not address this table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As IssueNrDataTable = CType(MyBase.Clone, IssueNrDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' DataTable calls this when it needs a new instance, for example during Clone, so the copy
        ''' has this typed class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New IssueNrDataTable()
        End Function

        ''' <summary>
        ''' Looks each column up by name. A name missing from Columns leaves its field as Nothing,
        ''' and the accessors that use that field then fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnNr = MyBase.Columns("Nr")
            Me.columninv_UniId = MyBase.Columns("inv_UniId")
            Me.columnIssueTextHun = MyBase.Columns("IssueTextHun")
            Me.columnIssueTextGer = MyBase.Columns("IssueTextGer")
            Me.columnIssueTextEng = MyBase.Columns("IssueTextEng")
            Me.columnIssueTextFra = MyBase.Columns("IssueTextFra")
        End Sub

        ''' <summary>
        ''' The order of the Add calls sets the column order that AddIssueNrRow's ItemArray depends
        ''' on. MappingType.Element makes each column serialize as an XML element.
        ''' </summary>
        Private Sub InitClass()
            Me.columnNr = New DataColumn("Nr", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNr)
            Me.columninv_UniId = New DataColumn("inv_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_UniId)
            Me.columnIssueTextHun = New DataColumn("IssueTextHun", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueTextHun)
            Me.columnIssueTextGer = New DataColumn("IssueTextGer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueTextGer)
            Me.columnIssueTextEng = New DataColumn("IssueTextEng", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueTextEng)
            Me.columnIssueTextFra = New DataColumn("IssueTextFra", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueTextFra)
            ' Nr is the only required column; adding a row while Nr is DBNull throws
            ' NoNullAllowedException.
            Me.columnNr.AllowDBNull = False
        End Sub

        ''' <summary>
        ''' Returns a detached row that is not yet in Rows; pass it to AddIssueNrRow once Nr is set.
        ''' </summary>
        Public Function NewIssueNrRow() As IssueNrRow
            Return CType(Me.NewRow, IssueNrRow)
        End Function

        ''' <summary>
        ''' NewRow calls this override, which makes every row of this table an IssueNrRow; the casts
        ''' in Item and in the event overrides depend on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New IssueNrRow(builder)
        End Function

        ''' <summary>
        ''' DataTable uses this type when it creates typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(IssueNrRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so base RowChanged subscribers are notified before
        ''' IssueNrRowChanged subscribers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent IssueNrRowChanged(Me, New IssueNrRowChangeEvent(CType(e.Row, IssueNrRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs before the change is committed, so an IssueNrRowChanging handler that throws can
        ''' stop the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent IssueNrRowChanging(Me, New IssueNrRowChangeEvent(CType(e.Row, IssueNrRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent IssueNrRowDeleted(Me, New IssueNrRowChangeEvent(CType(e.Row, IssueNrRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs before deletion, while the row's current values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent IssueNrRowDeleting(Me, New IssueNrRowChangeEvent(CType(e.Row, IssueNrRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection, unlike Delete, which only marks it for
        ''' deletion.
        ''' </summary>
        Public Sub RemoveIssueNrRow(ByVal row As IssueNrRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class IssueNrRow
        Inherits DataRow

        ''' <summary>
        ''' Cached in the constructor so that each accessor can reach the typed column fields
        ''' without casting Table again.
        ''' </summary>
        Private tableIssueNr As IssueNrDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Table is already set by the builder at this point, and the cast succeeds because
            ' rows are only built by IssueNrDataTable.NewRowFromBuilder.
            Me.tableIssueNr = CType(Me.Table, IssueNrDataTable)
        End Sub

        ''' <summary>
        ''' Nr has no DBNull guard because the column disallows nulls. On a detached row from
        ''' NewIssueNrRow that has no Nr yet, the getter throws a plain InvalidCastException.
        ''' </summary>
        Public Property Nr() As Integer
            Get
                Return CType(Me(Me.tableIssueNr.NrColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableIssueNr.NrColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The column allows DBNull; reading a null cell raises StrongTypingException, so check
        ''' Isinv_UniIdNull before reading.
        ''' </summary>
        Public Property inv_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableIssueNr.inv_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableIssueNr.inv_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each of the four text getters follows the same pattern: a DBNull cell is reported as
        ''' StrongTypingException that wraps the InvalidCastException.
        ''' </summary>
        Public Property IssueTextHun() As String
            Get
                Try
                    Return CType(Me(Me.tableIssueNr.IssueTextHunColumn), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableIssueNr.IssueTextHunColumn) = value
            End Set
        End Property

        Public Property IssueTextGer() As String
            Get
                Try
                    Return CType(Me(Me.tableIssueNr.IssueTextGerColumn), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableIssueNr.IssueTextGerColumn) = value
            End Set
        End Property

        Public Property IssueTextEng() As String
            Get
                Try
                    Return CType(Me(Me.tableIssueNr.IssueTextEngColumn), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableIssueNr.IssueTextEngColumn) = value
            End Set
        End Property

        Public Property IssueTextFra() As String
            Get
                Try
                    Return CType(Me(Me.tableIssueNr.IssueTextFraColumn), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableIssueNr.IssueTextFraColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Null test for inv_UniId; Setinv_UniIdNull writes DBNull back into the same cell.
        ''' </summary>
        Public Function Isinv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableIssueNr.inv_UniIdColumn)
        End Function

        Public Sub Setinv_UniIdNull()
            Me(Me.tableIssueNr.inv_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Each text column has an IsXNull and SetXNull pair that tests for or writes DBNull in
        ''' that column.
        ''' </summary>
        Public Function IsIssueTextHunNull() As Boolean
            Return Me.IsNull(Me.tableIssueNr.IssueTextHunColumn)
        End Function

        Public Sub SetIssueTextHunNull()
            Me(Me.tableIssueNr.IssueTextHunColumn) = System.Convert.DBNull
        End Sub

        Public Function IsIssueTextGerNull() As Boolean
            Return Me.IsNull(Me.tableIssueNr.IssueTextGerColumn)
        End Function

        Public Sub SetIssueTextGerNull()
            Me(Me.tableIssueNr.IssueTextGerColumn) = System.Convert.DBNull
        End Sub

        Public Function IsIssueTextEngNull() As Boolean
            Return Me.IsNull(Me.tableIssueNr.IssueTextEngColumn)
        End Function

        Public Sub SetIssueTextEngNull()
            Me(Me.tableIssueNr.IssueTextEngColumn) = System.Convert.DBNull
        End Sub

        Public Function IsIssueTextFraNull() As Boolean
            Return Me.IsNull(Me.tableIssueNr.IssueTextFraColumn)
        End Function

        Public Sub SetIssueTextFraNull()
            Me(Me.tableIssueNr.IssueTextFraColumn) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class IssueNrRowChangeEvent
        Inherits EventArgs

        Private eventRow As IssueNrRow
        Private eventAction As DataRowAction

        ''' <summary>
        ''' Built by the IssueNrDataTable event overrides from the base event's Row and Action.
        ''' </summary>
        Public Sub New(ByVal row As IssueNrRow, ByVal action As DataRowAction)
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As IssueNrRow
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
    ''' Signature that every IssueNrDataTable row event uses; sender is the table that raised the
    ''' event.
    ''' </summary>
    Public Delegate Sub IssueNrRowChangeEventHandler(ByVal sender As Object, ByVal e As IssueNrRowChangeEvent)

    ''' <summary>
    ''' The remaining delegates give each other table its own typed row-change handler, each taking
    ''' that table's event argument class.
    ''' </summary>
    Public Delegate Sub istCityRowChangeEventHandler(ByVal sender As Object, ByVal e As istCityRowChangeEvent)

    Public Delegate Sub istCountryRowChangeEventHandler(ByVal sender As Object, ByVal e As istCountryRowChangeEvent)

    Public Delegate Sub istInsuranceCompanyRowChangeEventHandler(ByVal sender As Object, ByVal e As istInsuranceCompanyRowChangeEvent)

    Public Delegate Sub istInsuranceInvoiceDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As istInsuranceInvoiceDetailRowChangeEvent)

    Public Delegate Sub istOfficeRowChangeEventHandler(ByVal sender As Object, ByVal e As istOfficeRowChangeEvent)

    Public Delegate Sub istPaymentModeRowChangeEventHandler(ByVal sender As Object, ByVal e As istPaymentModeRowChangeEvent)

    Public Delegate Sub istUserRowChangeEventHandler(ByVal sender As Object, ByVal e As istUserRowChangeEvent)

    Public Delegate Sub isvInsuranceInvoiceRowChangeEventHandler(ByVal sender As Object, ByVal e As isvInsuranceInvoiceRowChangeEvent)
End Class
