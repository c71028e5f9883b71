Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class PayPromptDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed references to the six tables that also sit in the base Tables collection. The
    ''' properties below return these fields rather than looking tables up by name, so after
    ''' anything that replaces the tables, such as Clone, they have to be re-read through InitVars.
    ''' </summary>
    Private tableisvInvoiceReport As isvInvoiceReportDataTable
    Private tableisvInvoice As isvInvoiceDataTable
    Private tableistClient As istClientDataTable
    Private tableOffice As OfficeDataTable
    Private tableistBankAccount As istBankAccountDataTable
    Private tableistCenter As istCenterDataTable

    ''' <summary>
    ''' The whole schema is built in the constructor. BeginInit and EndInit bracket InitClass so the
    ''' base class treats the table and column additions as one initialization step instead of
    ''' reacting to each one.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field, so the result is only as current as the last InitClass or InitVars
    ''' call. Content visibility tells the designer to serialize the table's contents rather than
    ''' the property reference.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property isvInvoiceReport() As isvInvoiceReportDataTable
        Get
            Return Me.tableisvInvoiceReport
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property isvInvoice() As isvInvoiceDataTable
        Get
            Return Me.tableisvInvoice
        End Get
    End Property

    ''' <summary>
    ''' Like the other table properties, this can return Nothing if InitVars ran on a data set that
    ''' has no table named istClient.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istClient() As istClientDataTable
        Get
            Return Me.tableistClient
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Office() As OfficeDataTable
        Get
            Return Me.tableOffice
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istBankAccount() As istBankAccountDataTable
        Get
            Return Me.tableistBankAccount
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCenter() As istCenterDataTable
        Get
            Return Me.tableistCenter
        End Get
    End Property

    ''' <summary>
    ''' The base clone yields a data set of this type with the schema copied and no rows. InitVars
    ''' then rebinds the typed fields by table name. Without it, the copy's properties could keep
    ''' returning tables that are not in the copy's own Tables collection.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PayPromptDS = CType(MyBase.Clone,PayPromptDS)
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Re-reads each of the six typed table fields from the base collection by TableName, then lets
    ''' each table that was found rebind its own column fields. A missing name yields Nothing, and
    ''' the If guards skip the nested call, so the method does not fail. The matching property then
    ''' returns Nothing.
    ''' </summary>
    Friend Sub InitVars()
        ' CType here is a reference conversion. A table stored under this name that is not an
        ' isvInvoiceReportDataTable makes it throw InvalidCastException instead of yielding
        ' Nothing.
        Me.tableisvInvoiceReport = CType(MyBase.Tables("isvInvoiceReport"),isvInvoiceReportDataTable)
        ' The column fields of a found table are refreshed only when the table exists, so a data
        ' set missing a table still finishes rebinding the rest.
        If (Not (Me.tableisvInvoiceReport) Is Nothing) Then
            Me.tableisvInvoiceReport.InitVars
        End If
        Me.tableisvInvoice = CType(MyBase.Tables("isvInvoice"),isvInvoiceDataTable)
        If (Not (Me.tableisvInvoice) Is Nothing) Then
            Me.tableisvInvoice.InitVars
        End If
        Me.tableistClient = CType(MyBase.Tables("istClient"),istClientDataTable)
        If (Not (Me.tableistClient) Is Nothing) Then
            Me.tableistClient.InitVars
        End If
        Me.tableOffice = CType(MyBase.Tables("Office"),OfficeDataTable)
        If (Not (Me.tableOffice) Is Nothing) Then
            Me.tableOffice.InitVars
        End If
        Me.tableistBankAccount = CType(MyBase.Tables("istBankAccount"),istBankAccountDataTable)
        If (Not (Me.tableistBankAccount) Is Nothing) Then
            Me.tableistBankAccount.InitVars
        End If
        Me.tableistCenter = CType(MyBase.Tables("istCenter"),istCenterDataTable)
        If (Not (Me.tableistCenter) Is Nothing) Then
            Me.tableistCenter.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Data set properties are set first, then the tables are added in a fixed order, which becomes
    ''' their index in Tables. Code that reads Tables(0) and the like depends on that order.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName, Prefix and Namespace are the names used when the data set is written to or
        ' read from XML. Changing them can stop previously written XML from mapping onto these
        ' tables.
        Me.DataSetName = "PayPromptDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/PayPromptDS.xsd"
        ' A fixed culture instead of the current thread culture. Tables added below take the data
        ' set's locale, so string comparison and sorting inside them follow this culture on any
        ' machine.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With constraints enforced, the unique key on isvInvoice rejects a duplicate or null
        ' inv_UniId as soon as a row is added or changed.
        Me.EnforceConstraints = true
        ' Each field is assigned before its table is added, so the typed property and the Tables
        ' entry refer to the same object.
        Me.tableisvInvoiceReport = New isvInvoiceReportDataTable
        MyBase.Tables.Add(Me.tableisvInvoiceReport)
        Me.tableisvInvoice = New isvInvoiceDataTable
        MyBase.Tables.Add(Me.tableisvInvoice)
        Me.tableistClient = New istClientDataTable
        MyBase.Tables.Add(Me.tableistClient)
        Me.tableOffice = New OfficeDataTable
        MyBase.Tables.Add(Me.tableOffice)
        Me.tableistBankAccount = New istBankAccountDataTable
        MyBase.Tables.Add(Me.tableistBankAccount)
        Me.tableistCenter = New istCenterDataTable
        MyBase.Tables.Add(Me.tableistCenter)
    End Sub

    ''' <summary>
    ''' Handler signature for row change notifications that carry an isvInvoiceReportRowChangeEvent
    ''' as their data.
    ''' </summary>
    Public Delegate Sub isvInvoiceReportRowChangeEventHandler(ByVal sender As Object, ByVal e As isvInvoiceReportRowChangeEvent)

    ''' <summary>
    ''' Event data whose row and action are fixed in the constructor and exposed read-only, so a
    ''' handler cannot change which row or action it reports.
    ''' </summary>
    Public Class isvInvoiceReportRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As isvInvoiceReportRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both arguments without checking them; a Nothing row is handed back unchanged by
        ''' Row.
        ''' </summary>
        Public Sub New(ByVal row As isvInvoiceReportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As isvInvoiceReportRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class isvInvoiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields set by InitClass when the table is built, and by InitVars when they are
        ''' looked up by name after a clone. The typed row accessors read through these, so a field
        ''' left Nothing makes the matching row property fail.
        ''' </summary>
        Private columninv_UniId As Global.System.Data.DataColumn
        Private columninv_Number As Global.System.Data.DataColumn
        Private columninv_MakeOutDate As Global.System.Data.DataColumn
        Private columninv_Name As Global.System.Data.DataColumn
        Private columninv_Price As Global.System.Data.DataColumn
        Private columncurr_Name As Global.System.Data.DataColumn
        Private columnFizetve As Global.System.Data.DataColumn
        Private columninv_DeadlineDate As Global.System.Data.DataColumn

        ''' <summary>
        ''' The TableName set here is the key the data set's InitVars uses to find this table again.
        ''' BeginInit and EndInit wrap the column and constraint setup as a single initialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "isvInvoice"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property inv_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_UniId
            End Get
        End Property

        Public ReadOnly Property inv_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Number
            End Get
        End Property

        Public ReadOnly Property inv_MakeOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_MakeOutDate
            End Get
        End Property

        Public ReadOnly Property inv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Name
            End Get
        End Property

        Public ReadOnly Property inv_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Price
            End Get
        End Property

        Public ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property

        Public ReadOnly Property FizetveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFizetve
            End Get
        End Property

        Public ReadOnly Property inv_DeadlineDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_DeadlineDate
            End Get
        End Property

        ''' <summary>
        ''' Browsable(false) hides this from property grids; the value is just Rows.Count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is a position in Rows, not an inv_UniId value, and an index outside 0 to Count
        ''' - 1 makes the row collection throw. The cast succeeds because NewRowFromBuilder creates
        ''' isvInvoiceRow objects for this table.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As isvInvoiceRow
            Get
                Return CType(Me.Rows(index),isvInvoiceRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row obtained from NewisvInvoiceRow. The row is checked against the unique key
        ''' when it joins, so a duplicate or unset inv_UniId throws here.
        ''' </summary>
        Public Overloads Sub AddisvInvoiceRow(ByVal row As isvInvoiceRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call. Values are packed by position, so their order
        ''' must stay identical to the column order in InitClass. For example, AddisvInvoiceRow(7,
        ''' ...) puts 7 at position 0, which is inv_UniId, and the deadline date lands at position
        ''' 7.
        ''' </summary>
        Public Overloads Function AddisvInvoiceRow(ByVal inv_UniId As Integer, ByVal inv_Number As String, ByVal inv_MakeOutDate As Date, ByVal inv_Name As String, ByVal inv_Price As Decimal, ByVal curr_Name As String, ByVal Fizetve As Decimal, ByVal inv_DeadlineDate As Date) As isvInvoiceRow
            Dim rowisvInvoiceRow As isvInvoiceRow = CType(Me.NewRow,isvInvoiceRow)
            Dim columnValuesArray() As Object = New Object() {inv_UniId, inv_Number, inv_MakeOutDate, inv_Name, inv_Price, curr_Name, Fizetve, inv_DeadlineDate}
            ' The row is filled while still detached, so the unique check on inv_UniId runs once,
            ' when the complete row is added on the next line.
            rowisvInvoiceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowisvInvoiceRow)
            Return rowisvInvoiceRow
        End Function

        ''' <summary>
        ''' Rows.Find searches the primary key, which InitClass sets by creating the unique
        ''' constraint with isPrimaryKey True. The result is Nothing when no row has that inv_UniId.
        ''' </summary>
        Public Function FindByinv_UniId(ByVal inv_UniId As Integer) As isvInvoiceRow
            Return CType(Me.Rows.Find(New Object() {inv_UniId}),isvInvoiceRow)
        End Function

        ''' <summary>
        ''' Enumerates Rows directly, so For Each over the table yields the isvInvoiceRow objects
        ''' typed as Object.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base clone copies the columns and the key constraint into a new instance from
        ''' CreateInstance. InitVars then re-reads the column fields by name, so they match the
        ''' columns the copy actually holds.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvInvoiceDataTable = CType(MyBase.Clone,isvInvoiceDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives the base class a typed instance to fill during Clone and Copy, so copies stay
        ''' isvInvoiceDataTable instead of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvInvoiceDataTable
        End Function

        ''' <summary>
        ''' Looks each column up by its name; a name that is not present leaves that field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columninv_UniId = MyBase.Columns("inv_UniId")
            Me.columninv_Number = MyBase.Columns("inv_Number")
            Me.columninv_MakeOutDate = MyBase.Columns("inv_MakeOutDate")
            Me.columninv_Name = MyBase.Columns("inv_Name")
            Me.columninv_Price = MyBase.Columns("inv_Price")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
            Me.columnFizetve = MyBase.Columns("Fizetve")
            Me.columninv_DeadlineDate = MyBase.Columns("inv_DeadlineDate")
        End Sub

        ''' <summary>
        ''' Column order here defines ItemArray positions and must match the parameter order of
        ''' AddisvInvoiceRow. MappingType.Element writes each column as a child element when the
        ''' table is serialized to XML.
        ''' </summary>
        Private Sub InitClass()
            Me.columninv_UniId = New Global.System.Data.DataColumn("inv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_UniId)
            Me.columninv_Number = New Global.System.Data.DataColumn("inv_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Number)
            Me.columninv_MakeOutDate = New Global.System.Data.DataColumn("inv_MakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_MakeOutDate)
            Me.columninv_Name = New Global.System.Data.DataColumn("inv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Name)
            Me.columninv_Price = New Global.System.Data.DataColumn("inv_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Price)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
            Me.columnFizetve = New Global.System.Data.DataColumn("Fizetve", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFizetve)
            Me.columninv_DeadlineDate = New Global.System.Data.DataColumn("inv_DeadlineDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_DeadlineDate)
            ' The trailing True makes this constraint the table's primary key on inv_UniId, which
            ' FindByinv_UniId searches. Constraint1 is the name under which it appears in
            ' Constraints.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columninv_UniId}, true))
            ' A primary key column cannot hold DBNull once a row is in the table, which is why the
            ' inv_UniId getter carries no DBNull handling, unlike the other columns.
            Me.columninv_UniId.AllowDBNull = false
            Me.columninv_UniId.Unique = true
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's columns. It is not in Rows and not checked
        ''' against the key until it is passed to AddisvInvoiceRow.
        ''' </summary>
        Public Function NewisvInvoiceRow() As isvInvoiceRow
            Return CType(Me.NewRow,isvInvoiceRow)
        End Function

        ''' <summary>
        ''' Called by the base NewRow. Producing the typed row here is what makes the CType casts in
        ''' NewisvInvoiceRow, Item and AddisvInvoiceRow succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvInvoiceRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use when it allocates arrays of rows for this
        ''' table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvInvoiceRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once, rather than marking it Deleted as
        ''' row.Delete does, so no deleted version of it stays in Rows.
        ''' </summary>
        Public Sub RemoveisvInvoiceRow(ByVal row As isvInvoiceRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class isvInvoiceRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, cached once in the constructor so each accessor reaches its column
        ''' field without a name lookup.
        ''' </summary>
        Private tableisvInvoice As isvInvoiceDataTable

        ''' <summary>
        ''' Friend, so rows come from the table's NewRow path, where the builder binds the row to
        ''' its table. The cast assumes that table is an isvInvoiceDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvInvoice = CType(Me.Table,isvInvoiceDataTable)
        End Sub

        ''' <summary>
        ''' There is no Try here. A row from NewisvInvoiceRow whose inv_UniId has not been set yet
        ''' still holds DBNull, and reading it then raises InvalidCastException directly rather than
        ''' StrongTypingException.
        ''' </summary>
        Public Property inv_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvInvoice.inv_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                ' For a row already in the table, the new value is checked against the unique key
                ' immediately, so using another row's inv_UniId throws.
                Me(Me.tableisvInvoice.inv_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading DBNull makes the cast fail. The InvalidCastException is rewrapped as
        ''' StrongTypingException with the original as its inner exception, so callers should test
        ''' Isinv_NumberNull first.
        ''' </summary>
        Public Property inv_Number() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.inv_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvInvoice.inv_NumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date is a value type, so the getter has no Nothing to return for a missing date and
        ''' reports DBNull by throwing StrongTypingException.
        ''' </summary>
        Public Property inv_MakeOutDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.inv_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableisvInvoice.inv_MakeOutDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull handling as inv_Number. An empty string is a stored value and reads back
        ''' normally.
        ''' </summary>
        Public Property inv_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.inv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvInvoice.inv_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal keeps the stored amount without binary floating-point rounding. DBNull throws
        ''' StrongTypingException, as with the other nullable columns.
        ''' </summary>
        Public Property inv_Price() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.inv_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableisvInvoice.inv_PriceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same rewrap of a DBNull cast failure; test Iscurr_NameNull before reading a row that may
        ''' lack it.
        ''' </summary>
        Public Property curr_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvInvoice.curr_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as inv_Price for the Fizetve column; call IsFizetveNull before reading when
        ''' the value may be missing.
        ''' </summary>
        Public Property Fizetve() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.FizetveColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableisvInvoice.FizetveColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A missing deadline throws on read; Isinv_DeadlineDateNull is the non-throwing test.
        ''' </summary>
        Public Property inv_DeadlineDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.inv_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableisvInvoice.inv_DeadlineDateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull tests the row's current value for DBNull. Checking it first avoids the
        ''' StrongTypingException raised by the typed getter.
        ''' </summary>
        Public Function Isinv_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_NumberColumn)
        End Function

        ''' <summary>
        ''' Convert.DBNull is the marker a DataRow stores for a missing value. Afterwards inv_Number
        ''' throws on read until a string is set again.
        ''' </summary>
        Public Sub Setinv_NumberNull()
            Me(Me.tableisvInvoice.inv_NumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_MakeOutDateColumn)
        End Function

        ''' <summary>
        ''' Needed for Date columns: assigning Nothing to the Date property stores the default Date
        ''' value, not DBNull.
        ''' </summary>
        Public Sub Setinv_MakeOutDateNull()
            Me(Me.tableisvInvoice.inv_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_NameColumn)
        End Function

        Public Sub Setinv_NameNull()
            Me(Me.tableisvInvoice.inv_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_PriceColumn)
        End Function

        ''' <summary>
        ''' Clearing the price stores DBNull, which is distinct from zero. inv_Price then throws on
        ''' read while Isinv_PriceNull returns True.
        ''' </summary>
        Public Sub Setinv_PriceNull()
            Me(Me.tableisvInvoice.inv_PriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.curr_NameColumn)
        End Function

        Public Sub Setcurr_NameNull()
            Me(Me.tableisvInvoice.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFizetveNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.FizetveColumn)
        End Function

        ''' <summary>
        ''' Assigning Nothing to the Decimal property would store 0, so this is how to mark Fizetve
        ''' as missing through the typed API.
        ''' </summary>
        Public Sub SetFizetveNull()
            Me(Me.tableisvInvoice.FizetveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.inv_DeadlineDateColumn)
        End Function

        Public Sub Setinv_DeadlineDateNull()
            Me(Me.tableisvInvoice.inv_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istClientDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references. This table defines no key, so duplicate client_TechId values
        ''' are accepted and there is no Find method.
        ''' </summary>
        Private columnclient_TechId As Global.System.Data.DataColumn
        Private columnclient_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' Built like isvInvoiceDataTable. The name istClient is what the data set's InitVars uses
        ''' to locate this table after a clone.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istClient"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_TechId
            End Get
        End Property

        Public ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property grids; reports Rows.Count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' A positional index into Rows. The cast succeeds because NewRowFromBuilder creates
        ''' istClientRow objects.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istClientRow
            Get
                Return CType(Me.Rows(index),istClientRow)
            End Get
        End Property

        Public Overloads Sub AddistClientRow(ByVal row As istClientRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values are placed by position: client_TechId at 0 and client_Name at 1, matching the
        ''' order in InitClass.
        ''' </summary>
        Public Overloads Function AddistClientRow(ByVal client_TechId As Integer, ByVal client_Name As String) As istClientRow
            Dim rowistClientRow As istClientRow = CType(Me.NewRow,istClientRow)
            Dim columnValuesArray() As Object = New Object() {client_TechId, client_Name}
            rowistClientRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistClientRow)
            Return rowistClientRow
        End Function

        ''' <summary>
        ''' For Each over the table walks Rows and yields istClientRow objects typed as Object.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Base clone followed by InitVars, so the copy's column fields refer to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istClientDataTable = CType(MyBase.Clone,istClientDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Keeps clones and copies typed as istClientDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istClientDataTable
        End Function

        Friend Sub InitVars()
            Me.columnclient_TechId = MyBase.Columns("client_TechId")
            Me.columnclient_Name = MyBase.Columns("client_Name")
        End Sub

        ''' <summary>
        ''' Two columns with no constraint and AllowDBNull left at its default, so both may hold
        ''' DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnclient_TechId = New Global.System.Data.DataColumn("client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_TechId)
            Me.columnclient_Name = New Global.System.Data.DataColumn("client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
        End Sub

        Public Function NewistClientRow() As istClientRow
            Return CType(Me.NewRow,istClientRow)
        End Function

        ''' <summary>
        ''' Called by the base NewRow; this is why the casts to istClientRow hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istClientRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istClientRow)
        End Function

        ''' <summary>
        ''' Takes the row out of the table immediately instead of marking it Deleted.
        ''' </summary>
        Public Sub RemoveistClientRow(ByVal row As istClientRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istClientRow
        Inherits Global.System.Data.DataRow

        Private tableistClient As istClientDataTable

        ''' <summary>
        ''' Caches the owning table; the cast assumes the row was created by an istClientDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistClient = CType(Me.Table,istClientDataTable)
        End Sub

        ''' <summary>
        ''' Unlike inv_UniId, this integer column allows DBNull, so the getter rewraps the failed
        ''' cast as StrongTypingException. Check Isclient_TechIdNull first.
        ''' </summary>
        Public Property client_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistClient.client_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull name throws StrongTypingException; Isclient_NameNull is the non-throwing test.
        ''' </summary>
        Public Property client_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistClient.client_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClient.client_NameColumn) = value
            End Set
        End Property

        Public Function Isclient_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_TechIdColumn)
        End Function

        ''' <summary>
        ''' Assigning Nothing to the Integer property would store 0, so this sub is how the typed
        ''' API stores DBNull in client_TechId.
        ''' </summary>
        Public Sub Setclient_TechIdNull()
            Me(Me.tableistClient.client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableistClient.client_NameColumn)
        End Function

        Public Sub Setclient_NameNull()
            Me(Me.tableistClient.client_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class OfficeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Fourteen cached columns. The field order mirrors InitClass, which fixes the ItemArray
        ''' positions AddOfficeRow relies on.
        ''' </summary>
        Private columninv_invtype_UniId As Global.System.Data.DataColumn
        Private columninv_Name As Global.System.Data.DataColumn
        Private columninv_PostCode As Global.System.Data.DataColumn
        Private columninv_City As Global.System.Data.DataColumn
        Private columninv_Address As Global.System.Data.DataColumn
        Private columninv_Country As Global.System.Data.DataColumn
        Private columncenter_Name As Global.System.Data.DataColumn
        Private columncenter_CompanyLogo As Global.System.Data.DataColumn
        Private columnoffice_PostCode As Global.System.Data.DataColumn
        Private columnoffice_City As Global.System.Data.DataColumn
        Private columnoffice_Address As Global.System.Data.DataColumn
        Private columnoffice_Phone As Global.System.Data.DataColumn
        Private columnoffice_EMail As Global.System.Data.DataColumn
        Private columnoffice_Fax As Global.System.Data.DataColumn

        ''' <summary>
        ''' Built like the other tables. No key or constraint is added, so several rows may share
        ''' any value.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Office"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property inv_invtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_invtype_UniId
            End Get
        End Property

        Public ReadOnly Property inv_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Name
            End Get
        End Property

        Public ReadOnly Property inv_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PostCode
            End Get
        End Property

        Public ReadOnly Property inv_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_City
            End Get
        End Property

        Public ReadOnly Property inv_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Address
            End Get
        End Property

        Public ReadOnly Property inv_CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Country
            End Get
        End Property

        Public ReadOnly Property center_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_Name
            End Get
        End Property

        Public ReadOnly Property center_CompanyLogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_CompanyLogo
            End Get
        End Property

        Public ReadOnly Property office_PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PostCode
            End Get
        End Property

        Public ReadOnly Property office_CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_City
            End Get
        End Property

        Public ReadOnly Property office_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Address
            End Get
        End Property

        Public ReadOnly Property office_PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Phone
            End Get
        End Property

        Public ReadOnly Property office_EMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_EMail
            End Get
        End Property

        Public ReadOnly Property office_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Fax
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property grids; reports Rows.Count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' A positional index into Rows. This table offers no lookup by column value.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As OfficeRow
            Get
                Return CType(Me.Rows(index),OfficeRow)
            End Get
        End Property

        Public Overloads Sub AddOfficeRow(ByVal row As OfficeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Fourteen values packed by position. For example, center_CompanyLogo sits at position 7
        ''' and office_Fax at position 13. Swapping two string arguments is accepted without error
        ''' because they share a type.
        ''' </summary>
        Public Overloads Function AddOfficeRow(ByVal inv_invtype_UniId As Integer, ByVal inv_Name As String, ByVal inv_PostCode As String, ByVal inv_City As String, ByVal inv_Address As String, ByVal inv_Country As String, ByVal center_Name As String, ByVal center_CompanyLogo As Byte(), ByVal office_PostCode As String, ByVal office_City As String, ByVal office_Address As String, ByVal office_Phone As String, ByVal office_EMail As String, ByVal office_Fax As String) As OfficeRow
            Dim rowOfficeRow As OfficeRow = CType(Me.NewRow,OfficeRow)
            Dim columnValuesArray() As Object = New Object() {inv_invtype_UniId, inv_Name, inv_PostCode, inv_City, inv_Address, inv_Country, center_Name, center_CompanyLogo, office_PostCode, office_City, office_Address, office_Phone, office_EMail, office_Fax}
            rowOfficeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOfficeRow)
            Return rowOfficeRow
        End Function

        ''' <summary>
        ''' For Each over the table yields the OfficeRow objects from Rows, typed as Object.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Base clone followed by InitVars, so all fourteen column fields are re-read from the copy
        ''' by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OfficeDataTable = CType(MyBase.Clone,OfficeDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Keeps clones and copies typed as OfficeDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OfficeDataTable
        End Function

        ''' <summary>
        ''' Each lookup is by column name; a renamed column leaves its field Nothing and breaks the
        ''' matching OfficeRow property.
        ''' </summary>
        Friend Sub InitVars()
            Me.columninv_invtype_UniId = MyBase.Columns("inv_invtype_UniId")
            Me.columninv_Name = MyBase.Columns("inv_Name")
            Me.columninv_PostCode = MyBase.Columns("inv_PostCode")
            Me.columninv_City = MyBase.Columns("inv_City")
            Me.columninv_Address = MyBase.Columns("inv_Address")
            Me.columninv_Country = MyBase.Columns("inv_Country")
            Me.columncenter_Name = MyBase.Columns("center_Name")
            Me.columncenter_CompanyLogo = MyBase.Columns("center_CompanyLogo")
            Me.columnoffice_PostCode = MyBase.Columns("office_PostCode")
            Me.columnoffice_City = MyBase.Columns("office_City")
            Me.columnoffice_Address = MyBase.Columns("office_Address")
            Me.columnoffice_Phone = MyBase.Columns("office_Phone")
            Me.columnoffice_EMail = MyBase.Columns("office_EMail")
            Me.columnoffice_Fax = MyBase.Columns("office_Fax")
        End Sub

        ''' <summary>
        ''' Every column is a string except inv_invtype_UniId, which is Integer, and
        ''' center_CompanyLogo, which is Byte(). Each is mapped as an XML element.
        ''' </summary>
        Private Sub InitClass()
            Me.columninv_invtype_UniId = New Global.System.Data.DataColumn("inv_invtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_invtype_UniId)
            Me.columninv_Name = New Global.System.Data.DataColumn("inv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Name)
            Me.columninv_PostCode = New Global.System.Data.DataColumn("inv_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PostCode)
            Me.columninv_City = New Global.System.Data.DataColumn("inv_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_City)
            Me.columninv_Address = New Global.System.Data.DataColumn("inv_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Address)
            Me.columninv_Country = New Global.System.Data.DataColumn("inv_Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Country)
            Me.columncenter_Name = New Global.System.Data.DataColumn("center_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Name)
            ' A Byte() column is written as base64 text when the table is serialized to XML.
            Me.columncenter_CompanyLogo = New Global.System.Data.DataColumn("center_CompanyLogo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_CompanyLogo)
            Me.columnoffice_PostCode = New Global.System.Data.DataColumn("office_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_PostCode)
            Me.columnoffice_City = New Global.System.Data.DataColumn("office_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_City)
            Me.columnoffice_Address = New Global.System.Data.DataColumn("office_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Address)
            Me.columnoffice_Phone = New Global.System.Data.DataColumn("office_Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Phone)
            Me.columnoffice_EMail = New Global.System.Data.DataColumn("office_EMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_EMail)
            Me.columnoffice_Fax = New Global.System.Data.DataColumn("office_Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Fax)
        End Sub

        Public Function NewOfficeRow() As OfficeRow
            Return CType(Me.NewRow,OfficeRow)
        End Function

        ''' <summary>
        ''' Called by the base NewRow, so the casts to OfficeRow in this table hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OfficeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OfficeRow)
        End Function

        ''' <summary>
        ''' Takes the row out of Rows immediately rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveOfficeRow(ByVal row As OfficeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class OfficeRow
        Inherits Global.System.Data.DataRow

        Private tableOffice As OfficeDataTable

        ''' <summary>
        ''' Caches the owning OfficeDataTable so accessors reach its column fields directly.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOffice = CType(Me.Table,OfficeDataTable)
        End Sub

        ''' <summary>
        ''' An Integer column that may hold DBNull. Read Isinv_invtype_UniIdNull first, since the
        ''' getter throws StrongTypingException for a missing value.
        ''' </summary>
        Public Property inv_invtype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableOffice.inv_invtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableOffice.inv_invtype_UniIdColumn) = value
            End Set
        End Property

        Public Property inv_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableOffice.inv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOffice.inv_NameColumn) = value
            End Set
        End Property

        Public Property inv_PostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableOffice.inv_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOffice.inv_PostCodeColumn) = value
            End Set
        End Property

        Public Property inv_City() As String
            Get
                Try
                    Return CType(Me(Me.tableOffice.inv_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOffice.inv_CityColumn) = value
            End Set
        End Property

        Public Property inv_Address() As String
            Get
                Try
                    Return CType(Me(Me.tableOffice.inv_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOffice.inv_AddressColumn) = value
            End Set
        End Property

        Public Property inv_Country() As String
            Get
                Try
                    Return CType(Me(Me.tableOffice.inv_CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOffice.inv_CountryColumn) = value
            End Set
        End Property

        Public Property center_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableOffice.center_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOffice.center_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A missing logo raises StrongTypingException. Test Iscenter_CompanyLogoNull first when a
        ''' row may have no logo.
        ''' </summary>
        Public Property center_CompanyLogo() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableOffice.center_CompanyLogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableOffice.center_CompanyLogoColumn) = value
            End Set
        End Property

        Public Property office_PostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableOffice.office_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOffice.office_PostCodeColumn) = value
            End Set
        End Property

        Public Property office_City() As String
            Get
                Try
                    Return CType(Me(Me.tableOffice.office_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOffice.office_CityColumn) = value
            End Set
        End Property

        Public Property office_Address() As String
            Get
                Try
                    Return CType(Me(Me.tableOffice.office_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOffice.office_AddressColumn) = value
            End Set
        End Property

        Public Property office_Phone() As String
            Get
                Try
                    Return CType(Me(Me.tableOffice.office_PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOffice.office_PhoneColumn) = value
            End Set
        End Property

        Public Property office_EMail() As String
            Get
                Try
                    Return CType(Me(Me.tableOffice.office_EMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOffice.office_EMailColumn) = value
            End Set
        End Property

        Public Property office_Fax() As String
            Get
                Try
                    Return CType(Me(Me.tableOffice.office_FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableOffice.office_FaxColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The IsNull and SetNull pairs below follow the same pattern for each Office column: the
        ''' test avoids the getter's exception, and the setter stores Convert.DBNull.
        ''' </summary>
        Public Function Isinv_invtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableOffice.inv_invtype_UniIdColumn)
        End Function

        ''' <summary>
        ''' Assigning Nothing to the Integer property would store 0, so this is the typed way to
        ''' store DBNull in inv_invtype_UniId.
        ''' </summary>
        Public Sub Setinv_invtype_UniIdNull()
            Me(Me.tableOffice.inv_invtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_NameNull() As Boolean
            Return Me.IsNull(Me.tableOffice.inv_NameColumn)
        End Function

        Public Sub Setinv_NameNull()
            Me(Me.tableOffice.inv_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableOffice.inv_PostCodeColumn)
        End Function

        Public Sub Setinv_PostCodeNull()
            Me(Me.tableOffice.inv_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_CityNull() As Boolean
            Return Me.IsNull(Me.tableOffice.inv_CityColumn)
        End Function

        Public Sub Setinv_CityNull()
            Me(Me.tableOffice.inv_CityColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_AddressNull() As Boolean
            Return Me.IsNull(Me.tableOffice.inv_AddressColumn)
        End Function

        Public Sub Setinv_AddressNull()
            Me(Me.tableOffice.inv_AddressColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinv_CountryNull() As Boolean
            Return Me.IsNull(Me.tableOffice.inv_CountryColumn)
        End Function

        Public Sub Setinv_CountryNull()
            Me(Me.tableOffice.inv_CountryColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_NameNull() As Boolean
            Return Me.IsNull(Me.tableOffice.center_NameColumn)
        End Function

        Public Sub Setcenter_NameNull()
            Me(Me.tableOffice.center_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscenter_CompanyLogoNull() As Boolean
            Return Me.IsNull(Me.tableOffice.center_CompanyLogoColumn)
        End Function

        ''' <summary>
        ''' After this, center_CompanyLogo throws on read until a byte array is assigned again.
        ''' </summary>
        Public Sub Setcenter_CompanyLogoNull()
            Me(Me.tableOffice.center_CompanyLogoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isoffice_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableOffice.office_PostCodeColumn)
        End Function

        Public Sub Setoffice_PostCodeNull()
            Me(Me.tableOffice.office_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isoffice_CityNull() As Boolean
            Return Me.IsNull(Me.tableOffice.office_CityColumn)
        End Function

        Public Sub Setoffice_CityNull()
            Me(Me.tableOffice.office_CityColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isoffice_AddressNull() As Boolean
            Return Me.IsNull(Me.tableOffice.office_AddressColumn)
        End Function

        Public Sub Setoffice_AddressNull()
            Me(Me.tableOffice.office_AddressColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isoffice_PhoneNull() As Boolean
            Return Me.IsNull(Me.tableOffice.office_PhoneColumn)
        End Function

        Public Sub Setoffice_PhoneNull()
            Me(Me.tableOffice.office_PhoneColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isoffice_EMailNull() As Boolean
            Return Me.IsNull(Me.tableOffice.office_EMailColumn)
        End Function

        Public Sub Setoffice_EMailNull()
            Me(Me.tableOffice.office_EMailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isoffice_FaxNull() As Boolean
            Return Me.IsNull(Me.tableOffice.office_FaxColumn)
        End Function

        Public Sub Setoffice_FaxNull()
            Me(Me.tableOffice.office_FaxColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istBankAccountDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Two string columns with no key, so rows with the same account number can coexist.
        ''' </summary>
        Private columnbankacc_BankName As Global.System.Data.DataColumn
        Private columnbankacc_AccountNumber As Global.System.Data.DataColumn

        ''' <summary>
        ''' Built like the other tables; istBankAccount is the name InitVars uses to find it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istBankAccount"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property bankacc_BankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbankacc_BankName
            End Get
        End Property

        Public ReadOnly Property bankacc_AccountNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbankacc_AccountNumber
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional index into Rows; the cast holds because rows come from NewRowFromBuilder.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istBankAccountRow
            Get
                Return CType(Me.Rows(index),istBankAccountRow)
            End Get
        End Property

        Public Overloads Sub AddistBankAccountRow(ByVal row As istBankAccountRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' bankacc_BankName goes to position 0 and bankacc_AccountNumber to position 1. Passing
        ''' them in reverse is not detected, since both are strings.
        ''' </summary>
        Public Overloads Function AddistBankAccountRow(ByVal bankacc_BankName As String, ByVal bankacc_AccountNumber As String) As istBankAccountRow
            Dim rowistBankAccountRow As istBankAccountRow = CType(Me.NewRow,istBankAccountRow)
            Dim columnValuesArray() As Object = New Object() {bankacc_BankName, bankacc_AccountNumber}
            rowistBankAccountRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistBankAccountRow)
            Return rowistBankAccountRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Base clone followed by InitVars, so the copy's column fields refer to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istBankAccountDataTable = CType(MyBase.Clone,istBankAccountDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Keeps clones and copies typed as istBankAccountDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istBankAccountDataTable
        End Function

        Friend Sub InitVars()
            Me.columnbankacc_BankName = MyBase.Columns("bankacc_BankName")
            Me.columnbankacc_AccountNumber = MyBase.Columns("bankacc_AccountNumber")
        End Sub

        ''' <summary>
        ''' No constraints are added, and both columns accept DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnbankacc_BankName = New Global.System.Data.DataColumn("bankacc_BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankacc_BankName)
            Me.columnbankacc_AccountNumber = New Global.System.Data.DataColumn("bankacc_AccountNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankacc_AccountNumber)
        End Sub

        Public Function NewistBankAccountRow() As istBankAccountRow
            Return CType(Me.NewRow,istBankAccountRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istBankAccountRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istBankAccountRow)
        End Function

        ''' <summary>
        ''' Takes the row out of the table immediately instead of marking it Deleted.
        ''' </summary>
        Public Sub RemoveistBankAccountRow(ByVal row As istBankAccountRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istBankAccountRow
        Inherits Global.System.Data.DataRow

        Private tableistBankAccount As istBankAccountDataTable

        ''' <summary>
        ''' Caches the owning table; the cast assumes an istBankAccountDataTable created the row.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistBankAccount = CType(Me.Table,istBankAccountDataTable)
        End Sub

        ''' <summary>
        ''' DBNull makes the cast fail, and it is rethrown as StrongTypingException;
        ''' Isbankacc_BankNameNull is the non-throwing test.
        ''' </summary>
        Public Property bankacc_BankName() As String
            Get
                Try
                    Return CType(Me(Me.tableistBankAccount.bankacc_BankNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistBankAccount.bankacc_BankNameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same handling as bankacc_BankName. The account number is kept as a string, so leading
        ''' zeros and separators are stored as given.
        ''' </summary>
        Public Property bankacc_AccountNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistBankAccount.bankacc_AccountNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistBankAccount.bankacc_AccountNumberColumn) = value
            End Set
        End Property

        Public Function Isbankacc_BankNameNull() As Boolean
            Return Me.IsNull(Me.tableistBankAccount.bankacc_BankNameColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull; afterwards the bankacc_BankName getter throws until a value is set again.
        ''' </summary>
        Public Sub Setbankacc_BankNameNull()
            Me(Me.tableistBankAccount.bankacc_BankNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbankacc_AccountNumberNull() As Boolean
            Return Me.IsNull(Me.tableistBankAccount.bankacc_AccountNumberColumn)
        End Function

        Public Sub Setbankacc_AccountNumberNull()
            Me(Me.tableistBankAccount.bankacc_AccountNumberColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istCenterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' The table's single column.
        ''' </summary>
        Private columncenter_PaypromptTextOnReservation As Global.System.Data.DataColumn

        ''' <summary>
        ''' Built like the other tables; istCenter is the name InitVars uses to locate it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istCenter"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property center_PaypromptTextOnReservationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncenter_PaypromptTextOnReservation
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' No key is defined, so the table can hold several rows, and Item(0) is simply the first
        ''' one in Rows order.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCenterRow
            Get
                Return CType(Me.Rows(index),istCenterRow)
            End Get
        End Property

        Public Overloads Sub AddistCenterRow(ByVal row As istCenterRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The single value goes into the only column, at position 0.
        ''' </summary>
        Public Overloads Function AddistCenterRow(ByVal center_PaypromptTextOnReservation As String) As istCenterRow
            Dim rowistCenterRow As istCenterRow = CType(Me.NewRow,istCenterRow)
            Dim columnValuesArray() As Object = New Object() {center_PaypromptTextOnReservation}
            rowistCenterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCenterRow)
            Return rowistCenterRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Base clone followed by InitVars, so the copy's column field refers to its own column.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCenterDataTable = CType(MyBase.Clone,istCenterDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Keeps clones and copies typed as istCenterDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCenterDataTable
        End Function

        Friend Sub InitVars()
            Me.columncenter_PaypromptTextOnReservation = MyBase.Columns("center_PaypromptTextOnReservation")
        End Sub

        ''' <summary>
        ''' Creates the only column; no constraint is added, and the column accepts DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columncenter_PaypromptTextOnReservation = New Global.System.Data.DataColumn("center_PaypromptTextOnReservation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_PaypromptTextOnReservation)
        End Sub

        Public Function NewistCenterRow() As istCenterRow
            Return CType(Me.NewRow,istCenterRow)
        End Function

        ''' <summary>
        ''' Called by the base NewRow, so the casts to istCenterRow in this table hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCenterRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCenterRow)
        End Function

        Public Sub RemoveistCenterRow(ByVal row As istCenterRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCenterRow
        Inherits Global.System.Data.DataRow

        Private tableistCenter As istCenterDataTable

        ''' <summary>
        ''' Caches the owning istCenterDataTable for column access.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCenter = CType(Me.Table,istCenterDataTable)
        End Sub

        ''' <summary>
        ''' A missing text throws StrongTypingException on read; check
        ''' Iscenter_PaypromptTextOnReservationNull first.
        ''' </summary>
        Public Property center_PaypromptTextOnReservation() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_PaypromptTextOnReservationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCenter.center_PaypromptTextOnReservationColumn) = value
            End Set
        End Property

        Public Function Iscenter_PaypromptTextOnReservationNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PaypromptTextOnReservationColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, after which the typed getter throws until a string is set.
        ''' </summary>
        Public Sub Setcenter_PaypromptTextOnReservationNull()
            Me(Me.tableistCenter.center_PaypromptTextOnReservationColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
