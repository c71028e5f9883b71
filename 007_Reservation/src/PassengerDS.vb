' Defines a typed passenger table and its typed row inside a DataSet. The table builds its
' columns, primary key and defaults once, every row it creates is an istPassengerRow, and each row
' property reads or writes one column through that column's DataColumn object. A caller gets a
' fresh row from NewistPassengerRow and fills it through the properties. The table re-raises the
' base row change and delete notifications as typed events that carry that row. Getters on
' nullable columns turn DBNull into a StrongTypingException, so callers check the Is...Null
' functions first and clear a value with the matching Set...Null sub.
Option Strict Off
Option Explicit On

Partial Public Class PassengerDS
	Inherits Global.System.Data.DataSet

	Partial Public Class istPassengerDataTable
		Inherits Global.System.Data.DataTable
		Implements Global.System.Collections.IEnumerable

		''' <summary>
		''' Builds the schema in a fixed sequence: each column is created and added in turn, so the
		''' add order here is the column ordinal order that positional access and item arrays
		''' follow. The key constraint and the per-column settings come only after all columns
		''' exist. Every typed row property indexes the row by one of the column fields assigned
		''' here, so a column added without its field would leave its property unusable.
		''' </summary>
		Private Sub InitClass()
			' Every column maps as an XML element, has no expression and accepts DBNull unless
			' changed below; only pass_UniId is made non-nullable further down.
			Me.columnpass_UniId = New Global.System.Data.DataColumn("pass_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_UniId)
			' pass_TechId, pass_Office_TechId and pass_User_TechId receive no DefaultValue below,
			' so unlike pass_Client_TechId they start as DBNull on a new row.
			Me.columnpass_TechId = New Global.System.Data.DataColumn("pass_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_TechId)
			Me.columnpass_SysActive = New Global.System.Data.DataColumn("pass_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_SysActive)
			Me.columnpass_Office_TechId = New Global.System.Data.DataColumn("pass_Office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_Office_TechId)
			Me.columnpass_User_TechId = New Global.System.Data.DataColumn("pass_User_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_User_TechId)
			Me.columnpass_Code = New Global.System.Data.DataColumn("pass_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_Code)
			Me.columnpass_FirstName = New Global.System.Data.DataColumn("pass_FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_FirstName)
			Me.columnpass_LastName = New Global.System.Data.DataColumn("pass_LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_LastName)
			Me.columnpass_MotherName = New Global.System.Data.DataColumn("pass_MotherName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_MotherName)
			Me.columnpass_Name = New Global.System.Data.DataColumn("pass_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_Name)
			Me.columnpass_CompressedName = New Global.System.Data.DataColumn("pass_CompressedName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_CompressedName)
			Me.columnpass_CertNumber = New Global.System.Data.DataColumn("pass_CertNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_CertNumber)
			' The Date columns here and below get no DefaultValue, so a new row holds DBNull in
			' them and their getters throw until a date is assigned.
			Me.columnpass_CertFillOutDate = New Global.System.Data.DataColumn("pass_CertFillOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_CertFillOutDate)
			Me.columnpass_CertExpDate = New Global.System.Data.DataColumn("pass_CertExpDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_CertExpDate)
			Me.columnpass_Comment = New Global.System.Data.DataColumn("pass_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_Comment)
			Me.columnpass_DateOfBirth = New Global.System.Data.DataColumn("pass_DateOfBirth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_DateOfBirth)
			Me.columnpass_Etiquette = New Global.System.Data.DataColumn("pass_Etiquette", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_Etiquette)
			Me.columnpass_Date = New Global.System.Data.DataColumn("pass_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_Date)
			Me.columnpass_Sex = New Global.System.Data.DataColumn("pass_Sex", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_Sex)
			Me.columnpass_Mister_UniId = New Global.System.Data.DataColumn("pass_Mister_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_Mister_UniId)
			Me.columnpass_MembershipCard = New Global.System.Data.DataColumn("pass_MembershipCard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_MembershipCard)
			Me.columnpass_Media_UniId = New Global.System.Data.DataColumn("pass_Media_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_Media_UniId)
			Me.columnpass_Child = New Global.System.Data.DataColumn("pass_Child", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_Child)
			Me.columnpass_Banned = New Global.System.Data.DataColumn("pass_Banned", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_Banned)
			Me.columnpass_FirstTripDate = New Global.System.Data.DataColumn("pass_FirstTripDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_FirstTripDate)
			Me.columnpass_LastTripDate = New Global.System.Data.DataColumn("pass_LastTripDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_LastTripDate)
			Me.columnpass_TripCount = New Global.System.Data.DataColumn("pass_TripCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_TripCount)
			Me.columnpass_Client_TechId = New Global.System.Data.DataColumn("pass_Client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_Client_TechId)
			' Decimal keeps the price exact in base ten, so adding prices does not pick up binary
			' rounding error.
			Me.columnpass_Price = New Global.System.Data.DataColumn("pass_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_Price)
			Me.columnclient_Name = New Global.System.Data.DataColumn("client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnclient_Name)
			Me.columnpass_prefix_UniId = New Global.System.Data.DataColumn("pass_prefix_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnpass_prefix_UniId)
			' Passing True makes this constraint the table's primary key, so Rows.Find can look
			' rows up by pass_UniId, and adding a second row with an existing pass_UniId throws
			' ConstraintException.
			Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpass_UniId}, True))
			' Seed -1 and step -1 hand out -1, -2, -3 and so on to successive new rows, so keys
			' created in memory stay negative and cannot collide with any zero or positive key
			' loaded into the table.
			Me.columnpass_UniId.AutoIncrement = True
			Me.columnpass_UniId.AutoIncrementSeed = -1
			Me.columnpass_UniId.AutoIncrementStep = -1
			' With ReadOnly set, the pass_UniId setter is accepted only while a row is detached;
			' once the row is in the table, assigning it throws ReadOnlyException. Unique repeats
			' what the primary key constraint already enforces.
			Me.columnpass_UniId.AllowDBNull = False
			Me.columnpass_UniId.ReadOnly = True
			Me.columnpass_UniId.Unique = True
			' Defaults are applied when the record is created, so a fresh row reads pass_SysActive
			' as True, each listed string as an empty string, the flags as False and the counts,
			' ids and price as 0, and their getters succeed on a new row.
			Me.columnpass_SysActive.DefaultValue = CType(True, Boolean)
			Me.columnpass_Code.DefaultValue = CType("", String)
			Me.columnpass_FirstName.DefaultValue = CType("", String)
			Me.columnpass_LastName.DefaultValue = CType("", String)
			Me.columnpass_MotherName.DefaultValue = CType("", String)
			Me.columnpass_Name.DefaultValue = CType("", String)
			Me.columnpass_CompressedName.DefaultValue = CType("", String)
			Me.columnpass_CertNumber.DefaultValue = CType("", String)
			Me.columnpass_Comment.DefaultValue = CType("", String)
			Me.columnpass_Etiquette.DefaultValue = CType(False, Boolean)
			' A new row reads 2 here; because the column is Byte, any value stored must fit the
			' range 0 to 255.
			Me.columnpass_Sex.DefaultValue = CType(2, Byte)
			Me.columnpass_Mister_UniId.DefaultValue = CType(0, Integer)
			Me.columnpass_MembershipCard.DefaultValue = CType("", String)
			Me.columnpass_Media_UniId.DefaultValue = CType(0, Integer)
			Me.columnpass_Child.DefaultValue = CType(False, Boolean)
			Me.columnpass_Banned.DefaultValue = CType(False, Boolean)
			Me.columnpass_TripCount.DefaultValue = CType(0, Integer)
			Me.columnpass_Client_TechId.DefaultValue = CType(0, Integer)
			Me.columnpass_Price.DefaultValue = CType(0, Decimal)
			' client_Name takes the same empty-string default as the pass_ string columns and is
			' exposed under its own name by the typed row.
			Me.columnclient_Name.DefaultValue = CType("", String)
			Me.columnpass_prefix_UniId.DefaultValue = CType(0, Integer)
		End Sub

		''' <summary>
		''' NewRow calls back into NewRowFromBuilder, so the cast always succeeds. The row comes
		''' back detached, with its defaults and the next negative pass_UniId already filled in, and
		''' it joins the table only when it is added to Rows.
		''' </summary>
		Public Function NewistPassengerRow() As istPassengerRow
			Return CType(Me.NewRow, istPassengerRow)
		End Function

		''' <summary>
		''' The base table calls this whenever it materializes a row, whether through NewRow, while
		''' loading data or when copying, which is what keeps every cast to istPassengerRow in this
		''' class valid.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
			Return New istPassengerRow(builder)
		End Function

		''' <summary>
		''' Reports the row class to the base table, which uses it to build typed row arrays such as
		''' the result of Select.
		''' </summary>
		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(istPassengerRow)
		End Function

		''' <summary>
		''' The base handler runs first, so the untyped RowChanged event fires before
		''' istPassengerRowChanged; both carry the same row and the same DataRowAction, such as Add
		''' or Change.
		''' </summary>
		Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			RaiseEvent istPassengerRowChanged(Me, New istPassengerRowChangeEvent(CType(e.Row, istPassengerRow), e.Action))
		End Sub

		''' <summary>
		''' The typed changing event is raised only after the base one, so an exception from a
		''' RowChanging handler stops the typed event and aborts the change.
		''' </summary>
		Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			RaiseEvent istPassengerRowChanging(Me, New istPassengerRowChangeEvent(CType(e.Row, istPassengerRow), e.Action))
		End Sub

		''' <summary>
		''' Once a row has been marked deleted, reading its current values through the typed
		''' properties throws DeletedRowInaccessibleException, so handlers here should use e.Row for
		''' identity or original values only.
		''' </summary>
		Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			RaiseEvent istPassengerRowDeleted(Me, New istPassengerRowChangeEvent(CType(e.Row, istPassengerRow), e.Action))
		End Sub

		''' <summary>
		''' The row still holds its current values at this point, so handlers that need the
		''' passenger's data should read it here rather than in the deleted event.
		''' </summary>
		Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			RaiseEvent istPassengerRowDeleting(Me, New istPassengerRowChangeEvent(CType(e.Row, istPassengerRow), e.Action))
		End Sub

		''' <summary>
		''' Rows.Remove deletes the row and accepts that change at once, so the row leaves the table
		''' detached and no pending deletion remains for a later database update; a row marked with
		''' Delete instead stays in the table as Deleted until changes are accepted.
		''' </summary>
		Public Sub RemoveistPassengerRow(ByVal row As istPassengerRow)
			Me.Rows.Remove(row)
		End Sub

	End Class

	<Global.System.Diagnostics.DebuggerStepThrough()> _
	Partial Public Class istPassengerRow
		Inherits Global.System.Data.DataRow

		''' <summary>
		''' Typed reference to the owning table, cached once so each property reaches its column
		''' without casting Me.Table again.
		''' </summary>
		Private tableistPassenger As istPassengerDataTable

		''' <summary>
		''' Friend keeps construction inside the assembly; callers get rows through the table, which
		''' passes the builder that binds the row to it.
		''' </summary>
		Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
			MyBase.New(rb)
			' Me.Table is set by the base constructor from the builder, so this cast has to come
			' after MyBase.New.
			Me.tableistPassenger = CType(Me.Table, istPassengerDataTable)
		End Sub

		''' <summary>
		''' No DBNull guard here: the column refuses DBNull and always gets an auto-increment value,
		''' so the cast never meets a null. The setter is subject to the column's ReadOnly flag.
		''' </summary>
		Public Property pass_UniId() As Integer
			Get
				Return CType(Me(Me.tableistPassenger.pass_UniIdColumn), Integer)
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableistPassenger.pass_UniIdColumn) = value
			End Set
		End Property

		''' <summary>
		''' Reading DBNull through CType raises InvalidCastException, which is rethrown as
		''' StrongTypingException with the original as the inner exception; the other guarded
		''' getters follow the same pattern. Call Ispass_TechIdNull first, because a new row holds
		''' DBNull here until a value is set.
		''' </summary>
		Public Property pass_TechId() As Integer
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_TechIdColumn), Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Integer)
				' Each setter assigns through the row indexer, which for a row in the table raises
				' the changing and changed notifications and so the typed events, except inside
				' BeginEdit, where they wait for EndEdit.
				Me(Me.tableistPassenger.pass_TechIdColumn) = value
			End Set
		End Property

		''' <summary>
		''' pass_SysActive defaults to True, but it can still be DBNull after Setpass_SysActiveNull
		''' or when loaded data has no value, so the getter keeps the guard.
		''' </summary>
		Public Property pass_SysActive() As Boolean
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_SysActiveColumn), Boolean)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Boolean)
				Me(Me.tableistPassenger.pass_SysActiveColumn) = value
			End Set
		End Property

		Public Property pass_Office_TechId() As Integer
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_Office_TechIdColumn), Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableistPassenger.pass_Office_TechIdColumn) = value
			End Set
		End Property

		Public Property pass_User_TechId() As Integer
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_User_TechIdColumn), Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableistPassenger.pass_User_TechIdColumn) = value
			End Set
		End Property

		''' <summary>
		''' String columns default to an empty string, so this getter throws only after the value
		''' was cleared with Setpass_CodeNull or was loaded as null; Ispass_CodeNull tells an empty
		''' string apart from DBNull.
		''' </summary>
		Public Property pass_Code() As String
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_CodeColumn), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableistPassenger.pass_CodeColumn) = value
			End Set
		End Property

		Public Property pass_FirstName() As String
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_FirstNameColumn), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableistPassenger.pass_FirstNameColumn) = value
			End Set
		End Property

		Public Property pass_LastName() As String
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_LastNameColumn), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableistPassenger.pass_LastNameColumn) = value
			End Set
		End Property

		Public Property pass_MotherName() As String
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_MotherNameColumn), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableistPassenger.pass_MotherNameColumn) = value
			End Set
		End Property

		''' <summary>
		''' pass_Name is a separate stored column; nothing in this class derives it from
		''' pass_FirstName or pass_LastName, so each has to be set on its own.
		''' </summary>
		Public Property pass_Name() As String
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_NameColumn), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableistPassenger.pass_NameColumn) = value
			End Set
		End Property

		Public Property pass_CompressedName() As String
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_CompressedNameColumn), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableistPassenger.pass_CompressedNameColumn) = value
			End Set
		End Property

		Public Property pass_CertNumber() As String
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_CertNumberColumn), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableistPassenger.pass_CertNumberColumn) = value
			End Set
		End Property

		''' <summary>
		''' pass_CertFillOutDate has no default, so on any row where the date was never assigned
		''' this getter throws; test the column with IsNull before reading it.
		''' </summary>
		Public Property pass_CertFillOutDate() As Date
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_CertFillOutDateColumn), Date)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Date)
				Me(Me.tableistPassenger.pass_CertFillOutDateColumn) = value
			End Set
		End Property

		Public Property pass_CertExpDate() As Date
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_CertExpDateColumn), Date)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Date)
				Me(Me.tableistPassenger.pass_CertExpDateColumn) = value
			End Set
		End Property

		Public Property pass_Comment() As String
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_CommentColumn), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableistPassenger.pass_CommentColumn) = value
			End Set
		End Property

		''' <summary>
		''' The Date is stored exactly as assigned, including any time part; nothing here strips the
		''' time.
		''' </summary>
		Public Property pass_DateOfBirth() As Date
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_DateOfBirthColumn), Date)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Date)
				Me(Me.tableistPassenger.pass_DateOfBirthColumn) = value
			End Set
		End Property

		Public Property pass_Etiquette() As Boolean
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_EtiquetteColumn), Boolean)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Boolean)
				Me(Me.tableistPassenger.pass_EtiquetteColumn) = value
			End Set
		End Property

		Public Property pass_Date() As Date
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_DateColumn), Date)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Date)
				Me(Me.tableistPassenger.pass_DateColumn) = value
			End Set
		End Property

		''' <summary>
		''' Returns the stored Byte as it is, which is 2 on a new row because of the column default.
		''' </summary>
		Public Property pass_Sex() As Byte
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_SexColumn), Byte)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Byte)
				Me(Me.tableistPassenger.pass_SexColumn) = value
			End Set
		End Property

		''' <summary>
		''' Defaults to 0, so on a new row an unset value reads as 0 rather than throwing.
		''' </summary>
		Public Property pass_Mister_UniId() As Integer
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_Mister_UniIdColumn), Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableistPassenger.pass_Mister_UniIdColumn) = value
			End Set
		End Property

		Public Property pass_MembershipCard() As String
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_MembershipCardColumn), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableistPassenger.pass_MembershipCardColumn) = value
			End Set
		End Property

		Public Property pass_Media_UniId() As Integer
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_Media_UniIdColumn), Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableistPassenger.pass_Media_UniIdColumn) = value
			End Set
		End Property

		Public Property pass_Child() As Boolean
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_ChildColumn), Boolean)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Boolean)
				Me(Me.tableistPassenger.pass_ChildColumn) = value
			End Set
		End Property

		Public Property pass_Banned() As Boolean
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_BannedColumn), Boolean)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Boolean)
				Me(Me.tableistPassenger.pass_BannedColumn) = value
			End Set
		End Property

		Public Property pass_FirstTripDate() As Date
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_FirstTripDateColumn), Date)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Date)
				Me(Me.tableistPassenger.pass_FirstTripDateColumn) = value
			End Set
		End Property

		Public Property pass_LastTripDate() As Date
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_LastTripDateColumn), Date)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Date)
				Me(Me.tableistPassenger.pass_LastTripDateColumn) = value
			End Set
		End Property

		''' <summary>
		''' pass_TripCount, pass_FirstTripDate and pass_LastTripDate are independent columns; no
		''' setter here recomputes the count or the dates when one of them changes.
		''' </summary>
		Public Property pass_TripCount() As Integer
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_TripCountColumn), Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableistPassenger.pass_TripCountColumn) = value
			End Set
		End Property

		Public Property pass_Client_TechId() As Integer
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_Client_TechIdColumn), Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableistPassenger.pass_Client_TechIdColumn) = value
			End Set
		End Property

		''' <summary>
		''' Defaults to 0, so a new row reads a zero price instead of throwing.
		''' </summary>
		Public Property pass_Price() As Decimal
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_PriceColumn), Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableistPassenger.pass_PriceColumn) = value
			End Set
		End Property

		Public Property client_Name() As String
			Get
				Try
					Return CType(Me(Me.tableistPassenger.client_NameColumn), String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableistPassenger.client_NameColumn) = value
			End Set
		End Property

		''' <summary>
		''' Defaults to 0 like pass_Mister_UniId and pass_Media_UniId, so it reads 0 until assigned.
		''' </summary>
		Public Property pass_prefix_UniId() As Integer
			Get
				Try
					Return CType(Me(Me.tableistPassenger.pass_prefix_UniIdColumn), Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal value As Integer)
				Me(Me.tableistPassenger.pass_prefix_UniIdColumn) = value
			End Set
		End Property

		''' <summary>
		''' IsNull compares the row's current value with DBNull without casting, so it tests the
		''' column without risking the StrongTypingException from the getter.
		''' </summary>
		Public Function Ispass_TechIdNull() As Boolean
			Return Me.IsNull(Me.tableistPassenger.pass_TechIdColumn)
		End Function

		''' <summary>
		''' Convert.DBNull is DBNull.Value; storing it goes through the same indexer as the setter,
		''' so it raises the same change events, and afterwards the getter throws until a value is
		''' assigned again.
		''' </summary>
		Public Sub Setpass_TechIdNull()
			Me(Me.tableistPassenger.pass_TechIdColumn) = Global.System.Convert.DBNull
		End Sub

		Public Function Ispass_SysActiveNull() As Boolean
			Return Me.IsNull(Me.tableistPassenger.pass_SysActiveColumn)
		End Function

		''' <summary>
		''' Clearing replaces the True default with DBNull, after which the pass_SysActive getter
		''' throws and Ispass_SysActiveNull returns True.
		''' </summary>
		Public Sub Setpass_SysActiveNull()
			Me(Me.tableistPassenger.pass_SysActiveColumn) = Global.System.Convert.DBNull
		End Sub

		Public Function Ispass_Office_TechIdNull() As Boolean
			Return Me.IsNull(Me.tableistPassenger.pass_Office_TechIdColumn)
		End Function

		Public Sub Setpass_Office_TechIdNull()
			Me(Me.tableistPassenger.pass_Office_TechIdColumn) = Global.System.Convert.DBNull
		End Sub

		Public Function Ispass_User_TechIdNull() As Boolean
			Return Me.IsNull(Me.tableistPassenger.pass_User_TechIdColumn)
		End Function

		Public Sub Setpass_User_TechIdNull()
			Me(Me.tableistPassenger.pass_User_TechIdColumn) = Global.System.Convert.DBNull
		End Sub

		''' <summary>
		''' Returns True for DBNull only; the empty-string default returns False.
		''' </summary>
		Public Function Ispass_CodeNull() As Boolean
			Return Me.IsNull(Me.tableistPassenger.pass_CodeColumn)
		End Function

		''' <summary>
		''' Storing DBNull is how a missing code is recorded, as distinct from the empty-string
		''' default.
		''' </summary>
		Public Sub Setpass_CodeNull()
			Me(Me.tableistPassenger.pass_CodeColumn) = Global.System.Convert.DBNull
		End Sub

		Public Function Ispass_FirstNameNull() As Boolean
			Return Me.IsNull(Me.tableistPassenger.pass_FirstNameColumn)
		End Function

		''' <summary>
		''' Only pass_FirstName is cleared; pass_Name and pass_CompressedName keep their values.
		''' </summary>
		Public Sub Setpass_FirstNameNull()
			Me(Me.tableistPassenger.pass_FirstNameColumn) = Global.System.Convert.DBNull
		End Sub

	End Class

End Class
