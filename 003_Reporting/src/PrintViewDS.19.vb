' Extends the typed PrintViewDS dataset with row plumbing for two tables. For istCenter rows it
' adds paired helpers that test one column for DBNull and write DBNull into it. A small
' event-argument class carries an istCenter row together with its DataRowAction. For
' isvInvoicePosition it defines a table that builds its twelve columns in a fixed order and caches
' them in fields, and a row class whose typed properties read and write through those cached
' columns. The table's row-event overrides call the base event first and then re-raise it with the
' row already cast to the typed row class.
Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits DataSet

    Partial Public Class istCenterRow
        Inherits DataRow

        ''' <summary>
        ''' DataRow.IsNull returns True only for DBNull.Value, so an empty string or a zero stored
        ''' in the column counts as not null. Each Is...Null and Set...Null pair below follows this
        ''' same shape for a different column of the row's istCenter table.
        ''' </summary>
        Public Function Iscenter_InvoiceandCashReceiptNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceandCashReceiptColumn)
        End Function

        ''' <summary>
        ''' The row indexer writes DBNull, so the change goes through normal DataRow editing and
        ''' raises the table's RowChanging and RowChanged handling. A column whose AllowDBNull is
        ''' False rejects the write with NoNullAllowedException.
        ''' </summary>
        Public Sub Setcenter_InvoiceandCashReceiptNull()
            Me(Me.tableistCenter.center_InvoiceandCashReceiptColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_ManualCashRegisterNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ManualCashRegisterColumn)
        End Function

        Public Sub Setcenter_ManualCashRegisterNull()
            Me(Me.tableistCenter.center_ManualCashRegisterColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_CheckonInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CheckonInvoiceColumn)
        End Function

        Public Sub Setcenter_CheckonInvoiceNull()
            Me(Me.tableistCenter.center_CheckonInvoiceColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_PackageWithGeneralProfitNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PackageWithGeneralProfitColumn)
        End Function

        Public Sub Setcenter_PackageWithGeneralProfitNull()
            Me(Me.tableistCenter.center_PackageWithGeneralProfitColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_NonPackageWithGeneralProfitNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NonPackageWithGeneralProfitColumn)
        End Function

        Public Sub Setcenter_NonPackageWithGeneralProfitNull()
            Me(Me.tableistCenter.center_NonPackageWithGeneralProfitColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_PackageDiscountNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PackageDiscountColumn)
        End Function

        Public Sub Setcenter_PackageDiscountNull()
            Me(Me.tableistCenter.center_PackageDiscountColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_PaySupplierAfterConfirmedNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PaySupplierAfterConfirmedColumn)
        End Function

        Public Sub Setcenter_PaySupplierAfterConfirmedNull()
            Me(Me.tableistCenter.center_PaySupplierAfterConfirmedColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_CurrencyRateImportNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CurrencyRateImportColumn)
        End Function

        Public Sub Setcenter_CurrencyRateImportNull()
            Me(Me.tableistCenter.center_CurrencyRateImportColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_ReservationStornoInvoiceAdvanceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ReservationStornoInvoiceAdvanceColumn)
        End Function

        Public Sub Setcenter_ReservationStornoInvoiceAdvanceNull()
            Me(Me.tableistCenter.center_ReservationStornoInvoiceAdvanceColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_ReservationStornoInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ReservationStornoInvoiceColumn)
        End Function

        Public Sub Setcenter_ReservationStornoInvoiceNull()
            Me(Me.tableistCenter.center_ReservationStornoInvoiceColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_GenerateAdvanceInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_GenerateAdvanceInvoiceColumn)
        End Function

        Public Sub Setcenter_GenerateAdvanceInvoiceNull()
            Me(Me.tableistCenter.center_GenerateAdvanceInvoiceColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The column is fetched through tableistCenter on every call rather than held in the row,
        ''' so each test always uses the column object currently cached by the owning table.
        ''' </summary>
        Public Function Iscenter_ModulesCodeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ModulesCodeColumn)
        End Function

        Public Sub Setcenter_ModulesCodeNull()
            Me(Me.tableistCenter.center_ModulesCodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_EventLogMonthNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_EventLogMonthColumn)
        End Function

        Public Sub Setcenter_EventLogMonthNull()
            Me(Me.tableistCenter.center_EventLogMonthColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_tokeninvtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_tokeninvtype_UniIdColumn)
        End Function

        Public Sub Setcenter_tokeninvtype_UniIdNull()
            Me(Me.tableistCenter.center_tokeninvtype_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_StornoAddReqNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoAddReqColumn)
        End Function

        Public Sub Setcenter_StornoAddReqNull()
            Me(Me.tableistCenter.center_StornoAddReqColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_DutyNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_DutyNumberColumn)
        End Function

        Public Sub Setcenter_DutyNumberNull()
            Me(Me.tableistCenter.center_DutyNumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_CollateralNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CollateralColumn)
        End Function

        Public Sub Setcenter_CollateralNull()
            Me(Me.tableistCenter.center_CollateralColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_ProxyHostNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ProxyHostColumn)
        End Function

        Public Sub Setcenter_ProxyHostNull()
            Me(Me.tableistCenter.center_ProxyHostColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Only DBNull is detected here. A port value that is stored but out of any useful range
        ''' still reports False.
        ''' </summary>
        Public Function Iscenter_ProxyPortNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ProxyPortColumn)
        End Function

        Public Sub Setcenter_ProxyPortNull()
            Me(Me.tableistCenter.center_ProxyPortColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_ProxyLoginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ProxyLoginColumn)
        End Function

        Public Sub Setcenter_ProxyLoginNull()
            Me(Me.tableistCenter.center_ProxyLoginColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_ProxyPasswordNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ProxyPasswordColumn)
        End Function

        Public Sub Setcenter_ProxyPasswordNull()
            Me(Me.tableistCenter.center_ProxyPasswordColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_FlightTicketImportNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FlightTicketImportColumn)
        End Function

        Public Sub Setcenter_FlightTicketImportNull()
            Me(Me.tableistCenter.center_FlightTicketImportColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_UpdateDirNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_UpdateDirColumn)
        End Function

        Public Sub Setcenter_UpdateDirNull()
            Me(Me.tableistCenter.center_UpdateDirColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_TokenCodeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_TokenCodeColumn)
        End Function

        Public Sub Setcenter_TokenCodeNull()
            Me(Me.tableistCenter.center_TokenCodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_IndividualCatalogCodeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_IndividualCatalogCodeColumn)
        End Function

        Public Sub Setcenter_IndividualCatalogCodeNull()
            Me(Me.tableistCenter.center_IndividualCatalogCodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_ReservationRetroNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ReservationRetroColumn)
        End Function

        Public Sub Setcenter_ReservationRetroNull()
            Me(Me.tableistCenter.center_ReservationRetroColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_InvoiceClientTransferNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceClientTransferColumn)
        End Function

        Public Sub Setcenter_InvoiceClientTransferNull()
            Me(Me.tableistCenter.center_InvoiceClientTransferColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_StornoInvoiceOnResModNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoInvoiceOnResModColumn)
        End Function

        Public Sub Setcenter_StornoInvoiceOnResModNull()
            Me(Me.tableistCenter.center_StornoInvoiceOnResModColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_PaymentDeadlineTextNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PaymentDeadlineTextColumn)
        End Function

        Public Sub Setcenter_PaymentDeadlineTextNull()
            Me(Me.tableistCenter.center_PaymentDeadlineTextColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_InsuranceInvoiceCopyNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InsuranceInvoiceCopyColumn)
        End Function

        Public Sub Setcenter_InsuranceInvoiceCopyNull()
            Me(Me.tableistCenter.center_InsuranceInvoiceCopyColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_MediaOnReportsNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_MediaOnReportsColumn)
        End Function

        Public Sub Setcenter_MediaOnReportsNull()
            Me(Me.tableistCenter.center_MediaOnReportsColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_FlightTicketInvoicingNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FlightTicketInvoicingColumn)
        End Function

        Public Sub Setcenter_FlightTicketInvoicingNull()
            Me(Me.tableistCenter.center_FlightTicketInvoicingColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_StornoDaysNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoDaysColumn)
        End Function

        Public Sub Setcenter_StornoDaysNull()
            Me(Me.tableistCenter.center_StornoDaysColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_PaqReqUseContractPriceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PaqReqUseContractPriceColumn)
        End Function

        Public Sub Setcenter_PaqReqUseContractPriceNull()
            Me(Me.tableistCenter.center_PaqReqUseContractPriceColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_StornoMustPrintNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoMustPrintColumn)
        End Function

        Public Sub Setcenter_StornoMustPrintNull()
            Me(Me.tableistCenter.center_StornoMustPrintColumn) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istCenterRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Holds a reference to the row passed in, not a copy, so handlers see later edits made to
        ''' that same row.
        ''' </summary>
        Private eventRow As istCenterRow

        ''' <summary>
        ''' Describes what happened to the row, for example Add, Change or Delete, exactly as the
        ''' caller supplied it.
        ''' </summary>
        Private eventAction As DataRowAction

        ''' <summary>
        ''' Stores both arguments unchanged. A Nothing row is accepted here and is simply handed
        ''' back later by Row.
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

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class isvInvoicePositionDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column objects are cached in fields so that row properties avoid name lookups. InitClass
        ''' fills them for a newly built table, and InitVars fills them again after cloning.
        ''' </summary>
        Private columnVevo As DataColumn

        Private columnMegjegyzes As DataColumn

        Private columnPozicioszam As DataColumn

        Private columnSzamlaszam As DataColumn

        Private columnFizetesiHatarido As DataColumn

        Private columnFizetesiMod As DataColumn

        Private columnBrutto As DataColumn

        Private columnKedvezmeny As DataColumn

        Private columnEloleg As DataColumn

        Private columnFizetendo As DataColumn

        Private columntartozas As DataColumn

        Private columninv_FulFilmentDate As DataColumn

        ''' <summary>
        ''' These four typed events mirror the base DataTable row events, and their handlers receive
        ''' the row already cast to isvInvoicePositionRow.
        ''' </summary>
        Public Event isvInvoicePositionRowChanging As isvInvoicePositionRowChangeEventHandler

        Public Event isvInvoicePositionRowChanged As isvInvoicePositionRowChangeEventHandler

        Public Event isvInvoicePositionRowDeleting As isvInvoicePositionRowChangeEventHandler

        Public Event isvInvoicePositionRowDeleted As isvInvoicePositionRowChangeEventHandler

        ''' <summary>
        ''' Names the table isvInvoicePosition and builds its columns. CreateInstance also uses this
        ''' constructor, so each instance made that way starts with the full schema.
        ''' </summary>
        Friend Sub New()
            MyBase.New("isvInvoicePosition")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies table-level settings from another table. CaseSensitive, Locale and Namespace are
        ''' taken only where they differ from that table's DataSet, so values left unchanged keep
        ''' following the dataset. The argument must belong to a DataSet, because table.DataSet is
        ''' read without a check. InitClass is not called here, so the column fields stay Nothing
        ''' until InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names through ToString, not by reference.
            If (table.Locale.ToString() <> table.DataSet.Locale.ToString()) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied without any comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Returns Rows.Count. This includes rows marked Deleted that have not yet been accepted.
        ''' Browsable(False) hides the property from designer property grids.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The Friend column accessors serve the row class and other code in the same assembly.
        ''' Each returns Nothing until InitClass or InitVars has filled its field.
        ''' </summary>
        Friend ReadOnly Property VevoColumn() As DataColumn
            Get
                Return Me.columnVevo
            End Get
        End Property

        Friend ReadOnly Property MegjegyzesColumn() As DataColumn
            Get
                Return Me.columnMegjegyzes
            End Get
        End Property

        Friend ReadOnly Property PozicioszamColumn() As DataColumn
            Get
                Return Me.columnPozicioszam
            End Get
        End Property

        Friend ReadOnly Property SzamlaszamColumn() As DataColumn
            Get
                Return Me.columnSzamlaszam
            End Get
        End Property

        Friend ReadOnly Property FizetesiHataridoColumn() As DataColumn
            Get
                Return Me.columnFizetesiHatarido
            End Get
        End Property

        Friend ReadOnly Property FizetesiModColumn() As DataColumn
            Get
                Return Me.columnFizetesiMod
            End Get
        End Property

        Friend ReadOnly Property BruttoColumn() As DataColumn
            Get
                Return Me.columnBrutto
            End Get
        End Property

        Friend ReadOnly Property KedvezmenyColumn() As DataColumn
            Get
                Return Me.columnKedvezmeny
            End Get
        End Property

        Friend ReadOnly Property ElolegColumn() As DataColumn
            Get
                Return Me.columnEloleg
            End Get
        End Property

        Friend ReadOnly Property FizetendoColumn() As DataColumn
            Get
                Return Me.columnFizetendo
            End Get
        End Property

        Friend ReadOnly Property tartozasColumn() As DataColumn
            Get
                Return Me.columntartozas
            End Get
        End Property

        Friend ReadOnly Property inv_FulFilmentDateColumn() As DataColumn
            Get
                Return Me.columninv_FulFilmentDate
            End Get
        End Property

        ''' <summary>
        ''' Casts the base row at that position to the typed row. An index outside 0 to Count-1
        ''' throws from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As isvInvoicePositionRow
            Get
                Return CType(Me.Rows(index), isvInvoicePositionRow)
            End Get
        End Property

        ''' <summary>
        ''' The row must come from NewisvInvoicePositionRow on this table and must not already
        ''' belong to a table; otherwise Rows.Add throws.
        ''' </summary>
        Public Overloads Sub AddisvInvoicePositionRow(ByVal row As isvInvoicePositionRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values are placed by position, so the array order must match the column order built in
        ''' InitClass: Vevo first, inv_FulFilmentDate twelfth. The read-only Eloleg and tartozas
        ''' columns can still be filled here, because ItemArray is set while the row is detached,
        ''' and ReadOnly only blocks edits once a row is in a table. For example, passing Brutto
        ''' 1000 and Kedvezmeny 100 stores exactly 1000 and 100; nothing is computed.
        ''' </summary>
        Public Overloads Function AddisvInvoicePositionRow(ByVal Vevo As String, ByVal Megjegyzes As String, ByVal Pozicioszam As String, ByVal Szamlaszam As String, ByVal FizetesiHatarido As Date, ByVal FizetesiMod As String, ByVal Brutto As Decimal, ByVal Kedvezmeny As Decimal, ByVal Eloleg As Decimal, ByVal Fizetendo As Decimal, ByVal tartozas As Decimal, ByVal inv_FulFilmentDate As Date) As isvInvoicePositionRow
            Dim rowisvInvoicePositionRow As isvInvoicePositionRow = CType(Me.NewRow, isvInvoicePositionRow)
            Dim columnValuesArray() As Object = New Object() {Vevo, Megjegyzes, Pozicioszam, Szamlaszam, FizetesiHatarido, FizetesiMod, Brutto, Kedvezmeny, Eloleg, Fizetendo, tartozas, inv_FulFilmentDate}
            rowisvInvoicePositionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowisvInvoicePositionRow)
            Return rowisvInvoicePositionRow
        End Function

        ''' <summary>
        ''' Enumerates Rows directly, so For Each yields items typed as DataRow. Cast each one to
        ''' isvInvoicePositionRow to reach the typed properties.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' MyBase.Clone builds the copy through CreateInstance. InitVars then points the copy's
        ''' cached fields at the copy's own columns, so rows of the clone read through its columns
        ''' and not the original's.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As isvInvoicePositionDataTable = CType(MyBase.Clone, isvInvoicePositionDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New isvInvoicePositionDataTable
        End Function

        ''' <summary>
        ''' Looks each column up by name. A name missing from Columns leaves its field Nothing
        ''' instead of throwing, and a later property access on a row then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnVevo = MyBase.Columns("Vevo")
            Me.columnMegjegyzes = MyBase.Columns("Megjegyzes")
            Me.columnPozicioszam = MyBase.Columns("Pozicioszam")
            Me.columnSzamlaszam = MyBase.Columns("Szamlaszam")
            Me.columnFizetesiHatarido = MyBase.Columns("FizetesiHatarido")
            Me.columnFizetesiMod = MyBase.Columns("FizetesiMod")
            Me.columnBrutto = MyBase.Columns("Brutto")
            Me.columnKedvezmeny = MyBase.Columns("Kedvezmeny")
            Me.columnEloleg = MyBase.Columns("Eloleg")
            Me.columnFizetendo = MyBase.Columns("Fizetendo")
            Me.columntartozas = MyBase.Columns("tartozas")
            Me.columninv_FulFilmentDate = MyBase.Columns("inv_FulFilmentDate")
        End Sub

        ''' <summary>
        ''' Builds the schema in this fixed order, which AddisvInvoicePositionRow's value array
        ''' depends on. Every column is Element-mapped and has no expression.
        ''' </summary>
        Private Sub InitClass()
            Me.columnVevo = New DataColumn("Vevo", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnVevo)
            Me.columnMegjegyzes = New DataColumn("Megjegyzes", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnMegjegyzes)
            Me.columnPozicioszam = New DataColumn("Pozicioszam", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnPozicioszam)
            Me.columnSzamlaszam = New DataColumn("Szamlaszam", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnSzamlaszam)
            Me.columnFizetesiHatarido = New DataColumn("FizetesiHatarido", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFizetesiHatarido)
            Me.columnFizetesiMod = New DataColumn("FizetesiMod", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFizetesiMod)
            Me.columnBrutto = New DataColumn("Brutto", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnBrutto)
            Me.columnKedvezmeny = New DataColumn("Kedvezmeny", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKedvezmeny)
            Me.columnEloleg = New DataColumn("Eloleg", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnEloleg)
            Me.columnFizetendo = New DataColumn("Fizetendo", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnFizetendo)
            Me.columntartozas = New DataColumn("tartozas", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columntartozas)
            Me.columninv_FulFilmentDate = New DataColumn("inv_FulFilmentDate", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columninv_FulFilmentDate)
            ' ReadOnly is set after the columns are added. From then on, Eloleg and tartozas can
            ' be written only on detached rows; changing them on a row already in the table throws
            ' ReadOnlyException.
            Me.columnEloleg.ReadOnly = True
            Me.columntartozas.ReadOnly = True
        End Sub

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is an isvInvoicePositionRow. It
        ''' stays detached until it is passed to AddisvInvoicePositionRow.
        ''' </summary>
        Public Function NewisvInvoicePositionRow() As isvInvoicePositionRow
            Return CType(Me.NewRow, isvInvoicePositionRow)
        End Function

        ''' <summary>
        ''' DataTable calls this for every row it creates, which is why the casts to
        ''' isvInvoicePositionRow in the event overrides and in Item hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New isvInvoicePositionRow(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type this table produces.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(isvInvoicePositionRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so the untyped RowChanged event fires before the typed one.
        ''' The cast relies on every row having been created through NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvInvoicePositionRowChanged(Me, New isvInvoicePositionRowChangeEvent(CType(e.Row, isvInvoicePositionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs before the edit is committed, so typed Changing handlers see the row while the
        ''' proposed values are still pending.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvInvoicePositionRowChanging(Me, New isvInvoicePositionRowChangeEvent(CType(e.Row, isvInvoicePositionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Follows the same order as OnRowChanged: the base Deleted event fires first, then the
        ''' typed one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvInvoicePositionRowDeleted(Me, New isvInvoicePositionRowChangeEvent(CType(e.Row, isvInvoicePositionRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base Deleting event fires first, then the typed one, while the row is not yet marked
        ''' Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvInvoicePositionRowDeleting(Me, New isvInvoicePositionRowChangeEvent(CType(e.Row, isvInvoicePositionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted.
        ''' No pending deletion is left for a later AcceptChanges or data-adapter update to act on.
        ''' </summary>
        Public Sub RemoveisvInvoicePositionRow(ByVal row As isvInvoicePositionRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class isvInvoicePositionRow
        Inherits DataRow

        ''' <summary>
        ''' Set once in the constructor, so each property reaches its column through the typed table
        ''' without casting Me.Table again.
        ''' </summary>
        Private tableisvInvoicePosition As isvInvoicePositionDataTable

        ''' <summary>
        ''' DataTable creates rows through a DataRowBuilder, here via NewRowFromBuilder. The base
        ''' constructor has already bound Me.Table, so the cast yields the owning
        ''' isvInvoicePositionDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvInvoicePosition = CType(Me.Table, isvInvoicePositionDataTable)
        End Sub

        ''' <summary>
        ''' If the field holds DBNull, CType raises InvalidCastException. The getter rethrows it as
        ''' StrongTypingException and keeps the original as the inner exception.
        ''' </summary>
        Public Property Vevo() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoicePosition.VevoColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writing through the indexer raises the table's RowChanging and RowChanged
                ' overrides for this assignment.
                Me(Me.tableisvInvoicePosition.VevoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes like Vevo: a DBNull field raises StrongTypingException on read.
        ''' </summary>
        Public Property Megjegyzes() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoicePosition.MegjegyzesColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvInvoicePosition.MegjegyzesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull handling as Vevo. The value is stored as String, with no parsing or
        ''' formatting.
        ''' </summary>
        Public Property Pozicioszam() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoicePosition.PozicioszamColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvInvoicePosition.PozicioszamColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull handling as Vevo. The value is stored as String, with no parsing or
        ''' formatting.
        ''' </summary>
        Public Property Szamlaszam() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoicePosition.SzamlaszamColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvInvoicePosition.SzamlaszamColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date is a value type, so a DBNull field cannot be returned as a default date. The getter
        ''' throws StrongTypingException instead of returning Date.MinValue.
        ''' </summary>
        Public Property FizetesiHatarido() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvInvoicePosition.FizetesiHataridoColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' Assigning a Date always stores a real value, so this setter never puts DBNull
                ' into the field.
                Me(Me.tableisvInvoicePosition.FizetesiHataridoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes like Vevo. A DBNull value raises StrongTypingException, and the
        ''' payment-mode text is stored exactly as given.
        ''' </summary>
        Public Property FizetesiMod() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoicePosition.FizetesiModColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvInvoicePosition.FizetesiModColumn) = value
            End Set
        End Property

    End Class

End Class
