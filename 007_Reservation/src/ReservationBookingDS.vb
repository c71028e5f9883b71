' Defines a typed DataSet whose nested classes give named, typed access to istAccomodationCont
' rows and istService rows. Each table creates or rebinds its columns and keeps them in private
' fields. The row class reaches those fields through its cached table, so each property getter and
' setter goes straight to one DataColumn. Rows come only from the table: NewRow goes through
' NewRowFromBuilder, so casts of NewRow results and of e.Row in the event overrides hold. Row
' change and delete notifications run the base DataTable handler first and are then raised again
' as typed events carrying the row and its DataRowAction.
Partial Public Class ReservationBookingDS
    Inherits DataSet

    Partial Public Class istAccomodationContDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Typed counterparts of the DataTable row events. Each one is raised by the matching On...
        ''' override below, right after the base event, with the row already cast to
        ''' istAccomodationContRow.
        ''' </summary>
        Public Event istAccomodationContRowChanged As istAccomodationContRowChangeEventHandler

        Public Event istAccomodationContRowChanging As istAccomodationContRowChangeEventHandler

        Public Event istAccomodationContRowDeleted As istAccomodationContRowChangeEventHandler

        Public Event istAccomodationContRowDeleting As istAccomodationContRowChangeEventHandler

        ''' <summary>
        ''' Each column field is set either by InitClass, which creates the column, or by InitVars,
        ''' which looks it up by name in an existing Columns collection. The row properties reach
        ''' these fields through the table.
        ''' </summary>
        Private columnaccomcont_UniId As DataColumn

        Private columnaccomroomtype_accom_UniId As DataColumn

        Private columnroomtype_Name As DataColumn

        Private columnaccomcont_DateFrom As DataColumn

        Private columnaccomcont_DateTo As DataColumn

        Private columnaccomcont_Free As DataColumn

        Private columnaccomcont_Guarantee As DataColumn

        Private columnaccomcont_Selected As DataColumn

        Private columnaccomcont_Amount As DataColumn

        Private columnaccomroomtype_UniId As DataColumn

        Private columnaccomcont_FreeView As DataColumn

        Private columnaccomroomtype_Bed As DataColumn

        Private columnaccomroomtype_ExtraBed As DataColumn

        Private columnAdult As DataColumn

        Private columnChild As DataColumn

        Private columnaccomcont_DateGuarantee As DataColumn

        ''' <summary>
        ''' Rebinds every column field by name to columns already present in MyBase.Columns. Looking
        ''' up a name by string returns Nothing when no column has that name, and any row property
        ''' using that field then fails, so these names must match the ones InitClass uses exactly.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnaccomcont_UniId = MyBase.Columns("accomcont_UniId")
            Me.columnaccomroomtype_accom_UniId = MyBase.Columns("accomroomtype_accom_UniId")
            Me.columnroomtype_Name = MyBase.Columns("roomtype_Name")
            Me.columnaccomcont_DateFrom = MyBase.Columns("accomcont_DateFrom")
            Me.columnaccomcont_DateTo = MyBase.Columns("accomcont_DateTo")
            Me.columnaccomcont_Free = MyBase.Columns("accomcont_Free")
            Me.columnaccomcont_Guarantee = MyBase.Columns("accomcont_Guarantee")
            Me.columnaccomcont_Selected = MyBase.Columns("accomcont_Selected")
            Me.columnaccomcont_Amount = MyBase.Columns("accomcont_Amount")
            Me.columnaccomroomtype_UniId = MyBase.Columns("accomroomtype_UniId")
            Me.columnaccomcont_FreeView = MyBase.Columns("accomcont_FreeView")
            Me.columnaccomroomtype_Bed = MyBase.Columns("accomroomtype_Bed")
            Me.columnaccomroomtype_ExtraBed = MyBase.Columns("accomroomtype_ExtraBed")
            Me.columnAdult = MyBase.Columns("Adult")
            Me.columnChild = MyBase.Columns("Child")
            Me.columnaccomcont_DateGuarantee = MyBase.Columns("accomcont_DateGuarantee")
        End Sub 'InitVars

        ''' <summary>
        ''' Creates the sixteen columns in a fixed order, which also fixes their ordinals, and adds
        ''' each one to the table before any defaults are set. Every column uses
        ''' MappingType.Element, so each is written as an XML element rather than an attribute.
        ''' </summary>
        Private Sub InitClass()
            Me.columnaccomcont_UniId = New DataColumn("accomcont_UniId", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_UniId)
            Me.columnaccomroomtype_accom_UniId = New DataColumn("accomroomtype_accom_UniId", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_accom_UniId)
            Me.columnroomtype_Name = New DataColumn("roomtype_Name", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnroomtype_Name)
            Me.columnaccomcont_DateFrom = New DataColumn("accomcont_DateFrom", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_DateFrom)
            Me.columnaccomcont_DateTo = New DataColumn("accomcont_DateTo", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_DateTo)
            Me.columnaccomcont_Free = New DataColumn("accomcont_Free", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_Free)
            Me.columnaccomcont_Guarantee = New DataColumn("accomcont_Guarantee", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_Guarantee)
            Me.columnaccomcont_Selected = New DataColumn("accomcont_Selected", GetType(Boolean), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_Selected)
            Me.columnaccomcont_Amount = New DataColumn("accomcont_Amount", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_Amount)
            Me.columnaccomroomtype_UniId = New DataColumn("accomroomtype_UniId", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_UniId)
            Me.columnaccomcont_FreeView = New DataColumn("accomcont_FreeView", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_FreeView)
            Me.columnaccomroomtype_Bed = New DataColumn("accomroomtype_Bed", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_Bed)
            Me.columnaccomroomtype_ExtraBed = New DataColumn("accomroomtype_ExtraBed", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_ExtraBed)
            Me.columnAdult = New DataColumn("Adult", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnAdult)
            Me.columnChild = New DataColumn("Child", GetType(Integer), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnChild)
            Me.columnaccomcont_DateGuarantee = New DataColumn("accomcont_DateGuarantee", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_DateGuarantee)
            ' Only these eight columns get defaults. A fresh row starts with Selected False,
            ' FreeView "0" and the six integer columns at 0, and the other eight columns stay
            ' DBNull. For example, reading Adult on a new row returns 0, while reading
            ' accomcont_Free throws StrongTypingException until it is assigned.
            Me.columnaccomcont_Selected.DefaultValue = False
            Me.columnaccomcont_Amount.DefaultValue = 0
            Me.columnaccomroomtype_UniId.DefaultValue = 0
            ' The default is the string "0", not the number, because this column is typed String.
            Me.columnaccomcont_FreeView.DefaultValue = "0"
            Me.columnaccomroomtype_Bed.DefaultValue = 0
            Me.columnaccomroomtype_ExtraBed.DefaultValue = 0
            Me.columnAdult.DefaultValue = 0
            Me.columnChild.DefaultValue = 0
        End Sub 'InitClass

        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder below, which is why this cast does not
        ''' fail. The returned row is detached: it is not in Rows and does not count in the table
        ''' until it is added.
        ''' </summary>
        Public Function NewistAccomodationContRow() As istAccomodationContRow
            Return CType(Me.NewRow, istAccomodationContRow)
        End Function 'NewistAccomodationContRow

        ''' <summary>
        ''' Rows are instantiated here, so every row this table creates is an
        ''' istAccomodationContRow, which the casts in the event overrides depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istAccomodationContRow(builder)
        End Function 'NewRowFromBuilder

        ''' <summary>
        ''' Reports the typed row class to the base DataTable, matching what NewRowFromBuilder
        ''' returns.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istAccomodationContRow)
        End Function 'GetRowType

        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged subscribers are notified before typed
        ''' istAccomodationContRowChanged subscribers. e.Action is passed through unchanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istAccomodationContRowChanged(Me, New istAccomodationContRowChangeEvent(CType(e.Row, istAccomodationContRow), e.Action))
        End Sub 'OnRowChanged

        ''' <summary>
        ''' Raised before the change is applied. A typed handler here sees the same row and action
        ''' as the base RowChanging event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istAccomodationContRowChanging(Me, New istAccomodationContRowChangeEvent(CType(e.Row, istAccomodationContRow), e.Action))
        End Sub 'OnRowChanging

        ''' <summary>
        ''' By this point the row's state is Deleted, and reading its current values through the
        ''' typed properties throws DeletedRowInaccessibleException. That exception is not the
        ''' InvalidCastException the getters catch, so it propagates unchanged.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istAccomodationContRowDeleted(Me, New istAccomodationContRowChangeEvent(CType(e.Row, istAccomodationContRow), e.Action))
        End Sub 'OnRowDeleted

        ''' <summary>
        ''' Raised before the row is marked deleted, so handlers can still read its current values
        ''' through the typed properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istAccomodationContRowDeleting(Me, New istAccomodationContRowChangeEvent(CType(e.Row, istAccomodationContRow), e.Action))
        End Sub 'OnRowDeleting

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted.
        ''' No pending delete is left for a later update to send; calling Delete on the row is the
        ''' tracked alternative.
        ''' </summary>
        Public Sub RemoveistAccomodationContRow(ByVal row As istAccomodationContRow)
            Me.Rows.Remove(row)
        End Sub 'RemoveistAccomodationContRow

    End Class 'istAccomodationContDataTable

    ''' <summary>
    ''' The debugger steps over this class's members instead of into them, including the property
    ''' getters and setters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istAccomodationContRow
        Inherits DataRow

        ''' <summary>
        ''' Cached typed reference to the owning table. Every property uses it to reach its column
        ''' object without casting Me.Table again.
        ''' </summary>
        Private tableistAccomodationCont As istAccomodationContDataTable

        ''' <summary>
        ''' The table passes its DataRowBuilder here from NewRowFromBuilder. Once MyBase.New
        ''' returns, Me.Table is the owning istAccomodationContDataTable, so this cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAccomodationCont = CType(Me.Table, istAccomodationContDataTable)
        End Sub 'New

        ''' <summary>
        ''' The getter casts the stored object to Integer. A DBNull value cannot be cast, and the
        ''' resulting InvalidCastException is rethrown as StrongTypingException with the original as
        ''' its inner exception. The setter writes through the row indexer, so it raises the table's
        ''' changing and changed events.
        ''' </summary>
        Public Property accomcont_UniId() As Integer

            Get
                Try
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                ' Writing a value replaces any DBNull in this column. The identifier carries no
                ' uniqueness or key constraint in the column setup shown.
                Me(Me.tableistAccomodationCont.accomcont_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Like accomcont_UniId, this column has no default, so it is DBNull on a new row until
        ''' assigned.
        ''' </summary>
        Public Property accomroomtype_accom_UniId() As Integer

            Get
                Try
                    Return CType(Me(Me.tableistAccomodationCont.accomroomtype_accom_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistAccomodationCont.accomroomtype_accom_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' A String column behaves the same way: a DBNull value throws StrongTypingException here
        ''' rather than returning Nothing, so test Isroomtype_NameNull first.
        ''' </summary>
        Public Property roomtype_Name() As String

            Get
                Try
                    Return CType(Me(Me.tableistAccomodationCont.roomtype_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistAccomodationCont.roomtype_NameColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' accomcont_DateFrom and accomcont_DateTo have no defaults and are DBNull on a new row. No
        ''' check in this class ties DateFrom to be earlier than DateTo.
        ''' </summary>
        Public Property accomcont_DateFrom() As Date

            Get
                Try
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_DateFromColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableistAccomodationCont.accomcont_DateFromColumn) = Value
            End Set
        End Property

        Public Property accomcont_DateTo() As Date

            Get
                Try
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_DateToColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableistAccomodationCont.accomcont_DateToColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Unlike accomcont_Amount, this column has no default, so it must be assigned, or checked
        ''' with Isaccomcont_FreeNull, before it is read.
        ''' </summary>
        Public Property accomcont_Free() As Integer

            Get
                Try
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_FreeColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistAccomodationCont.accomcont_FreeColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' accomcont_Guarantee has no default, so a new row reads as DBNull, which throws, not as
        ''' False.
        ''' </summary>
        Public Property accomcont_Guarantee() As Boolean

            Get
                Try
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_GuaranteeColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistAccomodationCont.accomcont_GuaranteeColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Defaults to False, so a new row reads False here without being assigned.
        ''' </summary>
        Public Property accomcont_Selected() As Boolean

            Get
                Try
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_SelectedColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistAccomodationCont.accomcont_SelectedColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Starts at 0 on a new row from the column default, so reading it returns 0 until
        ''' Setaccomcont_AmountNull or an assignment changes it.
        ''' </summary>
        Public Property accomcont_Amount() As Integer

            Get
                Try
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_AmountColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistAccomodationCont.accomcont_AmountColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Defaults to 0, unlike accomroomtype_accom_UniId, which has no default.
        ''' </summary>
        Public Property accomroomtype_UniId() As Integer

            Get
                Try
                    Return CType(Me(Me.tableistAccomodationCont.accomroomtype_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistAccomodationCont.accomroomtype_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The column is typed String even though its default looks numeric. The getter returns the
        ''' stored text as is, which is "0" on a new row.
        ''' </summary>
        Public Property accomcont_FreeView() As String

            Get
                Try
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_FreeViewColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistAccomodationCont.accomcont_FreeViewColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' accomroomtype_Bed and accomroomtype_ExtraBed both default to 0 on new rows.
        ''' </summary>
        Public Property accomroomtype_Bed() As Integer

            Get
                Try
                    Return CType(Me(Me.tableistAccomodationCont.accomroomtype_BedColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistAccomodationCont.accomroomtype_BedColumn) = Value
            End Set
        End Property

        Public Property accomroomtype_ExtraBed() As Integer

            Get
                Try
                    Return CType(Me(Me.tableistAccomodationCont.accomroomtype_ExtraBedColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistAccomodationCont.accomroomtype_ExtraBedColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Adult and Child both default to 0, so a new row reads 0 for each until assigned.
        ''' </summary>
        Public Property Adult() As Integer

            Get
                Try
                    Return CType(Me(Me.tableistAccomodationCont.AdultColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistAccomodationCont.AdultColumn) = Value
            End Set
        End Property

        Public Property Child() As Integer

            Get
                Try
                    Return CType(Me(Me.tableistAccomodationCont.ChildColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistAccomodationCont.ChildColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' No default is set for this column, so it is DBNull on a new row and the getter throws
        ''' until a date is assigned.
        ''' </summary>
        Public Property accomcont_DateGuarantee() As Date

            Get
                Try
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_DateGuaranteeColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableistAccomodationCont.accomcont_DateGuaranteeColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Each Is...Null function tests the stored value for DBNull through DataRow.IsNull. It is
        ''' the way to check a column before calling its getter, which throws on DBNull.
        ''' </summary>
        Public Function Isaccomcont_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_UniIdColumn)
        End Function 'Isaccomcont_UniIdNull

        ''' <summary>
        ''' Writes DBNull.Value through the indexer, so it raises the same change events as a
        ''' setter.
        ''' </summary>
        Public Sub Setaccomcont_UniIdNull()
            Me(Me.tableistAccomodationCont.accomcont_UniIdColumn) = System.Convert.DBNull
        End Sub 'Setaccomcont_UniIdNull

        Public Function Isaccomroomtype_accom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomroomtype_accom_UniIdColumn)
        End Function 'Isaccomroomtype_accom_UniIdNull

        Public Sub Setaccomroomtype_accom_UniIdNull()
            Me(Me.tableistAccomodationCont.accomroomtype_accom_UniIdColumn) = System.Convert.DBNull
        End Sub 'Setaccomroomtype_accom_UniIdNull

        Public Function Isroomtype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.roomtype_NameColumn)
        End Function 'Isroomtype_NameNull

        Public Sub Setroomtype_NameNull()
            Me(Me.tableistAccomodationCont.roomtype_NameColumn) = System.Convert.DBNull
        End Sub 'Setroomtype_NameNull

        Public Function Isaccomcont_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_DateFromColumn)
        End Function 'Isaccomcont_DateFromNull

        Public Sub Setaccomcont_DateFromNull()
            Me(Me.tableistAccomodationCont.accomcont_DateFromColumn) = System.Convert.DBNull
        End Sub 'Setaccomcont_DateFromNull

        Public Function Isaccomcont_DateToNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_DateToColumn)
        End Function 'Isaccomcont_DateToNull

        Public Sub Setaccomcont_DateToNull()
            Me(Me.tableistAccomodationCont.accomcont_DateToColumn) = System.Convert.DBNull
        End Sub 'Setaccomcont_DateToNull

        Public Function Isaccomcont_FreeNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_FreeColumn)
        End Function 'Isaccomcont_FreeNull

        Public Sub Setaccomcont_FreeNull()
            Me(Me.tableistAccomodationCont.accomcont_FreeColumn) = System.Convert.DBNull
        End Sub 'Setaccomcont_FreeNull

        Public Function Isaccomcont_GuaranteeNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_GuaranteeColumn)
        End Function 'Isaccomcont_GuaranteeNull

        Public Sub Setaccomcont_GuaranteeNull()
            Me(Me.tableistAccomodationCont.accomcont_GuaranteeColumn) = System.Convert.DBNull
        End Sub 'Setaccomcont_GuaranteeNull

        Public Function Isaccomcont_SelectedNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_SelectedColumn)
        End Function 'Isaccomcont_SelectedNull

        Public Sub Setaccomcont_SelectedNull()
            Me(Me.tableistAccomodationCont.accomcont_SelectedColumn) = System.Convert.DBNull
        End Sub 'Setaccomcont_SelectedNull

        Public Function Isaccomcont_AmountNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_AmountColumn)
        End Function 'Isaccomcont_AmountNull

        ''' <summary>
        ''' After this call, reading accomcont_Amount throws like a column that never had a value.
        ''' The default of 0 only applies when a row is created.
        ''' </summary>
        Public Sub Setaccomcont_AmountNull()
            Me(Me.tableistAccomodationCont.accomcont_AmountColumn) = System.Convert.DBNull
        End Sub 'Setaccomcont_AmountNull

        Public Function Isaccomroomtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomroomtype_UniIdColumn)
        End Function 'Isaccomroomtype_UniIdNull

        Public Sub Setaccomroomtype_UniIdNull()
            Me(Me.tableistAccomodationCont.accomroomtype_UniIdColumn) = System.Convert.DBNull
        End Sub 'Setaccomroomtype_UniIdNull

        ''' <summary>
        ''' DBNull here is distinct from the default "0". IsNull is True only after
        ''' Setaccomcont_FreeViewNull or an explicit DBNull, never on a fresh row.
        ''' </summary>
        Public Function Isaccomcont_FreeViewNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_FreeViewColumn)
        End Function 'Isaccomcont_FreeViewNull

        Public Sub Setaccomcont_FreeViewNull()
            Me(Me.tableistAccomodationCont.accomcont_FreeViewColumn) = System.Convert.DBNull
        End Sub 'Setaccomcont_FreeViewNull

        Public Function Isaccomroomtype_BedNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomroomtype_BedColumn)
        End Function 'Isaccomroomtype_BedNull

        Public Sub Setaccomroomtype_BedNull()
            Me(Me.tableistAccomodationCont.accomroomtype_BedColumn) = System.Convert.DBNull
        End Sub 'Setaccomroomtype_BedNull

        Public Function Isaccomroomtype_ExtraBedNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomroomtype_ExtraBedColumn)
        End Function 'Isaccomroomtype_ExtraBedNull

        Public Sub Setaccomroomtype_ExtraBedNull()
            Me(Me.tableistAccomodationCont.accomroomtype_ExtraBedColumn) = System.Convert.DBNull
        End Sub 'Setaccomroomtype_ExtraBedNull

        Public Function IsAdultNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.AdultColumn)
        End Function 'IsAdultNull

        Public Sub SetAdultNull()
            Me(Me.tableistAccomodationCont.AdultColumn) = System.Convert.DBNull
        End Sub 'SetAdultNull

        ''' <summary>
        ''' Because Child defaults to 0, this returns False on a new row unless SetChildNull was
        ''' called.
        ''' </summary>
        Public Function IsChildNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.ChildColumn)
        End Function 'IsChildNull

        Public Sub SetChildNull()
            Me(Me.tableistAccomodationCont.ChildColumn) = System.Convert.DBNull
        End Sub 'SetChildNull

        Public Function Isaccomcont_DateGuaranteeNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_DateGuaranteeColumn)
        End Function 'Isaccomcont_DateGuaranteeNull

        Public Sub Setaccomcont_DateGuaranteeNull()
            Me(Me.tableistAccomodationCont.accomcont_DateGuaranteeColumn) = System.Convert.DBNull
        End Sub 'Setaccomcont_DateGuaranteeNull

    End Class 'istAccomodationContRow

    ''' <summary>
    ''' Carries the row and the DataRowAction for the typed events. Both are set once in the
    ''' constructor and exposed read-only.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class istAccomodationContRowChangeEvent
        Inherits EventArgs

        Private eventRow As istAccomodationContRow

        Private eventAction As DataRowAction

        ''' <summary>
        ''' The row is kept by reference, so handlers read its live values, not a snapshot taken
        ''' when the event was raised.
        ''' </summary>
        Public Sub New(ByVal row As istAccomodationContRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub 'New

        Public ReadOnly Property Row() As istAccomodationContRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The same action the base DataTable event reported, such as Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class 'istAccomodationContRowChangeEvent

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class istServiceDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Public Event istServiceRowChanged As istServiceRowChangeEventHandler

        Public Event istServiceRowDeleting As istServiceRowChangeEventHandler

        Public Event istServiceRowDeleted As istServiceRowChangeEventHandler

        Public Event istServiceRowChanging As istServiceRowChangeEventHandler

        ''' <summary>
        ''' Column fields for istService. They are Nothing until the columns are created or rebound,
        ''' and the Friend ...Column properties below hand them out.
        ''' </summary>
        Private columnprogserv_UniId As DataColumn

        Private columnprogserv_Name As DataColumn

        Private columnservprice_PriceGross As DataColumn

        Private columnservprice_Margin As DataColumn

        Private columnservprice_Brokerage As DataColumn

        Private columnservprice_PriceVAT As DataColumn

        Private columnservprice_servrule_UniId As DataColumn

        Private columnservprice_PricePercentBit As DataColumn

        Private columnservprice_PricePercent As DataColumn

        Private columnservrule_servruletype_UniId As DataColumn

        Private columnunittype_UniId As DataColumn

        Private columnunittype_Unit As DataColumn

        Private columnunittype_Person As DataColumn

        Private columnunittype_Night As DataColumn

        Private columnunittype_Day As DataColumn

        Private columnunittype_Trip As DataColumn

        Private columnunittype_Name As DataColumn

        Private columnservprice_DateFrom As DataColumn

        Private columnservprice_DateTo As DataColumn

        ''' <summary>
        ''' Creates an empty table named "istService" and runs InitClass immediately, so that setup
        ''' is done before the table is returned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istService")
            Me.InitClass()
        End Sub 'New

        ''' <summary>
        ''' Copies table-level settings from an existing table. This constructor calls no InitClass
        ''' and adds no columns, so every column field is still Nothing when it returns. The source
        ''' table must belong to a DataSet, because table.DataSet is dereferenced in each
        ''' comparison.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrides its DataSet's value; otherwise this table keeps inheriting them from its
            ' DataSet. For example, a source with CaseSensitive True in a DataSet with False gets
            ' True set here explicitly.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                MyBase.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by the text ToString returns, their culture names, rather than
            ' by object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                MyBase.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                MyBase.Namespace = table.Namespace
            End If
            MyBase.Prefix = table.Prefix
            ' MinimumCapacity only presizes row storage; it does not limit how many rows the table
            ' can hold.
            MyBase.MinimumCapacity = table.MinimumCapacity
            MyBase.DisplayExpression = table.DisplayExpression
        End Sub 'New


        ''' <summary>
        ''' Browsable(False) hides this property from designer property grids. Rows.Count includes
        ''' rows marked Deleted until their changes are accepted, so this can exceed the number of
        ''' live rows.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' These Friend accessors let row code in the same assembly reach the column objects. Each
        ''' returns Nothing if its field was never set, for example after the copying constructor
        ''' alone.
        ''' </summary>
        Friend ReadOnly Property progserv_UniIdColumn() As DataColumn
            Get
                Return Me.columnprogserv_UniId
            End Get
        End Property

        Friend ReadOnly Property progserv_NameColumn() As DataColumn
            Get
                Return Me.columnprogserv_Name
            End Get
        End Property

        Friend ReadOnly Property servprice_PriceGrossColumn() As DataColumn
            Get
                Return Me.columnservprice_PriceGross
            End Get
        End Property

        Friend ReadOnly Property servprice_MarginColumn() As DataColumn
            Get
                Return Me.columnservprice_Margin
            End Get
        End Property

        Friend ReadOnly Property servprice_BrokerageColumn() As DataColumn
            Get
                Return Me.columnservprice_Brokerage
            End Get
        End Property

        Friend ReadOnly Property servprice_PriceVATColumn() As DataColumn
            Get
                Return Me.columnservprice_PriceVAT
            End Get
        End Property

        Friend ReadOnly Property servprice_servrule_UniIdColumn() As DataColumn
            Get
                Return Me.columnservprice_servrule_UniId
            End Get
        End Property

        Friend ReadOnly Property servprice_PricePercentBitColumn() As DataColumn
            Get
                Return Me.columnservprice_PricePercentBit
            End Get
        End Property

        Friend ReadOnly Property servprice_PricePercentColumn() As DataColumn
            Get
                Return Me.columnservprice_PricePercent
            End Get
        End Property

        Friend ReadOnly Property servrule_servruletype_UniIdColumn() As DataColumn
            Get
                Return Me.columnservrule_servruletype_UniId
            End Get
        End Property

        Friend ReadOnly Property unittype_UniIdColumn() As DataColumn
            Get
                Return Me.columnunittype_UniId
            End Get
        End Property

        Friend ReadOnly Property unittype_UnitColumn() As DataColumn
            Get
                Return Me.columnunittype_Unit
            End Get
        End Property

        Friend ReadOnly Property unittype_PersonColumn() As DataColumn
            Get
                Return Me.columnunittype_Person
            End Get
        End Property

        Friend ReadOnly Property unittype_NightColumn() As DataColumn
            Get
                Return Me.columnunittype_Night
            End Get
        End Property

        Friend ReadOnly Property unittype_DayColumn() As DataColumn
            Get
                Return Me.columnunittype_Day
            End Get
        End Property

        Friend ReadOnly Property unittype_TripColumn() As DataColumn
            Get
                Return Me.columnunittype_Trip
            End Get
        End Property

        Friend ReadOnly Property unittype_NameColumn() As DataColumn
            Get
                Return Me.columnunittype_Name
            End Get
        End Property

        ''' <summary>
        ''' Like the other Friend column accessors, this returns whatever the field holds, so it is
        ''' Nothing before the columns are set up.
        ''' </summary>
        Friend ReadOnly Property servprice_DateFromColumn() As DataColumn
            Get
                Return Me.columnservprice_DateFrom
            End Get
        End Property

    End Class 'istServiceDataTable

End Class 'ReservationBookingDS
