Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class ReservationViewDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the reservation table, so the typed property avoids a lookup by name.
    ''' InitClass sets it for a new instance, and InitVars re-reads it by table name after Clone.
    ''' </summary>
    Private tableisvReservation As isvReservationDataTable
    ''' <summary>
    ''' Cached reference to the user table. It is kept the same way as the reservation field: set in
    ''' InitClass and re-read by name in InitVars.
    ''' </summary>
    Private tableistUser As istUserDataTable

    ''' <summary>
    ''' BeginInit and EndInit wrap InitClass, so the dataset properties, both tables and their
    ''' constraints are set up as a single initialization step before the instance is used.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field rather than looking in Tables. It is only correct while InitVars or
    ''' InitClass has kept the field in step with the Tables collection. Content visibility makes
    ''' designers serialize the table's contents rather than the property reference.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property isvReservation() As isvReservationDataTable
        Get
            Return Me.tableisvReservation
        End Get
    End Property

    ''' <summary>
    ''' Same pattern as isvReservation. The field is Nothing if the cloned schema held no table
    ''' named istUser.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istUser() As istUserDataTable
        Get
            Return Me.tableistUser
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies the schema (tables, columns and constraints) but no rows. Copying the
    ''' schema does not update the private table fields of the new typed instance, so InitVars
    ''' re-points them at the copy's own tables. Without it, the copy's typed properties would not
    ''' return the tables in its Tables collection.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ReservationViewDS = CType(MyBase.Clone,ReservationViewDS)
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Rebinds the cached table fields by name, then has each table rebind its column fields. A
    ''' missing table yields Nothing and skips that table. A table with that name that is a plain
    ''' DataTable makes the CType throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableisvReservation = CType(MyBase.Tables("isvReservation"),isvReservationDataTable)
        ' The Nothing check lets a schema that lacks this table pass through without failing on
        ' the nested InitVars call.
        If (Not (Me.tableisvReservation) Is Nothing) Then
            Me.tableisvReservation.InitVars
        End If
        Me.tableistUser = CType(MyBase.Tables("istUser"),istUserDataTable)
        If (Not (Me.tableistUser) Is Nothing) Then
            Me.tableistUser.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the dataset-level identity used when the dataset is written or read as XML. It then
    ''' creates and adds the two tables. The properties are set before the tables are added, so the
    ''' tables join a dataset whose locale and constraint setting are already in place.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ReservationViewDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/ReservationViewDS.xsd"
        ' A fixed culture rather than the thread's culture. String comparison, sorting and case
        ' rules inside the tables behave the same on every machine.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With constraints enforced, the unique key on res_UniId is checked on every add or
        ' change, rather than only when enforcement is later turned back on.
        Me.EnforceConstraints = true
        ' Each table is created and then added, and the field is assigned before the add. The
        ' typed properties are valid as soon as the constructor returns.
        Me.tableisvReservation = New isvReservationDataTable
        MyBase.Tables.Add(Me.tableisvReservation)
        Me.tableistUser = New istUserDataTable
        MyBase.Tables.Add(Me.tableistUser)
    End Sub

    Partial Public Class isvReservationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects that the row accessors use to index values without name lookups.
        ''' InitClass creates them, and InitVars re-reads them by name in a cloned table.
        ''' </summary>
        Private columnres_UniId As Global.System.Data.DataColumn
        Private columnGenerate As Global.System.Data.DataColumn
        Private columnres_Number As Global.System.Data.DataColumn
        Private columnres_DateFrom As Global.System.Data.DataColumn
        Private columnres_DateTo As Global.System.Data.DataColumn
        Private columnprog_Name As Global.System.Data.DataColumn
        Private columnres_Price As Global.System.Data.DataColumn
        Private columncurr_Name As Global.System.Data.DataColumn
        Private columnres_PositionNumber As Global.System.Data.DataColumn
        Private columnclient_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass. The dataset's InitVars finds this table by that exact
        ''' name, so renaming it here breaks the lookup after Clone.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "isvReservation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Column accessors return the cached fields. The typed row properties read and write
        ''' through them, so they must not be Nothing once rows exist.
        ''' </summary>
        Public ReadOnly Property res_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_UniId
            End Get
        End Property

        Public ReadOnly Property GenerateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenerate
            End Get
        End Property

        Public ReadOnly Property res_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Number
            End Get
        End Property

        Public ReadOnly Property res_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateFrom
            End Get
        End Property

        Public ReadOnly Property res_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_DateTo
            End Get
        End Property

        Public ReadOnly Property prog_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Name
            End Get
        End Property

        Public ReadOnly Property res_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_Price
            End Get
        End Property

        Public ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property

        Public ReadOnly Property res_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_PositionNumber
            End Get
        End Property

        Public ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property

        ''' <summary>
        ''' Browsable(false) hides this from property grids. The value is simply the current row
        ''' count, including rows marked deleted but not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position to the typed row. An index outside 0 to Count-1
        ''' makes the Rows collection throw.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As isvReservationRow
            Get
                Return CType(Me.Rows(index),isvReservationRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row that was already built. It must come from this table's NewRow or
        ''' NewisvReservationRow, because a row belonging to another table is rejected by the Rows
        ''' collection.
        ''' </summary>
        Public Overloads Sub AddisvReservationRow(ByVal row As isvReservationRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds a row from values and adds it in one step. A res_UniId that is already present
        ''' breaks the unique key, so Rows.Add throws ConstraintException and the row is not added.
        ''' For example, calling this twice with res_UniId 5 fails on the second call.
        ''' </summary>
        Public Overloads Function AddisvReservationRow(ByVal res_UniId As Integer, ByVal Generate As Boolean, ByVal res_Number As String, ByVal res_DateFrom As Date, ByVal res_DateTo As Date, ByVal prog_Name As String, ByVal res_Price As Decimal, ByVal curr_Name As String, ByVal res_PositionNumber As String, ByVal client_Name As String) As isvReservationRow
            Dim rowisvReservationRow As isvReservationRow = CType(Me.NewRow,isvReservationRow)
            ' The array positions must match the column order set in InitClass, because ItemArray
            ' assigns by position. Reordering columns there without changing this list puts values
            ' into the wrong columns or fails on type conversion.
            Dim columnValuesArray() As Object = New Object() {res_UniId, Generate, res_Number, res_DateFrom, res_DateTo, prog_Name, res_Price, curr_Name, res_PositionNumber, client_Name}
            rowisvReservationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowisvReservationRow)
            Return rowisvReservationRow
        End Function

        ''' <summary>
        ''' Rows.Find works only because the constraint in InitClass marks res_UniId as the primary
        ''' key. It returns Nothing when no row has the given id rather than throwing.
        ''' </summary>
        Public Function FindByres_UniId(ByVal res_UniId As Integer) As isvReservationRow
            Return CType(Me.Rows.Find(New Object() {res_UniId}),isvReservationRow)
        End Function

        ''' <summary>
        ''' Enumerates the underlying DataRow objects, so For Each over the table gives items typed
        ''' as Object that need a cast to isvReservationRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' As with the dataset, the base Clone copies columns and constraints but no rows. InitVars
        ''' then re-points the cached column fields at the copy's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvReservationDataTable = CType(MyBase.Clone,isvReservationDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this when it copies or clones the table. Returning the typed class
        ''' is what lets the CType in Clone succeed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvReservationDataTable
        End Function

        ''' <summary>
        ''' Looks each column up by name. A missing name leaves that field Nothing, and the matching
        ''' row property then fails when used.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnres_UniId = MyBase.Columns("res_UniId")
            Me.columnGenerate = MyBase.Columns("Generate")
            Me.columnres_Number = MyBase.Columns("res_Number")
            Me.columnres_DateFrom = MyBase.Columns("res_DateFrom")
            Me.columnres_DateTo = MyBase.Columns("res_DateTo")
            Me.columnprog_Name = MyBase.Columns("prog_Name")
            Me.columnres_Price = MyBase.Columns("res_Price")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
            Me.columnres_PositionNumber = MyBase.Columns("res_PositionNumber")
            Me.columnclient_Name = MyBase.Columns("client_Name")
        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order with their types and element mapping, then adds the
        ''' key and defaults. This order is the ItemArray order the value-based Add relies on.
        ''' </summary>
        Private Sub InitClass()
            Me.columnres_UniId = New Global.System.Data.DataColumn("res_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_UniId)
            Me.columnGenerate = New Global.System.Data.DataColumn("Generate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenerate)
            Me.columnres_Number = New Global.System.Data.DataColumn("res_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Number)
            Me.columnres_DateFrom = New Global.System.Data.DataColumn("res_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DateFrom)
            Me.columnres_DateTo = New Global.System.Data.DataColumn("res_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DateTo)
            Me.columnprog_Name = New Global.System.Data.DataColumn("prog_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_Name)
            Me.columnres_Price = New Global.System.Data.DataColumn("res_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Price)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
            Me.columnres_PositionNumber = New Global.System.Data.DataColumn("res_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_PositionNumber)
            Me.columnclient_Name = New Global.System.Data.DataColumn("client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
            ' The last argument makes this unique constraint the table's primary key.
            ' FindByres_UniId depends on that key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnres_UniId}, true))
            ' res_UniId may not be DBNull and must be unique. This is why its row property has no
            ' DBNull handling and the row has no null helpers for it.
            Me.columnres_UniId.AllowDBNull = false
            Me.columnres_UniId.Unique = true
            ' Rows created through NewisvReservationRow start with Generate set to False instead
            ' of DBNull. Reading Generate therefore works before it is ever set.
            Me.columnGenerate.DefaultValue = CType(false,Boolean)
        End Sub

        ''' <summary>
        ''' Returns a detached row that already carries the column defaults. It joins the table only
        ''' once passed to AddisvReservationRow.
        ''' </summary>
        Public Function NewisvReservationRow() As isvReservationRow
            Return CType(Me.NewRow,isvReservationRow)
        End Function

        ''' <summary>
        ''' NewRow calls this hook, so every new row is an isvReservationRow. The casts in
        ''' NewisvReservationRow and the value-based Add rely on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvReservationRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use when it builds arrays of rows, so those
        ''' arrays hold isvReservationRow instances.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvReservationRow)
        End Function

        ''' <summary>
        ''' Removes the row from the collection entirely rather than marking it deleted, so the
        ''' removal is not kept as a pending change.
        ''' </summary>
        Public Sub RemoveisvReservationRow(ByVal row As isvReservationRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class isvReservationRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Table the row was built for. It is cached once so each property reaches its column
        ''' without casting Me.Table again.
        ''' </summary>
        Private tableisvReservation As isvReservationDataTable

        ''' <summary>
        ''' Only the table's NewRowFromBuilder creates rows through this constructor. That is what
        ''' guarantees Me.Table is an isvReservationDataTable and the cast cannot fail there.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvReservation = CType(Me.Table,isvReservationDataTable)
        End Sub

        ''' <summary>
        ''' No DBNull wrapping here, because the column refuses DBNull once the row is in the table.
        ''' </summary>
        Public Property res_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvReservation.res_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvReservation.res_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading a DBNull value makes the cast throw InvalidCastException, which is rethrown as
        ''' StrongTypingException. Callers should check IsGenerateNull first, for example after
        ''' SetGenerateNull.
        ''' </summary>
        Public Property Generate() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvReservation.GenerateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvReservation.GenerateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The DBNull cast to String fails too, so a null number surfaces as StrongTypingException
        ''' rather than as Nothing. Use Isres_NumberNull to test first.
        ''' </summary>
        Public Property res_Number() As String
            Get
                Try
                    Return CType(Me(Me.tableisvReservation.res_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvReservation.res_NumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date is a value type with no null, so a missing start date can only be detected with
        ''' Isres_DateFromNull before reading.
        ''' </summary>
        Public Property res_DateFrom() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvReservation.res_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableisvReservation.res_DateFromColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same as res_DateFrom. The code does not check that this date is on or after
        ''' res_DateFrom.
        ''' </summary>
        Public Property res_DateTo() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvReservation.res_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableisvReservation.res_DateToColumn) = value
            End Set
        End Property

        Public Property prog_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableisvReservation.prog_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvReservation.prog_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal keeps the price exact. A DBNull price throws through the same wrapping, so test
        ''' Isres_PriceNull first.
        ''' </summary>
        Public Property res_Price() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvReservation.res_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableisvReservation.res_PriceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The currency name is stored apart from res_Price. Nothing here ties the two together.
        ''' </summary>
        Public Property curr_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableisvReservation.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvReservation.curr_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as a string, so any text is accepted; ordering compares it as text under the
        ''' dataset's locale.
        ''' </summary>
        Public Property res_PositionNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableisvReservation.res_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvReservation.res_PositionNumberColumn) = value
            End Set
        End Property

        Public Property client_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableisvReservation.client_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvReservation.client_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The safe way to test Generate before reading it, since the getter throws on DBNull
        ''' rather than returning a default.
        ''' </summary>
        Public Function IsGenerateNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.GenerateColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, overriding the False default. After this call, Generate throws until a
        ''' value is set again.
        ''' </summary>
        Public Sub SetGenerateNull()
            Me(Me.tableisvReservation.GenerateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isres_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_NumberColumn)
        End Function

        ''' <summary>
        ''' After this call, res_Number throws on read until it is assigned.
        ''' </summary>
        Public Sub Setres_NumberNull()
            Me(Me.tableisvReservation.res_NumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isres_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_DateFromColumn)
        End Function

        ''' <summary>
        ''' Clears the start date. The Date getter then throws until it is set again.
        ''' </summary>
        Public Sub Setres_DateFromNull()
            Me(Me.tableisvReservation.res_DateFromColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isres_DateToNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_DateToColumn)
        End Function

        Public Sub Setres_DateToNull()
            Me(Me.tableisvReservation.res_DateToColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isprog_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.prog_NameColumn)
        End Function

        Public Sub Setprog_NameNull()
            Me(Me.tableisvReservation.prog_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isres_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_PriceColumn)
        End Function

        ''' <summary>
        ''' Clears the price. The Decimal getter then throws until it is set again.
        ''' </summary>
        Public Sub Setres_PriceNull()
            Me(Me.tableisvReservation.res_PriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.curr_NameColumn)
        End Function

        Public Sub Setcurr_NameNull()
            Me(Me.tableisvReservation.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isres_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.res_PositionNumberColumn)
        End Function

        Public Sub Setres_PositionNumberNull()
            Me(Me.tableisvReservation.res_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvReservation.client_NameColumn)
        End Function

        Public Sub Setclient_NameNull()
            Me(Me.tableisvReservation.client_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istUserDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects for the user table, kept in step by InitClass and InitVars in the
        ''' same way as the reservation columns.
        ''' </summary>
        Private columnuser_TechId As Global.System.Data.DataColumn
        Private columnuser_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' The name must stay istUser, because the dataset's InitVars finds this table by that name
        ''' after Clone.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istUser"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TechId
            End Get
        End Property

        Public ReadOnly Property user_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Name
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istUserRow
            Get
                Return CType(Me.Rows(index),istUserRow)
            End Get
        End Property

        Public Overloads Sub AddistUserRow(ByVal row As istUserRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The table has no key or unique constraint, so duplicate user_TechId values are accepted
        ''' and there is no FindBy method. The array order must match InitClass.
        ''' </summary>
        Public Overloads Function AddistUserRow(ByVal user_TechId As Integer, ByVal user_Name As String) As istUserRow
            Dim rowistUserRow As istUserRow = CType(Me.NewRow,istUserRow)
            Dim columnValuesArray() As Object = New Object() {user_TechId, user_Name}
            rowistUserRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistUserRow)
            Return rowistUserRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the schema without rows, then rebinds the two cached column fields in the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istUserDataTable = CType(MyBase.Clone,istUserDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone and Copy produce an istUserDataTable, so the cast in Clone holds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istUserDataTable
        End Function

        Friend Sub InitVars()
            Me.columnuser_TechId = MyBase.Columns("user_TechId")
            Me.columnuser_Name = MyBase.Columns("user_Name")
        End Sub

        ''' <summary>
        ''' Only the two columns are created, with no constraints or defaults, so both columns
        ''' accept DBNull and a new row starts with both null.
        ''' </summary>
        Private Sub InitClass()
            Me.columnuser_TechId = New Global.System.Data.DataColumn("user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_TechId)
            Me.columnuser_Name = New Global.System.Data.DataColumn("user_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Name)
        End Sub

        ''' <summary>
        ''' Returns a detached row with both values DBNull. It is added through AddistUserRow.
        ''' </summary>
        Public Function NewistUserRow() As istUserRow
            Return CType(Me.NewRow,istUserRow)
        End Function

        ''' <summary>
        ''' Makes NewRow produce istUserRow instances, which the casts in this table rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istUserRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istUserRow)
        End Function

        ''' <summary>
        ''' Removes the row outright, as RemoveisvReservationRow does.
        ''' </summary>
        Public Sub RemoveistUserRow(ByVal row As istUserRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istUserRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached owning table, set once in the constructor for the column lookups below.
        ''' </summary>
        Private tableistUser As istUserDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUser = CType(Me.Table,istUserDataTable)
        End Sub

        ''' <summary>
        ''' Unlike res_UniId, this id column allows DBNull, so its getter carries the same
        ''' StrongTypingException wrapping. Check Isuser_TechIdNull first.
        ''' </summary>
        Public Property user_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistUser.user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistUser.user_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull name throws StrongTypingException rather than returning Nothing.
        ''' </summary>
        Public Property user_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistUser.user_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistUser.user_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Needed before reading user_TechId on rows built with NewistUserRow, where the id starts
        ''' as DBNull.
        ''' </summary>
        Public Function Isuser_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_TechIdColumn)
        End Function

        Public Sub Setuser_TechIdNull()
            Me(Me.tableistUser.user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isuser_NameNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_NameColumn)
        End Function

        ''' <summary>
        ''' Clears the name. The user_Name getter then throws until a value is assigned.
        ''' </summary>
        Public Sub Setuser_NameNull()
            Me(Me.tableistUser.user_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
