' The typed DataSet of the policies-from-a-reservation screen (daldelorInsuranceFromReservation): the
' reservation's passengers (with the screen's own selected column and the policy a passenger already has),
' the insurers and their products.
Partial Public Class InsuranceFromReservationDS
    Inherits DataSet

    ''' <summary>
    ''' Typed handles on the three tables this DataSet owns. InitClass sets them when the DataSet is
    ''' built and InitVars resets them after a clone. Each must be the same object as the matching
    ''' entry in Tables, or a typed property returns a table the DataSet does not hold.
    ''' </summary>
    Private tableistReservationPassenger As istReservationPassengerDataTable
    Private tableistInsuranceCompany As istInsuranceCompanyDataTable
    Private tableistInsuranceProduct As istInsuranceProductDataTable

    ''' <summary>
    ''' Builds a DataSet that is ready to fill or bind. The base constructor leaves Tables empty,
    ''' and InitClass then adds all three typed tables with their columns.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    Private Sub InitClass()
        ' DataSetName is the root element name when the DataSet is written to or read from XML, so
        ' changing it changes that format.
        Me.DataSetName = "InsuranceFromReservationDS"
        ' Tables added to this DataSet take its Locale unless they set their own. String
        ' comparison, sorting and Select or RowFilter expressions in all three tables therefore
        ' follow Hungarian rules, whatever the culture of the machine.
        Me.Locale = New System.Globalization.CultureInfo("hu-HU")
        ' Each table is created, kept in its field and then added to Tables. The Add order sets
        ' the indexes: Tables(0) is the passenger table, Tables(1) the insurers and Tables(2) the
        ' products.
        Me.tableistReservationPassenger = New istReservationPassengerDataTable()
        MyBase.Tables.Add(Me.tableistReservationPassenger)
        Me.tableistInsuranceCompany = New istInsuranceCompanyDataTable()
        MyBase.Tables.Add(Me.tableistInsuranceCompany)
        Me.tableistInsuranceProduct = New istInsuranceProductDataTable()
        MyBase.Tables.Add(Me.tableistInsuranceProduct)
    End Sub

    ''' <summary>
    ''' Browsable(False) hides the table from design-time property grids. The getter returns the
    ''' field, so after Clone it is the table InitVars found under "istReservationPassenger".
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istReservationPassenger() As istReservationPassengerDataTable
        Get
            Return Me.tableistReservationPassenger
        End Get
    End Property

    ''' <summary>
    ''' Read-only, so callers add, change and delete rows in the insurer table but cannot replace
    ''' the table object.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istInsuranceCompany() As istInsuranceCompanyDataTable
        Get
            Return Me.tableistInsuranceCompany
        End Get
    End Property

    ''' <summary>
    ''' This product table type is nested in InsuranceFromReservationDS, so it is a different type
    ''' from a same-named table class nested in another DataSet, and one cannot be cast to the
    ''' other.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property istInsuranceProduct() As istInsuranceProductDataTable
        Get
            Return Me.tableistInsuranceProduct
        End Get
    End Property

    ''' <summary>
    ''' Produces a copy with the same tables and columns but no rows. The base Clone builds the
    ''' copy's tables itself, so InitVars must rebind the copy's table fields before its typed
    ''' properties return the tables it really holds.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' The cast holds because the base Clone creates the copy from this object's runtime type,
        ' so the result is already an InsuranceFromReservationDS.
        Dim cln As InsuranceFromReservationDS = CType(MyBase.Clone, InsuranceFromReservationDS)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Rebinds each table field by name, then has that table rebind its own column fields.
    ''' Tables(name) returns Nothing when no table has that name, so each step checks first. A
    ''' missing table leaves its field Nothing instead of raising an error.
    ''' </summary>
    Friend Sub InitVars()
        ' The lookup string must equal the name the table's constructor passes to its base class.
        ' If the two drift apart, the field becomes Nothing and istReservationPassenger starts
        ' returning Nothing.
        Me.tableistReservationPassenger = CType(MyBase.Tables("istReservationPassenger"), istReservationPassengerDataTable)
        If Not Me.tableistReservationPassenger Is Nothing Then Me.tableistReservationPassenger.InitVars()
        Me.tableistInsuranceCompany = CType(MyBase.Tables("istInsuranceCompany"), istInsuranceCompanyDataTable)
        If Not Me.tableistInsuranceCompany Is Nothing Then Me.tableistInsuranceCompany.InitVars()
        Me.tableistInsuranceProduct = CType(MyBase.Tables("istInsuranceProduct"), istInsuranceProductDataTable)
        If Not Me.tableistInsuranceProduct Is Nothing Then Me.tableistInsuranceProduct.InitVars()
    End Sub

    ''' <summary>
    ''' Typed table of reservation passengers. It adds a row count, an indexer that returns typed
    ''' rows, typed row events and fourteen column fields. InitClass fills those fields on
    ''' construction and InitVars refills them on a clone. DebuggerStepThrough makes the debugger
    ''' step over its members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istReservationPassengerDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields, kept so a column can be reached without a lookup by name. They are valid
        ''' only while they point at columns of this table instance, and InitVars restores that
        ''' after Clone.
        ''' </summary>
        Private columnrespass_UniId As DataColumn
        Private columnrespass_pass_TechId As DataColumn
        Private columnrespass_res_TechId As DataColumn
        Private columnrespass_Name As DataColumn
        Private columnrespass_DateOfBirth As DataColumn
        Private columnrespass_Child As DataColumn
        Private columnrespass_Main As DataColumn
        Private columnrespass_SysActive As DataColumn
        Private columnrespass_mister_UniId As DataColumn
        Private columnrespass_accom_UniId As DataColumn
        Private columnrespass_UniId_DataSet As DataColumn
        Private columnselected As DataColumn
        Private columnins_UniId As DataColumn
        Private columnins_Price As DataColumn

        ''' <summary>
        ''' Typed versions of the base RowChanging, RowChanged, RowDeleting and RowDeleted events.
        ''' The overrides at the end of the class raise them just after the base events, passing the
        ''' row already cast to istReservationPassengerRow.
        ''' </summary>
        Public Event istReservationPassengerRowChanging As istReservationPassengerRowChangeEventHandler
        Public Event istReservationPassengerRowChanged As istReservationPassengerRowChangeEventHandler
        Public Event istReservationPassengerRowDeleting As istReservationPassengerRowChangeEventHandler
        Public Event istReservationPassengerRowDeleted As istReservationPassengerRowChangeEventHandler

        ''' <summary>
        ''' Friend, so code outside this assembly cannot create the table on its own. The name
        ''' passed to the base becomes TableName, which is the key InitVars looks up in Tables.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istReservationPassenger")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Equals Rows.Count, which still counts rows marked Deleted until changes are accepted. It
        ''' can therefore be larger than the number of rows a DataView or a bound grid shows.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default property, so table(i) returns the i-th row already typed. The cast holds because
        ''' NewRowFromBuilder builds every row as an istReservationPassengerRow. An index outside 0
        ''' to Count - 1 throws from Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istReservationPassengerRow
            Get
                Return CType(Me.Rows(index), istReservationPassengerRow)
            End Get
        End Property

        ''' <summary>
        ''' Makes For Each work on the table itself. It walks Rows, deleted rows included. Current
        ''' is typed as Object, so the loop variable has to be declared as the row type to get typed
        ''' access.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the columns but no rows. The base Clone gets the new table from CreateInstance,
        ''' so InitVars has to rebind its column fields to the copy's own columns before it is
        ''' returned.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istReservationPassengerDataTable = CType(MyBase.Clone, istReservationPassengerDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Overriding CreateInstance makes the base Clone and Copy produce this typed class instead
        ''' of a plain DataTable. That is what lets the cast in Clone succeed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istReservationPassengerDataTable()
        End Function

        ''' <summary>
        ''' Finds each column by its exact name. Columns(name) returns Nothing for a name that is
        ''' absent, so a string that no longer matches InitClass leaves that field Nothing without
        ''' any error.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnrespass_UniId = MyBase.Columns("respass_UniId")
            Me.columnrespass_pass_TechId = MyBase.Columns("respass_pass_TechId")
            Me.columnrespass_res_TechId = MyBase.Columns("respass_res_TechId")
            Me.columnrespass_Name = MyBase.Columns("respass_Name")
            Me.columnrespass_DateOfBirth = MyBase.Columns("respass_DateOfBirth")
            Me.columnrespass_Child = MyBase.Columns("respass_Child")
            Me.columnrespass_Main = MyBase.Columns("respass_Main")
            Me.columnrespass_SysActive = MyBase.Columns("respass_SysActive")
            Me.columnrespass_mister_UniId = MyBase.Columns("respass_mister_UniId")
            Me.columnrespass_accom_UniId = MyBase.Columns("respass_accom_UniId")
            Me.columnrespass_UniId_DataSet = MyBase.Columns("respass_UniId_DataSet")
            Me.columnselected = MyBase.Columns("selected")
            Me.columnins_UniId = MyBase.Columns("ins_UniId")
            Me.columnins_Price = MyBase.Columns("ins_Price")
        End Sub

        ''' <summary>
        ''' Defines fourteen columns. Ordinals follow the Add calls, from 0 for respass_UniId to 13
        ''' for ins_Price, and MappingType.Element writes each one as an XML element. No column gets
        ''' a key, a uniqueness rule or AllowDBNull = False, so duplicates and DBNull are accepted
        ''' in every column.
        ''' </summary>
        Private Sub InitClass()
            Me.columnrespass_UniId = New DataColumn("respass_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_UniId)
            Me.columnrespass_pass_TechId = New DataColumn("respass_pass_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_pass_TechId)
            Me.columnrespass_res_TechId = New DataColumn("respass_res_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_res_TechId)
            Me.columnrespass_Name = New DataColumn("respass_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_Name)
            Me.columnrespass_DateOfBirth = New DataColumn("respass_DateOfBirth", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_DateOfBirth)
            ' Like respass_Main and respass_SysActive, this Boolean column has no default, so a
            ' row that never sets it holds DBNull, not False.
            Me.columnrespass_Child = New DataColumn("respass_Child", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_Child)
            Me.columnrespass_Main = New DataColumn("respass_Main", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_Main)
            Me.columnrespass_SysActive = New DataColumn("respass_SysActive", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_SysActive)
            Me.columnrespass_mister_UniId = New DataColumn("respass_mister_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_mister_UniId)
            Me.columnrespass_accom_UniId = New DataColumn("respass_accom_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_accom_UniId)
            Me.columnrespass_UniId_DataSet = New DataColumn("respass_UniId_DataSet", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_UniId_DataSet)
            Me.columnselected = New DataColumn("selected", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnselected)
            ' The default is set right after the column is added. From then on, a row that never
            ' sets selected holds False instead of DBNull, so code that reads it as a Boolean gets
            ' False on a fresh row rather than failing on DBNull.
            Me.columnselected.DefaultValue = False
            Me.columnins_UniId = New DataColumn("ins_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_UniId)
            ' Decimal keeps the price exact in base ten, so 0.1 + 0.2 gives exactly 0.3 and no
            ' binary rounding error builds up in totals.
            Me.columnins_Price = New DataColumn("ins_Price", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_Price)
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with the column defaults applied, so selected is already
        ''' False. The row joins the table only when it is passed to Rows.Add, which is when the
        ''' Changed events fire.
        ''' </summary>
        Public Function NewistReservationPassengerRow() As istReservationPassengerRow
            Return CType(Me.NewRow, istReservationPassengerRow)
        End Function

        ''' <summary>
        ''' NewRow calls this to build each row, so every row of the table is an
        ''' istReservationPassengerRow. The casts in Item, NewistReservationPassengerRow and the
        ''' four event overrides rely on that.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istReservationPassengerRow(builder)
        End Function

        ''' <summary>
        ''' Reports the row class to the base DataTable, which uses it when it creates arrays of
        ''' this table's rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istReservationPassengerRow)
        End Function

        ''' <summary>
        ''' The base runs first, so handlers of the plain RowChanged event run before those of the
        ''' typed event. e.Action tells whether the row was added, changed, committed or rolled
        ''' back.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istReservationPassengerRowChanged(Me, New istReservationPassengerRowChangeEvent(CType(e.Row, istReservationPassengerRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a change is applied. A handler of either event that throws stops the
        ''' change, so a check that must block an edit has to run here, not in RowChanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istReservationPassengerRowChanging(Me, New istReservationPassengerRowChangeEvent(CType(e.Row, istReservationPassengerRow), e.Action))
        End Sub

        ''' <summary>
        ''' By the time this runs, the row is marked Deleted. It stays in Rows until changes are
        ''' accepted, and reading its current values now throws, so handlers can use only its
        ''' original version or its RowState.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istReservationPassengerRowDeleted(Me, New istReservationPassengerRowChangeEvent(CType(e.Row, istReservationPassengerRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the delete takes effect, while the row's current values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istReservationPassengerRowDeleting(Me, New istReservationPassengerRowChangeEvent(CType(e.Row, istReservationPassengerRow), e.Action))
        End Sub
    End Class

    ''' <summary>
    ''' Typed row for the passenger table. It adds no column accessors, so its values are read and
    ''' written through the DataRow indexer by column name or ordinal, and a DBNull value has to be
    ''' tested for before conversion.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istReservationPassengerRow
        Inherits DataRow

        ''' <summary>
        ''' The owning table, cast once when the row is built so that later code in the row does not
        ''' need to cast Me.Table again.
        ''' </summary>
        Private tableistReservationPassenger As istReservationPassengerDataTable

        ''' <summary>
        ''' Friend, so rows are created by the table's NewRowFromBuilder through NewRow. The base
        ''' constructor has already set Me.Table, so the cast finds the typed table.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistReservationPassenger = CType(Me.Table, istReservationPassengerDataTable)
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the typed passenger events: the row and the DataRowAction from the base
    ''' event. Both are fixed when the object is built and exposed read-only.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istReservationPassengerRowChangeEvent
        Inherits EventArgs

        Private eventRow As istReservationPassengerRow
        Private eventAction As DataRowAction

        ''' <summary>
        ''' The table's event overrides build it from the cast row and e.Action. The values are
        ''' stored as given, with no check.
        ''' </summary>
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

    ''' <summary>
    ''' Signature for the four typed passenger events; sender is the table that raised them.
    ''' </summary>
    Public Delegate Sub istReservationPassengerRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationPassengerRowChangeEvent)

    ''' <summary>
    ''' Typed insurer table, built like the passenger table. It has two columns, insco_TechId at
    ''' ordinal 0 and insco_Name at 1, with no key or default, so DBNull and repeated IDs are
    ''' accepted.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceCompanyDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columninsco_TechId As DataColumn
        Private columninsco_Name As DataColumn

        ''' <summary>
        ''' Typed row events, raised by the overrides below right after the matching base events.
        ''' </summary>
        Public Event istInsuranceCompanyRowChanging As istInsuranceCompanyRowChangeEventHandler
        Public Event istInsuranceCompanyRowChanged As istInsuranceCompanyRowChangeEventHandler
        Public Event istInsuranceCompanyRowDeleting As istInsuranceCompanyRowChangeEventHandler
        Public Event istInsuranceCompanyRowDeleted As istInsuranceCompanyRowChangeEventHandler

        ''' <summary>
        ''' The name "istInsuranceCompany" is the key the DataSet's InitVars uses to find this table
        ''' after a clone.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istInsuranceCompany")
            Me.InitClass()
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Also counts rows marked Deleted until changes are accepted.
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istInsuranceCompanyRow
            Get
                ' The cast holds because NewRowFromBuilder builds every row of this table as an
                ' istInsuranceCompanyRow.
                Return CType(Me.Rows(index), istInsuranceCompanyRow)
            End Get
        End Property

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the schema without rows. InitVars then points the copy's two column fields at its
        ''' own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istInsuranceCompanyDataTable = CType(MyBase.Clone, istInsuranceCompanyDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istInsuranceCompanyDataTable()
        End Function

        ''' <summary>
        ''' A column missing under either name leaves its field Nothing without an error.
        ''' </summary>
        Friend Sub InitVars()
            Me.columninsco_TechId = MyBase.Columns("insco_TechId")
            Me.columninsco_Name = MyBase.Columns("insco_Name")
        End Sub

        Private Sub InitClass()
            Me.columninsco_TechId = New DataColumn("insco_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_TechId)
            Me.columninsco_Name = New DataColumn("insco_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsco_Name)
        End Sub

        ''' <summary>
        ''' Returns a detached row. Neither column has a default, so both hold DBNull until they are
        ''' set.
        ''' </summary>
        Public Function NewistInsuranceCompanyRow() As istInsuranceCompanyRow
            Return CType(Me.NewRow, istInsuranceCompanyRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istInsuranceCompanyRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istInsuranceCompanyRow)
        End Function

        ''' <summary>
        ''' Base RowChanged handlers run first, then the typed event with the cast row.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istInsuranceCompanyRowChanged(Me, New istInsuranceCompanyRowChangeEvent(CType(e.Row, istInsuranceCompanyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istInsuranceCompanyRowChanging(Me, New istInsuranceCompanyRowChangeEvent(CType(e.Row, istInsuranceCompanyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istInsuranceCompanyRowDeleted(Me, New istInsuranceCompanyRowChangeEvent(CType(e.Row, istInsuranceCompanyRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the row can still be read, before the delete is applied.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istInsuranceCompanyRowDeleting(Me, New istInsuranceCompanyRowChangeEvent(CType(e.Row, istInsuranceCompanyRow), e.Action))
        End Sub
    End Class

    ''' <summary>
    ''' Typed insurer row with no column accessors; its values go through the DataRow indexer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceCompanyRow
        Inherits DataRow

        Private tableistInsuranceCompany As istInsuranceCompanyDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistInsuranceCompany = CType(Me.Table, istInsuranceCompanyDataTable)
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the typed insurer events, holding the row and its DataRowAction read-only.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceCompanyRowChangeEvent
        Inherits EventArgs

        Private eventRow As istInsuranceCompanyRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istInsuranceCompanyRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istInsuranceCompanyRow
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
    ''' Handler signature for the four typed insurer events.
    ''' </summary>
    Public Delegate Sub istInsuranceCompanyRowChangeEventHandler(ByVal sender As Object, ByVal e As istInsuranceCompanyRowChangeEvent)

    ''' <summary>
    ''' Typed product table with eight columns: insprod_UniId and insprod_insco_TechId at ordinals 0
    ''' and 1, name and code at 2 and 3, MinimumStrength and MaximumStrength at 4 and 5, and
    ''' MinimumDays and MaximumDays at 6 and 7. It follows the same pattern as the other tables: a
    ''' typed indexer, Clone rebinding through InitVars, and typed events.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceProductDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columninsprod_UniId As DataColumn
        Private columninsprod_insco_TechId As DataColumn
        Private columninsprod_Name As DataColumn
        Private columninsprod_Code As DataColumn
        Private columninsprod_MinimumStrength As DataColumn
        Private columninsprod_MaximumStrength As DataColumn
        Private columninsprod_MinimumDays As DataColumn
        Private columninsprod_MaximumDays As DataColumn

        Public Event istInsuranceProductRowChanging As istInsuranceProductRowChangeEventHandler
        Public Event istInsuranceProductRowChanged As istInsuranceProductRowChangeEventHandler
        Public Event istInsuranceProductRowDeleting As istInsuranceProductRowChangeEventHandler
        Public Event istInsuranceProductRowDeleted As istInsuranceProductRowChangeEventHandler

        ''' <summary>
        ''' "istInsuranceProduct" has to match the lookup string in the DataSet's InitVars.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istInsuranceProduct")
            Me.InitClass()
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' An index outside 0 to Count - 1 throws from the Rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istInsuranceProductRow
            Get
                Return CType(Me.Rows(index), istInsuranceProductRow)
            End Get
        End Property

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the schema without rows, then rebinds the eight column fields to the copy's own
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istInsuranceProductDataTable = CType(MyBase.Clone, istInsuranceProductDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New istInsuranceProductDataTable()
        End Function

        ''' <summary>
        ''' Lookups are by exact name. If InitClass renames a column without a matching change here,
        ''' the field is left Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columninsprod_UniId = MyBase.Columns("insprod_UniId")
            Me.columninsprod_insco_TechId = MyBase.Columns("insprod_insco_TechId")
            Me.columninsprod_Name = MyBase.Columns("insprod_Name")
            Me.columninsprod_Code = MyBase.Columns("insprod_Code")
            Me.columninsprod_MinimumStrength = MyBase.Columns("insprod_MinimumStrength")
            Me.columninsprod_MaximumStrength = MyBase.Columns("insprod_MaximumStrength")
            Me.columninsprod_MinimumDays = MyBase.Columns("insprod_MinimumDays")
            Me.columninsprod_MaximumDays = MyBase.Columns("insprod_MaximumDays")
        End Sub

        Private Sub InitClass()
            Me.columninsprod_UniId = New DataColumn("insprod_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_UniId)
            Me.columninsprod_insco_TechId = New DataColumn("insprod_insco_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_insco_TechId)
            Me.columninsprod_Name = New DataColumn("insprod_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_Name)
            Me.columninsprod_Code = New DataColumn("insprod_Code", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_Code)
            ' This Byte column holds 0 to 255, so a value such as 300 or -1 cannot be stored in
            ' the column's type and is rejected with an exception when assigned.
            Me.columninsprod_MinimumStrength = New DataColumn("insprod_MinimumStrength", GetType(Byte), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_MinimumStrength)
            Me.columninsprod_MaximumStrength = New DataColumn("insprod_MaximumStrength", GetType(Byte), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_MaximumStrength)
            ' Nothing here ties MinimumDays to MaximumDays. A row with 10 and 5 is stored as
            ' given, so code that reads them cannot assume the minimum is at most the maximum.
            Me.columninsprod_MinimumDays = New DataColumn("insprod_MinimumDays", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_MinimumDays)
            Me.columninsprod_MaximumDays = New DataColumn("insprod_MaximumDays", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsprod_MaximumDays)
        End Sub

        ''' <summary>
        ''' Returns a detached row with all eight columns DBNull, since none has a default.
        ''' </summary>
        Public Function NewistInsuranceProductRow() As istInsuranceProductRow
            Return CType(Me.NewRow, istInsuranceProductRow)
        End Function

        ''' <summary>
        ''' Called by NewRow, so every product row is an istInsuranceProductRow and the casts in
        ''' Item and the events hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istInsuranceProductRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istInsuranceProductRow)
        End Function

        ''' <summary>
        ''' The base event fires first, then the typed event with the cast row and e.Action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istInsuranceProductRowChanged(Me, New istInsuranceProductRowChangeEvent(CType(e.Row, istInsuranceProductRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istInsuranceProductRowChanging(Me, New istInsuranceProductRowChangeEvent(CType(e.Row, istInsuranceProductRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istInsuranceProductRowDeleted(Me, New istInsuranceProductRowChangeEvent(CType(e.Row, istInsuranceProductRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istInsuranceProductRowDeleting(Me, New istInsuranceProductRowChangeEvent(CType(e.Row, istInsuranceProductRow), e.Action))
        End Sub
    End Class

    ''' <summary>
    ''' Typed product row with no column accessors; its values go through the DataRow indexer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceProductRow
        Inherits DataRow

        Private tableistInsuranceProduct As istInsuranceProductDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistInsuranceProduct = CType(Me.Table, istInsuranceProductDataTable)
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the typed product events, holding the row and its DataRowAction read-only.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istInsuranceProductRowChangeEvent
        Inherits EventArgs

        Private eventRow As istInsuranceProductRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As istInsuranceProductRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As istInsuranceProductRow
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
    ''' Handler signature for the four typed product events.
    ''' </summary>
    Public Delegate Sub istInsuranceProductRowChangeEventHandler(ByVal sender As Object, ByVal e As istInsuranceProductRowChangeEvent)

End Class
