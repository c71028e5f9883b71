Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class ClientRequiredFieldDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed reference to the one table this set owns. InitClass sets it, and InitVars rebinds it
    ''' after cloning, so the accessors never have to look the table up by name.
    ''' </summary>
    Private tableistClientRequiredField As istClientRequiredFieldDataTable

    ''' <summary>
    ''' BeginInit and EndInit bracket the schema setup, so the table, its columns and its key
    ''' constraint are all in place before the set counts as initialized.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Content visibility makes designers serialize the table's contents instead of assigning a new
    ''' table, which this read-only property could not accept.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istClientRequiredField() As istClientRequiredFieldDataTable
        Get
            Return Me.tableistClientRequiredField
        End Get
    End Property

    ''' <summary>
    ''' The base clone copies the schema into a new instance. InitVars then points the copy's typed
    ''' field at the table the copy itself holds, found by name, so its istClientRequiredField
    ''' property matches its own Tables collection.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ClientRequiredFieldDS = CType(MyBase.Clone,ClientRequiredFieldDS)
        cln.InitVars
        Return cln
    End Function

    Friend Sub InitVars()
        ' The name lookup returns Nothing when the set holds no table of that name, hence the
        ' guard before the column fields are rebound.
        Me.tableistClientRequiredField = CType(MyBase.Tables("istClientRequiredField"),istClientRequiredFieldDataTable)
        If (Not (Me.tableistClientRequiredField) Is Nothing) Then
            Me.tableistClientRequiredField.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ClientRequiredFieldDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/ClientRequiredFieldDS.xsd"
        ' The culture governs string comparison and sorting inside the set, for example in Select
        ' filter expressions and sort orders.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With constraints enforced, adding a second row with an existing clientreqfield_UniId
        ' throws a ConstraintException instead of leaving duplicates.
        Me.EnforceConstraints = true
        Me.tableistClientRequiredField = New istClientRequiredFieldDataTable
        MyBase.Tables.Add(Me.tableistClientRequiredField)
    End Sub

    Partial Public Class istClientRequiredFieldDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Typed column references that the row properties use directly. InitClass fills them, and
        ''' InitVars fills them again on a clone.
        ''' </summary>
        Private columnclientreqfield_UniId As Global.System.Data.DataColumn
        Private columnclientreqfield_SysActive As Global.System.Data.DataColumn
        Private columnclientreqfield_Name As Global.System.Data.DataColumn
        Private columnclientreqfield_Value As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "istClientRequiredField"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property clientreqfield_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclientreqfield_UniId
            End Get
        End Property

        Public ReadOnly Property clientreqfield_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclientreqfield_SysActive
            End Get
        End Property

        Public ReadOnly Property clientreqfield_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclientreqfield_Name
            End Get
        End Property

        Public ReadOnly Property clientreqfield_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclientreqfield_Value
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property grids; the value is simply the number of rows, including rows
        ''' marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast is sound because NewRowFromBuilder makes every row of this table an
        ''' istClientRequiredFieldRow. An index outside 0 to Count-1 throws from the row collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istClientRequiredFieldRow
            Get
                Return CType(Me.Rows(index),istClientRequiredFieldRow)
            End Get
        End Property

        Public Overloads Sub AddistClientRequiredFieldRow(ByVal row As istClientRequiredFieldRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Nothing in the first slot lets clientreqfield_UniId auto-increment: on an empty table
        ''' the first call yields -1 and the second -2. The row is added at once, so any constraint
        ''' failure surfaces here.
        ''' </summary>
        Public Overloads Function AddistClientRequiredFieldRow(ByVal clientreqfield_SysActive As Boolean, ByVal clientreqfield_Name As String, ByVal clientreqfield_Value As Boolean) As istClientRequiredFieldRow
            Dim rowistClientRequiredFieldRow As istClientRequiredFieldRow = CType(Me.NewRow,istClientRequiredFieldRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, clientreqfield_SysActive, clientreqfield_Name, clientreqfield_Value}
            rowistClientRequiredFieldRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistClientRequiredFieldRow)
            Return rowistClientRequiredFieldRow
        End Function

        ''' <summary>
        ''' Rows.Find depends on the primary key set in InitClass and returns Nothing when no row
        ''' carries the id.
        ''' </summary>
        Public Function FindByclientreqfield_UniId(ByVal clientreqfield_UniId As Integer) As istClientRequiredFieldRow
            Return CType(Me.Rows.Find(New Object() {clientreqfield_UniId}),istClientRequiredFieldRow)
        End Function

        ''' <summary>
        ''' Yields untyped DataRow objects in row order, so each must be cast to
        ''' istClientRequiredFieldRow by the caller.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istClientRequiredFieldDataTable = CType(MyBase.Clone,istClientRequiredFieldDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Base Clone and Copy call this to make the empty target, so copies keep this typed class
        ''' and its row factory.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istClientRequiredFieldDataTable
        End Function

        ''' <summary>
        ''' Column names here must match those given in InitClass, or the fields of a clone stay
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnclientreqfield_UniId = MyBase.Columns("clientreqfield_UniId")
            Me.columnclientreqfield_SysActive = MyBase.Columns("clientreqfield_SysActive")
            Me.columnclientreqfield_Name = MyBase.Columns("clientreqfield_Name")
            Me.columnclientreqfield_Value = MyBase.Columns("clientreqfield_Value")
        End Sub

        Private Sub InitClass()
            ' MappingType.Element writes each column as a child element when the set is saved as
            ' XML.
            Me.columnclientreqfield_UniId = New Global.System.Data.DataColumn("clientreqfield_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclientreqfield_UniId)
            Me.columnclientreqfield_SysActive = New Global.System.Data.DataColumn("clientreqfield_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclientreqfield_SysActive)
            Me.columnclientreqfield_Name = New Global.System.Data.DataColumn("clientreqfield_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclientreqfield_Name)
            Me.columnclientreqfield_Value = New Global.System.Data.DataColumn("clientreqfield_Value", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclientreqfield_Value)
            ' The true flag makes this unique constraint the primary key, which
            ' FindByclientreqfield_UniId needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnclientreqfield_UniId}, true))
            ' A seed and step of -1 count downward, so rows created locally get -1, -2, -3 and so
            ' on.
            Me.columnclientreqfield_UniId.AutoIncrement = true
            Me.columnclientreqfield_UniId.AutoIncrementSeed = -1
            Me.columnclientreqfield_UniId.AutoIncrementStep = -1
            Me.columnclientreqfield_UniId.AllowDBNull = false
            Me.columnclientreqfield_UniId.Unique = true
        End Sub

        Public Function NewistClientRequiredFieldRow() As istClientRequiredFieldRow
            Return CType(Me.NewRow,istClientRequiredFieldRow)
        End Function

        ''' <summary>
        ''' Makes NewRow, and every row loaded into the table, produce istClientRequiredFieldRow,
        ''' which Item, FindBy and the add methods cast to.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istClientRequiredFieldRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istClientRequiredFieldRow)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it Deleted, so a later data
        ''' adapter update sends no delete for it.
        ''' </summary>
        Public Sub RemoveistClientRequiredFieldRow(ByVal row As istClientRequiredFieldRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istClientRequiredFieldRow
        Inherits Global.System.Data.DataRow

        Private tableistClientRequiredField As istClientRequiredFieldDataTable

        ''' <summary>
        ''' Caches the typed table so each property reaches its column object without a name lookup.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistClientRequiredField = CType(Me.Table,istClientRequiredFieldDataTable)
        End Sub

        Public Property clientreqfield_UniId() As Integer
            Get
                ' No DBNull handling: the column forbids nulls and auto-increments, so a row in
                ' the table holds a value.
                Return CType(Me(Me.tableistClientRequiredField.clientreqfield_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistClientRequiredField.clientreqfield_UniIdColumn) = value
            End Set
        End Property

        Public Property clientreqfield_SysActive() As Boolean
            Get
                Try
                    ' A DBNull in the column fails the cast. The InvalidCastException is rethrown
                    ' as StrongTypingException, so call Isclientreqfield_SysActiveNull first when
                    ' the value may be missing.
                    Return CType(Me(Me.tableistClientRequiredField.clientreqfield_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClientRequiredField.clientreqfield_SysActiveColumn) = value
            End Set
        End Property

        Public Property clientreqfield_Name() As String
            Get
                Try
                    ' Same DBNull rule as the other nullable columns; check
                    ' Isclientreqfield_NameNull before reading.
                    Return CType(Me(Me.tableistClientRequiredField.clientreqfield_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistClientRequiredField.clientreqfield_NameColumn) = value
            End Set
        End Property

        Public Property clientreqfield_Value() As Boolean
            Get
                Try
                    ' Throws StrongTypingException on DBNull; Isclientreqfield_ValueNull tells
                    ' whether the read is possible.
                    Return CType(Me(Me.tableistClientRequiredField.clientreqfield_ValueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistClientRequiredField.clientreqfield_ValueColumn) = value
            End Set
        End Property

        Public Function Isclientreqfield_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistClientRequiredField.clientreqfield_SysActiveColumn)
        End Function

        ''' <summary>
        ''' Assigning Nothing to the Boolean setter stores False rather than null, so this is the
        ''' way to clear the column.
        ''' </summary>
        Public Sub Setclientreqfield_SysActiveNull()
            Me(Me.tableistClientRequiredField.clientreqfield_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclientreqfield_NameNull() As Boolean
            Return Me.IsNull(Me.tableistClientRequiredField.clientreqfield_NameColumn)
        End Function

        Public Sub Setclientreqfield_NameNull()
            Me(Me.tableistClientRequiredField.clientreqfield_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isclientreqfield_ValueNull() As Boolean
            Return Me.IsNull(Me.tableistClientRequiredField.clientreqfield_ValueColumn)
        End Function

        Public Sub Setclientreqfield_ValueNull()
            Me(Me.tableistClientRequiredField.clientreqfield_ValueColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
