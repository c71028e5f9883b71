' Defines the strongly typed user table of CashReceiptDS and the row class it hands out. InitClass
' builds the columns, makes user_UniId an auto-numbered, read-only primary key, and must run
' before any row exists, because every row property reads its column through the table. A new row
' is built by NewistUserRow calling NewRow, which reaches NewRowFromBuilder, whose istUserRow
' constructor keeps a typed reference to its table. Each column then gets a typed property, plus
' an Is…Null and Set…Null pair for most of them. The table overrides the four row-event hooks so
' that each change or deletion also raises a typed event after the base event.
Option Strict Off
Option Explicit On

Partial Public Class CashReceiptDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istUserDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the schema in a fixed order: each column is created and added to Columns first,
        ''' and only then is the key constraint added, because a UniqueConstraint can only refer to
        ''' columns the table already holds. All columns except user_UniId keep the DataColumn
        ''' default AllowDBNull = True, which is what lets the Set…Null methods on the row store
        ''' DBNull without throwing.
        ''' </summary>
        Private Sub InitClass()
            ' The arguments are the column name, its .NET type, no expression (so the column is
            ' stored, not computed), and MappingType.Element, which writes the value as a child
            ' element when the DataSet is serialized to XML.
            Me.columnuser_UniId = New Global.System.Data.DataColumn("user_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_UniId)
            Me.columnuser_TechId = New Global.System.Data.DataColumn("user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_TechId)
            Me.columnuser_SysActive = New Global.System.Data.DataColumn("user_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_SysActive)
            Me.columnuser_office_TechId = New Global.System.Data.DataColumn("user_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_office_TechId)
            Me.columnuser_changeoffice_TechId = New Global.System.Data.DataColumn("user_changeoffice_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_changeoffice_TechId)
            Me.columnuser_ChangeDateTo = New Global.System.Data.DataColumn("user_ChangeDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_ChangeDateTo)
            Me.columnuser_ChangeDateFrom = New Global.System.Data.DataColumn("user_ChangeDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_ChangeDateFrom)
            ' Login and password are binary Byte() columns, so no text encoding is applied at this
            ' level, and comparisons between rows must compare the bytes, not the array
            ' references.
            Me.columnuser_Login = New Global.System.Data.DataColumn("user_Login", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Login)
            Me.columnuser_Password = New Global.System.Data.DataColumn("user_Password", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Password)
            Me.columnuser_Name = New Global.System.Data.DataColumn("user_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Name)
            Me.columnuser_Nick = New Global.System.Data.DataColumn("user_Nick", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Nick)
            Me.columnuser_Active = New Global.System.Data.DataColumn("user_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Active)
            Me.columnuser_Code = New Global.System.Data.DataColumn("user_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Code)
            Me.columnuser_Activity = New Global.System.Data.DataColumn("user_Activity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Activity)
            Me.columnuser_DateOfBirth = New Global.System.Data.DataColumn("user_DateOfBirth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_DateOfBirth)
            Me.columnuser_BirthPlace = New Global.System.Data.DataColumn("user_BirthPlace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_BirthPlace)
            Me.columnuser_MotherName = New Global.System.Data.DataColumn("user_MotherName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_MotherName)
            Me.columnuser_MaidenName = New Global.System.Data.DataColumn("user_MaidenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_MaidenName)
            Me.columnuser_IDCardNumber = New Global.System.Data.DataColumn("user_IDCardNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_IDCardNumber)
            Me.columnuser_TAJNumber = New Global.System.Data.DataColumn("user_TAJNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_TAJNumber)
            Me.columnuser_TaxNumber = New Global.System.Data.DataColumn("user_TaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_TaxNumber)
            Me.columnuser_PensionOrg = New Global.System.Data.DataColumn("user_PensionOrg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_PensionOrg)
            Me.columnuser_PensionNumber = New Global.System.Data.DataColumn("user_PensionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_PensionNumber)
            Me.columnuser_DateOfJoin = New Global.System.Data.DataColumn("user_DateOfJoin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_DateOfJoin)
            Me.columnuser_DateOfLeave = New Global.System.Data.DataColumn("user_DateOfLeave", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_DateOfLeave)
            ' A Byte column limits the stored count to 0–255; for example, storing 300 fails the
            ' conversion to Byte and throws instead of wrapping around.
            Me.columnuser_Holidays = New Global.System.Data.DataColumn("user_Holidays", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Holidays)
            ' Passing True as the last argument makes this constraint the table's primary key.
            ' Rows.Find can then look up rows by user_UniId, and adding a second row with an id
            ' already in the table throws a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("CashReceiptDSKey6", New Global.System.Data.DataColumn() {Me.columnuser_UniId}, true))
            ' With the default seed 0 and step 1, the first row created gets user_UniId 0 and the
            ' next ones get 1 and 2. Rows loaded from a database carry their own ids, and later
            ' generated values continue past the highest id seen.
            Me.columnuser_UniId.AutoIncrement = true
            Me.columnuser_UniId.AllowDBNull = false
            ' ReadOnly blocks writes only once the row is attached to the table: a detached row
            ' from NewistUserRow can still have its id assigned, but after Rows.Add the user_UniId
            ' setter throws a ReadOnlyException.
            Me.columnuser_UniId.ReadOnly = true
            ' Agrees with the primary-key constraint added above, so the column reports itself as
            ' unique too.
            Me.columnuser_UniId.Unique = true
        End Sub
        
        ''' <summary>
        ''' NewRow routes through NewRowFromBuilder below, so the cast always succeeds. The returned
        ''' row is detached and already holds its auto-increment id; it joins the table only when
        ''' passed to Rows.Add.
        ''' </summary>
        Public Function NewistUserRow() As istUserRow
            Return CType(Me.NewRow,istUserRow)
        End Function
        
        ''' <summary>
        ''' Called by DataTable for every row it creates, whether through NewRow, Rows.Add of
        ''' values, or loading data. Because of this, each row in the table is an istUserRow, and
        ''' the casts in the event overrides rely on that.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istUserRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells DataTable which row class it holds, so that arrays it builds internally, such as
        ''' results of Select, are typed as istUserRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istUserRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so plain RowChanged handlers run before the typed
        ''' istUserRowChanged handlers. e.Action says whether the row was added, changed, committed
        ''' or rolled back.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istUserRowChanged(Me, New istUserRowChangeEvent(CType(e.Row,istUserRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a new value is committed, so typed handlers still see the row as it was
        ''' and can use e.Action to tell a field edit from an add or a commit.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istUserRowChanging(Me, New istUserRowChangeEvent(CType(e.Row,istUserRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' By this point the row's state is Deleted, so reading its current values through the
        ''' typed properties throws a DeletedRowInaccessibleException; handlers can only read its
        ''' Original version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istUserRowDeleted(Me, New istUserRowChangeEvent(CType(e.Row,istUserRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked Deleted, so its typed properties can still be read here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istUserRowDeleting(Me, New istUserRowChangeEvent(CType(e.Row,istUserRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted. A
        ''' later data-adapter update therefore sends no delete for it; use the row's Delete method
        ''' when the deletion must reach the database.
        ''' </summary>
        Public Sub RemoveistUserRow(ByVal row As istUserRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class istUserRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning table already cast to its typed form, so each property can reach its
        ''' column object without casting Table again on every access.
        ''' </summary>
        Private tableistUser As istUserDataTable
        
        ''' <summary>
        ''' Friend scope means code outside the assembly cannot build rows directly; they come from
        ''' NewRowFromBuilder. The base constructor attaches the row to its builder's table first,
        ''' which is why Me.Table is already set when it is cast on the next line.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUser = CType(Me.Table,istUserDataTable)
        End Sub
        
        ''' <summary>
        ''' No Try is needed here: the column disallows DBNull and auto-increment fills it when the
        ''' row is created, so the cast cannot meet DBNull.
        ''' </summary>
        Public Property user_UniId() As Integer
            Get
                Return CType(Me(Me.tableistUser.user_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistUser.user_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a column that holds DBNull makes the CType fail with an InvalidCastException.
        ''' The getter turns that into a StrongTypingException and keeps the original as the inner
        ''' exception, so callers should check Isuser_TechIdNull before reading.
        ''' </summary>
        Public Property user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the row indexer, which checks the value against the column type
                ' and raises the RowChanging and RowChanged overrides, and with them the typed
                ' events.
                Me(Me.tableistUser.user_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull flag is not read as False; it throws like the other getters, so code that wants
        ''' a default must test Isuser_SysActiveNull first.
        ''' </summary>
        Public Property user_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Both office ids are plain integers with no relation to another table defined here, so
        ''' nothing checks that the id refers to an existing row.
        ''' </summary>
        Public Property user_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property user_changeoffice_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_changeoffice_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_changeoffice_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is no fallback such as Date.MinValue for a missing date: a DBNull value throws,
        ''' and only Isuser_ChangeDateToNull tells "no date" apart from a real one.
        ''' </summary>
        Public Property user_ChangeDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_ChangeDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_ChangeDateToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored and checked on its own; nothing in this class compares ChangeDateFrom with
        ''' ChangeDateTo.
        ''' </summary>
        Public Property user_ChangeDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_ChangeDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_ChangeDateFromColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the Byte() held in the row. A DBNull value cannot be cast to an array, so the
        ''' getter throws instead of returning Nothing.
        ''' </summary>
        Public Property user_Login() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_LoginColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_LoginColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same rules as user_Login: binary content, with DBNull read as a
        ''' StrongTypingException.
        ''' </summary>
        Public Property user_Password() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_PasswordColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_PasswordColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull name is not turned into Nothing or an empty string; the getter throws, so
        ''' display code should call Isuser_NameNull first.
        ''' </summary>
        Public Property user_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty string is a stored value and reads back normally; only DBNull causes the
        ''' exception.
        ''' </summary>
        Public Property user_Nick() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_NickColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_NickColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' user_Active and user_SysActive are separate columns, and setting one changes nothing in
        ''' the other.
        ''' </summary>
        Public Property user_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_ActiveColumn) = value
            End Set
        End Property
        
        Public Property user_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_CodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other text columns, the setter stores any string the caller passes; no
        ''' length or format limit is applied at this level.
        ''' </summary>
        Public Property user_Activity() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_ActivityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_ActivityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored Date with its time part; nothing here strips the time or
        ''' converts time zones.
        ''' </summary>
        Public Property user_DateOfBirth() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_DateOfBirthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_DateOfBirthColumn) = value
            End Set
        End Property
        
        Public Property user_BirthPlace() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_BirthPlaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_BirthPlaceColumn) = value
            End Set
        End Property
        
        Public Property user_MotherName() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_MotherNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_MotherNameColumn) = value
            End Set
        End Property
        
        Public Property user_MaidenName() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_MaidenNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_MaidenNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The identity, TAJ, tax and pension numbers are stored as text, so leading zeros are kept
        ''' and their format is not checked here.
        ''' </summary>
        Public Property user_IDCardNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_IDCardNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_IDCardNumberColumn) = value
            End Set
        End Property
        
        Public Property user_TAJNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_TAJNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_TAJNumberColumn) = value
            End Set
        End Property
        
        Public Property user_TaxNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_TaxNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_TaxNumberColumn) = value
            End Set
        End Property
        
        Public Property user_PensionOrg() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_PensionOrgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_PensionOrgColumn) = value
            End Set
        End Property
        
        Public Property user_PensionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_PensionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_PensionNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored separately from user_DateOfLeave; each one can be DBNull independently of the
        ''' other.
        ''' </summary>
        Public Property user_DateOfJoin() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_DateOfJoinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_DateOfJoinColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull here throws on read, so callers should test Isuser_DateOfLeaveNull before reading
        ''' the date.
        ''' </summary>
        Public Property user_DateOfLeave() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_DateOfLeaveColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUser.user_DateOfLeaveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Byte type means any value read back lies between 0 and 255. The getter throws on
        ''' DBNull like the others.
        ''' </summary>
        Public Property user_Holidays() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistUser.user_HolidaysColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' With Option Strict Off, a caller may pass an Integer here; it is narrowed to
                ' Byte before the setter runs, so 10 is stored as 10 and 256 throws an
                ' OverflowException at the call site.
                Me(Me.tableistUser.user_HolidaysColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Checks the raw stored value without casting, so it never throws on DBNull. It is the
        ''' check to make before reading user_TechId.
        ''' </summary>
        Public Function Isuser_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_TechIdColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull through the same row indexer as the setters, so the change events still
        ''' fire. After this call, Isuser_TechIdNull returns True and the user_TechId getter throws
        ''' until a value is assigned again.
        ''' </summary>
        Public Sub Setuser_TechIdNull()
            Me(Me.tableistUser.user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_SysActiveColumn)
        End Function
        
        Public Sub Setuser_SysActiveNull()
            Me(Me.tableistUser.user_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This pair and the next one work the same way for the office id columns. A DBNull stored
        ''' here stays DBNull; it is never replaced with 0.
        ''' </summary>
        Public Function Isuser_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_office_TechIdColumn)
        End Function
        
        Public Sub Setuser_office_TechIdNull()
            Me(Me.tableistUser.user_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_changeoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_changeoffice_TechIdColumn)
        End Function
        
        Public Sub Setuser_changeoffice_TechIdNull()
            Me(Me.tableistUser.user_changeoffice_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Use this check before reading user_ChangeDateTo, because its getter has no default for
        ''' DBNull.
        ''' </summary>
        Public Function Isuser_ChangeDateToNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_ChangeDateToColumn)
        End Function
        
        Public Sub Setuser_ChangeDateToNull()
            Me(Me.tableistUser.user_ChangeDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ChangeDateFromNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_ChangeDateFromColumn)
        End Function
        
        Public Sub Setuser_ChangeDateFromNull()
            Me(Me.tableistUser.user_ChangeDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when the login column holds DBNull. A zero-length Byte array is a stored value and
        ''' returns False here.
        ''' </summary>
        Public Function Isuser_LoginNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_LoginColumn)
        End Function
        
        ''' <summary>
        ''' Clears the login by storing DBNull, which is not the same as an empty array; afterwards,
        ''' reading user_Login throws until a new array is assigned.
        ''' </summary>
        Public Sub Setuser_LoginNull()
            Me(Me.tableistUser.user_LoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when the password column holds DBNull. As with the login, an empty array counts as
        ''' a value.
        ''' </summary>
        Public Function Isuser_PasswordNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_PasswordColumn)
        End Function
        
        Public Sub Setuser_PasswordNull()
            Me(Me.tableistUser.user_PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Use this check before reading user_Name; the getter would otherwise throw on DBNull.
        ''' </summary>
        Public Function Isuser_NameNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_NameColumn)
        End Function
        
        Public Sub Setuser_NameNull()
            Me(Me.tableistUser.user_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_NickNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_NickColumn)
        End Function
        
        Public Sub Setuser_NickNull()
            Me(Me.tableistUser.user_NickColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull makes this True; a stored False returns False here, and user_Active then
        ''' reads back as False.
        ''' </summary>
        Public Function Isuser_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_ActiveColumn)
        End Function
        
        Public Sub Setuser_ActiveNull()
            Me(Me.tableistUser.user_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each text column from user_Code onward has a pair like this one, and every one of them
        ''' treats DBNull and an empty string as different states.
        ''' </summary>
        Public Function Isuser_CodeNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_CodeColumn)
        End Function
        
        Public Sub Setuser_CodeNull()
            Me(Me.tableistUser.user_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ActivityNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_ActivityColumn)
        End Function
        
        Public Sub Setuser_ActivityNull()
            Me(Me.tableistUser.user_ActivityColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The usual guard before reading user_DateOfBirth, whose getter throws on DBNull.
        ''' </summary>
        Public Function Isuser_DateOfBirthNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_DateOfBirthColumn)
        End Function
        
        Public Sub Setuser_DateOfBirthNull()
            Me(Me.tableistUser.user_DateOfBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_BirthPlaceNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_BirthPlaceColumn)
        End Function
        
        Public Sub Setuser_BirthPlaceNull()
            Me(Me.tableistUser.user_BirthPlaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_MotherNameNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_MotherNameColumn)
        End Function
        
        Public Sub Setuser_MotherNameNull()
            Me(Me.tableistUser.user_MotherNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_MaidenNameNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_MaidenNameColumn)
        End Function
        
        Public Sub Setuser_MaidenNameNull()
            Me(Me.tableistUser.user_MaidenNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_IDCardNumberNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_IDCardNumberColumn)
        End Function
        
        Public Sub Setuser_IDCardNumberNull()
            Me(Me.tableistUser.user_IDCardNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TAJNumberNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_TAJNumberColumn)
        End Function
        
        Public Sub Setuser_TAJNumberNull()
            Me(Me.tableistUser.user_TAJNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TaxNumberNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_TaxNumberColumn)
        End Function
        
        Public Sub Setuser_TaxNumberNull()
            Me(Me.tableistUser.user_TaxNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PensionOrgNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_PensionOrgColumn)
        End Function
        
        Public Sub Setuser_PensionOrgNull()
            Me(Me.tableistUser.user_PensionOrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isuser_PensionNumberNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_PensionNumberColumn)
        End Function
        
        Public Sub Setuser_PensionNumberNull()
            Me(Me.tableistUser.user_PensionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers tell an unset join date apart from a real one, since the getter has no
        ''' default value to fall back on.
        ''' </summary>
        Public Function Isuser_DateOfJoinNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_DateOfJoinColumn)
        End Function
        
        Public Sub Setuser_DateOfJoinNull()
            Me(Me.tableistUser.user_DateOfJoinColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checked before reading user_DateOfLeave; a row with DBNull here returns True, and with
        ''' any stored date returns False.
        ''' </summary>
        Public Function Isuser_DateOfLeaveNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_DateOfLeaveColumn)
        End Function
        
        ''' <summary>
        ''' Clears the leave date by storing DBNull and raises the change events like a normal edit.
        ''' Afterwards, Isuser_DateOfLeaveNull returns True until a date is assigned again.
        ''' </summary>
        Public Sub Setuser_DateOfLeaveNull()
            Me(Me.tableistUser.user_DateOfLeaveColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
