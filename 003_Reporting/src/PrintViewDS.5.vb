' Holds a stock-movement table and its row type inside the PrintViewDS dataset. It gives each of
' its 32 columns a typed field, a Friend accessor and, for rows, a typed property. InitClass
' builds the columns once, and InitVars looks them up again by name so that the fields point at
' the columns of the instance they sit on, including a clone. Rows are created through NewRow,
' which the framework routes to NewRowFromBuilder and the row constructor, where each row caches
' its owning table. Row changes pass through the base DataTable first and are then raised again as
' typed events when a handler is attached.
Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet

    Partial Public Class isvStockMoveDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Each column accessor returns the field set by InitClass or InitVars. The row properties
        ''' index through these DataColumn objects instead of by name, so an accessor returns
        ''' Nothing if InitVars ran on a table that lacks that column name.
        ''' </summary>
        Friend ReadOnly Property stock_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_SysActive
            End Get
        End Property

        ''' <summary>
        ''' Like the other column accessors this is Friend, so only code in the same assembly can
        ''' reach the column object; rows use it for both reads and writes.
        ''' </summary>
        Friend ReadOnly Property stock_realizeserv_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_realizeserv_TechId
            End Get
        End Property

        Friend ReadOnly Property stock_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_Name
            End Get
        End Property

        ''' <summary>
        ''' The Decimal column behind stock_Price; the row getter casts to Decimal and throws if the
        ''' stored value is DBNull.
        ''' </summary>
        Friend ReadOnly Property stock_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_Price
            End Get
        End Property

        Friend ReadOnly Property stock_SignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_Sign
            End Get
        End Property

        Friend ReadOnly Property stock_MinLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_MinLimit
            End Get
        End Property

        Friend ReadOnly Property stock_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_Active
            End Get
        End Property

        ''' <summary>
        ''' stock_Date and the later Datum column are separate Date columns with their own fields,
        ''' so setting one never changes the other.
        ''' </summary>
        Friend ReadOnly Property stock_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_Date
            End Get
        End Property

        Friend ReadOnly Property stock_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_Type
            End Get
        End Property

        Friend ReadOnly Property stock_ShopperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_Shopper
            End Get
        End Property

        Friend ReadOnly Property stock_SupplyPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_SupplyPrice
            End Get
        End Property

        Friend ReadOnly Property stock_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_client_TechId
            End Get
        End Property

        ''' <summary>
        ''' Returns one of the four auto-increment, non-null, read-only columns configured at the
        ''' end of InitClass.
        ''' </summary>
        Friend ReadOnly Property stockmovetype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockmovetype_UniId
            End Get
        End Property

        Friend ReadOnly Property stockmovetype_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockmovetype_SysActive
            End Get
        End Property

        Friend ReadOnly Property stockmovetype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockmovetype_Name
            End Get
        End Property

        Friend ReadOnly Property stockmovetype_SignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstockmovetype_Sign
            End Get
        End Property

        ''' <summary>
        ''' Returns the Integer column created under the name Iroda; InitVars uses that exact name
        ''' when it rebinds the field, so renaming it in one place only would leave this accessor
        ''' returning Nothing.
        ''' </summary>
        Friend ReadOnly Property IrodaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIroda
            End Get
        End Property

        Friend ReadOnly Property office_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_name
            End Get
        End Property

        Friend ReadOnly Property user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TechId
            End Get
        End Property

        Friend ReadOnly Property user_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Name
            End Get
        End Property

        Friend ReadOnly Property DatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum
            End Get
        End Property

        ''' <summary>
        ''' Cikk is the last column in creation order and the fourth auto-increment column, so it
        ''' takes the final slot, index 31, of the array built in AddisvStockMoveRow.
        ''' </summary>
        Friend ReadOnly Property CikkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCikk
            End Get
        End Property

        ''' <summary>
        ''' Indexes the base Rows collection by position, from 0 to Rows.Count - 1; an index outside
        ''' that range throws from the collection. The cast holds because this table builds its rows
        ''' through NewRowFromBuilder.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As isvStockMoveRow
            Get
                Return CType(Me.Rows(index), isvStockMoveRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from OnRowChanged after the base handling, carrying the row already cast to
        ''' isvStockMoveRow together with the DataRowAction.
        ''' </summary>
        Public Event isvStockMoveRowChanged As isvStockMoveRowChangeEventHandler

        ''' <summary>
        ''' Raised before a change is committed; as with the base RowChanging event, a handler that
        ''' throws stops the add or edit from taking effect.
        ''' </summary>
        Public Event isvStockMoveRowChanging As isvStockMoveRowChangeEventHandler

        ''' <summary>
        ''' Raised after a row is marked deleted; reading the typed properties of such a row then
        ''' fails, because its current values are no longer accessible.
        ''' </summary>
        Public Event isvStockMoveRowDeleted As isvStockMoveRowChangeEventHandler

        ''' <summary>
        ''' Raised before the row is marked deleted, so handlers can still read its current values
        ''' here.
        ''' </summary>
        Public Event isvStockMoveRowDeleting As isvStockMoveRowChangeEventHandler

        ''' <summary>
        ''' Adds a row the caller built, normally one from NewisvStockMoveRow. Rows.Add throws if
        ''' the row already belongs to this table or came from another table.
        ''' </summary>
        Public Overloads Sub AddisvStockMoveRow(ByVal row As isvStockMoveRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row from one value per settable column. The parameters follow the
        ''' InitClass column order, and the four auto-increment columns get no parameter.
        ''' </summary>
        Public Overloads Function AddisvStockMoveRow(ByVal stockmove_stock_UniId As Integer, ByVal stockmove_stockmovetype_UniId As Integer, ByVal stockmove_office_TechId As Integer, ByVal stockmove_user_TechId As Integer, ByVal stockmove_Date As Date, ByVal stockmove_Amount As Integer, ByVal stockmove_Comment As String, ByVal stock_TechId As Integer, ByVal stock_SysActive As Boolean, ByVal stock_realizeserv_TechId As Integer, ByVal stock_Name As String, ByVal stock_Price As Decimal, ByVal stock_Sign As String, ByVal stock_MinLimit As Integer, ByVal stock_Active As Boolean, ByVal stock_Date As Date, ByVal stock_Type As Byte, ByVal stock_Shopper As String, ByVal stock_SupplyPrice As Decimal, ByVal stock_client_TechId As Integer, ByVal stockmovetype_SysActive As Boolean, ByVal stockmovetype_Name As String, ByVal stockmovetype_Sign As Short, ByVal Iroda As Integer, ByVal office_name As String, ByVal user_TechId As Integer, ByVal user_Name As String, ByVal Datum As Date) As isvStockMoveRow
            ' NewRow returns an isvStockMoveRow through NewRowFromBuilder; the row stays detached
            ' until Rows.Add below.
            Dim rowisvStockMoveRow As isvStockMoveRow = CType(Me.NewRow, isvStockMoveRow)
            ' Slot order must match the InitClass column order exactly. Nothing sits at indexes 0,
            ' 8, 22 and 31 for stockmove_UniId, stock_UniId, stockmovetype_UniId and Cikk, and the
            ' 28 parameters fill the other slots, giving 32 entries. Nothing tells ItemArray that
            ' no value is given, so those auto-increment columns keep the value generated for the
            ' row. With seed and step at the DataColumn defaults of 0 and 1, successive rows get
            ' 0, 1, 2. Adding or moving a column means editing this array too.
            Dim columnValuesArray() As Object = New Object() {Nothing, stockmove_stock_UniId, stockmove_stockmovetype_UniId, stockmove_office_TechId, stockmove_user_TechId, stockmove_Date, stockmove_Amount, stockmove_Comment, Nothing, stock_TechId, stock_SysActive, stock_realizeserv_TechId, stock_Name, stock_Price, stock_Sign, stock_MinLimit, stock_Active, stock_Date, stock_Type, stock_Shopper, stock_SupplyPrice, stock_client_TechId, Nothing, stockmovetype_SysActive, stockmovetype_Name, stockmovetype_Sign, Iroda, office_name, user_TechId, user_Name, Datum, Nothing}
            ' ItemArray converts each value to its column's type. A value that cannot be stored
            ' throws here, while the row is still detached, so the table is left unchanged.
            rowisvStockMoveRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and then RowChanged with action Add, which reach the typed
            ' events through the overrides below.
            Me.Rows.Add(rowisvStockMoveRow)
            ' Returns the same row, now attached, so the caller can read the auto-increment values
            ' it received.
            Return rowisvStockMoveRow
        End Function

        ''' <summary>
        ''' Lets For Each run over the table itself, yielding each row in Rows order as Object, to
        ''' be cast to isvStockMoveRow. Rows marked deleted are still in Rows and are yielded too.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' MyBase.Clone copies the schema but not the rows into a new instance obtained from
        ''' CreateInstance. InitVars then points the column fields at the copy's own columns, so the
        ''' copy's typed accessors read the copy's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast holds because CreateInstance below returns an isvStockMoveDataTable.
            Dim cln As isvStockMoveDataTable = CType(MyBase.Clone, isvStockMoveDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this whenever it needs a fresh table of the same type, as Clone
        ''' does above, so copies stay typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvStockMoveDataTable()
        End Function

        ''' <summary>
        ''' Looks each column up by name in this instance's Columns collection. A missing name sets
        ''' that field to Nothing instead of raising an error, and the problem only appears when a
        ''' row property indexes through the Nothing column. The names here must stay identical to
        ''' those used in InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnstockmove_UniId = MyBase.Columns("stockmove_UniId")
            Me.columnstockmove_stock_UniId = MyBase.Columns("stockmove_stock_UniId")
            Me.columnstockmove_stockmovetype_UniId = MyBase.Columns("stockmove_stockmovetype_UniId")
            Me.columnstockmove_office_TechId = MyBase.Columns("stockmove_office_TechId")
            Me.columnstockmove_user_TechId = MyBase.Columns("stockmove_user_TechId")
            Me.columnstockmove_Date = MyBase.Columns("stockmove_Date")
            Me.columnstockmove_Amount = MyBase.Columns("stockmove_Amount")
            Me.columnstockmove_Comment = MyBase.Columns("stockmove_Comment")
            ' stock_UniId sits at position 8, between the stockmove columns and the stock columns;
            ' that position is why the ItemArray has Nothing at index 8.
            Me.columnstock_UniId = MyBase.Columns("stock_UniId")
            Me.columnstock_TechId = MyBase.Columns("stock_TechId")
            Me.columnstock_SysActive = MyBase.Columns("stock_SysActive")
            Me.columnstock_realizeserv_TechId = MyBase.Columns("stock_realizeserv_TechId")
            Me.columnstock_Name = MyBase.Columns("stock_Name")
            Me.columnstock_Price = MyBase.Columns("stock_Price")
            Me.columnstock_Sign = MyBase.Columns("stock_Sign")
            Me.columnstock_MinLimit = MyBase.Columns("stock_MinLimit")
            Me.columnstock_Active = MyBase.Columns("stock_Active")
            Me.columnstock_Date = MyBase.Columns("stock_Date")
            Me.columnstock_Type = MyBase.Columns("stock_Type")
            Me.columnstock_Shopper = MyBase.Columns("stock_Shopper")
            Me.columnstock_SupplyPrice = MyBase.Columns("stock_SupplyPrice")
            Me.columnstock_client_TechId = MyBase.Columns("stock_client_TechId")
            ' stockmovetype_UniId, at position 22, is the third auto-increment column and matches
            ' the Nothing at index 22 of the ItemArray.
            Me.columnstockmovetype_UniId = MyBase.Columns("stockmovetype_UniId")
            Me.columnstockmovetype_SysActive = MyBase.Columns("stockmovetype_SysActive")
            Me.columnstockmovetype_Name = MyBase.Columns("stockmovetype_Name")
            Me.columnstockmovetype_Sign = MyBase.Columns("stockmovetype_Sign")
            Me.columnIroda = MyBase.Columns("Iroda")
            Me.columnoffice_name = MyBase.Columns("office_name")
            Me.columnuser_TechId = MyBase.Columns("user_TechId")
            Me.columnuser_Name = MyBase.Columns("user_Name")
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnCikk = MyBase.Columns("Cikk")
        End Sub

        ''' <summary>
        ''' Creates all 32 columns in a fixed order and adds each one to the base collection as soon
        ''' as it is made. That order defines the ItemArray positions used by AddisvStockMoveRow.
        ''' </summary>
        Private Sub InitClass()
            ' The third argument Nothing means the column has no expression, so it stores values.
            ' MappingType.Element makes it an XML element when the dataset is written as XML.
            Me.columnstockmove_UniId = New Global.System.Data.DataColumn("stockmove_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockmove_UniId)
            Me.columnstockmove_stock_UniId = New Global.System.Data.DataColumn("stockmove_stock_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockmove_stock_UniId)
            Me.columnstockmove_stockmovetype_UniId = New Global.System.Data.DataColumn("stockmove_stockmovetype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockmove_stockmovetype_UniId)
            Me.columnstockmove_office_TechId = New Global.System.Data.DataColumn("stockmove_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockmove_office_TechId)
            Me.columnstockmove_user_TechId = New Global.System.Data.DataColumn("stockmove_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockmove_user_TechId)
            Me.columnstockmove_Date = New Global.System.Data.DataColumn("stockmove_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockmove_Date)
            Me.columnstockmove_Amount = New Global.System.Data.DataColumn("stockmove_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockmove_Amount)
            Me.columnstockmove_Comment = New Global.System.Data.DataColumn("stockmove_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockmove_Comment)
            ' The column is configured below as auto-increment, non-null and read-only.
            Me.columnstock_UniId = New Global.System.Data.DataColumn("stock_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_UniId)
            Me.columnstock_TechId = New Global.System.Data.DataColumn("stock_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_TechId)
            Me.columnstock_SysActive = New Global.System.Data.DataColumn("stock_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_SysActive)
            Me.columnstock_realizeserv_TechId = New Global.System.Data.DataColumn("stock_realizeserv_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_realizeserv_TechId)
            Me.columnstock_Name = New Global.System.Data.DataColumn("stock_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_Name)
            Me.columnstock_Price = New Global.System.Data.DataColumn("stock_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_Price)
            Me.columnstock_Sign = New Global.System.Data.DataColumn("stock_Sign", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_Sign)
            Me.columnstock_MinLimit = New Global.System.Data.DataColumn("stock_MinLimit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_MinLimit)
            Me.columnstock_Active = New Global.System.Data.DataColumn("stock_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_Active)
            Me.columnstock_Date = New Global.System.Data.DataColumn("stock_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_Date)
            ' A Byte column, so it holds values from 0 to 255; the row setter takes a Byte, so
            ' larger numbers fail at the caller's conversion before reaching the row.
            Me.columnstock_Type = New Global.System.Data.DataColumn("stock_Type", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_Type)
            Me.columnstock_Shopper = New Global.System.Data.DataColumn("stock_Shopper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_Shopper)
            Me.columnstock_SupplyPrice = New Global.System.Data.DataColumn("stock_SupplyPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_SupplyPrice)
            Me.columnstock_client_TechId = New Global.System.Data.DataColumn("stock_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_client_TechId)
            Me.columnstockmovetype_UniId = New Global.System.Data.DataColumn("stockmovetype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockmovetype_UniId)
            Me.columnstockmovetype_SysActive = New Global.System.Data.DataColumn("stockmovetype_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockmovetype_SysActive)
            Me.columnstockmovetype_Name = New Global.System.Data.DataColumn("stockmovetype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockmovetype_Name)
            ' stockmovetype_Sign is a Short column, while stock_Sign above is a String column; the
            ' two are unrelated in storage.
            Me.columnstockmovetype_Sign = New Global.System.Data.DataColumn("stockmovetype_Sign", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockmovetype_Sign)
            Me.columnIroda = New Global.System.Data.DataColumn("Iroda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIroda)
            Me.columnoffice_name = New Global.System.Data.DataColumn("office_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_name)
            Me.columnuser_TechId = New Global.System.Data.DataColumn("user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_TechId)
            Me.columnuser_Name = New Global.System.Data.DataColumn("user_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Name)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            ' Cikk is added last, so it takes index 31; any column added after it must also be
            ' appended to the ItemArray in AddisvStockMoveRow.
            Me.columnCikk = New Global.System.Data.DataColumn("Cikk", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCikk)
            ' The four UniId and Cikk columns get the same three settings. AutoIncrement supplies
            ' a value to each new row, AllowDBNull False rejects DBNull, and ReadOnly blocks
            ' changes once the row is in the table, so their row setters only succeed on detached
            ' rows. Because DBNull is rejected, their getters carry no DBNull handling.
            Me.columnstockmove_UniId.AutoIncrement = True
            Me.columnstockmove_UniId.AllowDBNull = False
            Me.columnstockmove_UniId.ReadOnly = True
            Me.columnstock_UniId.AutoIncrement = True
            Me.columnstock_UniId.AllowDBNull = False
            Me.columnstock_UniId.ReadOnly = True
            Me.columnstockmovetype_UniId.AutoIncrement = True
            Me.columnstockmovetype_UniId.AllowDBNull = False
            Me.columnstockmovetype_UniId.ReadOnly = True
            ' Cikk gets the same three settings as the UniId columns, so it is also generated and
            ' cannot be changed on an attached row.
            Me.columnCikk.AutoIncrement = True
            Me.columnCikk.AllowDBNull = False
            Me.columnCikk.ReadOnly = True
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's schema. It is not in Rows, and raises no
        ''' events, until it is passed to AddisvStockMoveRow.
        ''' </summary>
        Public Function NewisvStockMoveRow() As isvStockMoveRow
            Return CType(Me.NewRow, isvStockMoveRow)
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it creates a row, which is why every row of this table is
        ''' an isvStockMoveRow and the casts elsewhere succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvStockMoveRow(builder)
        End Function

        ''' <summary>
        ''' Reports isvStockMoveRow to the base DataTable as the row type, consistent with
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvStockMoveRow)
        End Function

        ''' <summary>
        ''' The base handling runs first, so base RowChanged subscribers hear of the change before
        ''' the typed event fires.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' isvStockMoveRowChangedEvent is the event's implicit backing field in VB; it is
            ' Nothing when no handler is attached, and then no event object is built.
            If (Not (Me.isvStockMoveRowChangedEvent) Is Nothing) Then
                RaiseEvent isvStockMoveRowChanged(Me, New isvStockMoveRowChangeEvent(CType(e.Row, isvStockMoveRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' The base handling runs first, so an exception from a base RowChanging subscriber stops
        ''' the change before the typed event is raised.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.isvStockMoveRowChangingEvent) Is Nothing) Then
                RaiseEvent isvStockMoveRowChanging(Me, New isvStockMoveRowChangeEvent(CType(e.Row, isvStockMoveRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' This runs after the row is marked deleted; the typed event carries the DataRowAction,
        ''' which is Delete here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.isvStockMoveRowDeletedEvent) Is Nothing) Then
                RaiseEvent isvStockMoveRowDeleted(Me, New isvStockMoveRowChangeEvent(CType(e.Row, isvStockMoveRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' This runs before the deletion takes effect; a handler that throws leaves the row as it
        ''' was.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.isvStockMoveRowDeletingEvent) Is Nothing) Then
                RaiseEvent isvStockMoveRowDeleting(Me, New isvStockMoveRowChangeEvent(CType(e.Row, isvStockMoveRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and drops it from the collection at once, like Delete
        ''' followed by AcceptChanges, so no Deleted row is left for a later update to see.
        ''' </summary>
        Public Sub RemoveisvStockMoveRow(ByVal row As isvStockMoveRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class isvStockMoveRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached owning table. Every property below reaches its column through this reference, so
        ''' the columns it sees are those bound by InitClass or InitVars.
        ''' </summary>
        Private tableisvStockMove As isvStockMoveDataTable

        ''' <summary>
        ''' Only code in this assembly can call this; the table reaches it through
        ''' NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor binds the row to its table from the builder, so Me.Table is set
            ' here and the cast is valid for rows this table builds.
            Me.tableisvStockMove = CType(Me.Table, isvStockMoveDataTable)
        End Sub

        ''' <summary>
        ''' No DBNull handling is needed because the column rejects DBNull. The setter throws once
        ''' the row is attached, because the column is read-only.
        ''' </summary>
        Public Property stockmove_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvStockMove.stockmove_UniIdColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvStockMove.stockmove_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This column allows DBNull, so casting a DBNull value throws InvalidCastException. The
        ''' getter rethrows it as StrongTypingException with the original as the inner exception, so
        ''' callers should check IsNull on the column before reading.
        ''' </summary>
        Public Property stockmove_stock_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvStockMove.stockmove_stock_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    ' The message names DBNull because that is the value this Integer cast cannot
                    ' handle.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvStockMove.stockmove_stock_UniIdColumn) = value
            End Set
        End Property

        Public Property stockmove_stockmovetype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvStockMove.stockmove_stockmovetype_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvStockMove.stockmove_stockmovetype_UniIdColumn) = value
            End Set
        End Property

        Public Property stockmove_office_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvStockMove.stockmove_office_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvStockMove.stockmove_office_TechIdColumn) = value
            End Set
        End Property

        Public Property stockmove_user_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvStockMove.stockmove_user_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvStockMove.stockmove_user_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull date is not replaced by a default such as Date.MinValue; the getter throws, as
        ''' for the other nullable columns.
        ''' </summary>
        Public Property stockmove_Date() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvStockMove.stockmove_DateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableisvStockMove.stockmove_DateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The Integer cast throws on DBNull, so a row added without an amount cannot be read
        ''' through this property until a value is set.
        ''' </summary>
        Public Property stockmove_Amount() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvStockMove.stockmove_AmountColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvStockMove.stockmove_AmountColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Even this String property throws on DBNull instead of returning Nothing or an empty
        ''' string, because the CType of DBNull to String fails with InvalidCastException.
        ''' </summary>
        Public Property stockmove_Comment() As String
            Get
                Try
                    Return CType(Me(Me.tableisvStockMove.stockmove_CommentColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvStockMove.stockmove_CommentColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Like stockmove_UniId, this reads an auto-increment, non-null column without DBNull
        ''' handling and cannot be set once the row is attached.
        ''' </summary>
        Public Property stock_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvStockMove.stock_UniIdColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvStockMove.stock_UniIdColumn) = value
            End Set
        End Property

        Public Property stock_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvStockMove.stock_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvStockMove.stock_TechIdColumn) = value
            End Set
        End Property

        Public Property stock_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvStockMove.stock_SysActiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvStockMove.stock_SysActiveColumn) = value
            End Set
        End Property

        Public Property stock_realizeserv_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvStockMove.stock_realizeserv_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvStockMove.stock_realizeserv_TechIdColumn) = value
            End Set
        End Property

        Public Property stock_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableisvStockMove.stock_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvStockMove.stock_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The Decimal getter throws on DBNull; no zero price is substituted.
        ''' </summary>
        Public Property stock_Price() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvStockMove.stock_PriceColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableisvStockMove.stock_PriceColumn) = value
            End Set
        End Property

        Public Property stock_Sign() As String
            Get
                Try
                    Return CType(Me(Me.tableisvStockMove.stock_SignColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvStockMove.stock_SignColumn) = value
            End Set
        End Property

        Public Property stock_MinLimit() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvStockMove.stock_MinLimitColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvStockMove.stock_MinLimitColumn) = value
            End Set
        End Property

        Public Property stock_Active() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvStockMove.stock_ActiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvStockMove.stock_ActiveColumn) = value
            End Set
        End Property

        Public Property stock_Date() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvStockMove.stock_DateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableisvStockMove.stock_DateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the stored Byte; DBNull throws as for the other nullable columns.
        ''' </summary>
        Public Property stock_Type() As Byte
            Get
                Try
                    Return CType(Me(Me.tableisvStockMove.stock_TypeColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me.tableisvStockMove.stock_TypeColumn) = value
            End Set
        End Property

        Public Property stock_Shopper() As String
            Get
                Try
                    Return CType(Me(Me.tableisvStockMove.stock_ShopperColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvStockMove.stock_ShopperColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A stored DBNull supply price makes this getter throw instead of returning zero.
        ''' </summary>
        Public Property stock_SupplyPrice() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvStockMove.stock_SupplyPriceColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableisvStockMove.stock_SupplyPriceColumn) = value
            End Set
        End Property

        Public Property stock_client_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvStockMove.stock_client_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvStockMove.stock_client_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The third read-only auto-increment property: the getter needs no DBNull handling, and
        ''' the setter works only on a detached row.
        ''' </summary>
        Public Property stockmovetype_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvStockMove.stockmovetype_UniIdColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvStockMove.stockmovetype_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The Boolean getter throws on DBNull instead of reading it as False, so a missing flag
        ''' and False stay distinguishable only through IsNull.
        ''' </summary>
        Public Property stockmovetype_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvStockMove.stockmovetype_SysActiveColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableisvStockMove.stockmovetype_SysActiveColumn) = value
            End Set
        End Property

    End Class

End Class
