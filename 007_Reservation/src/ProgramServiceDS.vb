' Holds one typed table of program service rows, each combining the row's own progserv fields with
' name columns for client, accommodation, city and room type. InitClass builds all 32 columns in a
' fixed order, sets their defaults and makes progserv_UniId an auto-decrementing primary key;
' InitVars rebinds the cached column fields by name after a clone. NewRow goes through
' NewRowFromBuilder, so every row is an istProgramServiceRow that keeps a reference to its table,
' and its typed properties read and write through that table's cached columns. Row change and
' delete notifications reach the base DataTable first and are then raised again as typed events.
Partial Public Class ProgramServiceDS
    Inherits DataSet

    Partial Public Class istProgramServiceDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each ...Column property returns a column field cached by InitClass or InitVars, so it is
        ''' Nothing until one of them has run; the row properties index their values through these,
        ''' avoiding a lookup by name on every access.
        ''' </summary>
        Friend ReadOnly Property progserv_InvoiceableColumn() As DataColumn
            Get
                Return Me.columnprogserv_Invoiceable
            End Get
        End Property

        Friend ReadOnly Property progserv_InsuredColumn() As DataColumn
            Get
                Return Me.columnprogserv_Insured
            End Get
        End Property

        Friend ReadOnly Property progserv_accom_UniIdColumn() As DataColumn
            Get
                Return Me.columnprogserv_accom_UniId
            End Get
        End Property

        Friend ReadOnly Property progserv_MoreTurnColumn() As DataColumn
            Get
                Return Me.columnprogserv_MoreTurn
            End Get
        End Property

        Friend ReadOnly Property progserv_transdirection_UniIdColumn() As DataColumn
            Get
                Return Me.columnprogserv_transdirection_UniId
            End Get
        End Property

        Friend ReadOnly Property accom_NameColumn() As DataColumn
            Get
                Return Me.columnaccom_Name
            End Get
        End Property

        Friend ReadOnly Property accom_CodeColumn() As DataColumn
            Get
                Return Me.columnaccom_Code
            End Get
        End Property

        Friend ReadOnly Property progserv_transgroup_UniIdColumn() As DataColumn
            Get
                Return Me.columnprogserv_transgroup_UniId
            End Get
        End Property

        Friend ReadOnly Property progserv_supply_UniIdColumn() As DataColumn
            Get
                Return Me.columnprogserv_supply_UniId
            End Get
        End Property

        ''' <summary>
        ''' progserv_Group, progserv_SubGroup and progserv_NonGroup are string columns; InitClass
        ''' gives them "X", "X" and "0" as defaults, rather than the empty string used for the other
        ''' text columns.
        ''' </summary>
        Friend ReadOnly Property progserv_GroupColumn() As DataColumn
            Get
                Return Me.columnprogserv_Group
            End Get
        End Property

        Friend ReadOnly Property progserv_SubGroupColumn() As DataColumn
            Get
                Return Me.columnprogserv_SubGroup
            End Get
        End Property

        Friend ReadOnly Property progserv_NonGroupColumn() As DataColumn
            Get
                Return Me.columnprogserv_NonGroup
            End Get
        End Property

        Friend ReadOnly Property city_NameColumn() As DataColumn
            Get
                Return Me.columncity_Name
            End Get
        End Property

        Friend ReadOnly Property city_UniIdColumn() As DataColumn
            Get
                Return Me.columncity_UniId
            End Get
        End Property

        Friend ReadOnly Property progserv_headcount_UniIdColumn() As DataColumn
            Get
                Return Me.columnprogserv_headcount_UniId
            End Get
        End Property

        Friend ReadOnly Property roomtype_NameColumn() As DataColumn
            Get
                Return Me.columnroomtype_Name
            End Get
        End Property

        Friend ReadOnly Property progserv_MIDColumn() As DataColumn
            Get
                Return Me.columnprogserv_MID
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position, which works because NewRowFromBuilder makes every
        ''' row of this table an istProgramServiceRow; an index outside 0 to Rows.Count - 1 throws
        ''' from the row collection, and rows marked Deleted but not yet accepted are still
        ''' returned.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istProgramServiceRow
            Get
                Return CType(Me.Rows(index), istProgramServiceRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row built earlier, normally by NewistProgramServiceRow; the row collection throws
        ''' if the row already belongs to a table or if its progserv_UniId duplicates an existing
        ''' key.
        ''' </summary>
        Public Sub AddistProgramServiceRow(ByVal row As istProgramServiceRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call and returns it, so the caller can read the key
        ''' the row received. The parameters follow the column order of InitClass, leaving out
        ''' progserv_UniId, so a new column has to go into both places at the same position.
        ''' </summary>
        Public Function AddistProgramServiceRow(ByVal progserv_SysActive As Boolean, ByVal progserv_prog_UniId As Integer, ByVal progserv_accomroomtype_UniId As Integer, ByVal progserv_servtype_UniId As Integer, ByVal progserv_realizeservice_TechId As Integer, ByVal progserv_client_TechId As Integer, ByVal progserv_Required As Boolean, ByVal progserv_Name As String, ByVal progserv_ForeignName As String, ByVal progserv_Comment As String, ByVal progserv_B2B As Boolean, ByVal progserv_B2C As Boolean, ByVal client_Name As String, ByVal progserv_Checked As Boolean, ByVal progserv_Invoiceable As Boolean, ByVal progserv_Insured As Boolean, ByVal progserv_accom_UniId As Integer, ByVal progserv_MoreTurn As Boolean, ByVal progserv_transdirection_UniId As Integer, ByVal accom_Name As String, ByVal accom_Code As String, ByVal progserv_transgroup_UniId As Integer, ByVal progserv_supply_UniId As Integer, ByVal progserv_Group As String, ByVal progserv_SubGroup As String, ByVal progserv_NonGroup As String, ByVal city_Name As String, ByVal city_UniId As Integer, ByVal progserv_headcount_UniId As Integer, ByVal roomtype_Name As String, ByVal progserv_MID As Integer) As istProgramServiceRow
            ' Uses NewRow rather than New, so the row comes from NewRowFromBuilder and already
            ' holds the column defaults and the next negative key before ItemArray overwrites the
            ' other values.
            Dim rowistProgramServiceRow As istProgramServiceRow = CType(Me.NewRow, istProgramServiceRow)
            ' The leading Nothing lines up with progserv_UniId, and a null entry in ItemArray
            ' leaves that column as NewRow set it, so the auto-increment key survives: -1 for the
            ' first row made, -2 for the next. Every other entry overwrites its column's default,
            ' so the defaults from InitClass never show through this overload.
            rowistProgramServiceRow.ItemArray = New Object() {Nothing, progserv_SysActive, progserv_prog_UniId, progserv_accomroomtype_UniId, progserv_servtype_UniId, progserv_realizeservice_TechId, progserv_client_TechId, progserv_Required, progserv_Name, progserv_ForeignName, progserv_Comment, progserv_B2B, progserv_B2C, client_Name, progserv_Checked, progserv_Invoiceable, progserv_Insured, progserv_accom_UniId, progserv_MoreTurn, progserv_transdirection_UniId, accom_Name, accom_Code, progserv_transgroup_UniId, progserv_supply_UniId, progserv_Group, progserv_SubGroup, progserv_NonGroup, city_Name, city_UniId, progserv_headcount_UniId, roomtype_Name, progserv_MID}
            ' Adding the row runs the RowChanging and RowChanged overrides below, so typed
            ' listeners receive the row with action Add.
            Me.Rows.Add(rowistProgramServiceRow)
            Return rowistProgramServiceRow
        End Function

        ''' <summary>
        ''' Searches through the primary key set by the constraint in InitClass and returns Nothing
        ''' when no row has that value; Rows.Find throws if the table has no primary key.
        ''' </summary>
        Public Function FindByprogserv_UniId(ByVal progserv_UniId As Integer) As istProgramServiceRow
            Return CType(Me.Rows.Find(New Object() {progserv_UniId}), istProgramServiceRow)
        End Function

        ''' <summary>
        ''' Enumerates Rows directly, so For Each over the table yields rows in collection order,
        ''' including rows marked Deleted but not yet accepted; reading values from those rows
        ''' throws.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' MyBase.Clone copies the schema into a new table obtained from CreateInstance, but the
        ''' copy's cached column fields start unset; InitVars binds them to the copied columns by
        ''' name. Without that step, the column properties of the clone and its typed row properties
        ''' would fail.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As istProgramServiceDataTable = CType(MyBase.Clone, istProgramServiceDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base cloning create this typed table rather than a plain DataTable, which is
        ''' what makes the cast in Clone succeed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New istProgramServiceDataTable
        End Function

        ''' <summary>
        ''' Rebinds every cached column field by looking up the column with the same name. The
        ''' DataColumnCollection indexer returns Nothing for a name it lacks, so a name that differs
        ''' from the one InitClass uses leaves its field Nothing instead of failing here.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnprogserv_UniId = MyBase.Columns("progserv_UniId")
            Me.columnprogserv_SysActive = MyBase.Columns("progserv_SysActive")
            Me.columnprogserv_prog_UniId = MyBase.Columns("progserv_prog_UniId")
            Me.columnprogserv_accomroomtype_UniId = MyBase.Columns("progserv_accomroomtype_UniId")
            Me.columnprogserv_servtype_UniId = MyBase.Columns("progserv_servtype_UniId")
            Me.columnprogserv_realizeservice_TechId = MyBase.Columns("progserv_realizeservice_TechId")
            Me.columnprogserv_client_TechId = MyBase.Columns("progserv_client_TechId")
            Me.columnprogserv_Required = MyBase.Columns("progserv_Required")
            Me.columnprogserv_Name = MyBase.Columns("progserv_Name")
            Me.columnprogserv_ForeignName = MyBase.Columns("progserv_ForeignName")
            Me.columnprogserv_Comment = MyBase.Columns("progserv_Comment")
            Me.columnprogserv_B2B = MyBase.Columns("progserv_B2B")
            Me.columnprogserv_B2C = MyBase.Columns("progserv_B2C")
            Me.columnclient_Name = MyBase.Columns("client_Name")
            Me.columnprogserv_Checked = MyBase.Columns("progserv_Checked")
            Me.columnprogserv_Invoiceable = MyBase.Columns("progserv_Invoiceable")
            Me.columnprogserv_Insured = MyBase.Columns("progserv_Insured")
            Me.columnprogserv_accom_UniId = MyBase.Columns("progserv_accom_UniId")
            Me.columnprogserv_MoreTurn = MyBase.Columns("progserv_MoreTurn")
            Me.columnprogserv_transdirection_UniId = MyBase.Columns("progserv_transdirection_UniId")
            Me.columnaccom_Name = MyBase.Columns("accom_Name")
            Me.columnaccom_Code = MyBase.Columns("accom_Code")
            Me.columnprogserv_transgroup_UniId = MyBase.Columns("progserv_transgroup_UniId")
            Me.columnprogserv_supply_UniId = MyBase.Columns("progserv_supply_UniId")
            Me.columnprogserv_Group = MyBase.Columns("progserv_Group")
            Me.columnprogserv_SubGroup = MyBase.Columns("progserv_SubGroup")
            Me.columnprogserv_NonGroup = MyBase.Columns("progserv_NonGroup")
            Me.columncity_Name = MyBase.Columns("city_Name")
            Me.columncity_UniId = MyBase.Columns("city_UniId")
            Me.columnprogserv_headcount_UniId = MyBase.Columns("progserv_headcount_UniId")
            Me.columnroomtype_Name = MyBase.Columns("roomtype_Name")
            Me.columnprogserv_MID = MyBase.Columns("progserv_MID")
        End Sub

        ''' <summary>
        ''' Creates the 32 columns in the order the ItemArray of AddistProgramServiceRow expects,
        ''' then sets the key and the defaults. The order of the Add calls fixes each column's
        ''' ordinal, so reordering them shifts every value that overload writes.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element makes each column serialize as a child element when the DataSet
            ' is written to XML.
            Me.columnprogserv_UniId = New DataColumn("progserv_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_UniId)
            Me.columnprogserv_SysActive = New DataColumn("progserv_SysActive", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_SysActive)
            Me.columnprogserv_prog_UniId = New DataColumn("progserv_prog_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_prog_UniId)
            Me.columnprogserv_accomroomtype_UniId = New DataColumn("progserv_accomroomtype_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_accomroomtype_UniId)
            Me.columnprogserv_servtype_UniId = New DataColumn("progserv_servtype_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_servtype_UniId)
            Me.columnprogserv_realizeservice_TechId = New DataColumn("progserv_realizeservice_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_realizeservice_TechId)
            Me.columnprogserv_client_TechId = New DataColumn("progserv_client_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_client_TechId)
            Me.columnprogserv_Required = New DataColumn("progserv_Required", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_Required)
            Me.columnprogserv_Name = New DataColumn("progserv_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_Name)
            Me.columnprogserv_ForeignName = New DataColumn("progserv_ForeignName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_ForeignName)
            Me.columnprogserv_Comment = New DataColumn("progserv_Comment", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_Comment)
            Me.columnprogserv_B2B = New DataColumn("progserv_B2B", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_B2B)
            Me.columnprogserv_B2C = New DataColumn("progserv_B2C", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_B2C)
            Me.columnclient_Name = New DataColumn("client_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
            Me.columnprogserv_Checked = New DataColumn("progserv_Checked", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_Checked)
            Me.columnprogserv_Invoiceable = New DataColumn("progserv_Invoiceable", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_Invoiceable)
            Me.columnprogserv_Insured = New DataColumn("progserv_Insured", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_Insured)
            Me.columnprogserv_accom_UniId = New DataColumn("progserv_accom_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_accom_UniId)
            Me.columnprogserv_MoreTurn = New DataColumn("progserv_MoreTurn", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_MoreTurn)
            Me.columnprogserv_transdirection_UniId = New DataColumn("progserv_transdirection_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_transdirection_UniId)
            Me.columnaccom_Name = New DataColumn("accom_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_Name)
            Me.columnaccom_Code = New DataColumn("accom_Code", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_Code)
            Me.columnprogserv_transgroup_UniId = New DataColumn("progserv_transgroup_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_transgroup_UniId)
            Me.columnprogserv_supply_UniId = New DataColumn("progserv_supply_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_supply_UniId)
            Me.columnprogserv_Group = New DataColumn("progserv_Group", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_Group)
            Me.columnprogserv_SubGroup = New DataColumn("progserv_SubGroup", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_SubGroup)
            Me.columnprogserv_NonGroup = New DataColumn("progserv_NonGroup", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_NonGroup)
            Me.columncity_Name = New DataColumn("city_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_Name)
            Me.columncity_UniId = New DataColumn("city_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_UniId)
            Me.columnprogserv_headcount_UniId = New DataColumn("progserv_headcount_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_headcount_UniId)
            Me.columnroomtype_Name = New DataColumn("roomtype_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroomtype_Name)
            Me.columnprogserv_MID = New DataColumn("progserv_MID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_MID)
            ' The True argument makes this unique constraint the table's primary key, which
            ' FindByprogserv_UniId depends on; Unique on the column below states the same rule
            ' again.
            Me.Constraints.Add(New UniqueConstraint("ProgramServiceDSKey4", New DataColumn() {Me.columnprogserv_UniId}, True))
            ' New rows receive keys counting down from -1 (-1, -2, -3, ...), so keys created in
            ' memory are negative and stay apart from any positive keys loaded into the table.
            Me.columnprogserv_UniId.AutoIncrement = True
            Me.columnprogserv_UniId.AutoIncrementSeed = -1
            Me.columnprogserv_UniId.AutoIncrementStep = -1
            ' Because AllowDBNull is False, the progserv_UniId getter needs no DBNull handling,
            ' unlike the other getters; ReadOnly makes the table refuse a new key value once the
            ' row is in it.
            Me.columnprogserv_UniId.AllowDBNull = False
            Me.columnprogserv_UniId.ReadOnly = True
            Me.columnprogserv_UniId.Unique = True
            ' These defaults fill every column that a row from NewRow would otherwise leave
            ' DBNull, so the typed getters do not throw on fresh rows; progserv_SysActive and
            ' progserv_Invoiceable start True, the other Booleans start False, the Integers start
            ' at 0 and most strings start empty.
            Me.columnprogserv_SysActive.DefaultValue = CType(True, Boolean)
            Me.columnprogserv_prog_UniId.DefaultValue = CType(0, Integer)
            Me.columnprogserv_accomroomtype_UniId.DefaultValue = CType(0, Integer)
            Me.columnprogserv_servtype_UniId.DefaultValue = CType(0, Integer)
            Me.columnprogserv_realizeservice_TechId.DefaultValue = CType(0, Integer)
            Me.columnprogserv_client_TechId.DefaultValue = CType(0, Integer)
            Me.columnprogserv_Required.DefaultValue = CType(False, Boolean)
            Me.columnprogserv_Name.DefaultValue = CType("", String)
            Me.columnprogserv_ForeignName.DefaultValue = CType("", String)
            Me.columnprogserv_Comment.DefaultValue = CType("", String)
            Me.columnprogserv_B2B.DefaultValue = CType(False, Boolean)
            Me.columnprogserv_B2C.DefaultValue = CType(False, Boolean)
            Me.columnclient_Name.DefaultValue = CType("", String)
            Me.columnprogserv_Checked.DefaultValue = CType(False, Boolean)
            Me.columnprogserv_Invoiceable.DefaultValue = CType(True, Boolean)
            Me.columnprogserv_Insured.DefaultValue = CType(False, Boolean)
            Me.columnprogserv_accom_UniId.DefaultValue = CType(0, Integer)
            Me.columnprogserv_MoreTurn.DefaultValue = CType(False, Boolean)
            Me.columnprogserv_transdirection_UniId.DefaultValue = CType(0, Integer)
            Me.columnaccom_Name.DefaultValue = CType("", String)
            Me.columnaccom_Code.DefaultValue = CType("", String)
            Me.columnprogserv_transgroup_UniId.DefaultValue = CType(0, Integer)
            Me.columnprogserv_supply_UniId.DefaultValue = CType(0, Integer)
            Me.columnprogserv_Group.DefaultValue = CType("X", String)
            Me.columnprogserv_SubGroup.DefaultValue = CType("X", String)
            Me.columnprogserv_NonGroup.DefaultValue = CType("0", String)
            Me.columnprogserv_headcount_UniId.DefaultValue = CType(0, Integer)
            ' city_Name, city_UniId and progserv_MID get no default, so they stay DBNull on rows
            ' made by NewRow until something assigns them.
            Me.columnroomtype_Name.DefaultValue = CType("", String)
        End Sub

        ''' <summary>
        ''' Returns a detached row that already carries the defaults and the next negative key; it
        ''' joins the table only when passed to AddistProgramServiceRow(row).
        ''' </summary>
        Public Function NewistProgramServiceRow() As istProgramServiceRow
            Return CType(Me.NewRow, istProgramServiceRow)
        End Function

        ''' <summary>
        ''' NewRow calls this, which makes every row of the table an istProgramServiceRow and lets
        ''' the casts in Item, NewistProgramServiceRow and the event overrides succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istProgramServiceRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base table, which uses it wherever it builds arrays
        ''' of rows, such as the result of Select, so those arrays can be cast to
        ''' istProgramServiceRow().
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istProgramServiceRow)
        End Function

        ''' <summary>
        ''' Each of the four overrides calls the base method first, so the plain DataTable event
        ''' fires before the typed event, which then carries the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' e.Row can be cast to istProgramServiceRow because NewRowFromBuilder creates every
            ' row this table owns.
            RaiseEvent istProgramServiceRowChanged(Me, New istProgramServiceRowChangeEvent(CType(e.Row, istProgramServiceRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istProgramServiceRowChanging(Me, New istProgramServiceRowChangeEvent(CType(e.Row, istProgramServiceRow), e.Action))
        End Sub

        ''' <summary>
        ''' Delete events carry action Delete; a row that was loaded or accepted then stays in Rows
        ''' marked Deleted, while a row that was only added is removed at once.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istProgramServiceRowDeleted(Me, New istProgramServiceRowChangeEvent(CType(e.Row, istProgramServiceRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istProgramServiceRowDeleting(Me, New istProgramServiceRowChangeEvent(CType(e.Row, istProgramServiceRow), e.Action))
        End Sub

        ''' <summary>
        ''' Takes the row out of Rows completely instead of marking it Deleted, so no pending delete
        ''' is kept for it and later enumeration no longer shows it.
        ''' </summary>
        Public Sub RemoveistProgramServiceRow(ByVal row As istProgramServiceRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class istProgramServiceRow
        Inherits DataRow

        ''' <summary>
        ''' Typed table that owns the row, cached at construction so each property reaches its
        ''' column field without casting Me.Table every time.
        ''' </summary>
        Private tableistProgramService As istProgramServiceDataTable

        ''' <summary>
        ''' Called from NewRowFromBuilder; the builder has already linked the row to its table, so
        ''' Me.Table is set by the time the cast runs.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistProgramService = CType(Me.Table, istProgramServiceDataTable)
        End Sub

        ''' <summary>
        ''' The key getter has no DBNull handling because the column disallows DBNull; the setter
        ''' writes through the indexer, which the read-only column refuses once the row is in the
        ''' table.
        ''' </summary>
        Public Property progserv_UniId() As Integer
            Get
                Return CType(Me(Me.tableistProgramService.progserv_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistProgramService.progserv_UniIdColumn) = Value
            End Set
        End Property

        Public Property progserv_SysActive() As Boolean
            Get
                ' Every getter below uses this pattern: CType on a DBNull value throws
                ' InvalidCastException, which is rethrown as StrongTypingException with the
                ' original kept as inner exception. For columns with a default, a fresh row reads
                ' without error, and the exception appears only once DBNull is stored in the
                ' column, for example by a fill that loads a database NULL.
                Try
                    Return CType(Me(Me.tableistProgramService.progserv_SysActiveColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' Setting a value on a row that is in the table runs the RowChanging and
                ' RowChanged overrides with action Change, either at once or at EndEdit if
                ' BeginEdit was called first.
                Me(Me.tableistProgramService.progserv_SysActiveColumn) = Value
            End Set
        End Property

        Public Property progserv_prog_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistProgramService.progserv_prog_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistProgramService.progserv_prog_UniIdColumn) = Value
            End Set
        End Property

        Public Property progserv_accomroomtype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistProgramService.progserv_accomroomtype_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistProgramService.progserv_accomroomtype_UniIdColumn) = Value
            End Set
        End Property

        Public Property progserv_servtype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistProgramService.progserv_servtype_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistProgramService.progserv_servtype_UniIdColumn) = Value
            End Set
        End Property

        Public Property progserv_realizeservice_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistProgramService.progserv_realizeservice_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistProgramService.progserv_realizeservice_TechIdColumn) = Value
            End Set
        End Property

        Public Property progserv_client_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistProgramService.progserv_client_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistProgramService.progserv_client_TechIdColumn) = Value
            End Set
        End Property

        Public Property progserv_Required() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistProgramService.progserv_RequiredColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistProgramService.progserv_RequiredColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' String getters use the same catch: CType from DBNull to String throws
        ''' InvalidCastException, so an unset value surfaces as StrongTypingException rather than
        ''' Nothing, and the "" default keeps fresh rows readable.
        ''' </summary>
        Public Property progserv_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistProgramService.progserv_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistProgramService.progserv_NameColumn) = Value
            End Set
        End Property

        Public Property progserv_ForeignName() As String
            Get
                Try
                    Return CType(Me(Me.tableistProgramService.progserv_ForeignNameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistProgramService.progserv_ForeignNameColumn) = Value
            End Set
        End Property

        Public Property progserv_Comment() As String
            Get
                Try
                    Return CType(Me(Me.tableistProgramService.progserv_CommentColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistProgramService.progserv_CommentColumn) = Value
            End Set
        End Property

        Public Property progserv_B2B() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistProgramService.progserv_B2BColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistProgramService.progserv_B2BColumn) = Value
            End Set
        End Property

        Public Property progserv_B2C() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistProgramService.progserv_B2CColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistProgramService.progserv_B2CColumn) = Value
            End Set
        End Property

        Public Property client_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistProgramService.client_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistProgramService.client_NameColumn) = Value
            End Set
        End Property

        Public Property progserv_Checked() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistProgramService.progserv_CheckedColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistProgramService.progserv_CheckedColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' A fresh row reads True here because the column default is True; among the flags only
        ''' progserv_SysActive shares that default.
        ''' </summary>
        Public Property progserv_Invoiceable() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistProgramService.progserv_InvoiceableColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistProgramService.progserv_InvoiceableColumn) = Value
            End Set
        End Property

        Public Property progserv_Insured() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistProgramService.progserv_InsuredColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistProgramService.progserv_InsuredColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Like the other Integer id columns, this one defaults to 0, so a fresh row reads 0 here
        ''' rather than throwing.
        ''' </summary>
        Public Property progserv_accom_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistProgramService.progserv_accom_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistProgramService.progserv_accom_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Starts False on a fresh row; the setter takes only a Boolean, so DBNull can reach this
        ''' column only through the untyped indexer, ItemArray or a data load.
        ''' </summary>
        Public Property progserv_MoreTurn() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistProgramService.progserv_MoreTurnColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistProgramService.progserv_MoreTurnColumn) = Value
            End Set
        End Property

    End Class

End Class
