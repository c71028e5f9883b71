Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class BrokerageZoneNameDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed reference to the dataset's only table. InitClass sets it during construction and
    ''' InitVars re-reads it after a clone. The istBrokerageZoneName property returns this field
    ''' without any lookup, so it must always name the same object as
    ''' Tables("istBrokerageZoneName").
    ''' </summary>
    Private tableistBrokerageZoneName As istBrokerageZoneNameDataTable

    ''' <summary>
    ''' InitClass runs between BeginInit and EndInit, so the table and its key constraint are set up
    ''' as a single initialization. Until InitClass has run, the table field is Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istBrokerageZoneName() As istBrokerageZoneNameDataTable
        Get
            Return Me.tableistBrokerageZoneName
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone copies the schema into a new instance of this class. The copy's cached
        ' table and column fields would not yet point at its own objects, so InitVars re-binds
        ' them by name before the copy is returned.
        Dim cln As BrokerageZoneNameDS = CType(MyBase.Clone,BrokerageZoneNameDS)
        cln.InitVars
        Return cln
    End Function

    Friend Sub InitVars()
        ' A missing table yields Nothing here. A table with this name that is not the typed class
        ' makes the cast throw InvalidCastException.
        Me.tableistBrokerageZoneName = CType(MyBase.Tables("istBrokerageZoneName"),istBrokerageZoneNameDataTable)
        ' When the table is absent, column re-binding is skipped and the field stays Nothing
        ' instead of failing.
        If (Not (Me.tableistBrokerageZoneName) Is Nothing) Then
            Me.tableistBrokerageZoneName.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "BrokerageZoneNameDS"
        Me.Prefix = ""
        ' The namespace is written into the XML and schema produced from this dataset. XML read
        ' back must carry the same namespace for its elements to land in this table.
        Me.Namespace = "http://www.tempuri.org/BrokerageZoneNameDS.xsd"
        ' The Hungarian culture governs culture-sensitive string comparison and sorting inside the
        ' dataset, for example Select filters or sorted views over brokzonename_Name.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' Because constraints are enforced, a row or key that duplicates an existing
        ' brokzonename_UniId throws ConstraintException immediately instead of being deferred.
        Me.EnforceConstraints = true
        Me.tableistBrokerageZoneName = New istBrokerageZoneNameDataTable
        MyBase.Tables.Add(Me.tableistBrokerageZoneName)
    End Sub

    Partial Public Class istBrokerageZoneNameDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects that every typed row accessor indexes through. InitClass creates
        ''' them and InitVars re-binds them by name.
        ''' </summary>
        Private columnbrokzonename_UniId As Global.System.Data.DataColumn
        Private columnbrokzonename_SysActive As Global.System.Data.DataColumn
        Private columnbrokzonename_Name As Global.System.Data.DataColumn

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

        Public ReadOnly Property brokzonename_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbrokzonename_SysActive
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
                ' Counts every entry in Rows, including rows marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istBrokerageZoneNameRow
            Get
                ' Rows(index) throws for an index outside 0 to Count - 1. The cast always succeeds
                ' because NewRowFromBuilder makes every row an istBrokerageZoneNameRow.
                Return CType(Me.Rows(index),istBrokerageZoneNameRow)
            End Get
        End Property

        ''' <summary>
        ''' The row must be detached and must come from this table's NewRow. Rows.Add rejects a row
        ''' already in a table or one created by another table.
        ''' </summary>
        Public Overloads Sub AddistBrokerageZoneNameRow(ByVal row As istBrokerageZoneNameRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistBrokerageZoneNameRow(ByVal brokzonename_SysActive As Boolean, ByVal brokzonename_Name As String) As istBrokerageZoneNameRow
            Dim rowistBrokerageZoneNameRow As istBrokerageZoneNameRow = CType(Me.NewRow,istBrokerageZoneNameRow)
            ' Slot order follows the column order in InitClass. The Nothing in slot 0 keeps the
            ' auto-increment key that NewRow assigned. Passing Nothing for the name leaves that
            ' column DBNull.
            Dim columnValuesArray() As Object = New Object() {Nothing, brokzonename_SysActive, brokzonename_Name}
            rowistBrokerageZoneNameRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistBrokerageZoneNameRow)
            Return rowistBrokerageZoneNameRow
        End Function

        Public Function FindBybrokzonename_UniId(ByVal brokzonename_UniId As Integer) As istBrokerageZoneNameRow
            ' Rows.Find works because Constraint1 makes brokzonename_UniId the primary key. It
            ' returns Nothing when no row has that key.
            Return CType(Me.Rows.Find(New Object() {brokzonename_UniId}),istBrokerageZoneNameRow)
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Yields the underlying DataRow objects, so rows in the Deleted state are included and
            ' reading their fields throws.
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istBrokerageZoneNameDataTable = CType(MyBase.Clone,istBrokerageZoneNameDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istBrokerageZoneNameDataTable
        End Function

        Friend Sub InitVars()
            ' These names must match the ones given in InitClass exactly. A mismatch leaves the
            ' field Nothing, and every accessor using it then fails.
            Me.columnbrokzonename_UniId = MyBase.Columns("brokzonename_UniId")
            Me.columnbrokzonename_SysActive = MyBase.Columns("brokzonename_SysActive")
            Me.columnbrokzonename_Name = MyBase.Columns("brokzonename_Name")
        End Sub

        Private Sub InitClass()
            Me.columnbrokzonename_UniId = New Global.System.Data.DataColumn("brokzonename_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrokzonename_UniId)
            Me.columnbrokzonename_SysActive = New Global.System.Data.DataColumn("brokzonename_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrokzonename_SysActive)
            Me.columnbrokzonename_Name = New Global.System.Data.DataColumn("brokzonename_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrokzonename_Name)
            ' The final True makes this unique constraint the table's primary key, which
            ' FindBybrokzonename_UniId depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnbrokzonename_UniId}, true))
            Me.columnbrokzonename_UniId.AutoIncrement = true
            ' With seed -1 and step -1, rows created in this table get keys -1, -2, -3 and so on.
            ' Loaded rows keep their own keys, and Constraint1 rejects any collision.
            Me.columnbrokzonename_UniId.AutoIncrementSeed = -1
            Me.columnbrokzonename_UniId.AutoIncrementStep = -1
            ' The key can never hold DBNull, which is why its typed getter has no DBNull handling.
            Me.columnbrokzonename_UniId.AllowDBNull = false
            Me.columnbrokzonename_UniId.Unique = true
        End Sub

        Public Function NewistBrokerageZoneNameRow() As istBrokerageZoneNameRow
            Return CType(Me.NewRow,istBrokerageZoneNameRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istBrokerageZoneNameRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istBrokerageZoneNameRow)
        End Function

        Public Sub RemoveistBrokerageZoneNameRow(ByVal row As istBrokerageZoneNameRow)
            ' Rows.Remove drops the row outright and leaves no Deleted state behind, so nothing
            ' records the removal for a later update. Calling Delete on the row keeps that record.
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istBrokerageZoneNameRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning typed table, cached once at construction so that each accessor reaches the
        ''' column objects without casting Me.Table again.
        ''' </summary>
        Private tableistBrokerageZoneName As istBrokerageZoneNameDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Rows are only created through NewRowFromBuilder, so Table is always the typed class
            ' at this point.
            Me.tableistBrokerageZoneName = CType(Me.Table,istBrokerageZoneNameDataTable)
        End Sub

        Public Property brokzonename_UniId() As Integer
            Get
                Return CType(Me(Me.tableistBrokerageZoneName.brokzonename_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                ' Assigning a key that another row already holds throws ConstraintException,
                ' because the column is unique and constraints are enforced.
                Me(Me.tableistBrokerageZoneName.brokzonename_UniIdColumn) = value
            End Set
        End Property

        Public Property brokzonename_SysActive() As Boolean
            Get
                Try
                    ' A DBNull value makes the cast throw InvalidCastException, which is rethrown
                    ' as StrongTypingException. Check Isbrokzonename_SysActiveNull first when the
                    ' flag may be unset.
                    Return CType(Me(Me.tableistBrokerageZoneName.brokzonename_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistBrokerageZoneName.brokzonename_SysActiveColumn) = value
            End Set
        End Property

        Public Property brokzonename_Name() As String
            Get
                Try
                    ' An empty string is a valid value distinct from DBNull. Only DBNull reaches
                    ' the StrongTypingException path.
                    Return CType(Me(Me.tableistBrokerageZoneName.brokzonename_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistBrokerageZoneName.brokzonename_NameColumn) = value
            End Set
        End Property

        Public Function Isbrokzonename_SysActiveNull() As Boolean
            ' True exactly when the typed getter would throw, so an unset flag can be told apart
            ' from False.
            Return Me.IsNull(Me.tableistBrokerageZoneName.brokzonename_SysActiveColumn)
        End Function

        Public Sub Setbrokzonename_SysActiveNull()
            ' Permitted because this column keeps the default AllowDBNull of True.
            Me(Me.tableistBrokerageZoneName.brokzonename_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbrokzonename_NameNull() As Boolean
            Return Me.IsNull(Me.tableistBrokerageZoneName.brokzonename_NameColumn)
        End Function

        Public Sub Setbrokzonename_NameNull()
            ' After this call Isbrokzonename_NameNull returns True, and the getter throws until a
            ' string is assigned again.
            Me(Me.tableistBrokerageZoneName.brokzonename_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
