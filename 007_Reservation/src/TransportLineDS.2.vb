' Defines part of a typed ADO.NET DataSet: two tables, each with typed rows and typed change
' events. InitClass builds each table's columns, defaults and a negative auto-incrementing primary
' key. NewRow goes through NewRowFromBuilder, so every row the tables create is the typed row
' class. The row properties read and write cells through the DataColumn fields cached on the
' table. Each row event the base DataTable raises is raised again as a typed event whose argument
' holds the row cast to its typed class and the action. Option Strict Off allows the implicit
' conversions used in the late-bound cell access.
Option Strict Off
Option Explicit On

Partial Public Class TransportLineDS
    Inherits DataSet
	
	Partial Public Class istTransportContDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
		
		''' <summary>
		''' Creates the twelve columns in the order shown, which is also the order of ItemArray,
		''' then sets the key and defaults; a later reordering here shifts every positional array
		''' built against this table.
		''' </summary>
		Private Sub InitClass()
			' MappingType.Element makes each column serialize as a child XML element when the
			' DataSet is written or read as XML.
			Me.columntranscont_UniId = New DataColumn("transcont_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_UniId)
			Me.columntranscont_SysActive = New DataColumn("transcont_SysActive", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_SysActive)
			Me.columntranscont_transline_UniId = New DataColumn("transcont_transline_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_transline_UniId)
			Me.columntranscont_bustype_UniId = New DataColumn("transcont_bustype_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_bustype_UniId)
			Me.columntranscont_DateTimeFrom = New DataColumn("transcont_DateTimeFrom", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_DateTimeFrom)
			Me.columntranscont_DateTimeTo = New DataColumn("transcont_DateTimeTo", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_DateTimeTo)
			Me.columntranscont_Amount = New DataColumn("transcont_Amount", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_Amount)
			Me.columntranscont_B2B = New DataColumn("transcont_B2B", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_B2B)
			Me.columntranscont_B2C = New DataColumn("transcont_B2C", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_B2C)
			Me.columntranscont_Active = New DataColumn("transcont_Active", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_Active)
			Me.columndeleted = New DataColumn("deleted", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeleted)
			Me.columntranscont_ttt_UniId = New DataColumn("transcont_ttt_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_ttt_UniId)
			' Passing True makes this unique constraint the table's PrimaryKey, which lets
			' Rows.Find look rows up by transcont_UniId.
			Me.Constraints.Add(New UniqueConstraint("TransportLineDSKey1", New DataColumn() {Me.columntranscont_UniId}, true))
            ' Seed -1 and step -1 number locally created rows -1, -2, -3 and so on, keeping them
            ' apart from the positive keys a loaded table would usually hold.
            Me.columntranscont_UniId.AutoIncrement = true
            Me.columntranscont_UniId.AutoIncrementSeed = -1
            Me.columntranscont_UniId.AutoIncrementStep = -1
            Me.columntranscont_UniId.AllowDBNull = false
            Me.columntranscont_UniId.ReadOnly = true
            Me.columntranscont_UniId.Unique = true
            ' These defaults are written into every row NewRow creates. DateTimeFrom and
            ' DateTimeTo get no default, so they stay DBNull on a new row until assigned.
            Me.columntranscont_SysActive.DefaultValue = CType(true,Boolean)
            Me.columntranscont_transline_UniId.DefaultValue = CType(0,Integer)
            Me.columntranscont_bustype_UniId.DefaultValue = CType(0,Integer)
            Me.columntranscont_Amount.DefaultValue = CType(0,Integer)
            Me.columntranscont_B2B.DefaultValue = CType(0,Integer)
            Me.columntranscont_B2C.DefaultValue = CType(0,Integer)
            Me.columntranscont_Active.DefaultValue = CType(true,Boolean)
            Me.columndeleted.DefaultValue = CType(false,Boolean)
            Me.columntranscont_ttt_UniId.DefaultValue = CType(0,Integer)
		End Sub
		
		''' <summary>
		''' Typed wrapper over NewRow; the row is detached and gets its defaults and next
		''' auto-increment key, but is not in the table until added.
		''' </summary>
		Public Function NewistTransportContRow() As istTransportContRow
			Return CType(Me.NewRow,istTransportContRow)
		End Function
		
		''' <summary>
		''' Called by the base DataTable whenever it builds a row, so every row in this table is an
		''' istTransportContRow and the casts in the event overrides hold.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New istTransportContRow(builder)
		End Function
		
		''' <summary>
		''' Tells the base DataTable which row class to use when it builds row arrays.
		''' </summary>
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(istTransportContRow)
		End Function
		
		''' <summary>
		''' The base handler runs first so the plain RowChanged event fires before the typed one;
		''' with no typed handlers attached, RaiseEvent does nothing.
		''' </summary>
		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
            RaiseEvent istTransportContRowChanged(Me, New istTransportContRowChangeEvent(CType(e.Row,istTransportContRow), e.Action))
		End Sub
		
		''' <summary>
		''' Fires before a change is applied; an exception thrown by a typed handler here propagates
		''' out of the change itself.
		''' </summary>
		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
            RaiseEvent istTransportContRowChanging(Me, New istTransportContRowChangeEvent(CType(e.Row,istTransportContRow), e.Action))
		End Sub
		
		''' <summary>
		''' Row data may no longer be readable once a row is deleted, so handlers of the typed
		''' Deleted event should use only the row reference and action.
		''' </summary>
		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
            RaiseEvent istTransportContRowDeleted(Me, New istTransportContRowChangeEvent(CType(e.Row,istTransportContRow), e.Action))
		End Sub
		
		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
            RaiseEvent istTransportContRowDeleting(Me, New istTransportContRowChangeEvent(CType(e.Row,istTransportContRow), e.Action))
		End Sub
		
		''' <summary>
		''' Rows.Remove removes the row from the collection outright instead of marking it Deleted,
		''' so there is no deleted row left for a data adapter to send as a delete.
		''' </summary>
		Public Sub RemoveistTransportContRow(ByVal row As istTransportContRow)
			Me.Rows.Remove(row)
		End Sub
		
	End Class
	
	''' <summary>
	''' DebuggerStepThrough makes the debugger step over these generated accessors rather than into
	''' them.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()>  _
	Public Class istTransportContRow
        Inherits DataRow
		
		''' <summary>
		''' The owning table, cast once in the constructor so every property can reach its typed
		''' column fields without repeating the cast.
		''' </summary>
		Private tableistTransportCont As istTransportContDataTable
		
		''' <summary>
		''' Friend, so rows are made only through the table's NewRowFromBuilder; the base
		''' constructor binds the row to its table before Me.Table is read.
		''' </summary>
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
            Me.tableistTransportCont = CType(Me.Table,istTransportContDataTable)
		End Sub
		
		Public Property transcont_UniId() As Integer
			Get
                ' No Try here: the column disallows DBNull and auto-increments, so a row of this
                ' table always has a key value to convert.
                Return CType(Me(Me.tableistTransportCont.transcont_UniIdColumn),Integer)
			End Get
			Set(ByVal Value As Integer)
                ' The column is marked ReadOnly in InitClass, so the DataTable can refuse writes
                ' made through this setter; keys normally come from auto-increment.
                Me(Me.tableistTransportCont.transcont_UniIdColumn) = Value
			End Set
		End Property
		
		Public Property transcont_SysActive() As Boolean
			Get
				' Converting DBNull.Value to Boolean raises InvalidCastException; it is rethrown
				' as StrongTypingException with the original as inner exception.
				Try 
                    Return CType(Me(Me.tableistTransportCont.transcont_SysActiveColumn),Boolean)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As Boolean)
                Me(Me.tableistTransportCont.transcont_SysActiveColumn) = Value
			End Set
		End Property
		
		Public Property transcont_transline_UniId() As Integer
			Get
				Try 
                    Return CType(Me(Me.tableistTransportCont.transcont_transline_UniIdColumn),Integer)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As Integer)
                Me(Me.tableistTransportCont.transcont_transline_UniIdColumn) = Value
			End Set
		End Property
		
		Public Property transcont_bustype_UniId() As Integer
			Get
				Try 
                    Return CType(Me(Me.tableistTransportCont.transcont_bustype_UniIdColumn),Integer)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As Integer)
                Me(Me.tableistTransportCont.transcont_bustype_UniIdColumn) = Value
			End Set
		End Property
		
		Public Property transcont_DateTimeFrom() As Date
			Get
				Try 
                    ' A fresh row has no value here because the column has no default, so this
                    ' getter throws StrongTypingException until the date is set; call
                    ' Istranscont_DateTimeFromNull first.
                    Return CType(Me(Me.tableistTransportCont.transcont_DateTimeFromColumn),Date)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As Date)
                Me(Me.tableistTransportCont.transcont_DateTimeFromColumn) = Value
			End Set
		End Property
		
		Public Property transcont_DateTimeTo() As Date
			Get
				Try 
                    Return CType(Me(Me.tableistTransportCont.transcont_DateTimeToColumn),Date)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As Date)
                Me(Me.tableistTransportCont.transcont_DateTimeToColumn) = Value
			End Set
		End Property
		
		Public Property transcont_Amount() As Integer
			Get
				Try 
                    Return CType(Me(Me.tableistTransportCont.transcont_AmountColumn),Integer)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As Integer)
                Me(Me.tableistTransportCont.transcont_AmountColumn) = Value
			End Set
		End Property
		
		Public Property transcont_B2B() As Integer
			Get
				Try 
                    Return CType(Me(Me.tableistTransportCont.transcont_B2BColumn),Integer)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As Integer)
                Me(Me.tableistTransportCont.transcont_B2BColumn) = Value
			End Set
		End Property
		
		Public Property transcont_B2C() As Integer
			Get
				Try 
                    Return CType(Me(Me.tableistTransportCont.transcont_B2CColumn),Integer)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As Integer)
                Me(Me.tableistTransportCont.transcont_B2CColumn) = Value
			End Set
		End Property
		
		Public Property transcont_Active() As Boolean
			Get
				Try 
                    Return CType(Me(Me.tableistTransportCont.transcont_ActiveColumn),Boolean)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As Boolean)
                Me(Me.tableistTransportCont.transcont_ActiveColumn) = Value
			End Set
		End Property
		
		''' <summary>
		''' This is an ordinary boolean column defaulting to False; setting it changes the row's
		''' value and RowState like any edit, unlike RemoveistTransportContRow.
		''' </summary>
		Public Property deleted() As Boolean
			Get
				Try 
                    Return CType(Me(Me.tableistTransportCont.deletedColumn),Boolean)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As Boolean)
                Me(Me.tableistTransportCont.deletedColumn) = Value
			End Set
		End Property
		
		Public Property transcont_ttt_UniId() As Integer
			Get
				Try 
                    Return CType(Me(Me.tableistTransportCont.transcont_ttt_UniIdColumn),Integer)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As Integer)
                Me(Me.tableistTransportCont.transcont_ttt_UniIdColumn) = Value
			End Set
		End Property
		
		''' <summary>
		''' Lets callers test for DBNull before reading the typed property, which would otherwise
		''' throw.
		''' </summary>
		Public Function Istranscont_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.transcont_SysActiveColumn)
		End Function
		
		''' <summary>
		''' Writes DBNull into the cell; the column allows nulls, and afterwards the typed getter
		''' throws StrongTypingException until a real value is stored.
		''' </summary>
		Public Sub Settranscont_SysActiveNull()
            Me(Me.tableistTransportCont.transcont_SysActiveColumn) = System.Convert.DBNull
		End Sub
		
		
		Public Function Istranscont_transline_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.transcont_transline_UniIdColumn)
		End Function
		
		Public Sub Settranscont_transline_UniIdNull()
            Me(Me.tableistTransportCont.transcont_transline_UniIdColumn) = System.Convert.DBNull
		End Sub
		
		
		Public Function Istranscont_bustype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.transcont_bustype_UniIdColumn)
		End Function
		
		Public Sub Settranscont_bustype_UniIdNull()
            Me(Me.tableistTransportCont.transcont_bustype_UniIdColumn) = System.Convert.DBNull
		End Sub
		
		
		''' <summary>
		''' For example, right after NewistTransportContRow this returns True, and it turns False
		''' once transcont_DateTimeFrom is assigned.
		''' </summary>
		Public Function Istranscont_DateTimeFromNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.transcont_DateTimeFromColumn)
		End Function
		
		Public Sub Settranscont_DateTimeFromNull()
            Me(Me.tableistTransportCont.transcont_DateTimeFromColumn) = System.Convert.DBNull
		End Sub
		
		
		Public Function Istranscont_DateTimeToNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.transcont_DateTimeToColumn)
		End Function
		
		Public Sub Settranscont_DateTimeToNull()
            Me(Me.tableistTransportCont.transcont_DateTimeToColumn) = System.Convert.DBNull
		End Sub
		
		
		Public Function Istranscont_AmountNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.transcont_AmountColumn)
		End Function
		
		Public Sub Settranscont_AmountNull()
            Me(Me.tableistTransportCont.transcont_AmountColumn) = System.Convert.DBNull
		End Sub
		
		
		Public Function Istranscont_B2BNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.transcont_B2BColumn)
		End Function
		
		Public Sub Settranscont_B2BNull()
            Me(Me.tableistTransportCont.transcont_B2BColumn) = System.Convert.DBNull
		End Sub
		
		
		Public Function Istranscont_B2CNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.transcont_B2CColumn)
		End Function
		
		Public Sub Settranscont_B2CNull()
            Me(Me.tableistTransportCont.transcont_B2CColumn) = System.Convert.DBNull
		End Sub
		
		Public Function Istranscont_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.transcont_ActiveColumn)
		End Function
		
		Public Sub Settranscont_ActiveNull()
            Me(Me.tableistTransportCont.transcont_ActiveColumn) = System.Convert.DBNull
		End Sub
		
		''' <summary>
		''' False on new rows because the column defaults to False; True only after SetdeletedNull
		''' or loading a null value.
		''' </summary>
		Public Function IsdeletedNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.deletedColumn)
		End Function
		
		Public Sub SetdeletedNull()
            Me(Me.tableistTransportCont.deletedColumn) = System.Convert.DBNull
		End Sub
		
		Public Function Istranscont_ttt_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTransportCont.transcont_ttt_UniIdColumn)
		End Function
		
		Public Sub Settranscont_ttt_UniIdNull()
            Me(Me.tableistTransportCont.transcont_ttt_UniIdColumn) = System.Convert.DBNull
		End Sub
		
    End Class
	
	'''<summary>
	'''Row event argument class
	'''</summary>
	<System.Diagnostics.DebuggerStepThrough()>  _
	Public Class istTransportContRowChangeEvent
        Inherits EventArgs
		
		''' <summary>
		''' Row and action are captured once at construction and exposed read-only, so handlers
		''' cannot change what the event reports.
		''' </summary>
		Private eventRow As istTransportContRow
		
		Private eventAction As DataRowAction
		
		''' <summary>
		''' Built once per raised event by the table's OnRow overrides, wrapping the typed row and
		''' the base action such as Add, Change or Delete.
		''' </summary>
		Public Sub New(ByVal row As istTransportContRow, ByVal action As DataRowAction)
			MyBase.New
            Me.eventRow = row
			Me.eventAction = action
		End Sub
		
		Public ReadOnly Property Row() As istTransportContRow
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
	''' Second typed table, following the same pattern as the first: seven columns, a negative
	''' auto-increment primary key, typed rows and typed row events.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()>  _
	Public Class istTransportHeadCountDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
		
		''' <summary>
		''' Column fields are set by InitClass for a new table or by InitVars after a clone; the row
		''' class reads cells through them.
		''' </summary>
		Private columntransheadcount_UniId As DataColumn
		
		Private columntransheadcount_SysActive As DataColumn
		
		Private columntransheadcount_transstage_UniId As DataColumn
		
		Private columntransheadcount_transcont_UniId As DataColumn
		
		Private columntransheadcount_Booked As DataColumn
		
		Private columntransheadcount_Exist As DataColumn
		
		Private columntranscont_transline_UniId As DataColumn
		
		''' <summary>
		''' The parameterless constructor names the table and builds its schema via InitClass;
		''' CreateInstance uses it for clones.
		''' </summary>
		Friend Sub New()
			MyBase.New("istTransportHeadCount")
			Me.InitClass
		End Sub
		
		''' <summary>
		''' Builds a table named after an existing one and copies its settings, but creates no
		''' columns, so the column fields stay Nothing until InitVars runs. The given table must
		''' belong to a DataSet, since its DataSet is read.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
			' Case sensitivity, locale and namespace are copied only where the source table
			' differs from its DataSet, so otherwise this table keeps inheriting the values.
			If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                MyBase.CaseSensitive = table.CaseSensitive
			End If
			If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                MyBase.Locale = table.Locale
			End If
			If (table.Namespace <> table.DataSet.Namespace) Then
                MyBase.Namespace = table.Namespace
			End If
            ' Prefix, minimum capacity and display expression are copied as they are, with no
            ' comparison.
            MyBase.Prefix = table.Prefix
            MyBase.MinimumCapacity = table.MinimumCapacity
            MyBase.DisplayExpression = table.DisplayExpression
		End Sub
		
		''' <summary>
		''' Browsable(False) hides the row count from designer property grids; it is simply
		''' Rows.Count.
		''' </summary>
		<System.ComponentModel.Browsable(false)>  _
		Public ReadOnly Property Count() As Integer
			Get
                Return Me.Rows.Count
			End Get
		End Property
		
		''' <summary>
		''' Friend accessors through which the row class reaches its cells by DataColumn rather than
		''' by name.
		''' </summary>
		Friend ReadOnly Property transheadcount_UniIdColumn() As DataColumn
			Get
                Return Me.columntransheadcount_UniId
			End Get
		End Property
		
		Friend ReadOnly Property transheadcount_SysActiveColumn() As DataColumn
			Get
                Return Me.columntransheadcount_SysActive
			End Get
		End Property
		
		Friend ReadOnly Property transheadcount_transstage_UniIdColumn() As DataColumn
			Get
                Return Me.columntransheadcount_transstage_UniId
			End Get
		End Property
		
		Friend ReadOnly Property transheadcount_transcont_UniIdColumn() As DataColumn
			Get
                Return Me.columntransheadcount_transcont_UniId
			End Get
		End Property
		
		Friend ReadOnly Property transheadcount_BookedColumn() As DataColumn
			Get
                Return Me.columntransheadcount_Booked
			End Get
		End Property
		
		Friend ReadOnly Property transheadcount_ExistColumn() As DataColumn
			Get
                Return Me.columntransheadcount_Exist
			End Get
		End Property
		
		Friend ReadOnly Property transcont_transline_UniIdColumn() As DataColumn
			Get
                Return Me.columntranscont_transline_UniId
			End Get
		End Property
		
		''' <summary>
		''' Default property, so table(i) returns the typed row at position i; an index outside the
		''' rows makes the Rows collection throw.
		''' </summary>
		Public Default ReadOnly Property Item(ByVal index As Integer) As istTransportHeadCountRow
			Get
                Return CType(Me.Rows(index),istTransportHeadCountRow)
			End Get
		End Property
		
		''' <summary>
		''' Typed counterparts of the base row events, each raised by the matching OnRow override
		''' after the base handler runs.
		''' </summary>
		Public Event istTransportHeadCountRowChanging As istTransportHeadCountRowChangeEventHandler
		
		Public Event istTransportHeadCountRowDeleting As istTransportHeadCountRowChangeEventHandler
		
		Public Event istTransportHeadCountRowChanged As istTransportHeadCountRowChangeEventHandler
		
		Public Event istTransportHeadCountRowDeleted As istTransportHeadCountRowChangeEventHandler
		
		''' <summary>
		''' The row must be detached and created by this table, for example by
		''' NewistTransportHeadCountRow; Rows.Add rejects a row that belongs to another table.
		''' </summary>
		Public Overloads Sub AddistTransportHeadCountRow(ByVal row As istTransportHeadCountRow)
			Me.Rows.Add(row)
		End Sub
		
		''' <summary>
		''' Parameters follow InitClass column order after the key, since they are placed by
		''' position into ItemArray.
		''' </summary>
		Public Overloads Function AddistTransportHeadCountRow(ByVal transheadcount_SysActive As Boolean, ByVal transheadcount_transstage_UniId As Integer, ByVal transheadcount_transcont_UniId As Integer, ByVal transheadcount_Booked As Integer, ByVal transheadcount_Exist As Boolean, ByVal transcont_transline_UniId As Integer) As istTransportHeadCountRow
			Dim rowistTransportHeadCountRow As istTransportHeadCountRow = CType(Me.NewRow,istTransportHeadCountRow)
            ' Nothing in the first slot leaves the key cell untouched, so auto-increment supplies
            ' it: on an empty table the first call gets -1, the next -2.
            Dim columnValuesArray() As Object = New Object() {Nothing, transheadcount_SysActive, transheadcount_transstage_UniId, transheadcount_transcont_UniId, transheadcount_Booked, transheadcount_Exist, transcont_transline_UniId}
			rowistTransportHeadCountRow.ItemArray = columnValuesArray
			Me.Rows.Add(rowistTransportHeadCountRow)
			Return rowistTransportHeadCountRow
		End Function
		
		''' <summary>
		''' Uses the primary key set in InitClass; returns Nothing when no row has that key, for
		''' example FindBytransheadcount_UniId(-1) finds the first row added locally.
		''' </summary>
		Public Function FindBytransheadcount_UniId(ByVal transheadcount_UniId As Integer) As istTransportHeadCountRow
            Return CType(Me.Rows.Find(New Object() {transheadcount_UniId}),istTransportHeadCountRow)
		End Function
		
		''' <summary>
		''' Lets For Each run over the table directly; items come as Object and can be cast to
		''' istTransportHeadCountRow.
		''' </summary>
		Public Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
		End Function
		
		''' <summary>
		''' The base Clone copies the schema into a new instance from CreateInstance; InitVars then
		''' rebinds the column fields to the clone's own columns.
		''' </summary>
		Public Overrides Function Clone() As DataTable
			Dim cln As istTransportHeadCountDataTable = CType(MyBase.Clone,istTransportHeadCountDataTable)
			cln.InitVars
			Return cln
		End Function
		
		''' <summary>
		''' Called by the base DataTable when it needs a fresh instance, so clones and copies stay
		''' typed.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New istTransportHeadCountDataTable()
		End Function
		
		''' <summary>
		''' Rebinds each field by column name; a name missing from Columns leaves that field
		''' Nothing, and row properties using it would then fail.
		''' </summary>
		Friend Sub InitVars()
			Me.columntransheadcount_UniId = MyBase.Columns("transheadcount_UniId")
			Me.columntransheadcount_SysActive = MyBase.Columns("transheadcount_SysActive")
			Me.columntransheadcount_transstage_UniId = MyBase.Columns("transheadcount_transstage_UniId")
			Me.columntransheadcount_transcont_UniId = MyBase.Columns("transheadcount_transcont_UniId")
			Me.columntransheadcount_Booked = MyBase.Columns("transheadcount_Booked")
			Me.columntransheadcount_Exist = MyBase.Columns("transheadcount_Exist")
			Me.columntranscont_transline_UniId = MyBase.Columns("transcont_transline_UniId")
		End Sub
		
		''' <summary>
		''' Column order here fixes ItemArray positions, which AddistTransportHeadCountRow relies
		''' on.
		''' </summary>
		Private Sub InitClass()
			Me.columntransheadcount_UniId = New DataColumn("transheadcount_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransheadcount_UniId)
			Me.columntransheadcount_SysActive = New DataColumn("transheadcount_SysActive", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransheadcount_SysActive)
			Me.columntransheadcount_transstage_UniId = New DataColumn("transheadcount_transstage_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransheadcount_transstage_UniId)
			Me.columntransheadcount_transcont_UniId = New DataColumn("transheadcount_transcont_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransheadcount_transcont_UniId)
			Me.columntransheadcount_Booked = New DataColumn("transheadcount_Booked", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransheadcount_Booked)
			Me.columntransheadcount_Exist = New DataColumn("transheadcount_Exist", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransheadcount_Exist)
			' This column has the same name as one in istTransportContDataTable but is a separate
			' column of this table with its own default.
			Me.columntranscont_transline_UniId = New DataColumn("transcont_transline_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_transline_UniId)
			' Makes transheadcount_UniId the primary key, which FindBytransheadcount_UniId and
			' Rows.Find need.
			Me.Constraints.Add(New UniqueConstraint("TransportLineDSKey2", New DataColumn() {Me.columntransheadcount_UniId}, true))
            ' As in the first table, local keys count down from -1 and cannot be set to null or
            ' changed.
            Me.columntransheadcount_UniId.AutoIncrement = true
            Me.columntransheadcount_UniId.AutoIncrementSeed = -1
            Me.columntransheadcount_UniId.AutoIncrementStep = -1
            Me.columntransheadcount_UniId.AllowDBNull = false
            Me.columntransheadcount_UniId.ReadOnly = true
            Me.columntransheadcount_UniId.Unique = true
            ' transheadcount_Exist gets no default, so a new row holds DBNull there until set;
            ' Booked and the id columns start at 0.
            Me.columntransheadcount_SysActive.DefaultValue = CType(true,Boolean)
            Me.columntransheadcount_transstage_UniId.DefaultValue = CType(0,Integer)
            Me.columntransheadcount_transcont_UniId.DefaultValue = CType(0,Integer)
            Me.columntransheadcount_Booked.DefaultValue = CType(0,Integer)
            Me.columntranscont_transline_UniId.DefaultValue = CType(0,Integer)
		End Sub
		
		''' <summary>
		''' Returns a detached typed row with defaults and the next negative key already filled in;
		''' add it with AddistTransportHeadCountRow.
		''' </summary>
		Public Function NewistTransportHeadCountRow() As istTransportHeadCountRow
			Return CType(Me.NewRow,istTransportHeadCountRow)
		End Function
		
		''' <summary>
		''' Ensures every row this table builds is istTransportHeadCountRow, so the casts in the
		''' event overrides and Item hold.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New istTransportHeadCountRow(builder)
		End Function
		
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(istTransportHeadCountRow)
		End Function
		
		''' <summary>
		''' Same order as the first table: the base RowChanged event fires first, then the typed
		''' one.
		''' </summary>
		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
            RaiseEvent istTransportHeadCountRowChanged(Me, New istTransportHeadCountRowChangeEvent(CType(e.Row,istTransportHeadCountRow), e.Action))
		End Sub
		
		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
            RaiseEvent istTransportHeadCountRowChanging(Me, New istTransportHeadCountRowChangeEvent(CType(e.Row,istTransportHeadCountRow), e.Action))
		End Sub
		
		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
            RaiseEvent istTransportHeadCountRowDeleted(Me, New istTransportHeadCountRowChangeEvent(CType(e.Row,istTransportHeadCountRow), e.Action))
		End Sub
		
		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
            RaiseEvent istTransportHeadCountRowDeleting(Me, New istTransportHeadCountRowChangeEvent(CType(e.Row,istTransportHeadCountRow), e.Action))
		End Sub
		
		''' <summary>
		''' Removes the row outright instead of marking it Deleted, so no delete remains pending for
		''' a data adapter.
		''' </summary>
		Public Sub RemoveistTransportHeadCountRow(ByVal row As istTransportHeadCountRow)
			Me.Rows.Remove(row)
		End Sub
		
    End Class
	
	'''<summary>
	'''Row class
	'''</summary>
	<System.Diagnostics.DebuggerStepThrough()>  _
	Partial Public Class istTransportHeadCountRow
        Inherits DataRow
		
		''' <summary>
		''' Owning table cached at construction so properties can use its Friend column accessors.
		''' </summary>
		Private tableistTransportHeadCount As istTransportHeadCountDataTable
		
		''' <summary>
		''' Friend, so rows come only from the table's NewRowFromBuilder; the base constructor
		''' attaches the row to its table first.
		''' </summary>
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
            Me.tableistTransportHeadCount = CType(Me.Table,istTransportHeadCountDataTable)
		End Sub
		
		''' <summary>
		''' The key column disallows DBNull and auto-increments, so the getter needs no null check;
		''' the column is ReadOnly, so the table can refuse writes through the setter.
		''' </summary>
		Public Property transheadcount_UniId() As Integer
			Get
                Return CType(Me(Me.tableistTransportHeadCount.transheadcount_UniIdColumn),Integer)
			End Get
			Set(ByVal Value As Integer)
                Me(Me.tableistTransportHeadCount.transheadcount_UniIdColumn) = Value
			End Set
		End Property
		
    End Class
	
End Class
