Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class BrokerageZoneDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the zone table, set by InitClass when the set is built and by InitVars
    ''' after cloning; the istBrokerageZone property returns this field directly.
    ''' </summary>
    Private tableistBrokerageZone As istBrokerageZoneDataTable
    ''' <summary>
    ''' Cached reference to the name table, kept in step with the Tables collection the same way as
    ''' the field above.
    ''' </summary>
    Private tableistBrokerageZoneName As istBrokerageZoneNameDataTable

    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the schema is built as one initialisation
        ' step before the set is handed to callers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Content visibility makes designer serialisation write the table's contents rather than
    ''' replacing the table object; the getter returns the cached field, so it is Nothing only if
    ''' InitVars found no table of that name.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istBrokerageZone() As istBrokerageZoneDataTable
        Get
            Return Me.tableistBrokerageZone
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istBrokerageZoneName() As istBrokerageZoneNameDataTable
        Get
            Return Me.tableistBrokerageZoneName
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new BrokerageZoneDS but leaves the new instance's
    ''' cached fields pointing at whatever its own construction produced; InitVars rebinds them to
    ''' the tables the clone actually holds.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As BrokerageZoneDS = CType(MyBase.Clone,BrokerageZoneDS)
        ' Without this call the clone's typed properties could point at tables that are not in its
        ' Tables collection.
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Re-reads both table fields from the Tables collection by name, so the strings here must
    ''' match the TableName values set in each table's constructor.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableistBrokerageZone = CType(MyBase.Tables("istBrokerageZone"),istBrokerageZoneDataTable)
        ' A table absent from the collection leaves its field Nothing and its column fields are
        ' not refreshed, so callers of the typed property must handle Nothing in that case.
        If (Not (Me.tableistBrokerageZone) Is Nothing) Then
            Me.tableistBrokerageZone.InitVars
        End If
        Me.tableistBrokerageZoneName = CType(MyBase.Tables("istBrokerageZoneName"),istBrokerageZoneNameDataTable)
        If (Not (Me.tableistBrokerageZoneName) Is Nothing) Then
            Me.tableistBrokerageZoneName.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the set-level metadata first and then creates and registers each table; the tables are
    ''' added in a fixed order, zone table first and name table second.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "BrokerageZoneDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/BrokerageZoneDS.xsd"
        ' A fixed culture is used for the set's string comparisons and sorting instead of the
        ' current thread culture, so results do not change with the machine's regional settings.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With constraints enforced, adding or editing a zone row whose brokzone_UniId repeats an
        ' existing one raises a constraint error immediately rather than at a later merge or save.
        Me.EnforceConstraints = true
        ' No DataRelation is created between the two tables, so the name copied into the zone
        ' table is not checked against or synchronised with the name table.
        Me.tableistBrokerageZone = New istBrokerageZoneDataTable
        MyBase.Tables.Add(Me.tableistBrokerageZone)
        Me.tableistBrokerageZoneName = New istBrokerageZoneNameDataTable
        MyBase.Tables.Add(Me.tableistBrokerageZoneName)
    End Sub

    Partial Public Class istBrokerageZoneDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields are cached so typed row properties can index rows by DataColumn object
        ''' rather than by name; they are refreshed by InitVars after cloning.
        ''' </summary>
        Private columnbrokzone_UniId As Global.System.Data.DataColumn
        Private columnbrokzone_SysActive As Global.System.Data.DataColumn
        Private columnbrokzone_client_TechId As Global.System.Data.DataColumn
        Private columnbrokzone_Comission As Global.System.Data.DataColumn
        ''' <summary>
        ''' Holds an integer that refers to a name entry, and it sits beside a copy of that entry's
        ''' text in brokzonename_Name.
        ''' </summary>
        Private columnbrokzone_brokzonename_UniId As Global.System.Data.DataColumn
        Private columnbrokzonename_Name As Global.System.Data.DataColumn
        Private columnclient_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' The table name is set before InitClass so the name lookups in the data set's InitVars
        ''' find this table.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istBrokerageZone"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property brokzone_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbrokzone_UniId
            End Get
        End Property

        Public ReadOnly Property brokzone_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbrokzone_SysActive
            End Get
        End Property

        Public ReadOnly Property brokzone_client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbrokzone_client_TechId
            End Get
        End Property

        Public ReadOnly Property brokzone_ComissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbrokzone_Comission
            End Get
        End Property

        Public ReadOnly Property brokzone_brokzonename_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbrokzone_brokzonename_UniId
            End Get
        End Property

        Public ReadOnly Property brokzonename_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbrokzonename_Name
            End Get
        End Property

        Public ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property browsers; it simply reports the row count of the underlying Rows
        ''' collection.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes by position in Rows, so an out-of-range index throws from the collection, and a
        ''' row that is not of the typed row class would fail the cast.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istBrokerageZoneRow
            Get
                Return CType(Me.Rows(index),istBrokerageZoneRow)
            End Get
        End Property

        Public Overloads Sub AddistBrokerageZoneRow(ByVal row As istBrokerageZoneRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds a typed row, fills it from the arguments and appends it in one call; the key is
        ''' not a parameter because the table generates it.
        ''' </summary>
        Public Overloads Function AddistBrokerageZoneRow(ByVal brokzone_SysActive As Boolean, ByVal brokzone_client_TechId As Integer, ByVal brokzone_Comission As Decimal, ByVal brokzone_brokzonename_UniId As Integer, ByVal brokzonename_Name As String, ByVal client_Name As String) As istBrokerageZoneRow
            Dim rowistBrokerageZoneRow As istBrokerageZoneRow = CType(Me.NewRow,istBrokerageZoneRow)
            ' Nothing in the first slot leaves brokzone_UniId to auto-increment, so with seed -1
            ' and step -1 the first row added this way gets -1, the next -2, then -3.
            Dim columnValuesArray() As Object = New Object() {Nothing, brokzone_SysActive, brokzone_client_TechId, brokzone_Comission, brokzone_brokzonename_UniId, brokzonename_Name, client_Name}
            ' Assigning ItemArray sets all seven columns in declaration order, so this array must
            ' stay aligned with the column order created in InitClass.
            rowistBrokerageZoneRow.ItemArray = columnValuesArray
            ' Adding to Rows runs the unique key check; a clash throws here and the row is not
            ' added.
            Me.Rows.Add(rowistBrokerageZoneRow)
            Return rowistBrokerageZoneRow
        End Function

        ''' <summary>
        ''' Rows.Find searches by the primary key set up as Constraint1, returning Nothing when no
        ''' row has the given brokzone_UniId, for example Find(-1) returns the first locally added
        ''' row.
        ''' </summary>
        Public Function FindBybrokzone_UniId(ByVal brokzone_UniId As Integer) As istBrokerageZoneRow
            Return CType(Me.Rows.Find(New Object() {brokzone_UniId}),istBrokerageZoneRow)
        End Function

        ''' <summary>
        ''' Enumerates Rows, so items come back as DataRow and need a cast to istBrokerageZoneRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Same pattern as the data set's Clone: the base copies columns and constraints, then
        ''' InitVars rebinds the cached column fields to the copy's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istBrokerageZoneDataTable = CType(MyBase.Clone,istBrokerageZoneDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base DataTable calls this when it needs a fresh table of the same kind, for example
        ''' while cloning, so the copy is typed rather than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istBrokerageZoneDataTable
        End Function

        ''' <summary>
        ''' Looks each column up by name, so renaming a column in InitClass without changing the
        ''' string here would leave the matching field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnbrokzone_UniId = MyBase.Columns("brokzone_UniId")
            Me.columnbrokzone_SysActive = MyBase.Columns("brokzone_SysActive")
            Me.columnbrokzone_client_TechId = MyBase.Columns("brokzone_client_TechId")
            Me.columnbrokzone_Comission = MyBase.Columns("brokzone_Comission")
            Me.columnbrokzone_brokzonename_UniId = MyBase.Columns("brokzone_brokzonename_UniId")
            Me.columnbrokzonename_Name = MyBase.Columns("brokzonename_Name")
            Me.columnclient_Name = MyBase.Columns("client_Name")
        End Sub

        ''' <summary>
        ''' Creates the seven columns in the order AddistBrokerageZoneRow relies on, then makes
        ''' brokzone_UniId the primary key and an auto-incrementing column.
        ''' </summary>
        Private Sub InitClass()
            Me.columnbrokzone_UniId = New Global.System.Data.DataColumn("brokzone_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrokzone_UniId)
            Me.columnbrokzone_SysActive = New Global.System.Data.DataColumn("brokzone_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrokzone_SysActive)
            Me.columnbrokzone_client_TechId = New Global.System.Data.DataColumn("brokzone_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrokzone_client_TechId)
            Me.columnbrokzone_Comission = New Global.System.Data.DataColumn("brokzone_Comission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrokzone_Comission)
            Me.columnbrokzone_brokzonename_UniId = New Global.System.Data.DataColumn("brokzone_brokzonename_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrokzone_brokzonename_UniId)
            Me.columnbrokzonename_Name = New Global.System.Data.DataColumn("brokzonename_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrokzonename_Name)
            Me.columnclient_Name = New Global.System.Data.DataColumn("client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
            ' The final True marks this unique constraint as the primary key, which is what lets
            ' Rows.Find and FindBybrokzone_UniId work.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnbrokzone_UniId}, true))
            Me.columnbrokzone_UniId.AutoIncrement = true
            ' Seed and step of -1 make generated keys count downward from -1, so locally created
            ' rows stay apart from any non-negative keys loaded into the table.
            Me.columnbrokzone_UniId.AutoIncrementSeed = -1
            Me.columnbrokzone_UniId.AutoIncrementStep = -1
            ' Nulls are refused for the key, which is why the brokzone_UniId row property reads
            ' the value without a DBNull check.
            Me.columnbrokzone_UniId.AllowDBNull = false
            Me.columnbrokzone_UniId.Unique = true
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with its auto-increment key already assigned; it joins the
        ''' table only when passed to AddistBrokerageZoneRow.
        ''' </summary>
        Public Function NewistBrokerageZoneRow() As istBrokerageZoneRow
            Return CType(Me.NewRow,istBrokerageZoneRow)
        End Function

        ''' <summary>
        ''' NewRow calls this, so every row created by this table is an istBrokerageZoneRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istBrokerageZoneRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class to use when it creates typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istBrokerageZoneRow)
        End Function

        ''' <summary>
        ''' Removes the row from Rows; calling it with a row that belongs to another table raises an
        ''' error from the collection.
        ''' </summary>
        Public Sub RemoveistBrokerageZoneRow(ByVal row As istBrokerageZoneRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istBrokerageZoneRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached owning table, used by every property to reach the column objects.
        ''' </summary>
        Private tableistBrokerageZone As istBrokerageZoneDataTable

        ''' <summary>
        ''' Rows are only built through the table's NewRowFromBuilder, which is why this constructor
        ''' is Friend.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast assumes the row belongs to an istBrokerageZoneDataTable, which
            ' NewRowFromBuilder guarantees.
            Me.tableistBrokerageZone = CType(Me.Table,istBrokerageZoneDataTable)
        End Sub

        ''' <summary>
        ''' Writing a value that another row in the same table already holds raises a constraint
        ''' error while constraints are enforced.
        ''' </summary>
        Public Property brokzone_UniId() As Integer
            Get
                Return CType(Me(Me.tableistBrokerageZone.brokzone_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistBrokerageZone.brokzone_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading a DBNull field fails the cast; the getter turns that into a
        ''' StrongTypingException, so callers should test Isbrokzone_SysActiveNull before reading.
        ''' </summary>
        Public Property brokzone_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistBrokerageZone.brokzone_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistBrokerageZone.brokzone_SysActiveColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same DBNull pattern as brokzone_SysActive: check
        ''' Isbrokzone_client_TechIdNull first, or a null value throws StrongTypingException.
        ''' </summary>
        Public Property brokzone_client_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistBrokerageZone.brokzone_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistBrokerageZone.brokzone_client_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Commission is held as Decimal so amounts keep exact decimal digits; a null value throws
        ''' on read like the other nullable columns.
        ''' </summary>
        Public Property brokzone_Comission() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistBrokerageZone.brokzone_ComissionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistBrokerageZone.brokzone_ComissionColumn) = value
            End Set
        End Property

        Public Property brokzone_brokzonename_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistBrokerageZone.brokzone_brokzonename_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistBrokerageZone.brokzone_brokzonename_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Holds a copied name that is not linked to the name table, so changing a row there does
        ''' not update this value.
        ''' </summary>
        Public Property brokzonename_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistBrokerageZone.brokzonename_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistBrokerageZone.brokzonename_NameColumn) = value
            End Set
        End Property

        Public Property client_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistBrokerageZone.client_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistBrokerageZone.client_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each Is...Null method asks the row whether the column holds DBNull; it is the safe test
        ''' before calling the matching getter.
        ''' </summary>
        Public Function Isbrokzone_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistBrokerageZone.brokzone_SysActiveColumn)
        End Function

        ''' <summary>
        ''' Each Set...Null method writes DBNull.Value, after which the matching getter throws until
        ''' a real value is assigned.
        ''' </summary>
        Public Sub Setbrokzone_SysActiveNull()
            Me(Me.tableistBrokerageZone.brokzone_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbrokzone_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistBrokerageZone.brokzone_client_TechIdColumn)
        End Function

        Public Sub Setbrokzone_client_TechIdNull()
            Me(Me.tableistBrokerageZone.brokzone_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbrokzone_ComissionNull() As Boolean
            Return Me.IsNull(Me.tableistBrokerageZone.brokzone_ComissionColumn)
        End Function

        Public Sub Setbrokzone_ComissionNull()
            Me(Me.tableistBrokerageZone.brokzone_ComissionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbrokzone_brokzonename_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistBrokerageZone.brokzone_brokzonename_UniIdColumn)
        End Function

        Public Sub Setbrokzone_brokzonename_UniIdNull()
            Me(Me.tableistBrokerageZone.brokzone_brokzonename_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbrokzonename_NameNull() As Boolean
            Return Me.IsNull(Me.tableistBrokerageZone.brokzonename_NameColumn)
        End Function

        Public Sub Setbrokzonename_NameNull()
            Me(Me.tableistBrokerageZone.brokzonename_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableistBrokerageZone.client_NameColumn)
        End Function

        Public Sub Setclient_NameNull()
            Me(Me.tableistBrokerageZone.client_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istBrokerageZoneNameDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Cached columns for the name table, filled by InitClass and refreshed by InitVars.
        ''' </summary>
        Private columnbrokzonename_UniId As Global.System.Data.DataColumn
        Private columnbrokzonename_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' The table name must stay in step with the lookup string in the data set's InitVars.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istBrokerageZoneName"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property brokzonename_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbrokzonename_UniId
            End Get
        End Property

        Public ReadOnly Property brokzonename_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbrokzonename_Name
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access as in the zone table, with the same out-of-range behaviour.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istBrokerageZoneNameRow
            Get
                Return CType(Me.Rows(index),istBrokerageZoneNameRow)
            End Get
        End Property

        Public Overloads Sub AddistBrokerageZoneNameRow(ByVal row As istBrokerageZoneNameRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Unlike the zone table, the id is supplied by the caller, since this table has no
        ''' auto-increment column.
        ''' </summary>
        Public Overloads Function AddistBrokerageZoneNameRow(ByVal brokzonename_UniId As Integer, ByVal brokzonename_Name As String) As istBrokerageZoneNameRow
            Dim rowistBrokerageZoneNameRow As istBrokerageZoneNameRow = CType(Me.NewRow,istBrokerageZoneNameRow)
            ' The array order must match the column order, id first and name second.
            Dim columnValuesArray() As Object = New Object() {brokzonename_UniId, brokzonename_Name}
            rowistBrokerageZoneNameRow.ItemArray = columnValuesArray
            ' No constraint is defined on this table, so rows with a repeated brokzonename_UniId
            ' are accepted.
            Me.Rows.Add(rowistBrokerageZoneNameRow)
            Return rowistBrokerageZoneNameRow
        End Function

        ''' <summary>
        ''' Yields the Rows collection's items as DataRow objects.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Clones the schema, then rebinds the two cached column fields to the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istBrokerageZoneNameDataTable = CType(MyBase.Clone,istBrokerageZoneNameDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets base cloning produce a typed name table.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istBrokerageZoneNameDataTable
        End Function

        ''' <summary>
        ''' Name lookups must match the column names used in InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnbrokzonename_UniId = MyBase.Columns("brokzonename_UniId")
            Me.columnbrokzonename_Name = MyBase.Columns("brokzonename_Name")
        End Sub

        ''' <summary>
        ''' Creates only two columns and no key, so the table cannot be searched with Rows.Find by
        ''' key.
        ''' </summary>
        Private Sub InitClass()
            Me.columnbrokzonename_UniId = New Global.System.Data.DataColumn("brokzonename_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrokzonename_UniId)
            Me.columnbrokzonename_Name = New Global.System.Data.DataColumn("brokzonename_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrokzonename_Name)
        End Sub

        ''' <summary>
        ''' Returns a detached typed row whose fields start as DBNull until they are set.
        ''' </summary>
        Public Function NewistBrokerageZoneNameRow() As istBrokerageZoneNameRow
            Return CType(Me.NewRow,istBrokerageZoneNameRow)
        End Function

        ''' <summary>
        ''' Ensures NewRow on this table yields istBrokerageZoneNameRow instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istBrokerageZoneNameRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istBrokerageZoneNameRow)
        End Function

        ''' <summary>
        ''' Removes the row through the Rows collection.
        ''' </summary>
        Public Sub RemoveistBrokerageZoneNameRow(ByVal row As istBrokerageZoneNameRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istBrokerageZoneNameRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table cached for column access.
        ''' </summary>
        Private tableistBrokerageZoneName As istBrokerageZoneNameDataTable

        ''' <summary>
        ''' Built only through the table's NewRowFromBuilder, which makes the cast below valid.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistBrokerageZoneName = CType(Me.Table,istBrokerageZoneNameDataTable)
        End Sub

        ''' <summary>
        ''' The id is not a key here and may be DBNull, so the getter uses the same
        ''' null-to-exception pattern.
        ''' </summary>
        Public Property brokzonename_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistBrokerageZoneName.brokzonename_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistBrokerageZoneName.brokzonename_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading a null name throws StrongTypingException; call Isbrokzonename_NameNull first.
        ''' </summary>
        Public Property brokzonename_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistBrokerageZoneName.brokzonename_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistBrokerageZoneName.brokzonename_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests the id column for DBNull before reading brokzonename_UniId.
        ''' </summary>
        Public Function Isbrokzonename_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistBrokerageZoneName.brokzonename_UniIdColumn)
        End Function

        ''' <summary>
        ''' Clearing the id is allowed because this column accepts nulls.
        ''' </summary>
        Public Sub Setbrokzonename_UniIdNull()
            Me(Me.tableistBrokerageZoneName.brokzonename_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbrokzonename_NameNull() As Boolean
            Return Me.IsNull(Me.tableistBrokerageZoneName.brokzonename_NameColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into the name column, after which reading brokzonename_Name throws until
        ''' it is set again.
        ''' </summary>
        Public Sub Setbrokzonename_NameNull()
            Me(Me.tableistBrokerageZoneName.brokzonename_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
