Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class ClientTypeDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed handle on the set's only table; kept in step with Tables by InitClass and, after
    ''' cloning, by InitVars.
    ''' </summary>
    Private tableistClientType As istClientTypeDataTable

    ''' <summary>
    ''' Schema setup runs between BeginInit and EndInit, so the set is not treated as initialized
    ''' until the table and its key exist.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istClientType() As istClientTypeDataTable
        Get
            Return Me.tableistClientType
        End Get
    End Property

    ''' <summary>
    ''' After the base clone, InitVars rebinds the copy's typed table field by name so that
    ''' istClientType on the copy returns the copy's own table.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ClientTypeDS = CType(MyBase.Clone,ClientTypeDS)
        cln.InitVars
        Return cln
    End Function

    Friend Sub InitVars()
        ' Nothing comes back when no table named istClientType is present, which the following
        ' check guards against.
        Me.tableistClientType = CType(MyBase.Tables("istClientType"),istClientTypeDataTable)
        If (Not (Me.tableistClientType) Is Nothing) Then
            Me.tableistClientType.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ClientTypeDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/ClientTypeDS.xsd"
        ' String comparisons and sorting within the set follow this culture, for instance in
        ' Select filters.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' Enforcement makes a duplicate clienttype_UniId throw a ConstraintException as soon as
        ' the row is added.
        Me.EnforceConstraints = true
        Me.tableistClientType = New istClientTypeDataTable
        MyBase.Tables.Add(Me.tableistClientType)
    End Sub

    Partial Public Class istClientTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnclienttype_UniId As Global.System.Data.DataColumn
        Private columnclienttype_SysActive As Global.System.Data.DataColumn
        Private columnclienttype_Name As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "istClientType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property clienttype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclienttype_UniId
            End Get
        End Property

        Public ReadOnly Property clienttype_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclienttype_SysActive
            End Get
        End Property

        Public ReadOnly Property clienttype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclienttype_Name
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Safe cast, since every row of this table is built as istClientTypeRow; out-of-range
        ''' indexes throw from Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istClientTypeRow
            Get
                Return CType(Me.Rows(index),istClientTypeRow)
            End Get
        End Property

        Public Overloads Sub AddistClientTypeRow(ByVal row As istClientTypeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Passing Nothing for the id lets auto-increment assign it: on an empty table the first
        ''' row gets -1 and the next -2. The row joins the table immediately.
        ''' </summary>
        Public Overloads Function AddistClientTypeRow(ByVal clienttype_SysActive As Boolean, ByVal clienttype_Name As String) As istClientTypeRow
            Dim rowistClientTypeRow As istClientTypeRow = CType(Me.NewRow,istClientTypeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, clienttype_SysActive, clienttype_Name}
            rowistClientTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistClientTypeRow)
            Return rowistClientTypeRow
        End Function

        ''' <summary>
        ''' Lookup by primary key; the result is Nothing when no row matches.
        ''' </summary>
        Public Function FindByclienttype_UniId(ByVal clienttype_UniId As Integer) As istClientTypeRow
            Return CType(Me.Rows.Find(New Object() {clienttype_UniId}),istClientTypeRow)
        End Function

        ''' <summary>
        ''' Enumerates plain DataRow objects, which callers cast to istClientTypeRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istClientTypeDataTable = CType(MyBase.Clone,istClientTypeDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Used by the base Clone and Copy so that copies remain istClientTypeDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istClientTypeDataTable
        End Function

        ''' <summary>
        ''' Finds the columns by the names InitClass gave them; a renamed column would leave its
        ''' field Nothing on clones.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnclienttype_UniId = MyBase.Columns("clienttype_UniId")
            Me.columnclienttype_SysActive = MyBase.Columns("clienttype_SysActive")
            Me.columnclienttype_Name = MyBase.Columns("clienttype_Name")
        End Sub

        Private Sub InitClass()
            Me.columnclienttype_UniId = New Global.System.Data.DataColumn("clienttype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclienttype_UniId)
            Me.columnclienttype_SysActive = New Global.System.Data.DataColumn("clienttype_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclienttype_SysActive)
            Me.columnclienttype_Name = New Global.System.Data.DataColumn("clienttype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclienttype_Name)
            ' Passing true marks this constraint as the primary key that Rows.Find relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnclienttype_UniId}, true))
            ' Counting down from -1 gives locally created rows the ids -1, -2, -3 and so on.
            Me.columnclienttype_UniId.AutoIncrement = true
            Me.columnclienttype_UniId.AutoIncrementSeed = -1
            Me.columnclienttype_UniId.AutoIncrementStep = -1
            Me.columnclienttype_UniId.AllowDBNull = false
            Me.columnclienttype_UniId.Unique = true
        End Sub

        Public Function NewistClientTypeRow() As istClientTypeRow
            Return CType(Me.NewRow,istClientTypeRow)
        End Function

        ''' <summary>
        ''' Ensures NewRow and loaded rows are istClientTypeRow, which all typed accessors assume.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istClientTypeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istClientTypeRow)
        End Function

        ''' <summary>
        ''' Removes the row from the collection instead of marking it Deleted, so no delete reaches
        ''' the database through an adapter update.
        ''' </summary>
        Public Sub RemoveistClientTypeRow(ByVal row As istClientTypeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istClientTypeRow
        Inherits Global.System.Data.DataRow

        Private tableistClientType As istClientTypeDataTable

        ''' <summary>
        ''' Keeps the typed table so properties go straight to its column objects.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistClientType = CType(Me.Table,istClientTypeDataTable)
        End Sub

        Public Property clienttype_UniId() As Integer
            Get
                ' Read without a DBNull check because the key column disallows nulls and
                ' auto-increments.
                Return CType(Me(Me.tableistClientType.clienttype_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistClientType.clienttype_UniIdColumn) = value
            End Set
        End Property

        Public Property clienttype_SysActive() As Boolean
            Get
                Try
                    ' DBNull makes the cast fail, and the failure is rethrown as
                    ' StrongTypingException; test Isclienttype_SysActiveNull first.
                    Return CType(Me(Me.tableistClientType.clienttype_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClientType.clienttype_SysActiveColumn) = value
            End Set
        End Property

        Public Property clienttype_Name() As String
            Get
                Try
                    ' Raises StrongTypingException when the name is DBNull; Isclienttype_NameNull
                    ' reports that case.
                    Return CType(Me(Me.tableistClientType.clienttype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClientType.clienttype_NameColumn) = value
            End Set
        End Property

        Public Function Isclienttype_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistClientType.clienttype_SysActiveColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value; the Boolean setter cannot express null, since Nothing converts to
        ''' False.
        ''' </summary>
        Public Sub Setclienttype_SysActiveNull()
            Me(Me.tableistClientType.clienttype_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclienttype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistClientType.clienttype_NameColumn)
        End Function

        Public Sub Setclienttype_NameNull()
            Me(Me.tableistClientType.clienttype_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
