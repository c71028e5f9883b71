' Defines the typed isvPretence table, its row class and its event-argument class inside
' PrintViewDS, plus the typed row events of istCenterDataTable. InitClass builds seventeen columns
' and a unique key over pretence_UniId and pretype_UniId. The table's overrides make every row an
' isvPretenceRow, so each base row event can cast e.Row and re-raise a typed event carrying an
' isvPretenceRowChangeEvent. Each row caches its owning table when built and reads and writes
' cells through the table's column properties, turning DBNull reads into StrongTypingException;
' the IsXNull and SetXNull pairs let callers test or clear a cell before reading it.
Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits DataSet

    Partial Public Class isvPretenceDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Typed counterpart of RowChanging, raised from OnRowChanging after the base event so
        ''' handlers receive an isvPretenceRow without casting; the three events below follow the
        ''' same pattern for Deleted, Deleting and Changed.
        ''' </summary>
        Public Event isvPretenceRowChanging As isvPretenceRowChangeEventHandler

        ''' <summary>
        ''' After a Delete call the row passed here is in Deleted state, so reading its current
        ''' cells through the typed properties throws DeletedRowInaccessibleException.
        ''' </summary>
        Public Event isvPretenceRowDeleted As isvPretenceRowChangeEventHandler

        Public Event isvPretenceRowDeleting As isvPretenceRowChangeEventHandler

        Public Event isvPretenceRowChanged As isvPretenceRowChangeEventHandler

        ''' <summary>
        ''' Column fields are filled once by InitClass; the row properties reach them through the
        ''' table's column properties, so they must be set before any row is read or written.
        ''' </summary>
        Private columnMegnevezes As DataColumn

        Private columnTipus As DataColumn

        ''' <summary>
        ''' Key column: InitClass makes it auto-incrementing, non-null and read-only, and pairs it
        ''' with pretype_UniId in the unique constraint.
        ''' </summary>
        Private columnpretence_UniId As DataColumn

        Private columnpretence_TechId As DataColumn

        Private columnpretence_SysActive As DataColumn

        ''' <summary>
        ''' Plain nullable Int32; unlike pretype_UniId it takes no part in the unique constraint.
        ''' </summary>
        Private columnpretence_pretencetype_UniId As DataColumn

        Private columnpretence_Name As DataColumn

        ''' <summary>
        ''' The four ledger-number columns are plain nullable strings with no length or format rule
        ''' set here.
        ''' </summary>
        Private columnpretence_LedgerNumInterior As DataColumn

        Private columnpretence_LedgerNumEU As DataColumn

        Private columnpretence_LedgerNumNonEU As DataColumn

        Private columnpretence_LedgerNumVAT As DataColumn

        Private columnpretence_CenterView As DataColumn

        Private columnpretence_PlantCode As DataColumn

        Private columnpretence_Package As DataColumn

        ''' <summary>
        ''' Second key column: auto-incrementing and read-only like pretence_UniId, but it accepts
        ''' DBNull.
        ''' </summary>
        Private columnpretype_UniId As DataColumn

        Private columnpretype_SysActive As DataColumn

        Private columnpretype_Name As DataColumn

        ''' <summary>
        ''' Builds the schema: columns first, then the constraint, then the column flags. The
        ''' constraint can be added before the flags because it only needs the column objects to
        ''' exist.
        ''' </summary>
        Private Sub InitClass()
            ' Columns are added in this order, so Megnevezes sits at ordinal 0 and pretype_Name at
            ' ordinal 16, and code that reads cells by position depends on that.
            ' MappingType.Element writes each column as a child element when the data is saved as
            ' XML.
            Me.columnMegnevezes = New DataColumn("Megnevezes", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMegnevezes)
            Me.columnTipus = New DataColumn("Tipus", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipus)
            Me.columnpretence_UniId = New DataColumn("pretence_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_UniId)
            Me.columnpretence_TechId = New DataColumn("pretence_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_TechId)
            Me.columnpretence_SysActive = New DataColumn("pretence_SysActive", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_SysActive)
            Me.columnpretence_pretencetype_UniId = New DataColumn("pretence_pretencetype_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_pretencetype_UniId)
            Me.columnpretence_Name = New DataColumn("pretence_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_Name)
            Me.columnpretence_LedgerNumInterior = New DataColumn("pretence_LedgerNumInterior", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumInterior)
            Me.columnpretence_LedgerNumEU = New DataColumn("pretence_LedgerNumEU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumEU)
            Me.columnpretence_LedgerNumNonEU = New DataColumn("pretence_LedgerNumNonEU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumNonEU)
            Me.columnpretence_LedgerNumVAT = New DataColumn("pretence_LedgerNumVAT", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumVAT)
            Me.columnpretence_CenterView = New DataColumn("pretence_CenterView", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_CenterView)
            Me.columnpretence_PlantCode = New DataColumn("pretence_PlantCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_PlantCode)
            Me.columnpretence_Package = New DataColumn("pretence_Package", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_Package)
            Me.columnpretype_UniId = New DataColumn("pretype_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretype_UniId)
            Me.columnpretype_SysActive = New DataColumn("pretype_SysActive", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretype_SysActive)
            Me.columnpretype_Name = New DataColumn("pretype_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretype_Name)
            ' The pair must be unique, but each column alone need not be: rows with keys (5, 2)
            ' and (5, 3) coexist, while a second (5, 2) throws ConstraintException while
            ' constraints are enforced. The False argument keeps the constraint from becoming the
            ' primary key.
            Me.Constraints.Add(New UniqueConstraint("PrintViewDSKey7", New DataColumn() {Me.columnpretence_UniId, Me.columnpretype_UniId}, False))
            ' With the default seed 0 and step 1, new rows get 0, 1, 2 and so on unless values are
            ' loaded.
            Me.columnpretence_UniId.AutoIncrement = True
            ' Because of this, the pretence_UniId getter needs no DBNull guard and there is no
            ' Ispretence_UniIdNull method.
            Me.columnpretence_UniId.AllowDBNull = False
            ' Read-only makes writes through the pretence_UniId setter fail with ReadOnlyException
            ' for rows already in the table. Values come from AutoIncrement or from loading.
            Me.columnpretence_UniId.ReadOnly = True
            ' AllowDBNull stays at its default of True here, which is why pretype_UniId has a
            ' guarded getter and a null pair.
            Me.columnpretype_UniId.AutoIncrement = True
            Me.columnpretype_UniId.ReadOnly = True
        End Sub
        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so the cast cannot fail. The row comes
        ''' back detached with its AutoIncrement keys already assigned and stays out of Rows until
        ''' it is added.
        ''' </summary>
        Public Function NewisvPretenceRow() As isvPretenceRow
            Return CType(Me.NewRow, isvPretenceRow)
        End Function

        ''' <summary>
        ''' The base table calls this whenever it needs a row object, which is what makes every row
        ''' here an isvPretenceRow and keeps the casts in the event overrides valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New isvPretenceRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class to use when it creates typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(isvPretenceRow)
        End Function

        ''' <summary>
        ''' The base call comes first, so handlers of the untyped RowChanged event run before typed
        ''' subscribers; e.Action says whether the row was added, changed, committed or rolled back.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvPretenceRowChanged(Me, New isvPretenceRowChangeEvent(CType(e.Row, isvPretenceRow), e.Action))
        End Sub

        ''' <summary>
        ''' An exception thrown by any handler, typed or untyped, leaves this method and aborts the
        ''' pending change, so the row keeps its previous values.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvPretenceRowChanging(Me, New isvPretenceRowChangeEvent(CType(e.Row, isvPretenceRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after the base RowDeleted; e.Row is already marked deleted, so handlers should
        ''' read only its Original version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvPretenceRowDeleted(Me, New isvPretenceRowChangeEvent(CType(e.Row, isvPretenceRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs before the row is marked deleted; an exception from a handler here stops the
        ''' deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvPretenceRowDeleting(Me, New isvPretenceRowChangeEvent(CType(e.Row, isvPretenceRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes and detaches the row at once instead of leaving it in Deleted state,
        ''' so no pending deletion remains for a later update; the Deleting and Deleted events still
        ''' fire. A row that is not in this table raises ArgumentException.
        ''' </summary>
        Public Sub RemoveisvPretenceRow(ByVal row As isvPretenceRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members instead of into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class isvPretenceRow
        Inherits DataRow

        ''' <summary>
        ''' Cached once in the constructor so every property reaches its column without casting
        ''' Me.Table again.
        ''' </summary>
        Private tableisvPretence As isvPretenceDataTable

        ''' <summary>
        ''' Friend limits construction to this assembly. The cast of Me.Table relies on the builder
        ''' coming from an isvPretenceDataTable, which NewRowFromBuilder supplies.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvPretence = CType(Me.Table, isvPretenceDataTable)
        End Sub

        ''' <summary>
        ''' A DBNull cell fails the string cast with InvalidCastException, which the getter rethrows
        ''' as StrongTypingException; call IsMegnevezesNull first when the cell may be empty.
        ''' </summary>
        Public Property Megnevezes() As String
            Get
                Try
                    Return CType(Me(Me.tableisvPretence.MegnevezesColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' Writes go through the DataRow indexer, so they raise the table's Changing and
                ' Changed events and are checked against the column's String type.
                Me(Me.tableisvPretence.MegnevezesColumn) = value
            End Set
        End Property

        Public Property Tipus() As String
            Get
                Try
                    Return CType(Me(Me.tableisvPretence.TipusColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvPretence.TipusColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' No try/catch here: the column disallows DBNull, so a read finds a value.
        ''' </summary>
        Public Property pretence_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvPretence.pretence_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                ' The column is read-only, so this setter is refused for rows in the table; new
                ' key values come from AutoIncrement.
                Me(Me.tableisvPretence.pretence_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as Megnevezes with an Int32 cast: a DBNull cell gives
        ''' StrongTypingException, not 0.
        ''' </summary>
        Public Property pretence_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvPretence.pretence_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvPretence.pretence_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A null cell throws instead of returning False; use Ispretence_SysActiveNull to tell an
        ''' unset flag from a false one.
        ''' </summary>
        Public Property pretence_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvPretence.pretence_SysActiveColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableisvPretence.pretence_SysActiveColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded like the other nullable Int32 columns, and with no constraint tying its value to
        ''' pretype_UniId.
        ''' </summary>
        Public Property pretence_pretencetype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvPretence.pretence_pretencetype_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvPretence.pretence_pretencetype_UniIdColumn) = value
            End Set
        End Property

        Public Property pretence_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableisvPretence.pretence_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvPretence.pretence_NameColumn) = value
            End Set
        End Property

        Public Property pretence_LedgerNumInterior() As String
            Get
                Try
                    Return CType(Me(Me.tableisvPretence.pretence_LedgerNumInteriorColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvPretence.pretence_LedgerNumInteriorColumn) = value
            End Set
        End Property

        Public Property pretence_LedgerNumEU() As String
            Get
                Try
                    Return CType(Me(Me.tableisvPretence.pretence_LedgerNumEUColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvPretence.pretence_LedgerNumEUColumn) = value
            End Set
        End Property

        Public Property pretence_LedgerNumNonEU() As String
            Get
                Try
                    Return CType(Me(Me.tableisvPretence.pretence_LedgerNumNonEUColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvPretence.pretence_LedgerNumNonEUColumn) = value
            End Set
        End Property

        Public Property pretence_LedgerNumVAT() As String
            Get
                Try
                    Return CType(Me(Me.tableisvPretence.pretence_LedgerNumVATColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvPretence.pretence_LedgerNumVATColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean like pretence_SysActive: an unset cell throws instead of reading as False.
        ''' </summary>
        Public Property pretence_CenterView() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvPretence.pretence_CenterViewColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableisvPretence.pretence_CenterViewColumn) = value
            End Set
        End Property

        Public Property pretence_PlantCode() As String
            Get
                Try
                    Return CType(Me(Me.tableisvPretence.pretence_PlantCodeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvPretence.pretence_PlantCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The same null rule applies: check Ispretence_PackageNull before reading a flag that may
        ''' never have been set.
        ''' </summary>
        Public Property pretence_Package() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvPretence.pretence_PackageColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableisvPretence.pretence_PackageColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike pretence_UniId, this key column accepts DBNull, so its getter guards the cast.
        ''' </summary>
        Public Property pretype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvPretence.pretype_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                ' The column is read-only, so this setter meets the same refusal as the
                ' pretence_UniId setter for rows in the table.
                Me(Me.tableisvPretence.pretype_UniIdColumn) = value
            End Set
        End Property

        Public Property pretype_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvPretence.pretype_SysActiveColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableisvPretence.pretype_SysActiveColumn) = value
            End Set
        End Property

        Public Property pretype_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableisvPretence.pretype_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvPretence.pretype_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull checks the current version of the cell; it returns True both for a cell never
        ''' assigned and after SetMegnevezesNull.
        ''' </summary>
        Public Function IsMegnevezesNull() As Boolean
            Return Me.IsNull(Me.tableisvPretence.MegnevezesColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull through the indexer, so change events fire. Afterwards IsMegnevezesNull
        ''' returns True and the Megnevezes getter throws StrongTypingException.
        ''' </summary>
        Public Sub SetMegnevezesNull()
            Me(Me.tableisvPretence.MegnevezesColumn) = System.Convert.DBNull
        End Sub

        Public Function IsTipusNull() As Boolean
            Return Me.IsNull(Me.tableisvPretence.TipusColumn)
        End Function

        Public Sub SetTipusNull()
            Me(Me.tableisvPretence.TipusColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Integer columns need this check most, since the typed getter cannot express an empty
        ''' cell and would throw instead.
        ''' </summary>
        Public Function Ispretence_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPretence.pretence_TechIdColumn)
        End Function

        Public Sub Setpretence_TechIdNull()
            Me(Me.tableisvPretence.pretence_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispretence_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvPretence.pretence_SysActiveColumn)
        End Function

        Public Sub Setpretence_SysActiveNull()
            Me(Me.tableisvPretence.pretence_SysActiveColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispretence_pretencetype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPretence.pretence_pretencetype_UniIdColumn)
        End Function

        Public Sub Setpretence_pretencetype_UniIdNull()
            Me(Me.tableisvPretence.pretence_pretencetype_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispretence_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPretence.pretence_NameColumn)
        End Function

        Public Sub Setpretence_NameNull()
            Me(Me.tableisvPretence.pretence_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispretence_LedgerNumInteriorNull() As Boolean
            Return Me.IsNull(Me.tableisvPretence.pretence_LedgerNumInteriorColumn)
        End Function

        Public Sub Setpretence_LedgerNumInteriorNull()
            Me(Me.tableisvPretence.pretence_LedgerNumInteriorColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispretence_LedgerNumEUNull() As Boolean
            Return Me.IsNull(Me.tableisvPretence.pretence_LedgerNumEUColumn)
        End Function

        Public Sub Setpretence_LedgerNumEUNull()
            Me(Me.tableisvPretence.pretence_LedgerNumEUColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispretence_LedgerNumNonEUNull() As Boolean
            Return Me.IsNull(Me.tableisvPretence.pretence_LedgerNumNonEUColumn)
        End Function

        Public Sub Setpretence_LedgerNumNonEUNull()
            Me(Me.tableisvPretence.pretence_LedgerNumNonEUColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispretence_LedgerNumVATNull() As Boolean
            Return Me.IsNull(Me.tableisvPretence.pretence_LedgerNumVATColumn)
        End Function

        Public Sub Setpretence_LedgerNumVATNull()
            Me(Me.tableisvPretence.pretence_LedgerNumVATColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispretence_CenterViewNull() As Boolean
            Return Me.IsNull(Me.tableisvPretence.pretence_CenterViewColumn)
        End Function

        Public Sub Setpretence_CenterViewNull()
            Me(Me.tableisvPretence.pretence_CenterViewColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispretence_PlantCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvPretence.pretence_PlantCodeColumn)
        End Function

        Public Sub Setpretence_PlantCodeNull()
            Me(Me.tableisvPretence.pretence_PlantCodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispretence_PackageNull() As Boolean
            Return Me.IsNull(Me.tableisvPretence.pretence_PackageColumn)
        End Function

        Public Sub Setpretence_PackageNull()
            Me(Me.tableisvPretence.pretence_PackageColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispretype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvPretence.pretype_UniIdColumn)
        End Function

        ''' <summary>
        ''' Writes to a read-only column, so for rows in the table it is refused just like the
        ''' pretype_UniId setter.
        ''' </summary>
        Public Sub Setpretype_UniIdNull()
            Me(Me.tableisvPretence.pretype_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispretype_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvPretence.pretype_SysActiveColumn)
        End Function

        Public Sub Setpretype_SysActiveNull()
            Me(Me.tableisvPretence.pretype_SysActiveColumn) = System.Convert.DBNull
        End Sub

        Public Function Ispretype_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvPretence.pretype_NameColumn)
        End Function

        Public Sub Setpretype_NameNull()
            Me(Me.tableisvPretence.pretype_NameColumn) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class isvPretenceRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Set only by the constructor; no member here changes it later.
        ''' </summary>
        Private eventRow As isvPretenceRow

        ''' <summary>
        ''' The DataRowAction the base event reported, copied unchanged by the table's overrides.
        ''' </summary>
        Private eventAction As DataRowAction

        ''' <summary>
        ''' The table's overrides call this with the cast row and the base event's action, one new
        ''' instance per raised event.
        ''' </summary>
        Public Sub New(ByVal row As isvPretenceRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The same row object the table passed in, so edits made through it reach the table and
        ''' raise further row events.
        ''' </summary>
        Public ReadOnly Property Row() As isvPretenceRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Lets a handler tell apart cases that share one event, for example Add versus Change in
        ''' isvPretenceRowChanged.
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class istCenterDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

#Region "Events"
        ''' <summary>
        ''' Typed counterparts of the base row events for handlers with the
        ''' istCenterRowChangeEventHandler signature; subscribers attach with AddHandler like any
        ''' other event.
        ''' </summary>
        Public Event istCenterRowChanging As istCenterRowChangeEventHandler

        Public Event istCenterRowDeleting As istCenterRowChangeEventHandler

        Public Event istCenterRowDeleted As istCenterRowChangeEventHandler

        Public Event istCenterRowChanged As istCenterRowChangeEventHandler

#End Region

    End Class

End Class
