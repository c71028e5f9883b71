Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class FinanceTool2DS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Each field holds one typed table. InitClass creates them for a new set and InitVars re-reads
    ''' them by table name, so the typed properties below return a table without looking it up by
    ''' name.
    ''' </summary>
    Private tableistCurrency As istCurrencyDataTable
    Private tableistPaymentMode As istPaymentModeDataTable
    Private tableistCashRegister As istCashRegisterDataTable
    Private tableistTokenType As istTokenTypeDataTable
    Private tableistInvoiceType As istInvoiceTypeDataTable

    ''' <summary>
    ''' InitClass runs between BeginInit and EndInit, so the whole schema (five tables with their
    ''' columns) is built as one initialization before the set is returned to the caller.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Content visibility makes the designer serialize the table's columns and rows rather than a
    ''' reference to it. The property has no setter, so only InitClass and InitVars ever change
    ''' which table it returns.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCurrency() As istCurrencyDataTable
        Get
            ' Returns the field set by InitClass, or by the last InitVars after a Clone.
            Return Me.tableistCurrency
        End Get
    End Property

    ''' <summary>
    ''' It is Nothing only if InitVars found no table named istPaymentMode in the Tables collection.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istPaymentMode() As istPaymentModeDataTable
        Get
            Return Me.tableistPaymentMode
        End Get
    End Property

    ''' <summary>
    ''' The cash register table. It and istTokenType are the two tables here that carry a Boolean
    ''' column.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCashRegister() As istCashRegisterDataTable
        Get
            Return Me.tableistCashRegister
        End Get
    End Property

    ''' <summary>
    ''' The token type table, whose third column tokentype_Own is a Boolean flag stored per type.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istTokenType() As istTokenTypeDataTable
        Get
            Return Me.tableistTokenType
        End Get
    End Property

    ''' <summary>
    ''' The invoice type table, pairing invtype_UniId with invtype_Name and nothing else.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istInvoiceType() As istInvoiceTypeDataTable
        Get
            Return Me.tableistInvoiceType
        End Get
    End Property

    ''' <summary>
    ''' Base Clone copies the schema, without rows, into a new FinanceTool2DS. InitVars then points
    ''' the copy's fields at the tables in the copy's own Tables collection, so the copy's typed
    ''' properties read the copy's tables.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As FinanceTool2DS = CType(MyBase.Clone,FinanceTool2DS)
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Binds each field to the table of the matching name, then lets that table re-bind its own
    ''' column fields. The names used here must equal the TableName each table constructor sets, or
    ''' the field stays Nothing.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableistCurrency = CType(MyBase.Tables("istCurrency"),istCurrencyDataTable)
        ' A missing table leaves the field Nothing and skips the call, so the matching property
        ' returns Nothing instead of this method throwing.
        If (Not (Me.tableistCurrency) Is Nothing) Then
            Me.tableistCurrency.InitVars
        End If
        Me.tableistPaymentMode = CType(MyBase.Tables("istPaymentMode"),istPaymentModeDataTable)
        If (Not (Me.tableistPaymentMode) Is Nothing) Then
            Me.tableistPaymentMode.InitVars
        End If
        ' Same pattern for istCashRegister, whose InitVars re-binds four column fields,
        ' cashreg_InOut among them.
        Me.tableistCashRegister = CType(MyBase.Tables("istCashRegister"),istCashRegisterDataTable)
        If (Not (Me.tableistCashRegister) Is Nothing) Then
            Me.tableistCashRegister.InitVars
        End If
        Me.tableistTokenType = CType(MyBase.Tables("istTokenType"),istTokenTypeDataTable)
        If (Not (Me.tableistTokenType) Is Nothing) Then
            Me.tableistTokenType.InitVars
        End If
        ' The last table in the order InitClass adds them, handled like the four before it.
        Me.tableistInvoiceType = CType(MyBase.Tables("istInvoiceType"),istInvoiceTypeDataTable)
        If (Not (Me.tableistInvoiceType) Is Nothing) Then
            Me.tableistInvoiceType.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Builds the schema for a new set: name, namespace, culture and constraint checking first,
    ''' then the five tables in a fixed order. As a result, Tables(0) is istCurrency and Tables(4)
    ''' is istInvoiceType.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "FinanceTool2DS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/FinanceTool2DS.xsd"
        ' The hu-HU culture governs string comparison, sorting and filtering in this set. Each
        ' table added below takes this locale, because none of them sets its own.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With EnforceConstraints on, any constraint on these tables is checked as rows are added
        ' or changed, rather than being suspended.
        Me.EnforceConstraints = true
        ' Each table is created before Tables.Add, and its field keeps the same reference that the
        ' collection holds.
        Me.tableistCurrency = New istCurrencyDataTable
        MyBase.Tables.Add(Me.tableistCurrency)
        Me.tableistPaymentMode = New istPaymentModeDataTable
        MyBase.Tables.Add(Me.tableistPaymentMode)
        Me.tableistCashRegister = New istCashRegisterDataTable
        MyBase.Tables.Add(Me.tableistCashRegister)
        Me.tableistTokenType = New istTokenTypeDataTable
        MyBase.Tables.Add(Me.tableistTokenType)
        Me.tableistInvoiceType = New istInvoiceTypeDataTable
        MyBase.Tables.Add(Me.tableistInvoiceType)
    End Sub

    Partial Public Class istCurrencyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields cached by InitClass and re-bound by InitVars. The row properties use them
        ''' as keys, so no read looks a column up by name.
        ''' </summary>
        Private columncurr_UniId As Global.System.Data.DataColumn
        Private columncurr_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass, because FinanceTool2DS.InitVars finds this table by
        ''' exactly that name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istCurrency"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Exposes the column for sorting, filtering or reading a row by column. istCurrencyRow
        ''' uses it for every read and write of curr_UniId.
        ''' </summary>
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

        ''' <summary>
        ''' Same value as Rows.Count. Browsable false keeps it out of the designer's property grid.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given index. A valid index runs from 0 to Count-1; any other index
        ''' throws from Rows. The cast holds because NewRowFromBuilder builds every row of this
        ''' table.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCurrencyRow
            Get
                Return CType(Me.Rows(index),istCurrencyRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row made by NewistCurrencyRow of this same table. Rows.Add rejects a row that
        ''' belongs to another table or has already been added.
        ''' </summary>
        Public Overloads Sub AddistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values are placed by column position, so the array must follow the order in which
        ''' InitClass adds the columns. For example, AddistCurrencyRow(7, "A") gives curr_UniId 7
        ''' and curr_Name "A".
        ''' </summary>
        Public Overloads Function AddistCurrencyRow(ByVal curr_UniId As Integer, ByVal curr_Name As String) As istCurrencyRow
            Dim rowistCurrencyRow As istCurrencyRow = CType(Me.NewRow,istCurrencyRow)
            Dim columnValuesArray() As Object = New Object() {curr_UniId, curr_Name}
            rowistCurrencyRow.ItemArray = columnValuesArray
            ' The row joins the table only at this step, so constraint checks and change events
            ' fire here, not when ItemArray is set.
            Me.Rows.Add(rowistCurrencyRow)
            Return rowistCurrencyRow
        End Function

        ''' <summary>
        ''' Lets For Each run over the table itself, yielding each row in Rows order, the same as
        ''' For Each over Rows.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base copy has the same columns under the same names. InitVars re-binds the cached
        ''' column fields to the copy's own columns, so rows of the copy read the copy's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCurrencyDataTable = CType(MyBase.Clone,istCurrencyDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives the base class a new istCurrencyDataTable whenever it needs an empty instance of
        ''' this type, as Clone does, so copies stay typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCurrencyDataTable
        End Function

        ''' <summary>
        ''' Looks the columns up by name. A missing column leaves its field Nothing, and the
        ''' matching row property then fails when it is used.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
        End Sub

        ''' <summary>
        ''' The column order here sets the ItemArray positions used by AddistCurrencyRow. No column
        ''' gets a default value or a key, so either value may be DBNull. Element mapping writes
        ''' each column as an XML element.
        ''' </summary>
        Private Sub InitClass()
            Me.columncurr_UniId = New Global.System.Data.DataColumn("curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_UniId)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
        End Sub

        ''' <summary>
        ''' Returns a detached row that has this table's columns. The row joins the table only
        ''' through AddistCurrencyRow or Rows.Add.
        ''' </summary>
        Public Function NewistCurrencyRow() As istCurrencyRow
            Return CType(Me.NewRow,istCurrencyRow)
        End Function

        ''' <summary>
        ''' NewRow calls this, so every row the table makes is an istCurrencyRow. The casts in Item
        ''' and NewistCurrencyRow rely on that.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCurrencyRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class the row type, which it uses where it builds arrays of rows, as in
        ''' Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCurrencyRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, unlike Delete, which only marks
        ''' the row until AcceptChanges.
        ''' </summary>
        Public Sub RemoveistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCurrencyRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, cast once in the constructor, so each property reaches the typed
        ''' column fields without casting again.
        ''' </summary>
        Private tableistCurrency As istCurrencyDataTable

        ''' <summary>
        ''' Friend, so rows come only from the table's NewRowFromBuilder. That builder is what ties
        ''' Me.Table to an istCurrencyDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCurrency = CType(Me.Table,istCurrencyDataTable)
        End Sub

        ''' <summary>
        ''' Converting a DBNull value to Integer raises InvalidCastException, which is rethrown as
        ''' StrongTypingException. Call Iscurr_UniIdNull first when the value may be missing.
        ''' </summary>
        Public Property curr_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCurrency.curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCurrency.curr_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The string getter also throws on DBNull instead of returning Nothing, so a missing name
        ''' must be checked with Iscurr_NameNull.
        ''' </summary>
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
        ''' True when the column holds DBNull. This includes a new row before any value is set,
        ''' since the column has no default.
        ''' </summary>
        Public Function Iscurr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCurrency.curr_UniIdColumn)
        End Function

        ''' <summary>
        ''' The only way to clear the ID, because the property setter takes an Integer and cannot
        ''' carry DBNull.
        ''' </summary>
        Public Sub Setcurr_UniIdNull()
            Me(Me.tableistCurrency.curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCurrency.curr_NameColumn)
        End Function

        Public Sub Setcurr_NameNull()
            Me(Me.tableistCurrency.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istPaymentModeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields for paymode_UniId and paymode_NameHun, bound by InitClass and re-bound by
        ''' InitVars after a Clone.
        ''' </summary>
        Private columnpaymode_UniId As Global.System.Data.DataColumn
        Private columnpaymode_NameHun As Global.System.Data.DataColumn

        ''' <summary>
        ''' The name istPaymentMode must match the lookup in FinanceTool2DS.InitVars, or that
        ''' property of the set returns Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istPaymentMode"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property paymode_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_UniId
            End Get
        End Property

        Public ReadOnly Property paymode_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaymode_NameHun
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index runs from 0 to Count-1. The cast relies on NewRowFromBuilder making every row
        ''' an istPaymentModeRow.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istPaymentModeRow
            Get
                Return CType(Me.Rows(index),istPaymentModeRow)
            End Get
        End Property

        ''' <summary>
        ''' Accepts only a detached row made by this table's NewistPaymentModeRow.
        ''' </summary>
        Public Overloads Sub AddistPaymentModeRow(ByVal row As istPaymentModeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Positional like the other Add overloads. For example, (2, "B") puts 2 in paymode_UniId
        ''' and "B" in paymode_NameHun, in the order InitClass adds them.
        ''' </summary>
        Public Overloads Function AddistPaymentModeRow(ByVal paymode_UniId As Integer, ByVal paymode_NameHun As String) As istPaymentModeRow
            Dim rowistPaymentModeRow As istPaymentModeRow = CType(Me.NewRow,istPaymentModeRow)
            Dim columnValuesArray() As Object = New Object() {paymode_UniId, paymode_NameHun}
            rowistPaymentModeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistPaymentModeRow)
            Return rowistPaymentModeRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' InitVars re-binds the cached column fields to the copy's columns, looked up by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istPaymentModeDataTable = CType(MyBase.Clone,istPaymentModeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istPaymentModeDataTable
        End Function

        ''' <summary>
        ''' A renamed column would leave its field Nothing here, breaking the row property that
        ''' reads it.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnpaymode_UniId = MyBase.Columns("paymode_UniId")
            Me.columnpaymode_NameHun = MyBase.Columns("paymode_NameHun")
        End Sub

        ''' <summary>
        ''' paymode_UniId comes first and paymode_NameHun second; ItemArray positions follow this
        ''' order.
        ''' </summary>
        Private Sub InitClass()
            Me.columnpaymode_UniId = New Global.System.Data.DataColumn("paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_UniId)
            Me.columnpaymode_NameHun = New Global.System.Data.DataColumn("paymode_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameHun)
        End Sub

        Public Function NewistPaymentModeRow() As istPaymentModeRow
            Return CType(Me.NewRow,istPaymentModeRow)
        End Function

        ''' <summary>
        ''' Makes every row of this table an istPaymentModeRow, which the Item cast relies on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istPaymentModeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istPaymentModeRow)
        End Function

        ''' <summary>
        ''' Removes the row outright instead of marking it deleted, so no pending change is left to
        ''' save.
        ''' </summary>
        Public Sub RemoveistPaymentModeRow(ByVal row As istPaymentModeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istPaymentModeRow
        Inherits Global.System.Data.DataRow

        Private tableistPaymentMode As istPaymentModeDataTable

        ''' <summary>
        ''' Caches the typed table from the builder, so the properties below reach the column fields
        ''' directly.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPaymentMode = CType(Me.Table,istPaymentModeDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException on DBNull, so check Ispaymode_UniIdNull when the ID may be
        ''' missing.
        ''' </summary>
        Public Property paymode_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistPaymentMode.paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPaymentMode.paymode_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Throws on DBNull rather than returning Nothing; Ispaymode_NameHunNull tests for that
        ''' first.
        ''' </summary>
        Public Property paymode_NameHun() As String
            Get
                Try
                    Return CType(Me(Me.tableistPaymentMode.paymode_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPaymentMode.paymode_NameHunColumn) = value
            End Set
        End Property

        Public Function Ispaymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistPaymentMode.paymode_UniIdColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, which the Integer setter cannot do.
        ''' </summary>
        Public Sub Setpaymode_UniIdNull()
            Me(Me.tableistPaymentMode.paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispaymode_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableistPaymentMode.paymode_NameHunColumn)
        End Function

        Public Sub Setpaymode_NameHunNull()
            Me(Me.tableistPaymentMode.paymode_NameHunColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istCashRegisterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Four columns: an ID, a name, a currency ID and the Boolean cashreg_InOut.
        ''' </summary>
        Private columncashreg_UniId As Global.System.Data.DataColumn
        Private columncashreg_Name As Global.System.Data.DataColumn
        Private columncashreg_curr_UniId As Global.System.Data.DataColumn
        Private columncashreg_InOut As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "istCashRegister"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property cashreg_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_UniId
            End Get
        End Property

        Public ReadOnly Property cashreg_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_Name
            End Get
        End Property

        ''' <summary>
        ''' cashreg_curr_UniId holds a currency ID as a plain Integer. InitClass adds no relation to
        ''' istCurrency, so finding a register's currency name needs a manual lookup, for example
        ''' istCurrency.Select on curr_UniId.
        ''' </summary>
        Public ReadOnly Property cashreg_curr_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_curr_UniId
            End Get
        End Property

        Public ReadOnly Property cashreg_InOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncashreg_InOut
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istCashRegisterRow
            Get
                Return CType(Me.Rows(index),istCashRegisterRow)
            End Get
        End Property

        Public Overloads Sub AddistCashRegisterRow(ByVal row As istCashRegisterRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Four positional values in column order. For example, (1, "K", 5, False) gives
        ''' cashreg_UniId 1, cashreg_Name "K", cashreg_curr_UniId 5 and cashreg_InOut False.
        ''' </summary>
        Public Overloads Function AddistCashRegisterRow(ByVal cashreg_UniId As Integer, ByVal cashreg_Name As String, ByVal cashreg_curr_UniId As Integer, ByVal cashreg_InOut As Boolean) As istCashRegisterRow
            Dim rowistCashRegisterRow As istCashRegisterRow = CType(Me.NewRow,istCashRegisterRow)
            Dim columnValuesArray() As Object = New Object() {cashreg_UniId, cashreg_Name, cashreg_curr_UniId, cashreg_InOut}
            rowistCashRegisterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCashRegisterRow)
            Return rowistCashRegisterRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCashRegisterDataTable = CType(MyBase.Clone,istCashRegisterDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCashRegisterDataTable
        End Function

        ''' <summary>
        ''' Re-binds all four column fields by name. A missing cashreg_InOut column would leave its
        ''' field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncashreg_UniId = MyBase.Columns("cashreg_UniId")
            Me.columncashreg_Name = MyBase.Columns("cashreg_Name")
            Me.columncashreg_curr_UniId = MyBase.Columns("cashreg_curr_UniId")
            Me.columncashreg_InOut = MyBase.Columns("cashreg_InOut")
        End Sub

        ''' <summary>
        ''' The Boolean column is added last, so it sits at ItemArray position 3.
        ''' </summary>
        Private Sub InitClass()
            Me.columncashreg_UniId = New Global.System.Data.DataColumn("cashreg_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_UniId)
            Me.columncashreg_Name = New Global.System.Data.DataColumn("cashreg_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_Name)
            Me.columncashreg_curr_UniId = New Global.System.Data.DataColumn("cashreg_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_curr_UniId)
            Me.columncashreg_InOut = New Global.System.Data.DataColumn("cashreg_InOut", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncashreg_InOut)
        End Sub

        Public Function NewistCashRegisterRow() As istCashRegisterRow
            Return CType(Me.NewRow,istCashRegisterRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCashRegisterRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCashRegisterRow)
        End Function

        Public Sub RemoveistCashRegisterRow(ByVal row As istCashRegisterRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCashRegisterRow
        Inherits Global.System.Data.DataRow

        Private tableistCashRegister As istCashRegisterDataTable

        ''' <summary>
        ''' The cast gives the typed table whose column fields the four properties below use.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCashRegister = CType(Me.Table,istCashRegisterDataTable)
        End Sub

        Public Property cashreg_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCashRegister.cashreg_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCashRegister.cashreg_UniIdColumn) = value
            End Set
        End Property

        Public Property cashreg_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistCashRegister.cashreg_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistCashRegister.cashreg_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A currency ID stored as a plain Integer. It throws StrongTypingException on DBNull, so
        ''' test Iscashreg_curr_UniIdNull first.
        ''' </summary>
        Public Property cashreg_curr_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCashRegister.cashreg_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistCashRegister.cashreg_curr_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Throws on DBNull. FinanceInfoGrid.AddRows, reading a source column of this name, negates
        ''' a receipt's price for False and leaves it for True or DBNull. For example, 500 with
        ''' False becomes -500, and a GetSzorzoValue sign of -1 turns it back to 500.
        ''' </summary>
        Public Property cashreg_InOut() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCashRegister.cashreg_InOutColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCashRegister.cashreg_InOutColumn) = value
            End Set
        End Property

        Public Function Iscashreg_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashRegister.cashreg_UniIdColumn)
        End Function

        Public Sub Setcashreg_UniIdNull()
            Me(Me.tableistCashRegister.cashreg_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscashreg_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCashRegister.cashreg_NameColumn)
        End Function

        Public Sub Setcashreg_NameNull()
            Me(Me.tableistCashRegister.cashreg_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscashreg_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCashRegister.cashreg_curr_UniIdColumn)
        End Function

        Public Sub Setcashreg_curr_UniIdNull()
            Me(Me.tableistCashRegister.cashreg_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tells a missing flag apart from False, which the getter cannot do because it throws on
        ''' DBNull.
        ''' </summary>
        Public Function Iscashreg_InOutNull() As Boolean
            Return Me.IsNull(Me.tableistCashRegister.cashreg_InOutColumn)
        End Function

        Public Sub Setcashreg_InOutNull()
            Me(Me.tableistCashRegister.cashreg_InOutColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istTokenTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Three columns, the last of them the Boolean tokentype_Own.
        ''' </summary>
        Private columntokentype_UniId As Global.System.Data.DataColumn
        Private columntokentype_Name As Global.System.Data.DataColumn
        Private columntokentype_Own As Global.System.Data.DataColumn

        ''' <summary>
        ''' The name istTokenType is the key FinanceTool2DS.InitVars uses to find this table again
        ''' after a Clone.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istTokenType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property tokentype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntokentype_UniId
            End Get
        End Property

        Public ReadOnly Property tokentype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntokentype_Name
            End Get
        End Property

        Public ReadOnly Property tokentype_OwnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntokentype_Own
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istTokenTypeRow
            Get
                Return CType(Me.Rows(index),istTokenTypeRow)
            End Get
        End Property

        Public Overloads Sub AddistTokenTypeRow(ByVal row As istTokenTypeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' For example, (4, "T", True) stores tokentype_UniId 4, tokentype_Name "T" and
        ''' tokentype_Own True, by position.
        ''' </summary>
        Public Overloads Function AddistTokenTypeRow(ByVal tokentype_UniId As Integer, ByVal tokentype_Name As String, ByVal tokentype_Own As Boolean) As istTokenTypeRow
            Dim rowistTokenTypeRow As istTokenTypeRow = CType(Me.NewRow,istTokenTypeRow)
            Dim columnValuesArray() As Object = New Object() {tokentype_UniId, tokentype_Name, tokentype_Own}
            rowistTokenTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistTokenTypeRow)
            Return rowistTokenTypeRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istTokenTypeDataTable = CType(MyBase.Clone,istTokenTypeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istTokenTypeDataTable
        End Function

        ''' <summary>
        ''' Re-binds the three column fields of a cloned table by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columntokentype_UniId = MyBase.Columns("tokentype_UniId")
            Me.columntokentype_Name = MyBase.Columns("tokentype_Name")
            Me.columntokentype_Own = MyBase.Columns("tokentype_Own")
        End Sub

        ''' <summary>
        ''' The column order, ID then name then flag, fixes the positions AddistTokenTypeRow fills.
        ''' </summary>
        Private Sub InitClass()
            Me.columntokentype_UniId = New Global.System.Data.DataColumn("tokentype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntokentype_UniId)
            Me.columntokentype_Name = New Global.System.Data.DataColumn("tokentype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntokentype_Name)
            Me.columntokentype_Own = New Global.System.Data.DataColumn("tokentype_Own", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntokentype_Own)
        End Sub

        Public Function NewistTokenTypeRow() As istTokenTypeRow
            Return CType(Me.NewRow,istTokenTypeRow)
        End Function

        ''' <summary>
        ''' Every row made by NewRow comes through here as an istTokenTypeRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istTokenTypeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istTokenTypeRow)
        End Function

        Public Sub RemoveistTokenTypeRow(ByVal row As istTokenTypeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istTokenTypeRow
        Inherits Global.System.Data.DataRow

        Private tableistTokenType As istTokenTypeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistTokenType = CType(Me.Table,istTokenTypeDataTable)
        End Sub

        Public Property tokentype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistTokenType.tokentype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistTokenType.tokentype_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FinanceInfoGrid.AddRows appends a non-DBNull value of a source column of this name, in
        ''' parentheses, after the default label. For example, with "T" a cash receipt row reads
        ''' "Pénztárbizonylat (T)".
        ''' </summary>
        Public Property tokentype_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistTokenType.tokentype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistTokenType.tokentype_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Throws on DBNull like the other getters. Istokentype_OwnNull tells a missing value apart
        ''' from False.
        ''' </summary>
        Public Property tokentype_Own() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistTokenType.tokentype_OwnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistTokenType.tokentype_OwnColumn) = value
            End Set
        End Property

        Public Function Istokentype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistTokenType.tokentype_UniIdColumn)
        End Function

        Public Sub Settokentype_UniIdNull()
            Me(Me.tableistTokenType.tokentype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istokentype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistTokenType.tokentype_NameColumn)
        End Function

        Public Sub Settokentype_NameNull()
            Me(Me.tableistTokenType.tokentype_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Istokentype_OwnNull() As Boolean
            Return Me.IsNull(Me.tableistTokenType.tokentype_OwnColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, leaving the flag neither True nor False.
        ''' </summary>
        Public Sub Settokentype_OwnNull()
            Me(Me.tableistTokenType.tokentype_OwnColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istInvoiceTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields for invtype_UniId and invtype_Name, re-bound by InitVars after a Clone.
        ''' </summary>
        Private columninvtype_UniId As Global.System.Data.DataColumn
        Private columninvtype_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' The name istInvoiceType must match the lookup in FinanceTool2DS.InitVars.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istInvoiceType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property invtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvtype_UniId
            End Get
        End Property

        Public ReadOnly Property invtype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvtype_Name
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index runs from 0 to Count-1; the cast relies on NewRowFromBuilder.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istInvoiceTypeRow
            Get
                Return CType(Me.Rows(index),istInvoiceTypeRow)
            End Get
        End Property

        Public Overloads Sub AddistInvoiceTypeRow(ByVal row As istInvoiceTypeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' For example, (3, "C") puts 3 in invtype_UniId and "C" in invtype_Name, following the
        ''' column order in InitClass.
        ''' </summary>
        Public Overloads Function AddistInvoiceTypeRow(ByVal invtype_UniId As Integer, ByVal invtype_Name As String) As istInvoiceTypeRow
            Dim rowistInvoiceTypeRow As istInvoiceTypeRow = CType(Me.NewRow,istInvoiceTypeRow)
            Dim columnValuesArray() As Object = New Object() {invtype_UniId, invtype_Name}
            rowistInvoiceTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistInvoiceTypeRow)
            Return rowistInvoiceTypeRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The copy's column fields are re-bound to its own columns by InitVars.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istInvoiceTypeDataTable = CType(MyBase.Clone,istInvoiceTypeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istInvoiceTypeDataTable
        End Function

        Friend Sub InitVars()
            Me.columninvtype_UniId = MyBase.Columns("invtype_UniId")
            Me.columninvtype_Name = MyBase.Columns("invtype_Name")
        End Sub

        ''' <summary>
        ''' invtype_UniId is added first and invtype_Name second, and ItemArray positions follow
        ''' this order.
        ''' </summary>
        Private Sub InitClass()
            Me.columninvtype_UniId = New Global.System.Data.DataColumn("invtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvtype_UniId)
            Me.columninvtype_Name = New Global.System.Data.DataColumn("invtype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvtype_Name)
        End Sub

        Public Function NewistInvoiceTypeRow() As istInvoiceTypeRow
            Return CType(Me.NewRow,istInvoiceTypeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istInvoiceTypeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istInvoiceTypeRow)
        End Function

        ''' <summary>
        ''' Takes the row out of the collection at once, without leaving it marked as deleted.
        ''' </summary>
        Public Sub RemoveistInvoiceTypeRow(ByVal row As istInvoiceTypeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istInvoiceTypeRow
        Inherits Global.System.Data.DataRow

        Private tableistInvoiceType As istInvoiceTypeDataTable

        ''' <summary>
        ''' Friend, so rows are built only by this table's NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistInvoiceType = CType(Me.Table,istInvoiceTypeDataTable)
        End Sub

        Public Property invtype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistInvoiceType.invtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistInvoiceType.invtype_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FinanceInfoGrid.AddRows, finding a source column of this name, uses its text as the row
        ''' type in place of the default label. This getter itself throws on DBNull.
        ''' </summary>
        Public Property invtype_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistInvoiceType.invtype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistInvoiceType.invtype_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True for DBNull, including on a new row before the ID is set.
        ''' </summary>
        Public Function Isinvtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoiceType.invtype_UniIdColumn)
        End Function

        Public Sub Setinvtype_UniIdNull()
            Me(Me.tableistInvoiceType.invtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isinvtype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistInvoiceType.invtype_NameColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, which the String setter is not used for here.
        ''' </summary>
        Public Sub Setinvtype_NameNull()
            Me(Me.tableistInvoiceType.invtype_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
