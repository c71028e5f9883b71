Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class CashStatementDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed references to the four tables. InitClass creates them for a new instance, and InitVars
    ''' re-reads them by name after cloning. The public properties below return these fields
    ''' directly.
    ''' </summary>
    Private tableistCashStatement As istCashStatementDataTable
    Private tableistOffice As istOfficeDataTable
    Private tableistUser As istUserDataTable
    Private tableisvCashStatement As isvCashStatementDataTable

    ''' <summary>
    ''' InitClass runs between BeginInit and EndInit, so the schema settings and the table additions
    ''' are applied as one initialisation rather than one change at a time.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Content visibility makes a designer serialize the table's contents rather than replace the
    ''' property, which fits a read-only property whose table object is created once in InitClass.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCashStatement() As istCashStatementDataTable
        Get
            ' Returns the field as set by InitClass or InitVars. After a clone, it can be Nothing
            ' if the cloned Tables collection has no table of that name.
            Return Me.tableistCashStatement
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istOffice() As istOfficeDataTable
        Get
            Return Me.tableistOffice
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istUser() As istUserDataTable
        Get
            Return Me.tableistUser
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property isvCashStatement() As isvCashStatementDataTable
        Get
            Return Me.tableisvCashStatement
        End Get
    End Property

    ''' <summary>
    ''' The base clone builds a new CashStatementDS and copies the table schemas into it. The
    ''' clone's fields must then be rebound by InitVars so its typed properties point at the tables
    ''' the clone actually holds, not at tables built and discarded during construction.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CashStatementDS = CType(MyBase.Clone,CashStatementDS)
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Rebinds each table field by looking its name up in the Tables collection, then lets each
    ''' table rebind its own column fields. Clone calls it once the base class has filled the
    ''' collection.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableistCashStatement = CType(MyBase.Tables("istCashStatement"),istCashStatementDataTable)
        ' CType of a missing table gives Nothing. The check skips the column rebinding for that
        ' table so an absent table leaves its field Nothing instead of raising an error.
        If (Not (Me.tableistCashStatement) Is Nothing) Then
            Me.tableistCashStatement.InitVars
        End If
        ' Same lookup-and-rebind step for the office table; the name must match the TableName set
        ' in the istOfficeDataTable constructor.
        Me.tableistOffice = CType(MyBase.Tables("istOffice"),istOfficeDataTable)
        If (Not (Me.tableistOffice) Is Nothing) Then
            Me.tableistOffice.InitVars
        End If
        ' Same lookup-and-rebind step for the user table, keyed on the TableName given in its
        ' constructor.
        Me.tableistUser = CType(MyBase.Tables("istUser"),istUserDataTable)
        If (Not (Me.tableistUser) Is Nothing) Then
            Me.tableistUser.InitVars
        End If
        ' The isvCashStatement table defines no columns, so its InitVars has nothing to rebind.
        ' The lookup still keeps the field tied to the clone's table.
        Me.tableisvCashStatement = CType(MyBase.Tables("isvCashStatement"),isvCashStatementDataTable)
        If (Not (Me.tableisvCashStatement) Is Nothing) Then
            Me.tableisvCashStatement.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the dataset-wide schema properties first, then creates each typed table and adds it to
    ''' Tables. The field and the collection then refer to the same object, which InitVars relies on
    ''' when it later finds tables by name.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "CashStatementDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/CashStatementDS.xsd"
        ' The dataset's fixed culture governs string comparison, sorting and filter expressions in
        ' its tables unless a table sets its own Locale. Results of Select or sorting on text
        ' columns therefore do not change with the machine's culture.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With constraints enforced, adding or editing a row that breaks the primary key on
        ' cashstat_UniId throws at once instead of being deferred.
        Me.EnforceConstraints = true
        Me.tableistCashStatement = New istCashStatementDataTable
        ' Each table is added right after it is created, so Tables holds all four tables in
        ' creation order once InitClass finishes.
        MyBase.Tables.Add(Me.tableistCashStatement)
        Me.tableistOffice = New istOfficeDataTable
        MyBase.Tables.Add(Me.tableistOffice)
        Me.tableistUser = New istUserDataTable
        MyBase.Tables.Add(Me.tableistUser)
        Me.tableisvCashStatement = New isvCashStatementDataTable
        MyBase.Tables.Add(Me.tableisvCashStatement)
    End Sub

    Partial Public Class istCashStatementDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields are filled by InitClass on construction and by InitVars after cloning. The
        ''' row class reads columns through the properties below, so a field left Nothing would make
        ''' every row accessor fail.
        ''' </summary>
        Private columncashstat_UniId As Global.System.Data.DataColumn
        Private columncashstat_cashregcashin_UniId As Global.System.Data.DataColumn
        Private columncashstat_cashregcashout_UniId As Global.System.Data.DataColumn
        Private columncashstat_office_TechId As Global.System.Data.DataColumn
        Private columncashstat_user_Techid As Global.System.Data.DataColumn
        Private columncashstat_Number As Global.System.Data.DataColumn
        Private columncashstat_RegDate As Global.System.Data.DataColumn
        Private columncashstat_DateFrom As Global.System.Data.DataColumn
        Private columncashstat_DateTo As Global.System.Data.DataColumn
        Private columncashstat_Printed As Global.System.Data.DataColumn

        ''' <summary>
        ''' The TableName must be set before InitClass, because the dataset's InitVars later finds
        ''' this table by that exact name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istCashStatement"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Column accessors exist so callers and the row class can index rows by DataColumn rather
        ''' than by name string; each returns the cached field unchanged.
        ''' </summary>
        Public ReadOnly Property cashstat_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashstat_UniId
            End Get
        End Property

        Public ReadOnly Property cashstat_cashregcashin_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashstat_cashregcashin_UniId
            End Get
        End Property

        Public ReadOnly Property cashstat_cashregcashout_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashstat_cashregcashout_UniId
            End Get
        End Property

        Public ReadOnly Property cashstat_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashstat_office_TechId
            End Get
        End Property

        Public ReadOnly Property cashstat_user_TechidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashstat_user_Techid
            End Get
        End Property

        Public ReadOnly Property cashstat_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashstat_Number
            End Get
        End Property

        Public ReadOnly Property cashstat_RegDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashstat_RegDate
            End Get
        End Property

        Public ReadOnly Property cashstat_DateFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashstat_DateFrom
            End Get
        End Property

        Public ReadOnly Property cashstat_DateToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashstat_DateTo
            End Get
        End Property

        Public ReadOnly Property cashstat_PrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashstat_Printed
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted that have not yet been
        ''' accepted. It is hidden from property browsers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count reflects the collection directly, so this value changes as soon as
                ' AddistCashStatementRow or RemoveistCashStatementRow runs.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the base row at the index to the typed row. An index outside 0 to Count minus 1
        ''' throws from the Rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCashStatementRow
            Get
                Return CType(Me.Rows(index),istCashStatementRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row obtained from NewistCashStatementRow. A row from another table, or one
        ''' already in a table, is rejected by the Rows collection.
        ''' </summary>
        Public Overloads Sub AddistCashStatementRow(ByVal row As istCashStatementRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The parameter order must match the column order in InitClass, because the values are
        ''' placed by position into ItemArray. There is no parameter for cashstat_UniId, since that
        ''' column generates its own value.
        ''' </summary>
        Public Overloads Function AddistCashStatementRow(ByVal cashstat_cashregcashin_UniId As Integer, ByVal cashstat_cashregcashout_UniId As Integer, ByVal cashstat_office_TechId As Integer, ByVal cashstat_user_Techid As Integer, ByVal cashstat_Number As String, ByVal cashstat_RegDate As Date, ByVal cashstat_DateFrom As Date, ByVal cashstat_DateTo As Date, ByVal cashstat_Printed As Boolean) As istCashStatementRow
            Dim rowistCashStatementRow As istCashStatementRow = CType(Me.NewRow,istCashStatementRow)
            ' Nothing in the first slot leaves the auto-increment value of cashstat_UniId
            ' untouched. In a fresh table, the first call yields a row with cashstat_UniId equal
            ' to -1 and the second one -2.
            Dim columnValuesArray() As Object = New Object() {Nothing, cashstat_cashregcashin_UniId, cashstat_cashregcashout_UniId, cashstat_office_TechId, cashstat_user_Techid, cashstat_Number, cashstat_RegDate, cashstat_DateFrom, cashstat_DateTo, cashstat_Printed}
            rowistCashStatementRow.ItemArray = columnValuesArray
            ' Adding the row checks the primary-key constraint. A duplicate cashstat_UniId,
            ' possible only if keys were set by hand, throws here.
            Me.Rows.Add(rowistCashStatementRow)
            Return rowistCashStatementRow
        End Function

        ''' <summary>
        ''' Rows.Find relies on the primary key made in InitClass by the UniqueConstraint whose last
        ''' argument is true. It returns Nothing when no row has the given id, for example
        ''' FindBycashstat_UniId(-5) when only -1 to -3 exist.
        ''' </summary>
        Public Function FindBycashstat_UniId(ByVal cashstat_UniId As Integer) As istCashStatementRow
            Return CType(Me.Rows.Find(New Object() {cashstat_UniId}),istCashStatementRow)
        End Function

        ''' <summary>
        ''' Enumerates the same rows as the Rows collection, typed as Object. Callers must cast each
        ''' item to istCashStatementRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base clone copies the schema without rows through CreateInstance. InitVars then
        ''' points the column fields at the clone's own columns so the typed properties work on it.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCashStatementDataTable = CType(MyBase.Clone,istCashStatementDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this when cloning or copying. It keeps the new table typed so its
        ''' rows become istCashStatementRow.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCashStatementDataTable
        End Function

        ''' <summary>
        ''' Each lookup is by column name, so the names here must stay identical to those given in
        ''' InitClass. A renamed column would leave its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncashstat_UniId = MyBase.Columns("cashstat_UniId")
            Me.columncashstat_cashregcashin_UniId = MyBase.Columns("cashstat_cashregcashin_UniId")
            Me.columncashstat_cashregcashout_UniId = MyBase.Columns("cashstat_cashregcashout_UniId")
            Me.columncashstat_office_TechId = MyBase.Columns("cashstat_office_TechId")
            Me.columncashstat_user_Techid = MyBase.Columns("cashstat_user_Techid")
            Me.columncashstat_Number = MyBase.Columns("cashstat_Number")
            Me.columncashstat_RegDate = MyBase.Columns("cashstat_RegDate")
            Me.columncashstat_DateFrom = MyBase.Columns("cashstat_DateFrom")
            Me.columncashstat_DateTo = MyBase.Columns("cashstat_DateTo")
            Me.columncashstat_Printed = MyBase.Columns("cashstat_Printed")
        End Sub

        ''' <summary>
        ''' Columns are added in the order that AddistCashStatementRow's value array assumes.
        ''' Inserting a column means updating that array to keep values in their slots.
        ''' </summary>
        Private Sub InitClass()
            Me.columncashstat_UniId = New Global.System.Data.DataColumn("cashstat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashstat_UniId)
            Me.columncashstat_cashregcashin_UniId = New Global.System.Data.DataColumn("cashstat_cashregcashin_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashstat_cashregcashin_UniId)
            Me.columncashstat_cashregcashout_UniId = New Global.System.Data.DataColumn("cashstat_cashregcashout_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashstat_cashregcashout_UniId)
            Me.columncashstat_office_TechId = New Global.System.Data.DataColumn("cashstat_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashstat_office_TechId)
            Me.columncashstat_user_Techid = New Global.System.Data.DataColumn("cashstat_user_Techid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashstat_user_Techid)
            Me.columncashstat_Number = New Global.System.Data.DataColumn("cashstat_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashstat_Number)
            Me.columncashstat_RegDate = New Global.System.Data.DataColumn("cashstat_RegDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashstat_RegDate)
            Me.columncashstat_DateFrom = New Global.System.Data.DataColumn("cashstat_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashstat_DateFrom)
            Me.columncashstat_DateTo = New Global.System.Data.DataColumn("cashstat_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashstat_DateTo)
            Me.columncashstat_Printed = New Global.System.Data.DataColumn("cashstat_Printed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashstat_Printed)
            ' The last argument true makes this constraint the table's primary key, which is what
            ' FindBycashstat_UniId needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncashstat_UniId}, true))
            ' The key column fills itself for every new row, so callers never need to choose an id
            ' before adding.
            Me.columncashstat_UniId.AutoIncrement = true
            ' Seed and step of -1 give new rows -1, -2, -3 and so on. These stay apart from any
            ' non-negative ids loaded into the same table.
            Me.columncashstat_UniId.AutoIncrementSeed = -1
            Me.columncashstat_UniId.AutoIncrementStep = -1
            ' Nulls are refused, which is why the cashstat_UniId getter has no DBNull handling,
            ' unlike the other row properties.
            Me.columncashstat_UniId.AllowDBNull = false
            ' Repeats the uniqueness that the primary-key constraint above already enforces for
            ' this column.
            Me.columncashstat_UniId.Unique = true
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with the auto-increment id already assigned. It joins the
        ''' table only through AddistCashStatementRow.
        ''' </summary>
        Public Function NewistCashStatementRow() As istCashStatementRow
            Return CType(Me.NewRow,istCashStatementRow)
        End Function

        ''' <summary>
        ''' NewRow calls this override, so every row the table creates is an istCashStatementRow and
        ''' the casts in Item and NewistCashStatementRow succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCashStatementRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use when it builds row arrays, for example from
        ''' Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCashStatementRow)
        End Function

        Public Sub RemoveistCashStatementRow(ByVal row As istCashStatementRow)
            ' Rows.Remove detaches the row at once instead of marking it Deleted, so no pending
            ' deletion remains for later change processing.
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCashStatementRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached at construction so each property reads its column through the typed table without
        ''' looking up the table again.
        ''' </summary>
        Private tableistCashStatement As istCashStatementDataTable

        ''' <summary>
        ''' Rows are built only through the table's NewRowFromBuilder. Me.Table is already set here,
        ''' so the cast to the typed table is valid.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCashStatement = CType(Me.Table,istCashStatementDataTable)
        End Sub

        ''' <summary>
        ''' Read without a null check, because the column refuses DBNull and receives an
        ''' auto-increment value for every new row.
        ''' </summary>
        Public Property cashstat_UniId() As Integer
            Get
                Return CType(Me(Me.tableistCashStatement.cashstat_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                ' Setting a value already used by another row in the table throws, because of the
                ' primary key and enforced constraints.
                Me(Me.tableistCashStatement.cashstat_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Throws StrongTypingException when the stored value is DBNull. Check
        ''' Iscashstat_cashregcashin_UniIdNull first when the column may be empty.
        ''' </summary>
        Public Property cashstat_cashregcashin_UniId() As Integer
            Get
                Try
                    ' Converting DBNull to Integer raises InvalidCastException, which the Catch
                    ' turns into the typed-dataset exception while keeping the original as inner
                    ' exception.
                    Return CType(Me(Me.tableistCashStatement.cashstat_cashregcashin_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCashStatement.cashstat_cashregcashin_UniIdColumn) = value
            End Set
        End Property

        Public Property cashstat_cashregcashout_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCashStatement.cashstat_cashregcashout_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCashStatement.cashstat_cashregcashout_UniIdColumn) = value
            End Set
        End Property

        Public Property cashstat_office_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCashStatement.cashstat_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCashStatement.cashstat_office_TechIdColumn) = value
            End Set
        End Property

        Public Property cashstat_user_Techid() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCashStatement.cashstat_user_TechidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCashStatement.cashstat_user_TechidColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' For this text column, a DBNull value also fails the conversion to String and is reported
        ''' through the same StrongTypingException instead of returning Nothing or an empty string.
        ''' </summary>
        Public Property cashstat_Number() As String
            Get
                Try
                    Return CType(Me(Me.tableistCashStatement.cashstat_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCashStatement.cashstat_NumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The three date columns follow the same pattern: a missing date throws rather than
        ''' returning a default date, so callers must test Iscashstat_RegDateNull and its siblings
        ''' first.
        ''' </summary>
        Public Property cashstat_RegDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableistCashStatement.cashstat_RegDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistCashStatement.cashstat_RegDateColumn) = value
            End Set
        End Property

        Public Property cashstat_DateFrom() As Date
            Get
                Try
                    Return CType(Me(Me.tableistCashStatement.cashstat_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistCashStatement.cashstat_DateFromColumn) = value
            End Set
        End Property

        Public Property cashstat_DateTo() As Date
            Get
                Try
                    Return CType(Me(Me.tableistCashStatement.cashstat_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistCashStatement.cashstat_DateToColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull flag throws instead of reading as False, so an unset printed state stays
        ''' distinct from an explicit False.
        ''' </summary>
        Public Property cashstat_Printed() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCashStatement.cashstat_PrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCashStatement.cashstat_PrintedColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reports whether the column holds DBNull. Call it before the getter, which throws in that
        ''' case.
        ''' </summary>
        Public Function Iscashstat_cashregcashin_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashStatement.cashstat_cashregcashin_UniIdColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull; from then on the matching getter throws until a real value is assigned.
        ''' </summary>
        Public Sub Setcashstat_cashregcashin_UniIdNull()
            Me(Me.tableistCashStatement.cashstat_cashregcashin_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscashstat_cashregcashout_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashStatement.cashstat_cashregcashout_UniIdColumn)
        End Function

        Public Sub Setcashstat_cashregcashout_UniIdNull()
            Me(Me.tableistCashStatement.cashstat_cashregcashout_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscashstat_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashStatement.cashstat_office_TechIdColumn)
        End Function

        Public Sub Setcashstat_office_TechIdNull()
            Me(Me.tableistCashStatement.cashstat_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscashstat_user_TechidNull() As Boolean
            Return Me.IsNull(Me.tableistCashStatement.cashstat_user_TechidColumn)
        End Function

        Public Sub Setcashstat_user_TechidNull()
            Me(Me.tableistCashStatement.cashstat_user_TechidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscashstat_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistCashStatement.cashstat_NumberColumn)
        End Function

        Public Sub Setcashstat_NumberNull()
            Me(Me.tableistCashStatement.cashstat_NumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscashstat_RegDateNull() As Boolean
            Return Me.IsNull(Me.tableistCashStatement.cashstat_RegDateColumn)
        End Function

        Public Sub Setcashstat_RegDateNull()
            Me(Me.tableistCashStatement.cashstat_RegDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscashstat_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableistCashStatement.cashstat_DateFromColumn)
        End Function

        Public Sub Setcashstat_DateFromNull()
            Me(Me.tableistCashStatement.cashstat_DateFromColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscashstat_DateToNull() As Boolean
            Return Me.IsNull(Me.tableistCashStatement.cashstat_DateToColumn)
        End Function

        Public Sub Setcashstat_DateToNull()
            Me(Me.tableistCashStatement.cashstat_DateToColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscashstat_PrintedNull() As Boolean
            Return Me.IsNull(Me.tableistCashStatement.cashstat_PrintedColumn)
        End Function

        Public Sub Setcashstat_PrintedNull()
            Me(Me.tableistCashStatement.cashstat_PrintedColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istOfficeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references, filled by InitClass and refreshed by InitVars after a clone.
        ''' </summary>
        Private columnoffice_TechId As Global.System.Data.DataColumn
        Private columnoffice_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName must match the name the dataset's InitVars searches for.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istOffice"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_TechId
            End Get
        End Property

        Public ReadOnly Property office_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Name
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istOfficeRow
            Get
                Return CType(Me.Rows(index),istOfficeRow)
            End Get
        End Property

        Public Overloads Sub AddistOfficeRow(ByVal row As istOfficeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values go into ItemArray by position, so office_TechId must come first and office_Name
        ''' second, as in InitClass.
        ''' </summary>
        Public Overloads Function AddistOfficeRow(ByVal office_TechId As Integer, ByVal office_Name As String) As istOfficeRow
            Dim rowistOfficeRow As istOfficeRow = CType(Me.NewRow,istOfficeRow)
            Dim columnValuesArray() As Object = New Object() {office_TechId, office_Name}
            rowistOfficeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistOfficeRow)
            ' The table has no constraints, so rows with duplicate office_TechId values are
            ' accepted, and there is no Find method by id.
            Return rowistOfficeRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Same clone pattern as the cash statement table: schema copied, then column fields
        ''' rebound by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istOfficeDataTable = CType(MyBase.Clone,istOfficeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istOfficeDataTable
        End Function

        ''' <summary>
        ''' Column names here must match InitClass exactly, or the row properties fail after
        ''' cloning.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnoffice_TechId = MyBase.Columns("office_TechId")
            Me.columnoffice_Name = MyBase.Columns("office_Name")
        End Sub

        ''' <summary>
        ''' Only the two columns are defined, with no key or null restriction, so either value may
        ''' be DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnoffice_TechId = New Global.System.Data.DataColumn("office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_TechId)
            Me.columnoffice_Name = New Global.System.Data.DataColumn("office_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Name)
        End Sub

        Public Function NewistOfficeRow() As istOfficeRow
            Return CType(Me.NewRow,istOfficeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istOfficeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istOfficeRow)
        End Function

        Public Sub RemoveistOfficeRow(ByVal row As istOfficeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istOfficeRow
        Inherits Global.System.Data.DataRow

        Private tableistOffice As istOfficeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistOffice = CType(Me.Table,istOfficeDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException for DBNull; check Isoffice_TechIdNull first.
        ''' </summary>
        Public Property office_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistOffice.office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistOffice.office_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DBNull in the name column throws rather than returning an empty string.
        ''' </summary>
        Public Property office_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistOffice.office_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistOffice.office_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Null test to use before reading office_TechId.
        ''' </summary>
        Public Function Isoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_TechIdColumn)
        End Function

        ''' <summary>
        ''' After this call, reading office_TechId throws until a value is set.
        ''' </summary>
        Public Sub Setoffice_TechIdNull()
            Me(Me.tableistOffice.office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isoffice_NameNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_NameColumn)
        End Function

        Public Sub Setoffice_NameNull()
            Me(Me.tableistOffice.office_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istUserDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column references for the user table, set by InitClass and refreshed by InitVars.
        ''' </summary>
        Private columnuser_TechId As Global.System.Data.DataColumn
        Private columnuser_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' The constructor sets the name used by the dataset's InitVars lookup before defining the
        ''' columns.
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
        ''' Values are placed by position: user_TechId first, then user_Name, matching InitClass.
        ''' </summary>
        Public Overloads Function AddistUserRow(ByVal user_TechId As Integer, ByVal user_Name As String) As istUserRow
            Dim rowistUserRow As istUserRow = CType(Me.NewRow,istUserRow)
            Dim columnValuesArray() As Object = New Object() {user_TechId, user_Name}
            rowistUserRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistUserRow)
            ' No key or unique constraint exists here, so duplicate user_TechId values are allowed
            ' and lookups must scan the rows.
            Return rowistUserRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Clone rebinds the two column fields to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istUserDataTable = CType(MyBase.Clone,istUserDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istUserDataTable
        End Function

        ''' <summary>
        ''' Lookups are by name; renaming a column in InitClass requires the same change here.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnuser_TechId = MyBase.Columns("user_TechId")
            Me.columnuser_Name = MyBase.Columns("user_Name")
        End Sub

        ''' <summary>
        ''' Both columns are nullable and unconstrained.
        ''' </summary>
        Private Sub InitClass()
            Me.columnuser_TechId = New Global.System.Data.DataColumn("user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_TechId)
            Me.columnuser_Name = New Global.System.Data.DataColumn("user_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Name)
        End Sub

        Public Function NewistUserRow() As istUserRow
            Return CType(Me.NewRow,istUserRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istUserRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istUserRow)
        End Function

        Public Sub RemoveistUserRow(ByVal row As istUserRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istUserRow
        Inherits Global.System.Data.DataRow

        Private tableistUser As istUserDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUser = CType(Me.Table,istUserDataTable)
        End Sub

        ''' <summary>
        ''' DBNull throws StrongTypingException; test with Isuser_TechIdNull first.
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
        ''' A DBNull name throws rather than returning Nothing.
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
        ''' Null test to call before reading user_TechId.
        ''' </summary>
        Public Function Isuser_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_TechIdColumn)
        End Function

        ''' <summary>
        ''' After this call, the user_TechId getter throws until a value is written.
        ''' </summary>
        Public Sub Setuser_TechIdNull()
            Me(Me.tableistUser.user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test to call before reading user_Name.
        ''' </summary>
        Public Function Isuser_NameNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_NameColumn)
        End Function

        Public Sub Setuser_NameNull()
            Me(Me.tableistUser.user_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class isvCashStatementDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable


        ''' <summary>
        ''' The table is created and named like the others but receives no columns from InitClass.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "isvCashStatement"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As isvCashStatementRow
            Get
                Return CType(Me.Rows(index),isvCashStatementRow)
            End Get
        End Property

        Public Overloads Sub AddisvCashStatementRow(ByVal row As isvCashStatementRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' With no columns, the value array is empty and the added row carries no data.
        ''' </summary>
        Public Overloads Function AddisvCashStatementRow() As isvCashStatementRow
            Dim rowisvCashStatementRow As isvCashStatementRow = CType(Me.NewRow,isvCashStatementRow)
            Dim columnValuesArray() As Object = New Object() {}
            ' An empty ItemArray assigns nothing, which matches a table with zero columns.
            rowisvCashStatementRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowisvCashStatementRow)
            Return rowisvCashStatementRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The clone has no columns to rebind, so InitVars is called only for uniformity.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvCashStatementDataTable = CType(MyBase.Clone,isvCashStatementDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvCashStatementDataTable
        End Function

        ''' <summary>
        ''' Intentionally empty, because this table caches no column fields.
        ''' </summary>
        Friend Sub InitVars()
        End Sub

        ''' <summary>
        ''' Defines no columns or constraints, so rows here hold no values.
        ''' </summary>
        Private Sub InitClass()
        End Sub

        ''' <summary>
        ''' Returns a detached typed row that must be added through AddisvCashStatementRow.
        ''' </summary>
        Public Function NewisvCashStatementRow() As isvCashStatementRow
            Return CType(Me.NewRow,isvCashStatementRow)
        End Function

        ''' <summary>
        ''' Ensures NewRow produces isvCashStatementRow instances for the Item cast.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvCashStatementRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvCashStatementRow)
        End Function

        ''' <summary>
        ''' Detaches the row immediately, as in the other tables.
        ''' </summary>
        Public Sub RemoveisvCashStatementRow(ByVal row As isvCashStatementRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class isvCashStatementRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed table. This row exposes no properties, so the field is set but not read
        ''' anywhere in the class.
        ''' </summary>
        Private tableisvCashStatement As isvCashStatementDataTable

        ''' <summary>
        ''' Built only through the table's NewRowFromBuilder, so Me.Table is already the typed table
        ''' when cast.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvCashStatement = CType(Me.Table,isvCashStatementDataTable)
        End Sub

    End Class

End Class
