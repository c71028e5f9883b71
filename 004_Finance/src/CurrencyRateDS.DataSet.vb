Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class CurrencyRateDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached typed reference to the rate table. InitClass sets it for a new set and InitVars
    ''' resets it after a clone, so the istCurrencyRate property can return it without a lookup by
    ''' name.
    ''' </summary>
    Private tableistCurrencyRate As istCurrencyRateDataTable
    ''' <summary>
    ''' Cached typed reference to the currency list table, kept in step with the Tables collection
    ''' in the same way as the rate table field.
    ''' </summary>
    Private tableistCurrency As istCurrencyDataTable

    ''' <summary>
    ''' InitClass runs between BeginInit and EndInit, so both tables and all their columns exist
    ''' before the constructor returns. A new instance therefore always starts with two empty
    ''' tables.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Content visibility makes a designer serialize the table's contents rather than assign a new
    ''' table object. The getter returns the cached field, which is Nothing only if InitVars found
    ''' no table of that name.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCurrencyRate() As istCurrencyRateDataTable
        Get
            Return Me.tableistCurrencyRate
        End Get
    End Property

    ''' <summary>
    ''' Same pattern for the currency list: returns the field set by InitClass or by InitVars.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCurrency() As istCurrencyDataTable
        Get
            Return Me.tableistCurrency
        End Get
    End Property

    ''' <summary>
    ''' The base clone copies structure without rows, and the cast holds because the copy has this
    ''' same derived type. InitVars then rebinds the cached table fields, and through them the
    ''' column fields, so the clone's typed properties return the clone's own tables.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CurrencyRateDS = CType(MyBase.Clone,CurrencyRateDS)
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Tables are looked up by exact name. A missing name leaves the field Nothing and the guard
    ''' skips the nested InitVars, so a table renamed in InitClass must be renamed here too.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableistCurrencyRate = CType(MyBase.Tables("istCurrencyRate"),istCurrencyRateDataTable)
        If (Not (Me.tableistCurrencyRate) Is Nothing) Then
            Me.tableistCurrencyRate.InitVars
        End If
        Me.tableistCurrency = CType(MyBase.Tables("istCurrency"),istCurrencyDataTable)
        If (Not (Me.tableistCurrency) Is Nothing) Then
            Me.tableistCurrency.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the set name, an empty prefix and the XML namespace used when the set is written to or
    ''' read from XML. It also sets a Hungarian culture as Locale, which the added tables take on
    ''' for string comparison and sorting.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "CurrencyRateDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/CurrencyRateDS.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With constraints enforced, adding a rate row whose currrate_UniId already exists raises
        ' a ConstraintException instead of storing a duplicate.
        Me.EnforceConstraints = true
        ' Each table is built completely, columns included, before it is added, so its column
        ' fields are already set when the set receives it.
        Me.tableistCurrencyRate = New istCurrencyRateDataTable
        MyBase.Tables.Add(Me.tableistCurrencyRate)
        Me.tableistCurrency = New istCurrencyDataTable
        MyBase.Tables.Add(Me.tableistCurrency)
    End Sub

    Partial Public Class istCurrencyRateDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' These column fields are filled by InitClass for a new table and by InitVars after a
        ''' clone. The row class reads and writes values through them rather than by column name.
        ''' </summary>
        Private columncurrrate_UniId As Global.System.Data.DataColumn
        Private columncurrrate_SysActive As Global.System.Data.DataColumn
        Private columncurrrate_curr_UniId As Global.System.Data.DataColumn
        Private columncurrrate_Date As Global.System.Data.DataColumn
        Private columncurrrate_Rate As Global.System.Data.DataColumn
        Private columncurrrate_Amount As Global.System.Data.DataColumn
        ''' <summary>
        ''' The currency name is stored on each rate row as plain text. No relation to the
        ''' istCurrency table is declared, so the two are not kept in agreement automatically.
        ''' </summary>
        Private columncurr_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass, so the name is already in place when the set later
        ''' looks the table up in InitVars.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istCurrencyRate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property currrate_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_UniId
            End Get
        End Property

        Public ReadOnly Property currrate_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_SysActive
            End Get
        End Property

        Public ReadOnly Property currrate_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_curr_UniId
            End Get
        End Property

        Public ReadOnly Property currrate_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_Date
            End Get
        End Property

        Public ReadOnly Property currrate_RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_Rate
            End Get
        End Property

        Public ReadOnly Property currrate_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrrate_Amount
            End Get
        End Property

        Public ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property browsers. Returns the plain row count, which is 0 for an empty
        ''' table.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows. An index outside 0 to Count - 1 throws from the underlying
        ''' collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCurrencyRateRow
            Get
                Return CType(Me.Rows(index),istCurrencyRateRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row created by NewistCurrencyRateRow. The unique constraint on currrate_UniId is
        ''' checked here, so a row with a duplicate id fails.
        ''' </summary>
        Public Overloads Sub AddistCurrencyRateRow(ByVal row As istCurrencyRateRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values are placed by position in column order, and the leading Nothing lets the
        ''' auto-increment column keep its generated id. For example, on a fresh table the first row
        ''' added this way gets currrate_UniId -1 and the second gets -2. currrate_Amount is a Byte,
        ''' so only 0 to 255 fit.
        ''' </summary>
        Public Overloads Function AddistCurrencyRateRow(ByVal currrate_SysActive As Boolean, ByVal currrate_curr_UniId As Integer, ByVal currrate_Date As Date, ByVal currrate_Rate As Decimal, ByVal currrate_Amount As Byte, ByVal curr_Name As String) As istCurrencyRateRow
            Dim rowistCurrencyRateRow As istCurrencyRateRow = CType(Me.NewRow,istCurrencyRateRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, currrate_SysActive, currrate_curr_UniId, currrate_Date, currrate_Rate, currrate_Amount, curr_Name}
            rowistCurrencyRateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCurrencyRateRow)
            Return rowistCurrencyRateRow
        End Function

        ''' <summary>
        ''' Rows.Find searches on the primary key set by the unique constraint in InitClass. It
        ''' returns Nothing when no row has that id.
        ''' </summary>
        Public Function FindBycurrrate_UniId(ByVal currrate_UniId As Integer) As istCurrencyRateRow
            Return CType(Me.Rows.Find(New Object() {currrate_UniId}),istCurrencyRateRow)
        End Function

        ''' <summary>
        ''' Enumerates the stored rows. Items come back typed as DataRow and can be cast to
        ''' istCurrencyRateRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' After the base class copies the structure, InitVars rebinds the seven column fields by
        ''' name, so they match the clone's own Columns collection.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCurrencyRateDataTable = CType(MyBase.Clone,istCurrencyRateDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this when it needs a new empty table of the same kind, which keeps
        ''' clones and copies typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCurrencyRateDataTable
        End Function

        ''' <summary>
        ''' Column fields are rebound by exact name. A missing column leaves its field Nothing, and
        ''' any row accessor that uses that field then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncurrrate_UniId = MyBase.Columns("currrate_UniId")
            Me.columncurrrate_SysActive = MyBase.Columns("currrate_SysActive")
            Me.columncurrrate_curr_UniId = MyBase.Columns("currrate_curr_UniId")
            Me.columncurrrate_Date = MyBase.Columns("currrate_Date")
            Me.columncurrrate_Rate = MyBase.Columns("currrate_Rate")
            Me.columncurrrate_Amount = MyBase.Columns("currrate_Amount")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
        End Sub

        ''' <summary>
        ''' Columns are added in the same order that AddistCurrencyRateRow uses for its value array,
        ''' so reordering them here shifts every value there.
        ''' </summary>
        Private Sub InitClass()
            Me.columncurrrate_UniId = New Global.System.Data.DataColumn("currrate_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrrate_UniId)
            Me.columncurrrate_SysActive = New Global.System.Data.DataColumn("currrate_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrrate_SysActive)
            Me.columncurrrate_curr_UniId = New Global.System.Data.DataColumn("currrate_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrrate_curr_UniId)
            ' New rows start with 0 here instead of DBNull, so Iscurrrate_curr_UniIdNull returns
            ' False until Setcurrrate_curr_UniIdNull is called.
            Me.columncurrrate_curr_UniId.DefaultValue = CType(0, Integer)
            Me.columncurrrate_Date = New Global.System.Data.DataColumn("currrate_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrrate_Date)
            Me.columncurrrate_Rate = New Global.System.Data.DataColumn("currrate_Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrrate_Rate)
            Me.columncurrrate_Amount = New Global.System.Data.DataColumn("currrate_Amount", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrrate_Amount)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
            ' The True argument makes this constraint the table's primary key, which
            ' FindBycurrrate_UniId depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncurrrate_UniId}, true))
            Me.columncurrrate_UniId.AutoIncrement = true
            ' A seed and step of -1 give new rows the ids -1, -2, -3 and so on, so ids created
            ' locally stay negative.
            Me.columncurrrate_UniId.AutoIncrementSeed = -1
            Me.columncurrrate_UniId.AutoIncrementStep = -1
            ' Together with auto-increment, this means a stored row's id is never DBNull, which is
            ' why its row property has no null handling.
            Me.columncurrrate_UniId.AllowDBNull = false
            Me.columncurrrate_UniId.Unique = true
        End Sub

        ''' <summary>
        ''' NewRow calls NewRowFromBuilder, so the cast always holds. The returned row stays
        ''' detached until it is passed to AddistCurrencyRateRow.
        ''' </summary>
        Public Function NewistCurrencyRateRow() As istCurrencyRateRow
            Return CType(Me.NewRow,istCurrencyRateRow)
        End Function

        ''' <summary>
        ''' Called by NewRow, so every row this table creates is an istCurrencyRateRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCurrencyRateRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type this table uses, for example when it builds arrays
        ''' of rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCurrencyRateRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out completely rather than marking it deleted, so no pending
        ''' deletion is left for change tracking.
        ''' </summary>
        Public Sub RemoveistCurrencyRateRow(ByVal row As istCurrencyRateRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCurrencyRateRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cached once in the constructor. Every accessor uses its column fields to
        ''' reach the cells.
        ''' </summary>
        Private tableistCurrencyRate As istCurrencyRateDataTable

        ''' <summary>
        ''' Rows are created by the owning table through NewRowFromBuilder, so Table is an
        ''' istCurrencyRateDataTable and the cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCurrencyRate = CType(Me.Table,istCurrencyRateDataTable)
        End Sub

        ''' <summary>
        ''' No DBNull guard is needed because the column forbids nulls and auto-increments, so every
        ''' row holds an id.
        ''' </summary>
        Public Property currrate_UniId() As Integer
            Get
                Return CType(Me(Me.tableistCurrencyRate.currrate_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCurrencyRate.currrate_UniIdColumn) = value
            End Set
        End Property

        Public Property currrate_SysActive() As Boolean
            Get
                ' Casting DBNull to Boolean throws InvalidCastException, which is rethrown as
                ' StrongTypingException. Call Iscurrrate_SysActiveNull first when the value may be
                ' missing.
                Try
                    Return CType(Me(Me.tableistCurrencyRate.currrate_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCurrencyRate.currrate_SysActiveColumn) = value
            End Set
        End Property

        Public Property currrate_curr_UniId() As Integer
            Get
                Try
                    ' This column defaults to 0, so the exception arises only after a null has
                    ' been stored explicitly or loaded from elsewhere.
                    Return CType(Me(Me.tableistCurrencyRate.currrate_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCurrencyRate.currrate_curr_UniIdColumn) = value
            End Set
        End Property

        Public Property currrate_Date() As Date
            Get
                Try
                    ' The same DBNull handling as the other nullable columns. Test with
                    ' Iscurrrate_DateNull before reading.
                    Return CType(Me(Me.tableistCurrencyRate.currrate_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistCurrencyRate.currrate_DateColumn) = value
            End Set
        End Property

        Public Property currrate_Rate() As Decimal
            Get
                Try
                    ' A missing rate throws instead of reading as 0, so a blank rate cannot pass
                    ' silently as zero.
                    Return CType(Me(Me.tableistCurrencyRate.currrate_RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistCurrencyRate.currrate_RateColumn) = value
            End Set
        End Property

        Public Property currrate_Amount() As Byte
            Get
                Try
                    ' Only values from 0 to 255 can be stored. The getter throws
                    ' StrongTypingException when the cell is DBNull.
                    Return CType(Me(Me.tableistCurrencyRate.currrate_AmountColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me.tableistCurrencyRate.currrate_AmountColumn) = value
            End Set
        End Property

        Public Property curr_Name() As String
            Get
                Try
                    ' A DBNull name throws here rather than returning Nothing. Use Iscurr_NameNull
                    ' to test it first.
                    Return CType(Me(Me.tableistCurrencyRate.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCurrencyRate.curr_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each nullable column has a pair: Is...Null tests the cell for DBNull and Set...Null
        ''' stores it. currrate_UniId has no pair because it cannot be null.
        ''' </summary>
        Public Function Iscurrrate_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistCurrencyRate.currrate_SysActiveColumn)
        End Function

        Public Sub Setcurrrate_SysActiveNull()
            ' Storing DBNull makes the matching getter throw until a real value is assigned again.
            Me(Me.tableistCurrencyRate.currrate_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscurrrate_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCurrencyRate.currrate_curr_UniIdColumn)
        End Function

        Public Sub Setcurrrate_curr_UniIdNull()
            ' Overrides the 0 default set in InitClass, after which the currrate_curr_UniId getter
            ' throws.
            Me(Me.tableistCurrencyRate.currrate_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscurrrate_DateNull() As Boolean
            Return Me.IsNull(Me.tableistCurrencyRate.currrate_DateColumn)
        End Function

        Public Sub Setcurrrate_DateNull()
            Me(Me.tableistCurrencyRate.currrate_DateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscurrrate_RateNull() As Boolean
            Return Me.IsNull(Me.tableistCurrencyRate.currrate_RateColumn)
        End Function

        Public Sub Setcurrrate_RateNull()
            Me(Me.tableistCurrencyRate.currrate_RateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscurrrate_AmountNull() As Boolean
            Return Me.IsNull(Me.tableistCurrencyRate.currrate_AmountColumn)
        End Function

        Public Sub Setcurrrate_AmountNull()
            Me(Me.tableistCurrencyRate.currrate_AmountColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCurrencyRate.curr_NameColumn)
        End Function

        Public Sub Setcurr_NameNull()
            Me(Me.tableistCurrencyRate.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istCurrencyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields for the two-column currency list, bound by InitClass and rebound by
        ''' InitVars after a clone.
        ''' </summary>
        Private columncurr_UniId As Global.System.Data.DataColumn
        Private columncurr_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' Uses the same construction order as the rate table: the name is set first, then the
        ''' columns are built inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istCurrency"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_UniId
            End Get
        End Property

        Public ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows. An index outside 0 to Count - 1 throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCurrencyRow
            Get
                Return CType(Me.Rows(index),istCurrencyRow)
            End Get
        End Property

        ''' <summary>
        ''' This table declares no key or constraint, so duplicate ids and duplicate names are both
        ''' accepted.
        ''' </summary>
        Public Overloads Sub AddistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values go to curr_UniId and then curr_Name by position. Unlike the rate table, the id
        ''' must be passed in because this column does not auto-increment.
        ''' </summary>
        Public Overloads Function AddistCurrencyRow(ByVal curr_UniId As Integer, ByVal curr_Name As String) As istCurrencyRow
            Dim rowistCurrencyRow As istCurrencyRow = CType(Me.NewRow,istCurrencyRow)
            Dim columnValuesArray() As Object = New Object() {curr_UniId, curr_Name}
            rowistCurrencyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCurrencyRow)
            Return rowistCurrencyRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' InitVars rebinds both column fields to the clone's own columns by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCurrencyDataTable = CType(MyBase.Clone,istCurrencyDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCurrencyDataTable
        End Function

        ''' <summary>
        ''' A missing column name leaves its field Nothing, and the row accessors for that column
        ''' then fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
        End Sub

        ''' <summary>
        ''' Both columns allow DBNull and have no defaults. Without a primary key, this table offers
        ''' no find-by-id method, and Rows.Find cannot be used on it.
        ''' </summary>
        Private Sub InitClass()
            Me.columncurr_UniId = New Global.System.Data.DataColumn("curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_UniId)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
        End Sub

        Public Function NewistCurrencyRow() As istCurrencyRow
            Return CType(Me.NewRow,istCurrencyRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCurrencyRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCurrencyRow)
        End Function

        ''' <summary>
        ''' Removes the row completely rather than marking it deleted.
        ''' </summary>
        Public Sub RemoveistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCurrencyRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cached at construction for column access.
        ''' </summary>
        Private tableistCurrency As istCurrencyDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCurrency = CType(Me.Table,istCurrencyDataTable)
        End Sub

        Public Property curr_UniId() As Integer
            Get
                Try
                    ' Unlike currrate_UniId, this id column allows DBNull, so the getter guards
                    ' the cast and throws StrongTypingException on a missing value.
                    Return CType(Me(Me.tableistCurrency.curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCurrency.curr_UniIdColumn) = value
            End Set
        End Property

        Public Property curr_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistCurrency.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCurrency.curr_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Use this before reading curr_UniId on rows added without an id.
        ''' </summary>
        Public Function Iscurr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCurrency.curr_UniIdColumn)
        End Function

        Public Sub Setcurr_UniIdNull()
            ' Allowed because the column has neither a key nor a non-null rule.
            Me(Me.tableistCurrency.curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCurrency.curr_NameColumn)
        End Function

        Public Sub Setcurr_NameNull()
            Me(Me.tableistCurrency.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
