Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class PretenceDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the istPretence table. InitClass sets it at construction, and InitVars
    ''' re-reads it from Tables by name after a clone, so the typed property returns the table that
    ''' Tables actually holds.
    ''' </summary>
    Private tableistPretence As istPretenceDataTable
    ''' <summary>
    ''' Same caching scheme for istPretenceType. InitClass adds both tables but creates no
    ''' DataRelation between them, so nothing in this set links one table's rows to the other's.
    ''' </summary>
    Private tableistPretenceType As istPretenceTypeDataTable

    ''' <summary>
    ''' Builds the whole schema in code. InitClass creates both tables and adds them to Tables
    ''' inside a BeginInit/EndInit pair, so a new PretenceDS is ready to fill without reading an XML
    ''' schema first.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Content visibility makes designer serialization write out the table's contents rather than
    ''' treat the property as a replaceable reference. There is no setter, so callers always edit
    ''' the table in place.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istPretence() As istPretenceDataTable
        Get
            Return Me.tableistPretence
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istPretenceType() As istPretenceTypeDataTable
        Get
            Return Me.tableistPretenceType
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new PretenceDS but not the rows, and it rebuilds the
    ''' clone's table collection. InitVars must then re-read the tables by name; without it the
    ''' clone's typed properties could point at tables its constructor made instead of the ones in
    ''' its Tables.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PretenceDS = CType(MyBase.Clone,PretenceDS)
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Looks each table up by name and tolerates a missing one. An absent table leaves its field
    ''' Nothing, and that table's column cache is not refreshed, so the matching typed property then
    ''' returns Nothing.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableistPretence = CType(MyBase.Tables("istPretence"),istPretenceDataTable)
        If (Not (Me.tableistPretence) Is Nothing) Then
            Me.tableistPretence.InitVars
        End If
        Me.tableistPretenceType = CType(MyBase.Tables("istPretenceType"),istPretenceTypeDataTable)
        If (Not (Me.tableistPretenceType) Is Nothing) Then
            Me.tableistPretenceType.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Set-level settings are applied before the tables are added. Each table's own constructor has
    ''' already built its columns and constraints, so adding it here only attaches a complete table
    ''' to the set.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "PretenceDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/PretenceDS.xsd"
        ' String comparison in this set follows the Hungarian culture instead of the machine's
        ' current culture. This affects sorting, Select filters and equality checks on string
        ' columns.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With constraints enforced, adding a row whose pretence_UniId is already used throws a
        ' ConstraintException at once instead of failing later.
        Me.EnforceConstraints = true
        ' The table is created before it is added, and the order of the two Add calls sets each
        ' table's index in Tables. Code that reads Tables by position depends on that order.
        Me.tableistPretence = New istPretenceDataTable
        MyBase.Tables.Add(Me.tableistPretence)
        Me.tableistPretenceType = New istPretenceTypeDataTable
        MyBase.Tables.Add(Me.tableistPretenceType)
    End Sub

    Partial Public Class istPretenceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields filled by InitClass and re-bound by InitVars. Row accessors index by these
        ''' DataColumn objects rather than by name, so a stale field would make them read the wrong
        ''' column or fail.
        ''' </summary>
        Private columnpretence_UniId As Global.System.Data.DataColumn
        Private columnpretence_TechId As Global.System.Data.DataColumn
        Private columnpretence_SysActive As Global.System.Data.DataColumn
        Private columnpretence_pretencetype_UniId As Global.System.Data.DataColumn
        Private columnpretence_Name As Global.System.Data.DataColumn
        Private columnpretence_LedgerNumInterior As Global.System.Data.DataColumn
        Private columnpretence_LedgerNumEU As Global.System.Data.DataColumn
        Private columnpretence_LedgerNumNonEU As Global.System.Data.DataColumn
        Private columnpretence_LedgerNumVAT As Global.System.Data.DataColumn
        Private columnpretence_CenterView As Global.System.Data.DataColumn
        Private columnpretence_PlantCode As Global.System.Data.DataColumn
        Private columnpretence_Package As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass and must stay "istPretence", because
        ''' PretenceDS.InitVars finds this table by that exact name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istPretence"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Each Column property returns whatever DataColumn InitClass or InitVars last stored.
        ''' Callers can use it to bind, sort or filter by column object, and the row class reaches
        ''' its data through it.
        ''' </summary>
        Public ReadOnly Property pretence_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_UniId
            End Get
        End Property

        Public ReadOnly Property pretence_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_TechId
            End Get
        End Property

        Public ReadOnly Property pretence_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_SysActive
            End Get
        End Property

        Public ReadOnly Property pretence_pretencetype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_pretencetype_UniId
            End Get
        End Property

        Public ReadOnly Property pretence_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_Name
            End Get
        End Property

        Public ReadOnly Property pretence_LedgerNumInteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumInterior
            End Get
        End Property

        Public ReadOnly Property pretence_LedgerNumEUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumEU
            End Get
        End Property

        Public ReadOnly Property pretence_LedgerNumNonEUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumNonEU
            End Get
        End Property

        Public ReadOnly Property pretence_LedgerNumVATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumVAT
            End Get
        End Property

        Public ReadOnly Property pretence_CenterViewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_CenterView
            End Get
        End Property

        Public ReadOnly Property pretence_PlantCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_PlantCode
            End Get
        End Property

        Public ReadOnly Property pretence_PackageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_Package
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property grids. The count covers every row in Rows, including rows marked
        ''' Deleted that have not yet been accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds for rows made by this table, because NewRowFromBuilder creates
        ''' istPretenceRow. An index outside 0 to Count-1 throws from Rows before any cast happens.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istPretenceRow
            Get
                Return CType(Me.Rows(index),istPretenceRow)
            End Get
        End Property

        ''' <summary>
        ''' The row should come from NewistPretenceRow on this table. Rows.Add rejects a row that
        ''' already belongs to a table, and the primary key rejects a duplicate pretence_UniId.
        ''' </summary>
        Public Overloads Sub AddistPretenceRow(ByVal row As istPretenceRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values go in by position, in the order InitClass added the columns, so reordering
        ''' columns there means changing this array too. The leading Nothing is for pretence_UniId:
        ''' a null ItemArray entry keeps the auto-increment value NewRow already gave the row. On a
        ''' newly built table, the first call returns a row with pretence_UniId -1 and the second
        ''' returns one with -2.
        ''' </summary>
        Public Overloads Function AddistPretenceRow(ByVal pretence_TechId As Integer, ByVal pretence_SysActive As Boolean, ByVal pretence_pretencetype_UniId As Integer, ByVal pretence_Name As String, ByVal pretence_LedgerNumInterior As String, ByVal pretence_LedgerNumEU As String, ByVal pretence_LedgerNumNonEU As String, ByVal pretence_LedgerNumVAT As String, ByVal pretence_CenterView As Boolean, ByVal pretence_PlantCode As String, ByVal pretence_Package As Boolean) As istPretenceRow
            Dim rowistPretenceRow As istPretenceRow = CType(Me.NewRow,istPretenceRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, pretence_TechId, pretence_SysActive, pretence_pretencetype_UniId, pretence_Name, pretence_LedgerNumInterior, pretence_LedgerNumEU, pretence_LedgerNumNonEU, pretence_LedgerNumVAT, pretence_CenterView, pretence_PlantCode, pretence_Package}
            rowistPretenceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistPretenceRow)
            Return rowistPretenceRow
        End Function

        ''' <summary>
        ''' Rows.Find needs the primary key that InitClass sets on pretence_UniId. It returns
        ''' Nothing when no row has the id; on a new table filled only through AddistPretenceRow,
        ''' passing -1 returns the first row added.
        ''' </summary>
        Public Function FindBypretence_UniId(ByVal pretence_UniId As Integer) As istPretenceRow
            Return CType(Me.Rows.Find(New Object() {pretence_UniId}),istPretenceRow)
        End Function

        ''' <summary>
        ''' Yields the rows as Object, but each one is an istPretenceRow, so For Each with a typed
        ''' variable works. Adding or removing rows while enumerating throws from the underlying
        ''' enumerator.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base clone copies columns and constraints but not rows, using CreateInstance to make
        ''' the new table. InitVars then points the column fields at the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istPretenceDataTable = CType(MyBase.Clone,istPretenceDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base class builds clones and copies through this override, which keeps them
        ''' istPretenceDataTable so the cast in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istPretenceDataTable
        End Function

        ''' <summary>
        ''' Re-binds each field by column name. A name missing from Columns leaves that field
        ''' Nothing, and the matching row accessor and Column property stop working.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnpretence_UniId = MyBase.Columns("pretence_UniId")
            Me.columnpretence_TechId = MyBase.Columns("pretence_TechId")
            Me.columnpretence_SysActive = MyBase.Columns("pretence_SysActive")
            Me.columnpretence_pretencetype_UniId = MyBase.Columns("pretence_pretencetype_UniId")
            Me.columnpretence_Name = MyBase.Columns("pretence_Name")
            Me.columnpretence_LedgerNumInterior = MyBase.Columns("pretence_LedgerNumInterior")
            Me.columnpretence_LedgerNumEU = MyBase.Columns("pretence_LedgerNumEU")
            Me.columnpretence_LedgerNumNonEU = MyBase.Columns("pretence_LedgerNumNonEU")
            Me.columnpretence_LedgerNumVAT = MyBase.Columns("pretence_LedgerNumVAT")
            Me.columnpretence_CenterView = MyBase.Columns("pretence_CenterView")
            Me.columnpretence_PlantCode = MyBase.Columns("pretence_PlantCode")
            Me.columnpretence_Package = MyBase.Columns("pretence_Package")
        End Sub

        ''' <summary>
        ''' The order of the Add calls sets each column's ordinal and therefore its position in
        ''' ItemArray. Every column except pretence_UniId accepts DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnpretence_UniId = New Global.System.Data.DataColumn("pretence_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_UniId)
            Me.columnpretence_TechId = New Global.System.Data.DataColumn("pretence_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_TechId)
            Me.columnpretence_SysActive = New Global.System.Data.DataColumn("pretence_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_SysActive)
            ' NewRow fills pretence_SysActive with True, so a row from NewistPretenceRow reads as
            ' active until it is changed. The other non-key columns start as DBNull.
            Me.columnpretence_SysActive.DefaultValue = CType(true, Boolean)
            Me.columnpretence_pretencetype_UniId = New Global.System.Data.DataColumn("pretence_pretencetype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_pretencetype_UniId)
            Me.columnpretence_Name = New Global.System.Data.DataColumn("pretence_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_Name)
            Me.columnpretence_LedgerNumInterior = New Global.System.Data.DataColumn("pretence_LedgerNumInterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumInterior)
            Me.columnpretence_LedgerNumEU = New Global.System.Data.DataColumn("pretence_LedgerNumEU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumEU)
            Me.columnpretence_LedgerNumNonEU = New Global.System.Data.DataColumn("pretence_LedgerNumNonEU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumNonEU)
            Me.columnpretence_LedgerNumVAT = New Global.System.Data.DataColumn("pretence_LedgerNumVAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumVAT)
            Me.columnpretence_CenterView = New Global.System.Data.DataColumn("pretence_CenterView", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_CenterView)
            Me.columnpretence_PlantCode = New Global.System.Data.DataColumn("pretence_PlantCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_PlantCode)
            Me.columnpretence_Package = New Global.System.Data.DataColumn("pretence_Package", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_Package)
            ' The final True makes this unique constraint the table's primary key.
            ' FindBypretence_UniId relies on that key, because Rows.Find needs a primary key to
            ' search.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpretence_UniId}, true))
            Me.columnpretence_UniId.AutoIncrement = true
            ' Seed -1 and step -1 number new rows -1, -2, -3 and so on. This keeps locally made
            ' keys apart from any zero or positive keys loaded into the table.
            Me.columnpretence_UniId.AutoIncrementSeed = -1
            Me.columnpretence_UniId.AutoIncrementStep = -1
            ' Together with the key constraint, these settings give every row a distinct, non-null
            ' id. That is why the pretence_UniId getter can cast without a DBNull check.
            Me.columnpretence_UniId.AllowDBNull = false
            Me.columnpretence_UniId.Unique = true
        End Sub

        ''' <summary>
        ''' Returns a detached row that already holds its default values and the next auto-increment
        ''' id. It joins the table only when passed to AddistPretenceRow.
        ''' </summary>
        Public Function NewistPretenceRow() As istPretenceRow
            Return CType(Me.NewRow,istPretenceRow)
        End Function

        ''' <summary>
        ''' Every NewRow call on this table goes through this override, which is how each of its
        ''' rows becomes an istPretenceRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istPretenceRow(builder)
        End Function

        ''' <summary>
        ''' Gives the base class the row type, so row arrays it creates for this table are typed as
        ''' istPretenceRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istPretenceRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted. A
        ''' later change-tracking pass will therefore not record a deletion; row.Delete records one.
        ''' </summary>
        Public Sub RemoveistPretenceRow(ByVal row As istPretenceRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istPretenceRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, cached once so each accessor reaches its column through a typed
        ''' reference without casting Me.Table again.
        ''' </summary>
        Private tableistPretence As istPretenceDataTable

        ''' <summary>
        ''' Only NewRowFromBuilder calls this constructor, because it is Friend. The base
        ''' constructor attaches the row to its table, so Me.Table is already set when it is cached.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPretence = CType(Me.Table,istPretenceDataTable)
        End Sub

        ''' <summary>
        ''' There is no DBNull guard, because the column disallows null and gets an auto-increment
        ''' value when the row is created.
        ''' </summary>
        Public Property pretence_UniId() As Integer
            Get
                Return CType(Me(Me.tableistPretence.pretence_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPretence.pretence_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull value makes CType throw InvalidCastException, which is rethrown as
        ''' StrongTypingException. Check Ispretence_TechIdNull before reading.
        ''' </summary>
        Public Property pretence_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistPretence.pretence_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPretence.pretence_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads True on new rows because of the column default. It becomes DBNull only through
        ''' Setpretence_SysActiveNull or a loaded null, and then reading it throws.
        ''' </summary>
        Public Property pretence_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistPretence.pretence_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistPretence.pretence_SysActiveColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stores an id that names a row in istPretenceType, but no relation or foreign-key
        ''' constraint in this set checks it, so any Integer is accepted.
        ''' </summary>
        Public Property pretence_pretencetype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistPretence.pretence_pretencetype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPretence.pretence_pretencetype_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' For String columns, DBNull also fails the cast while an empty string reads normally.
        ''' Ispretence_NameNull is the way to tell an absent value from an empty one.
        ''' </summary>
        Public Property pretence_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistPretence.pretence_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPretence.pretence_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The ledger-number columns are Strings. Values are stored exactly as given, with no
        ''' numeric parsing or format check in this class.
        ''' </summary>
        Public Property pretence_LedgerNumInterior() As String
            Get
                Try
                    Return CType(Me(Me.tableistPretence.pretence_LedgerNumInteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPretence.pretence_LedgerNumInteriorColumn) = value
            End Set
        End Property

        Public Property pretence_LedgerNumEU() As String
            Get
                Try
                    Return CType(Me(Me.tableistPretence.pretence_LedgerNumEUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPretence.pretence_LedgerNumEUColumn) = value
            End Set
        End Property

        Public Property pretence_LedgerNumNonEU() As String
            Get
                Try
                    Return CType(Me(Me.tableistPretence.pretence_LedgerNumNonEUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPretence.pretence_LedgerNumNonEUColumn) = value
            End Set
        End Property

        Public Property pretence_LedgerNumVAT() As String
            Get
                Try
                    Return CType(Me(Me.tableistPretence.pretence_LedgerNumVATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPretence.pretence_LedgerNumVATColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An unset value makes the getter throw instead of returning False, so test
        ''' Ispretence_CenterViewNull first when a null is possible.
        ''' </summary>
        Public Property pretence_CenterView() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistPretence.pretence_CenterViewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistPretence.pretence_CenterViewColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same guard as the other String accessors: reading throws when the value is DBNull.
        ''' </summary>
        Public Property pretence_PlantCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistPretence.pretence_PlantCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPretence.pretence_PlantCodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Boolean rule as pretence_CenterView: an unset pretence_Package throws on read
        ''' instead of reading as False.
        ''' </summary>
        Public Property pretence_Package() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistPretence.pretence_PackageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistPretence.pretence_PackageColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests for DBNull only, so a stored 0 counts as not null.
        ''' </summary>
        Public Function Ispretence_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistPretence.pretence_TechIdColumn)
        End Function

        ''' <summary>
        ''' A value-type property cannot hold DBNull, so this method is the only typed way to clear
        ''' an Integer column.
        ''' </summary>
        Public Sub Setpretence_TechIdNull()
            Me(Me.tableistPretence.pretence_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispretence_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistPretence.pretence_SysActiveColumn)
        End Function

        ''' <summary>
        ''' Clears the True that the column default put there, after which reading
        ''' pretence_SysActive throws.
        ''' </summary>
        Public Sub Setpretence_SysActiveNull()
            Me(Me.tableistPretence.pretence_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispretence_pretencetype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistPretence.pretence_pretencetype_UniIdColumn)
        End Function

        ''' <summary>
        ''' After this call the row no longer refers to any type id, and reading
        ''' pretence_pretencetype_UniId throws.
        ''' </summary>
        Public Sub Setpretence_pretencetype_UniIdNull()
            Me(Me.tableistPretence.pretence_pretencetype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispretence_NameNull() As Boolean
            Return Me.IsNull(Me.tableistPretence.pretence_NameColumn)
        End Function

        ''' <summary>
        ''' Gives the name an absent value, which is distinct from an empty string.
        ''' </summary>
        Public Sub Setpretence_NameNull()
            Me(Me.tableistPretence.pretence_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispretence_LedgerNumInteriorNull() As Boolean
            Return Me.IsNull(Me.tableistPretence.pretence_LedgerNumInteriorColumn)
        End Function

        Public Sub Setpretence_LedgerNumInteriorNull()
            Me(Me.tableistPretence.pretence_LedgerNumInteriorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispretence_LedgerNumEUNull() As Boolean
            Return Me.IsNull(Me.tableistPretence.pretence_LedgerNumEUColumn)
        End Function

        Public Sub Setpretence_LedgerNumEUNull()
            Me(Me.tableistPretence.pretence_LedgerNumEUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispretence_LedgerNumNonEUNull() As Boolean
            Return Me.IsNull(Me.tableistPretence.pretence_LedgerNumNonEUColumn)
        End Function

        Public Sub Setpretence_LedgerNumNonEUNull()
            Me(Me.tableistPretence.pretence_LedgerNumNonEUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispretence_LedgerNumVATNull() As Boolean
            Return Me.IsNull(Me.tableistPretence.pretence_LedgerNumVATColumn)
        End Function

        Public Sub Setpretence_LedgerNumVATNull()
            Me(Me.tableistPretence.pretence_LedgerNumVATColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispretence_CenterViewNull() As Boolean
            Return Me.IsNull(Me.tableistPretence.pretence_CenterViewColumn)
        End Function

        Public Sub Setpretence_CenterViewNull()
            Me(Me.tableistPretence.pretence_CenterViewColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispretence_PlantCodeNull() As Boolean
            Return Me.IsNull(Me.tableistPretence.pretence_PlantCodeColumn)
        End Function

        Public Sub Setpretence_PlantCodeNull()
            Me(Me.tableistPretence.pretence_PlantCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Ispretence_PackageNull() As Boolean
            Return Me.IsNull(Me.tableistPretence.pretence_PackageColumn)
        End Function

        ''' <summary>
        ''' After this call, reading pretence_Package throws until a Boolean is assigned again.
        ''' </summary>
        Public Sub Setpretence_PackageNull()
            Me(Me.tableistPretence.pretence_PackageColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istPretenceTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Unlike istPretence, this table has no primary key, unique constraint or auto-increment.
        ''' Both columns accept DBNull, and the id comes entirely from the caller.
        ''' </summary>
        Private columnpretype_UniId As Global.System.Data.DataColumn
        Private columnpretype_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' The name must stay "istPretenceType", because PretenceDS.InitVars looks the table up by
        ''' it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istPretenceType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property pretype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretype_UniId
            End Get
        End Property

        Public ReadOnly Property pretype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretype_Name
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property grids. The count includes rows marked Deleted that have not yet
        ''' been accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder makes every row an istPretenceTypeRow. An index
        ''' out of range throws from Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istPretenceTypeRow
            Get
                Return CType(Me.Rows(index),istPretenceTypeRow)
            End Get
        End Property

        ''' <summary>
        ''' The row must be detached and come from this table's NewistPretenceTypeRow. No key check
        ''' applies here.
        ''' </summary>
        Public Overloads Sub AddistPretenceTypeRow(ByVal row As istPretenceTypeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The caller supplies the id directly. With no unique constraint, calling
        ''' AddistPretenceTypeRow(1, "A") twice succeeds and leaves Count at 2 with two rows sharing
        ''' id 1.
        ''' </summary>
        Public Overloads Function AddistPretenceTypeRow(ByVal pretype_UniId As Integer, ByVal pretype_Name As String) As istPretenceTypeRow
            Dim rowistPretenceTypeRow As istPretenceTypeRow = CType(Me.NewRow,istPretenceTypeRow)
            Dim columnValuesArray() As Object = New Object() {pretype_UniId, pretype_Name}
            rowistPretenceTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistPretenceTypeRow)
            Return rowistPretenceTypeRow
        End Function

        ''' <summary>
        ''' Yields each row as Object; every one is an istPretenceTypeRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the schema without rows, then re-binds the column fields to the clone's own
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istPretenceTypeDataTable = CType(MyBase.Clone,istPretenceTypeDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Keeps clones and copies typed as istPretenceTypeDataTable, so the cast in Clone holds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istPretenceTypeDataTable
        End Function

        ''' <summary>
        ''' A column name missing from Columns leaves its field Nothing, and the matching accessor
        ''' then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnpretype_UniId = MyBase.Columns("pretype_UniId")
            Me.columnpretype_Name = MyBase.Columns("pretype_Name")
        End Sub

        ''' <summary>
        ''' Neither column gets a default value, so a row from NewistPretenceTypeRow holds DBNull in
        ''' both until they are set. The Add order fixes the ItemArray positions used by
        ''' AddistPretenceTypeRow.
        ''' </summary>
        Private Sub InitClass()
            Me.columnpretype_UniId = New Global.System.Data.DataColumn("pretype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretype_UniId)
            Me.columnpretype_Name = New Global.System.Data.DataColumn("pretype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretype_Name)
        End Sub

        ''' <summary>
        ''' Returns a detached row with both columns DBNull; it joins the table only when added.
        ''' </summary>
        Public Function NewistPretenceTypeRow() As istPretenceTypeRow
            Return CType(Me.NewRow,istPretenceTypeRow)
        End Function

        ''' <summary>
        ''' Every NewRow on this table goes through this override, which makes each row an
        ''' istPretenceTypeRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istPretenceTypeRow(builder)
        End Function

        ''' <summary>
        ''' Gives the base class the row type, so row arrays it creates for this table are typed.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istPretenceTypeRow)
        End Function

        ''' <summary>
        ''' Removes the row from the collection at once instead of marking it Deleted.
        ''' </summary>
        Public Sub RemoveistPretenceTypeRow(ByVal row As istPretenceTypeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istPretenceTypeRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, cached once so each accessor can reach its column directly.
        ''' </summary>
        Private tableistPretenceType As istPretenceTypeDataTable

        ''' <summary>
        ''' Only NewRowFromBuilder creates rows, because this constructor is Friend. The base
        ''' constructor has already attached the row to its table when the cast runs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPretenceType = CType(Me.Table,istPretenceTypeDataTable)
        End Sub

        ''' <summary>
        ''' Unlike pretence_UniId, this id can be DBNull, so the getter guards the cast and rethrows
        ''' a failure as StrongTypingException.
        ''' </summary>
        Public Property pretype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistPretenceType.pretype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistPretenceType.pretype_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading throws when the name is DBNull, while an empty string reads normally.
        ''' </summary>
        Public Property pretype_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistPretenceType.pretype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistPretenceType.pretype_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Test this before reading pretype_UniId. A row from NewistPretenceTypeRow returns True
        ''' here until an id is assigned.
        ''' </summary>
        Public Function Ispretype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistPretenceType.pretype_UniIdColumn)
        End Function

        ''' <summary>
        ''' Allowed here because the column accepts DBNull; the istPretence id has no matching
        ''' method.
        ''' </summary>
        Public Sub Setpretype_UniIdNull()
            Me(Me.tableistPretenceType.pretype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tells an absent name from an empty string.
        ''' </summary>
        Public Function Ispretype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistPretenceType.pretype_NameColumn)
        End Function

        ''' <summary>
        ''' After this call, reading pretype_Name throws until a String is assigned again.
        ''' </summary>
        Public Sub Setpretype_NameNull()
            Me(Me.tableistPretenceType.pretype_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
