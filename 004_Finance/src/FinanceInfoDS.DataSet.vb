Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class FinanceInfoDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached typed reference to the single table. InitClass sets it, and InitVars rebinds it after
    ''' a clone.
    ''' </summary>
    Private tableFinanceTable As FinanceTableDataTable

    ''' <summary>
    ''' InitClass runs between BeginInit and EndInit, so a new instance always starts with one empty
    ''' FinanceTable.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Content visibility makes a designer serialize the table's contents. The getter returns the
    ''' cached field, which is Nothing only if InitVars found no table named FinanceTable.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FinanceTable() As FinanceTableDataTable
        Get
            Return Me.tableFinanceTable
        End Get
    End Property

    ''' <summary>
    ''' The base clone copies structure without rows, and InitVars then points the typed field and
    ''' its column fields at the clone's own table.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As FinanceInfoDS = CType(MyBase.Clone,FinanceInfoDS)
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' The table is looked up by exact name. If it is absent, the field is Nothing and the guard
    ''' skips the column rebinding.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableFinanceTable = CType(MyBase.Tables("FinanceTable"),FinanceTableDataTable)
        If (Not (Me.tableFinanceTable) Is Nothing) Then
            Me.tableFinanceTable.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the set name, an empty prefix, the XML namespace used for XML reading and writing, and
    ''' a Hungarian culture as Locale, which the table takes on for string comparison and sorting.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "FinanceInfoDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/FinanceInfoDS.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' FinanceTable declares no constraints, so this setting currently rejects no row.
        Me.EnforceConstraints = true
        Me.tableFinanceTable = New FinanceTableDataTable
        MyBase.Tables.Add(Me.tableFinanceTable)
    End Sub

    Partial Public Class FinanceTableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields filled by InitClass and rebound by InitVars. Every row accessor goes
        ''' through them.
        ''' </summary>
        Private columnfin_Type As Global.System.Data.DataColumn
        Private columnfin_UniId As Global.System.Data.DataColumn
        Private columnfin_Number As Global.System.Data.DataColumn
        Private columnfin_Date As Global.System.Data.DataColumn
        Private columnfin_Price As Global.System.Data.DataColumn
        ''' <summary>
        ''' The currency name is held as plain text, and no relation links it to any other table.
        ''' </summary>
        Private columncurr_Name As Global.System.Data.DataColumn
        Private columnres_TechId As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass, so the set's lookup by name in InitVars finds this
        ''' table.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "FinanceTable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property fin_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfin_Type
            End Get
        End Property

        Public ReadOnly Property fin_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfin_UniId
            End Get
        End Property

        Public ReadOnly Property fin_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfin_Number
            End Get
        End Property

        Public ReadOnly Property fin_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfin_Date
            End Get
        End Property

        Public ReadOnly Property fin_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfin_Price
            End Get
        End Property

        Public ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property

        Public ReadOnly Property res_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnres_TechId
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property browsers. Returns the row count, 0 when the table is empty.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows. An index outside 0 to Count - 1 throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As FinanceTableRow
            Get
                Return CType(Me.Rows(index),FinanceTableRow)
            End Get
        End Property

        ''' <summary>
        ''' No constraint is checked here, so any row created by NewFinanceTableRow is accepted,
        ''' even one with a repeated fin_UniId.
        ''' </summary>
        Public Overloads Sub AddFinanceTableRow(ByVal row As FinanceTableRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values map by position: fin_Type goes to column 0, fin_UniId to 1, and so on up to
        ''' res_TechId at 6. No column auto-increments, so fin_UniId must be supplied by the caller.
        ''' </summary>
        Public Overloads Function AddFinanceTableRow(ByVal fin_Type As String, ByVal fin_UniId As Integer, ByVal fin_Number As String, ByVal fin_Date As Date, ByVal fin_Price As Decimal, ByVal curr_Name As String, ByVal res_TechId As Integer) As FinanceTableRow
            Dim rowFinanceTableRow As FinanceTableRow = CType(Me.NewRow,FinanceTableRow)
            Dim columnValuesArray() As Object = New Object() {fin_Type, fin_UniId, fin_Number, fin_Date, fin_Price, curr_Name, res_TechId}
            rowFinanceTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFinanceTableRow)
            Return rowFinanceTableRow
        End Function

        ''' <summary>
        ''' Enumerates the stored rows as DataRow objects, which can be cast to FinanceTableRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' InitVars rebinds the seven column fields to the clone's own columns by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FinanceTableDataTable = CType(MyBase.Clone,FinanceTableDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Called by the base class to create a new empty table of the same kind, which keeps
        ''' clones typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FinanceTableDataTable
        End Function

        ''' <summary>
        ''' A missing column name leaves its field Nothing, and the row property for that column
        ''' then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnfin_Type = MyBase.Columns("fin_Type")
            Me.columnfin_UniId = MyBase.Columns("fin_UniId")
            Me.columnfin_Number = MyBase.Columns("fin_Number")
            Me.columnfin_Date = MyBase.Columns("fin_Date")
            Me.columnfin_Price = MyBase.Columns("fin_Price")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
            Me.columnres_TechId = MyBase.Columns("res_TechId")
        End Sub

        ''' <summary>
        ''' All columns allow DBNull and have no defaults, so a row from NewFinanceTableRow starts
        ''' with every cell DBNull. The order here must match the value array in AddFinanceTableRow.
        ''' </summary>
        Private Sub InitClass()
            Me.columnfin_Type = New Global.System.Data.DataColumn("fin_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfin_Type)
            Me.columnfin_UniId = New Global.System.Data.DataColumn("fin_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfin_UniId)
            Me.columnfin_Number = New Global.System.Data.DataColumn("fin_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfin_Number)
            Me.columnfin_Date = New Global.System.Data.DataColumn("fin_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfin_Date)
            Me.columnfin_Price = New Global.System.Data.DataColumn("fin_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfin_Price)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
            Me.columnres_TechId = New Global.System.Data.DataColumn("res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_TechId)
        End Sub

        ''' <summary>
        ''' The cast holds because NewRow goes through NewRowFromBuilder. The row stays detached
        ''' until it is added.
        ''' </summary>
        Public Function NewFinanceTableRow() As FinanceTableRow
            Return CType(Me.NewRow,FinanceTableRow)
        End Function

        ''' <summary>
        ''' Called by NewRow, so every row created by this table is a FinanceTableRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FinanceTableRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type this table uses when it builds row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FinanceTableRow)
        End Function

        ''' <summary>
        ''' Removes the row completely rather than marking it deleted.
        ''' </summary>
        Public Sub RemoveFinanceTableRow(ByVal row As FinanceTableRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class FinanceTableRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cached in the constructor. The accessors use its column fields.
        ''' </summary>
        Private tableFinanceTable As FinanceTableDataTable

        ''' <summary>
        ''' Rows are created by the owning table, so Table is a FinanceTableDataTable and the cast
        ''' holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFinanceTable = CType(Me.Table,FinanceTableDataTable)
        End Sub

        Public Property fin_Type() As String
            Get
                Try
                    ' Every column can be DBNull, so each getter converts the resulting
                    ' InvalidCastException into a StrongTypingException.
                    Return CType(Me(Me.tableFinanceTable.fin_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableFinanceTable.fin_TypeColumn) = value
            End Set
        End Property

        Public Property fin_UniId() As Integer
            Get
                Try
                    ' Even the id column has no default here, so reading it on a row whose id was
                    ' never set throws.
                    Return CType(Me(Me.tableFinanceTable.fin_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableFinanceTable.fin_UniIdColumn) = value
            End Set
        End Property

        Public Property fin_Number() As String
            Get
                Try
                    Return CType(Me(Me.tableFinanceTable.fin_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableFinanceTable.fin_NumberColumn) = value
            End Set
        End Property

        Public Property fin_Date() As Date
            Get
                Try
                    Return CType(Me(Me.tableFinanceTable.fin_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableFinanceTable.fin_DateColumn) = value
            End Set
        End Property

        Public Property fin_Price() As Decimal
            Get
                Try
                    ' A missing price throws instead of reading as 0. Check Isfin_PriceNull before
                    ' using the value in a calculation.
                    Return CType(Me(Me.tableFinanceTable.fin_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableFinanceTable.fin_PriceColumn) = value
            End Set
        End Property

        Public Property curr_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableFinanceTable.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableFinanceTable.curr_NameColumn) = value
            End Set
        End Property

        Public Property res_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableFinanceTable.res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableFinanceTable.res_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each column has a pair: Is...Null tests its cell for DBNull and Set...Null clears it,
        ''' after which the matching getter throws until a value is assigned.
        ''' </summary>
        Public Function Isfin_TypeNull() As Boolean
            Return Me.IsNull(Me.tableFinanceTable.fin_TypeColumn)
        End Function

        Public Sub Setfin_TypeNull()
            Me(Me.tableFinanceTable.fin_TypeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfin_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableFinanceTable.fin_UniIdColumn)
        End Function

        Public Sub Setfin_UniIdNull()
            Me(Me.tableFinanceTable.fin_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfin_NumberNull() As Boolean
            Return Me.IsNull(Me.tableFinanceTable.fin_NumberColumn)
        End Function

        Public Sub Setfin_NumberNull()
            Me(Me.tableFinanceTable.fin_NumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfin_DateNull() As Boolean
            Return Me.IsNull(Me.tableFinanceTable.fin_DateColumn)
        End Function

        Public Sub Setfin_DateNull()
            Me(Me.tableFinanceTable.fin_DateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isfin_PriceNull() As Boolean
            Return Me.IsNull(Me.tableFinanceTable.fin_PriceColumn)
        End Function

        Public Sub Setfin_PriceNull()
            Me(Me.tableFinanceTable.fin_PriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableFinanceTable.curr_NameColumn)
        End Function

        Public Sub Setcurr_NameNull()
            Me(Me.tableFinanceTable.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isres_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableFinanceTable.res_TechIdColumn)
        End Function

        Public Sub Setres_TechIdNull()
            Me(Me.tableFinanceTable.res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
