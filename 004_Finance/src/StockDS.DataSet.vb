Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class StockDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Holds the four typed tables. InitClass sets them when the set is built, and InitVars
    ''' re-points them after a clone. The typed properties below return these fields directly, so a
    ''' field left as Nothing by InitVars surfaces as a Nothing table to callers.
    ''' </summary>
    Private tableistStockOwn As istStockOwnDataTable
    Private tableistStock As istStockDataTable
    Private tableistOffice As istOfficeDataTable
    Private tableistStockMoveType As istStockMoveTypeDataTable

    ''' <summary>
    ''' Builds the schema only, so the new set has four empty tables and no rows. BeginInit and
    ''' EndInit bracket InitClass, which puts the table and column setup inside one initialization
    ''' block of the ISupportInitialize pattern that DataSet implements.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Content visibility makes the designer serializer write out what the table holds instead of
    ''' assigning the property itself. The property has no setter, so callers can use the table but
    ''' cannot replace it.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istStockOwn() As istStockOwnDataTable
        Get
            Return Me.tableistStockOwn
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istStock() As istStockDataTable
        Get
            Return Me.tableistStock
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istOffice() As istOfficeDataTable
        Get
            Return Me.tableistOffice
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istStockMoveType() As istStockMoveTypeDataTable
        Get
            Return Me.tableistStockMoveType
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone copies structure without rows and produces an instance of the runtime type,
    ''' which is why the cast to StockDS holds. The clone's fields are then re-bound by InitVars, so
    ''' its typed properties reach its own tables.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As StockDS = CType(MyBase.Clone,StockDS)
        ' Without this call, the clone's typed table fields would not be tied to the tables now
        ' held in its Tables collection.
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Re-binds each typed field by looking the table up by name in the base Tables collection,
    ''' then lets that table re-bind its own column fields. The strings here must match the
    ''' TableName each table constructor sets. A mismatch does not throw; it leaves that field
    ''' Nothing.
    ''' </summary>
    Friend Sub InitVars()
        ' Tables(name) gives Nothing when no table has that name. The check below then skips the
        ' column re-binding, and the typed property returns Nothing.
        Me.tableistStockOwn = CType(MyBase.Tables("istStockOwn"),istStockOwnDataTable)
        If (Not (Me.tableistStockOwn) Is Nothing) Then
            Me.tableistStockOwn.InitVars
        End If
        Me.tableistStock = CType(MyBase.Tables("istStock"),istStockDataTable)
        If (Not (Me.tableistStock) Is Nothing) Then
            Me.tableistStock.InitVars
        End If
        Me.tableistOffice = CType(MyBase.Tables("istOffice"),istOfficeDataTable)
        If (Not (Me.tableistOffice) Is Nothing) Then
            Me.tableistOffice.InitVars
        End If
        Me.tableistStockMoveType = CType(MyBase.Tables("istStockMoveType"),istStockMoveTypeDataTable)
        If (Not (Me.tableistStockMoveType) Is Nothing) Then
            Me.tableistStockMoveType.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the set-level properties first and then creates and adds the four tables. After this
    ''' call, Tables holds them at indexes 0 to 3 in the order added here.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "StockDS"
        ' An empty Prefix writes the set's XML elements without a namespace prefix.
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/StockDS.xsd"
        ' DataSet.Locale governs culture-sensitive string comparison for sorting, filtering and
        ' expressions on the tables inside. Tables that do not set their own locale follow it, so
        ' ordering of text columns follows Hungarian rules.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With constraints enforced, a violating change raises an exception as it is made rather
        ' than later. For example, it fires when a row reaches the non-nullable stockown_UniId
        ' column with no value.
        Me.EnforceConstraints = true
        ' Each table is created before it is added. Its own constructor has already built its
        ' columns, so the set receives a complete schema.
        Me.tableistStockOwn = New istStockOwnDataTable
        MyBase.Tables.Add(Me.tableistStockOwn)
        Me.tableistStock = New istStockDataTable
        MyBase.Tables.Add(Me.tableistStock)
        Me.tableistOffice = New istOfficeDataTable
        MyBase.Tables.Add(Me.tableistOffice)
        Me.tableistStockMoveType = New istStockMoveTypeDataTable
        MyBase.Tables.Add(Me.tableistStockMoveType)
    End Sub

    Partial Public Class istStockOwnDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields for this table. InitClass creates them in the order they are declared,
        ''' which is also the position order that ItemArray uses. InitVars re-fetches them by column
        ''' name after a clone.
        ''' </summary>
        Private columnstockown_UniId As Global.System.Data.DataColumn
        Private columnstockown_SysActive As Global.System.Data.DataColumn
        Private columnstockown_office_TechId As Global.System.Data.DataColumn
        Private columnstockown_stock_TechId As Global.System.Data.DataColumn
        Private columnstockown_Amount As Global.System.Data.DataColumn
        Private columnstock_Name As Global.System.Data.DataColumn
        Private columnAmount As Global.System.Data.DataColumn
        ''' <summary>
        ''' The three stockmove columns are created and re-bound like the others, but
        ''' AddistStockOwnRow never sets them. Rows added through that overload keep their defaults:
        ''' DBNull for the type and comment, and 0 for stockmove_Amount.
        ''' </summary>
        Private columnstockmove_stockmovetype_UniId As Global.System.Data.DataColumn
        Private columnstockmove_Amount As Global.System.Data.DataColumn
        Private columnstockmove_Comment As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass. It must equal the string StockDS.InitVars looks up,
        ''' or that lookup finds no table.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istStockOwn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' The column accessors return the cached field. The row class reads and writes through
        ''' them, so they are valid only after InitClass or InitVars has run.
        ''' </summary>
        Public ReadOnly Property stockown_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockown_UniId
            End Get
        End Property

        Public ReadOnly Property stockown_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockown_SysActive
            End Get
        End Property

        Public ReadOnly Property stockown_office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockown_office_TechId
            End Get
        End Property

        Public ReadOnly Property stockown_stock_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockown_stock_TechId
            End Get
        End Property

        Public ReadOnly Property stockown_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockown_Amount
            End Get
        End Property

        Public ReadOnly Property stock_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_Name
            End Get
        End Property

        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property

        ''' <summary>
        ''' Browsable(false) hides Count from property grids. The value is just the number of rows
        ''' in the collection, deleted-but-unaccepted rows included.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows by position. An index outside 0 to Count-1 raises the
        ''' collection's IndexOutOfRangeException, and the CType cannot fail because
        ''' NewRowFromBuilder makes every row an istStockOwnRow.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istStockOwnRow
            Get
                Return CType(Me.Rows(index),istStockOwnRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row made earlier with NewistStockOwnRow and filled by the caller. A row that
        ''' already belongs to a table is rejected by Rows.Add, and constraints are checked at this
        ''' point.
        ''' </summary>
        Public Overloads Sub AddistStockOwnRow(ByVal row As istStockOwnRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The parameters follow column positions 1 to 6. stockown_UniId is not a parameter because
        ''' the auto-increment column supplies it, and the trailing stockmove columns are not
        ''' parameters either.
        ''' </summary>
        Public Overloads Function AddistStockOwnRow(ByVal stockown_SysActive As Boolean, ByVal stockown_office_TechId As Integer, ByVal stockown_stock_TechId As Integer, ByVal stockown_Amount As Integer, ByVal stock_Name As String, ByVal Amount As Integer) As istStockOwnRow
            Dim rowistStockOwnRow As istStockOwnRow = CType(Me.NewRow,istStockOwnRow)
            ' ItemArray maps by position, so the order here must match the column order in
            ' InitClass. For example, (True, 3, 7, 10, "A", 2) gives SysActive True, office 3,
            ' stock 7, stockown_Amount 10, stock_Name "A" and Amount 2.
            Dim columnValuesArray() As Object = New Object() {Nothing, stockown_SysActive, stockown_office_TechId, stockown_stock_TechId, stockown_Amount, stock_Name, Amount}
            ' Nothing in the first slot leaves the value the auto-increment column gave the row in
            ' NewRow. The array has seven entries for ten columns, so the last three columns keep
            ' their defaults.
            rowistStockOwnRow.ItemArray = columnValuesArray
            ' The row becomes Added only here, and any constraint violation is raised by this call
            ' rather than by the ItemArray assignment above.
            Me.Rows.Add(rowistStockOwnRow)
            Return rowistStockOwnRow
        End Function

        ''' <summary>
        ''' Wraps the one key value in an Object array for Rows.Find. When no row matches, Find
        ''' returns Nothing, and CType of Nothing gives Nothing.
        ''' </summary>
        Public Function FindBystockown_UniId(ByVal stockown_UniId As Integer) As istStockOwnRow
            Return CType(Me.Rows.Find(New Object() {stockown_UniId}),istStockOwnRow)
        End Function

        ''' <summary>
        ''' Lets For Each run directly over the table. Items come back as Object, so a typed loop
        ''' variable casts each one. Adding or removing rows during the loop invalidates the
        ''' enumerator.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable.Clone copies the schema without rows and builds the new table through
        ''' CreateInstance, which is what makes this cast succeed. InitVars then points the clone's
        ''' column fields at its own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istStockOwnDataTable = CType(MyBase.Clone,istStockOwnDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this when it needs a fresh table of the same kind, as in Clone.
        ''' Returning the typed class keeps clones typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istStockOwnDataTable
        End Function

        ''' <summary>
        ''' Looks each column up by name. A column absent from the collection leaves its field
        ''' Nothing instead of throwing, so later typed access through that field fails at use.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnstockown_UniId = MyBase.Columns("stockown_UniId")
            Me.columnstockown_SysActive = MyBase.Columns("stockown_SysActive")
            Me.columnstockown_office_TechId = MyBase.Columns("stockown_office_TechId")
            Me.columnstockown_stock_TechId = MyBase.Columns("stockown_stock_TechId")
            Me.columnstockown_Amount = MyBase.Columns("stockown_Amount")
            Me.columnstock_Name = MyBase.Columns("stock_Name")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnstockmove_stockmovetype_UniId = MyBase.Columns("stockmove_stockmovetype_UniId")
            Me.columnstockmove_Amount = MyBase.Columns("stockmove_Amount")
            Me.columnstockmove_Comment = MyBase.Columns("stockmove_Comment")
        End Sub

        ''' <summary>
        ''' Runs once from the constructor. Each column is built and added in turn, which fixes the
        ''' position order, and the key column's settings are applied after all ten exist.
        ''' </summary>
        Private Sub InitClass()
            ' The arguments give name, type, no expression, and mapping as an XML child element.
            ' The other columns below follow the same form.
            Me.columnstockown_UniId = New Global.System.Data.DataColumn("stockown_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockown_UniId)
            Me.columnstockown_SysActive = New Global.System.Data.DataColumn("stockown_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockown_SysActive)
            Me.columnstockown_office_TechId = New Global.System.Data.DataColumn("stockown_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockown_office_TechId)
            Me.columnstockown_stock_TechId = New Global.System.Data.DataColumn("stockown_stock_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockown_stock_TechId)
            Me.columnstockown_Amount = New Global.System.Data.DataColumn("stockown_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockown_Amount)
            Me.columnstock_Name = New Global.System.Data.DataColumn("stock_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_Name)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnstockmove_stockmovetype_UniId = New Global.System.Data.DataColumn("stockmove_stockmovetype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockmove_stockmovetype_UniId)
            Me.columnstockmove_Amount = New Global.System.Data.DataColumn("stockmove_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockmove_Amount)
            ' With this default, a new row holds 0 in stockmove_Amount instead of DBNull, and that
            ' is why reading it needs no null check on fresh rows.
            Me.columnstockmove_Amount.DefaultValue = CType(0, Integer)
            Me.columnstockmove_Comment = New Global.System.Data.DataColumn("stockmove_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockmove_Comment)
            ' The insert gives back the item's one row, which the stale local row still holds until the screen's _Saved drops it.
            Me.columnstockown_UniId.AutoIncrement = true
            ' With seed -1 and step -1, rows created in this table get stockown_UniId values -1,
            ' -2, -3 and so on, in creation order. Each NewRow call takes the next value, even for
            ' a row that is never added.
            Me.columnstockown_UniId.AutoIncrementSeed = -1
            Me.columnstockown_UniId.AutoIncrementStep = -1
            ' Marks the key column non-nullable. Combined with EnforceConstraints on the set, a
            ' row whose stockown_UniId is DBNull cannot be stored.
            Me.columnstockown_UniId.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached row that already carries its auto-increment key and the
        ''' stockmove_Amount default. It is not in the table until passed to AddistStockOwnRow.
        ''' </summary>
        Public Function NewistStockOwnRow() As istStockOwnRow
            Return CType(Me.NewRow,istStockOwnRow)
        End Function

        ''' <summary>
        ''' NewRow calls this to build each row, so every row in the table is an istStockOwnRow and
        ''' the typed casts elsewhere hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istStockOwnRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class to use when it builds arrays of its rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istStockOwnRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright rather than marking it Deleted.
        ''' No pending delete is kept for it afterwards.
        ''' </summary>
        Public Sub RemoveistStockOwnRow(ByVal row As istStockOwnRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istStockOwnRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed table so each property reaches its column object without recasting
        ''' Me.Table.
        ''' </summary>
        Private tableistStockOwn As istStockOwnDataTable

        ''' <summary>
        ''' Rows are built only through the table's NewRowFromBuilder, so Me.Table is already an
        ''' istStockOwnDataTable when this cast runs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistStockOwn = CType(Me.Table,istStockOwnDataTable)
        End Sub

        ''' <summary>
        ''' This getter has no DBNull guard, unlike the others. The column is declared non-nullable
        ''' and filled by auto-increment in InitClass.
        ''' </summary>
        Public Property stockown_UniId() As Integer
            Get
                Return CType(Me(Me.tableistStockOwn.stockown_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                ' Writing the key directly bypasses the auto-increment sequence. The table does
                ' not move its seed forward to skip a value set here.
                Me(Me.tableistStockOwn.stockown_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Me(column) returns DBNull.Value for an empty field, and casting that to Boolean throws
        ''' InvalidCastException. It is rethrown as StrongTypingException, so callers should test
        ''' Isstockown_SysActiveNull first.
        ''' </summary>
        Public Property stockown_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistStockOwn.stockown_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' The column indexer stores the value and checks it against the column's type and
                ' any constraint on the set.
                Me(Me.tableistStockOwn.stockown_SysActiveColumn) = value
            End Set
        End Property

        Public Property stockown_office_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistStockOwn.stockown_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistStockOwn.stockown_office_TechIdColumn) = value
            End Set
        End Property

        Public Property stockown_stock_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistStockOwn.stockown_stock_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistStockOwn.stockown_stock_TechIdColumn) = value
            End Set
        End Property

        Public Property stockown_Amount() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistStockOwn.stockown_AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistStockOwn.stockown_AmountColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' For the String column the same rule applies: an empty field raises
        ''' StrongTypingException, not Nothing. Use Isstock_NameNull to tell empty from text.
        ''' </summary>
        Public Property stock_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistStockOwn.stock_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistStockOwn.stock_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Amount and stockown_Amount are separate columns of this table, each with its own getter,
        ''' setter and null helpers.
        ''' </summary>
        Public Property Amount() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistStockOwn.AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistStockOwn.AmountColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each Is...Null / Set...Null pair below tests for, or stores, DBNull.Value in one column.
        ''' This is the way to clear a value, since the typed setters accept only non-null values of
        ''' the column type.
        ''' </summary>
        Public Function Isstockown_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistStockOwn.stockown_SysActiveColumn)
        End Function

        ''' <summary>
        ''' Storing DBNull here makes the stockown_SysActive getter throw until a value is set
        ''' again.
        ''' </summary>
        Public Sub Setstockown_SysActiveNull()
            Me(Me.tableistStockOwn.stockown_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isstockown_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistStockOwn.stockown_office_TechIdColumn)
        End Function

        Public Sub Setstockown_office_TechIdNull()
            Me(Me.tableistStockOwn.stockown_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isstockown_stock_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistStockOwn.stockown_stock_TechIdColumn)
        End Function

        Public Sub Setstockown_stock_TechIdNull()
            Me(Me.tableistStockOwn.stockown_stock_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isstockown_AmountNull() As Boolean
            Return Me.IsNull(Me.tableistStockOwn.stockown_AmountColumn)
        End Function

        Public Sub Setstockown_AmountNull()
            Me(Me.tableistStockOwn.stockown_AmountColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isstock_NameNull() As Boolean
            Return Me.IsNull(Me.tableistStockOwn.stock_NameColumn)
        End Function

        Public Sub Setstock_NameNull()
            Me(Me.tableistStockOwn.stock_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tableistStockOwn.AmountColumn)
        End Function

        Public Sub SetAmountNull()
            Me(Me.tableistStockOwn.AmountColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istStockDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields in position order. This table declares no key or auto-increment, so every
        ''' column accepts DBNull.
        ''' </summary>
        Private columnstock_UniId As Global.System.Data.DataColumn
        Private columnstock_TechId As Global.System.Data.DataColumn
        Private columnstock_SysActive As Global.System.Data.DataColumn
        Private columnstock_Name As Global.System.Data.DataColumn
        Private columnstock_Price As Global.System.Data.DataColumn

        ''' <summary>
        ''' The TableName "istStock" is the name StockDS.InitVars uses to find this table after a
        ''' clone.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istStock"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property stock_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_UniId
            End Get
        End Property

        Public ReadOnly Property stock_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_TechId
            End Get
        End Property

        Public ReadOnly Property stock_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_SysActive
            End Get
        End Property

        Public ReadOnly Property stock_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_Name
            End Get
        End Property

        Public ReadOnly Property stock_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_Price
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istStockRow
            Get
                Return CType(Me.Rows(index),istStockRow)
            End Get
        End Property

        Public Overloads Sub AddistStockRow(ByVal row As istStockRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' All five values are supplied by the caller, including stock_UniId, because nothing here
        ''' generates it. For example, (5, 12, True, "A", 9.50D) fills the columns in that order.
        ''' </summary>
        Public Overloads Function AddistStockRow(ByVal stock_UniId As Integer, ByVal stock_TechId As Integer, ByVal stock_SysActive As Boolean, ByVal stock_Name As String, ByVal stock_Price As Decimal) As istStockRow
            Dim rowistStockRow As istStockRow = CType(Me.NewRow,istStockRow)
            ' Positional like the other tables: the array order must match the column order that
            ' InitClass builds.
            Dim columnValuesArray() As Object = New Object() {stock_UniId, stock_TechId, stock_SysActive, stock_Name, stock_Price}
            rowistStockRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistStockRow)
            Return rowistStockRow
        End Function

        ''' <summary>
        ''' Enumerates the untyped row collection, with each item returned as Object.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Same clone path as the other tables. CreateInstance keeps the clone typed, and InitVars
        ''' re-binds its columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istStockDataTable = CType(MyBase.Clone,istStockDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Supplies a new istStockDataTable whenever the base class needs an empty copy.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istStockDataTable
        End Function

        ''' <summary>
        ''' Re-binds each column field by name. A missing name leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnstock_UniId = MyBase.Columns("stock_UniId")
            Me.columnstock_TechId = MyBase.Columns("stock_TechId")
            Me.columnstock_SysActive = MyBase.Columns("stock_SysActive")
            Me.columnstock_Name = MyBase.Columns("stock_Name")
            Me.columnstock_Price = MyBase.Columns("stock_Price")
        End Sub

        ''' <summary>
        ''' Creates the five columns. None is given a default or a non-null rule, so new rows start
        ''' with DBNull throughout.
        ''' </summary>
        Private Sub InitClass()
            Me.columnstock_UniId = New Global.System.Data.DataColumn("stock_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_UniId)
            Me.columnstock_TechId = New Global.System.Data.DataColumn("stock_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_TechId)
            Me.columnstock_SysActive = New Global.System.Data.DataColumn("stock_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_SysActive)
            Me.columnstock_Name = New Global.System.Data.DataColumn("stock_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_Name)
            ' The Decimal type keeps prices exact in base ten. The stock_Price getter casts to
            ' Decimal and fails only on DBNull.
            Me.columnstock_Price = New Global.System.Data.DataColumn("stock_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_Price)
        End Sub

        ''' <summary>
        ''' Returns a detached typed row. Add it with AddistStockRow(row) so it enters the table.
        ''' </summary>
        Public Function NewistStockRow() As istStockRow
            Return CType(Me.NewRow,istStockRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istStockRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istStockRow)
        End Function

        ''' <summary>
        ''' Removes the row from the collection outright, with no pending delete left behind.
        ''' </summary>
        Public Sub RemoveistStockRow(ByVal row As istStockRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istStockRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed table, set once in the constructor.
        ''' </summary>
        Private tableistStock As istStockDataTable

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder builds these rows.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistStock = CType(Me.Table,istStockDataTable)
        End Sub

        ''' <summary>
        ''' Unlike stockown_UniId, this key column is nullable, so the getter guards against DBNull
        ''' and rethrows the failed cast as StrongTypingException.
        ''' </summary>
        Public Property stock_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistStock.stock_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistStock.stock_UniIdColumn) = value
            End Set
        End Property

        Public Property stock_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistStock.stock_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistStock.stock_TechIdColumn) = value
            End Set
        End Property

        Public Property stock_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistStock.stock_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistStock.stock_SysActiveColumn) = value
            End Set
        End Property

        Public Property stock_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistStock.stock_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistStock.stock_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull price raises StrongTypingException here. Check Isstock_PriceNull before
        ''' reading.
        ''' </summary>
        Public Property stock_Price() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistStock.stock_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistStock.stock_PriceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The null helpers below read or write DBNull.Value through the same cached column objects
        ''' the typed properties use.
        ''' </summary>
        Public Function Isstock_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistStock.stock_UniIdColumn)
        End Function

        Public Sub Setstock_UniIdNull()
            Me(Me.tableistStock.stock_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isstock_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistStock.stock_TechIdColumn)
        End Function

        Public Sub Setstock_TechIdNull()
            Me(Me.tableistStock.stock_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isstock_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistStock.stock_SysActiveColumn)
        End Function

        Public Sub Setstock_SysActiveNull()
            Me(Me.tableistStock.stock_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isstock_NameNull() As Boolean
            Return Me.IsNull(Me.tableistStock.stock_NameColumn)
        End Function

        Public Sub Setstock_NameNull()
            Me(Me.tableistStock.stock_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isstock_PriceNull() As Boolean
            Return Me.IsNull(Me.tableistStock.stock_PriceColumn)
        End Function

        Public Sub Setstock_PriceNull()
            Me(Me.tableistStock.stock_PriceColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istOfficeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Two columns, both nullable, with no key declared.
        ''' </summary>
        Private columnoffice_TechId As Global.System.Data.DataColumn
        Private columnoffice_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' The name "istOffice" must match StockDS.InitVars for the lookup after a clone.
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
        ''' For example, (3, "Main") fills office_TechId 3 and office_Name "Main". The array order
        ''' follows the column order.
        ''' </summary>
        Public Overloads Function AddistOfficeRow(ByVal office_TechId As Integer, ByVal office_Name As String) As istOfficeRow
            Dim rowistOfficeRow As istOfficeRow = CType(Me.NewRow,istOfficeRow)
            Dim columnValuesArray() As Object = New Object() {office_TechId, office_Name}
            rowistOfficeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistOfficeRow)
            Return rowistOfficeRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the untyped row collection, with each item returned as Object.
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The clone copies the schema only. InitVars re-binds the two column fields of the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istOfficeDataTable = CType(MyBase.Clone,istOfficeDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Returning the typed class is what lets Clone cast its result to istOfficeDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istOfficeDataTable
        End Function

        ''' <summary>
        ''' Looks both columns up by name, leaving a field Nothing if its column is missing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnoffice_TechId = MyBase.Columns("office_TechId")
            Me.columnoffice_Name = MyBase.Columns("office_Name")
        End Sub

        ''' <summary>
        ''' Creates office_TechId and then office_Name. These are positions 0 and 1 for ItemArray.
        ''' </summary>
        Private Sub InitClass()
            Me.columnoffice_TechId = New Global.System.Data.DataColumn("office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_TechId)
            Me.columnoffice_Name = New Global.System.Data.DataColumn("office_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Name)
        End Sub

        ''' <summary>
        ''' The row returned is detached until passed to AddistOfficeRow(row).
        ''' </summary>
        Public Function NewistOfficeRow() As istOfficeRow
            Return CType(Me.NewRow,istOfficeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istOfficeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istOfficeRow)
        End Function

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveistOfficeRow(ByVal row As istOfficeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istOfficeRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed table, set in the constructor from Me.Table.
        ''' </summary>
        Private tableistOffice As istOfficeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistOffice = CType(Me.Table,istOfficeDataTable)
        End Sub

        ''' <summary>
        ''' An empty office_TechId fails the Integer cast, which is rethrown as
        ''' StrongTypingException.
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
        ''' Null helpers that read or write DBNull.Value in one column each.
        ''' </summary>
        Public Function Isoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_TechIdColumn)
        End Function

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

    Partial Public Class istStockMoveTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Three columns in position order, all nullable, with no key declared.
        ''' </summary>
        Private columnstockmovetype_UniId As Global.System.Data.DataColumn
        Private columnstockmovetype_Name As Global.System.Data.DataColumn
        Private columnstockmovetype_Sign As Global.System.Data.DataColumn

        ''' <summary>
        ''' The name "istStockMoveType" must match the lookup in StockDS.InitVars.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istStockMoveType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property stockmovetype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockmovetype_UniId
            End Get
        End Property

        Public ReadOnly Property stockmovetype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockmovetype_Name
            End Get
        End Property

        Public ReadOnly Property stockmovetype_SignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockmovetype_Sign
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istStockMoveTypeRow
            Get
                Return CType(Me.Rows(index),istStockMoveTypeRow)
            End Get
        End Property

        Public Overloads Sub AddistStockMoveTypeRow(ByVal row As istStockMoveTypeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' For example, (1, "X", -1) sets stockmovetype_UniId 1, stockmovetype_Name "X" and
        ''' stockmovetype_Sign -1. The values go into the columns by position.
        ''' </summary>
        Public Overloads Function AddistStockMoveTypeRow(ByVal stockmovetype_UniId As Integer, ByVal stockmovetype_Name As String, ByVal stockmovetype_Sign As Integer) As istStockMoveTypeRow
            Dim rowistStockMoveTypeRow As istStockMoveTypeRow = CType(Me.NewRow,istStockMoveTypeRow)
            Dim columnValuesArray() As Object = New Object() {stockmovetype_UniId, stockmovetype_Name, stockmovetype_Sign}
            rowistStockMoveTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistStockMoveTypeRow)
            Return rowistStockMoveTypeRow
        End Function

        ''' <summary>
        ''' Enumerates the untyped row collection, with each item returned as Object.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Schema-only copy, then InitVars re-binds the three column fields of the clone.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istStockMoveTypeDataTable = CType(MyBase.Clone,istStockMoveTypeDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Supplies the typed empty table that Clone needs for its cast.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istStockMoveTypeDataTable
        End Function

        ''' <summary>
        ''' Re-binds the column fields by name. A missing column leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnstockmovetype_UniId = MyBase.Columns("stockmovetype_UniId")
            Me.columnstockmovetype_Name = MyBase.Columns("stockmovetype_Name")
            Me.columnstockmovetype_Sign = MyBase.Columns("stockmovetype_Sign")
        End Sub

        ''' <summary>
        ''' Creates the three columns in the order ItemArray relies on. No defaults are given, so
        ''' new rows hold DBNull in each.
        ''' </summary>
        Private Sub InitClass()
            Me.columnstockmovetype_UniId = New Global.System.Data.DataColumn("stockmovetype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockmovetype_UniId)
            Me.columnstockmovetype_Name = New Global.System.Data.DataColumn("stockmovetype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockmovetype_Name)
            ' stockmovetype_Sign is stored as Integer, so any whole number is accepted. Nothing
            ' here limits its range.
            Me.columnstockmovetype_Sign = New Global.System.Data.DataColumn("stockmovetype_Sign", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockmovetype_Sign)
        End Sub

        ''' <summary>
        ''' The row returned is detached until passed to AddistStockMoveTypeRow(row).
        ''' </summary>
        Public Function NewistStockMoveTypeRow() As istStockMoveTypeRow
            Return CType(Me.NewRow,istStockMoveTypeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istStockMoveTypeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istStockMoveTypeRow)
        End Function

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveistStockMoveTypeRow(ByVal row As istStockMoveTypeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istStockMoveTypeRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed table, set in the constructor.
        ''' </summary>
        Private tableistStockMoveType As istStockMoveTypeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistStockMoveType = CType(Me.Table,istStockMoveTypeDataTable)
        End Sub

        ''' <summary>
        ''' A DBNull value fails the Integer cast and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property stockmovetype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistStockMoveType.stockmovetype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistStockMoveType.stockmovetype_UniIdColumn) = value
            End Set
        End Property

        Public Property stockmovetype_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistStockMoveType.stockmovetype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistStockMoveType.stockmovetype_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same guard as the other getters: test Isstockmovetype_SignNull before reading a row
        ''' whose sign may be empty.
        ''' </summary>
        Public Property stockmovetype_Sign() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistStockMoveType.stockmovetype_SignColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistStockMoveType.stockmovetype_SignColumn) = value
            End Set
        End Property

        Public Function Isstockmovetype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistStockMoveType.stockmovetype_UniIdColumn)
        End Function

        Public Sub Setstockmovetype_UniIdNull()
            Me(Me.tableistStockMoveType.stockmovetype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isstockmovetype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistStockMoveType.stockmovetype_NameColumn)
        End Function

        Public Sub Setstockmovetype_NameNull()
            Me(Me.tableistStockMoveType.stockmovetype_NameColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether stockmovetype_Sign holds DBNull.Value.
        ''' </summary>
        Public Function Isstockmovetype_SignNull() As Boolean
            Return Me.IsNull(Me.tableistStockMoveType.stockmovetype_SignColumn)
        End Function

        ''' <summary>
        ''' After this call, reading stockmovetype_Sign throws until a value is set again.
        ''' </summary>
        Public Sub Setstockmovetype_SignNull()
            Me(Me.tableistStockMoveType.stockmovetype_SignColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
