' The typed DataSet of the list of policies made one by passenger (daldelorInsurancePolicyList).
Partial Public Class InsurancePolicyListDS
    Inherits DataSet

    ''' <summary>
    ''' Holds the single table that InitClass adds. The istInsurancePolicies property returns this
    ''' field directly, so Clone must re-point it through InitVars, or a clone would hand back this
    ''' instance's table.
    ''' </summary>
    Private tableistInsurancePolicies As istInsurancePoliciesDataTable

    ''' <summary>
    ''' Builds the whole schema at once, so a new instance already holds the empty
    ''' istInsurancePolicies table with its five columns before anything fills it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    Private Sub InitClass()
        ' The set's name becomes the root element name when the set is written to or read from
        ' XML, so changing it changes the shape of that document.
        Me.DataSetName = "InsurancePolicyListDS"
        ' Hungarian culture governs string comparison and sort order in Select filters,
        ' expressions and views over this set, because the table added below takes on the set's
        ' locale.
        Me.Locale = New System.Globalization.CultureInfo("hu-HU")
        Me.tableistInsurancePolicies = New istInsurancePoliciesDataTable()
        ' The table is registered under the name its constructor gives, istInsurancePolicies.
        ' InitVars looks up that name, and the policy list form's grid style uses it as its
        ' MappingName, so renaming it in one place breaks the others.
        MyBase.Tables.Add(Me.tableistInsurancePolicies)
    End Sub

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istInsurancePolicies() As istInsurancePoliciesDataTable
        Get
            Return Me.tableistInsurancePolicies
        End Get
    End Property

    ''' <summary>
    ''' The base clone yields an InsurancePolicyListDS with the same schema and no rows. InitVars
    ''' then re-reads the table field from the clone's own Tables collection by name, so the typed
    ''' property stops pointing back at this instance's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As InsurancePolicyListDS = CType(MyBase.Clone, InsurancePolicyListDS)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' If no table by that name is present, the field stays Nothing, the table-level InitVars is
    ''' skipped, and istInsurancePolicies then returns Nothing.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableistInsurancePolicies = CType(MyBase.Tables("istInsurancePolicies"), istInsurancePoliciesDataTable)
        If Not Me.tableistInsurancePolicies Is Nothing Then Me.tableistInsurancePolicies.InitVars()
    End Sub

    ''' <summary>
    ''' Stepping in the debugger skips over this class's members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsurancePoliciesDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' InitClass fills these column fields on construction and InitVars re-reads them after
        ''' Clone; the Friend accessors below pass them to the row class.
        ''' </summary>
        Private columnins_UniId As DataColumn
        Private columnins_Number As DataColumn
        Private columnins_ClientName As DataColumn
        Private columnins_ClientAddress As DataColumn
        Private columnins_Price As DataColumn

        ''' <summary>
        ''' Typed counterparts of the base row events, raised right after them by the OnRow
        ''' overrides below, with the row already cast to istInsurancePoliciesRow.
        ''' </summary>
        Public Event istInsurancePoliciesRowChanging As istInsurancePoliciesRowChangeEventHandler
        Public Event istInsurancePoliciesRowChanged As istInsurancePoliciesRowChangeEventHandler
        Public Event istInsurancePoliciesRowDeleting As istInsurancePoliciesRowChangeEventHandler
        Public Event istInsurancePoliciesRowDeleted As istInsurancePoliciesRowChangeEventHandler

        ''' <summary>
        ''' Friend, so only code in this assembly creates the table; the name passed to the base
        ''' must stay equal to the one InitVars and the form look up.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istInsurancePolicies")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted but not yet accepted: with
        ''' three accepted rows of which one is then deleted, it still reports 3 until
        ''' AcceptChanges.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at a zero-based position; an index below 0, or at Count or beyond, throws
        ''' from the base Rows indexer before the cast.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istInsurancePoliciesRow
            Get
                Return CType(Me.Rows(index), istInsurancePoliciesRow)
            End Get
        End Property

        ''' <summary>
        ''' The row properties use these accessors to index their own column; each returns whatever
        ''' InitClass or InitVars last stored.
        ''' </summary>
        Friend ReadOnly Property ins_UniIdColumn() As DataColumn
            Get
                Return Me.columnins_UniId
            End Get
        End Property

        Friend ReadOnly Property ins_NumberColumn() As DataColumn
            Get
                Return Me.columnins_Number
            End Get
        End Property

        Friend ReadOnly Property ins_ClientNameColumn() As DataColumn
            Get
                Return Me.columnins_ClientName
            End Get
        End Property

        Friend ReadOnly Property ins_ClientAddressColumn() As DataColumn
            Get
                Return Me.columnins_ClientAddress
            End Get
        End Property

        Friend ReadOnly Property ins_PriceColumn() As DataColumn
            Get
                Return Me.columnins_Price
            End Get
        End Property

        ''' <summary>
        ''' Lets For Each run over the rows in Rows order, Deleted rows included; each item is an
        ''' istInsurancePoliciesRow because NewRowFromBuilder builds the table's rows.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Does the same re-pointing as the set's Clone, at column level: the clone comes back with
        ''' the columns and no rows, and its column fields are re-read by name from its own Columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istInsurancePoliciesDataTable = CType(MyBase.Clone, istInsurancePoliciesDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Base cloning and copying call this to create the new instance, so they get this derived
        ''' type rather than a plain DataTable, which the CType in Clone relies on.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istInsurancePoliciesDataTable()
        End Function

        ''' <summary>
        ''' Names here must match InitClass exactly; a name not found leaves its field Nothing, and
        ''' the row property that reads that column then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnins_UniId = MyBase.Columns("ins_UniId")
            Me.columnins_Number = MyBase.Columns("ins_Number")
            Me.columnins_ClientName = MyBase.Columns("ins_ClientName")
            Me.columnins_ClientAddress = MyBase.Columns("ins_ClientAddress")
            Me.columnins_Price = MyBase.Columns("ins_Price")
        End Sub

        ''' <summary>
        ''' Adds five columns at ordinals 0 to 4: ins_UniId as Integer, the number, client name and
        ''' address as String, and ins_Price as Decimal. No key or default is set, so a new row
        ''' reads DBNull everywhere, and two rows may share an ins_UniId.
        ''' </summary>
        Private Sub InitClass()
            Me.columnins_UniId = New DataColumn("ins_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_UniId)
            Me.columnins_Number = New DataColumn("ins_Number", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_Number)
            Me.columnins_ClientName = New DataColumn("ins_ClientName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_ClientName)
            Me.columnins_ClientAddress = New DataColumn("ins_ClientAddress", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_ClientAddress)
            Me.columnins_Price = New DataColumn("ins_Price", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_Price)
        End Sub

        ''' <summary>
        ''' Returns a detached row that joins the table only when passed to Rows.Add; until its
        ''' fields are set, their getters throw StrongTypingException.
        ''' </summary>
        Public Function NewistInsurancePoliciesRow() As istInsurancePoliciesRow
            Return CType(Me.NewRow, istInsurancePoliciesRow)
        End Function

        ''' <summary>
        ''' The base table builds its rows through this hook, which keeps the CType casts in Item
        ''' and in the event overrides from failing.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istInsurancePoliciesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istInsurancePoliciesRow)
        End Function

        ''' <summary>
        ''' The base event fires first, then the typed one, so untyped RowChanged handlers run
        ''' before istInsurancePoliciesRowChanged handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istInsurancePoliciesRowChanged(Me, New istInsurancePoliciesRowChangeEvent(CType(e.Row, istInsurancePoliciesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istInsurancePoliciesRowChanging(Me, New istInsurancePoliciesRowChangeEvent(CType(e.Row, istInsurancePoliciesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istInsurancePoliciesRowDeleted(Me, New istInsurancePoliciesRowChangeEvent(CType(e.Row, istInsurancePoliciesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istInsurancePoliciesRowDeleting(Me, New istInsurancePoliciesRowChangeEvent(CType(e.Row, istInsurancePoliciesRow), e.Action))
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsurancePoliciesRow
        Inherits DataRow

        Private tableistInsurancePolicies As istInsurancePoliciesDataTable

        ''' <summary>
        ''' The builder has already attached the row to its table; caching that table lets each
        ''' property reach its Friend column accessor.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistInsurancePolicies = CType(Me.Table, istInsurancePoliciesDataTable)
        End Sub

        ''' <summary>
        ''' Reading a DBNull field makes the cast throw InvalidCastException, which is rethrown as
        ''' StrongTypingException with the original inside. Callers that may meet an unset value
        ''' test it with the base IsNull first.
        ''' </summary>
        Public Property ins_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistInsurancePolicies.ins_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistInsurancePolicies.ins_UniIdColumn) = value
            End Set
        End Property

        Public Property ins_Number() As String
            Get
                Try
                    Return CType(Me(Me.tableistInsurancePolicies.ins_NumberColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInsurancePolicies.ins_NumberColumn) = value
            End Set
        End Property

        Public Property ins_ClientName() As String
            Get
                Try
                    Return CType(Me(Me.tableistInsurancePolicies.ins_ClientNameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInsurancePolicies.ins_ClientNameColumn) = value
            End Set
        End Property

        Public Property ins_ClientAddress() As String
            Get
                Try
                    Return CType(Me(Me.tableistInsurancePolicies.ins_ClientAddressColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInsurancePolicies.ins_ClientAddressColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal keeps the price exact, so 12500.50 comes back unchanged; the grid's display
        ''' format only affects how it is shown.
        ''' </summary>
        Public Property ins_Price() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistInsurancePolicies.ins_PriceColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistInsurancePolicies.ins_PriceColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' An immutable pair of the affected row and its DataRowAction, built once for each typed event
    ''' raised.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsurancePoliciesRowChangeEvent
        Inherits EventArgs

        Private eventRow As istInsurancePoliciesRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istInsurancePoliciesRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istInsurancePoliciesRow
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
    ''' The handler shape for the four typed events; sender is the table that raises them.
    ''' </summary>
    Public Delegate Sub istInsurancePoliciesRowChangeEventHandler(ByVal sender As Object, ByVal e As istInsurancePoliciesRowChangeEvent)

End Class
