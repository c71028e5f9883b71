Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class ListFormSettingsDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed references to the two tables. InitClass sets them on construction and InitVars sets
    ''' them again after Clone, so the properties return tables that the Tables collection of this
    ''' instance actually holds.
    ''' </summary>
    Private tableistListForm As istListFormDataTable
    Private tableistListFormColumn As istListFormColumnDataTable

    ''' <summary>
    ''' InitClass runs between BeginInit and EndInit, so both tables and their constraints are added
    ''' as one initialization batch before the dataset is used.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Content visibility makes designers serialize the table's contents instead of treating the
    ''' property as a replaceable reference; the property itself has no setter.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istListForm() As istListFormDataTable
        Get
            Return Me.tableistListForm
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istListFormColumn() As istListFormColumnDataTable
        Get
            Return Me.tableistListFormColumn
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies only the schema, with no rows. InitVars then looks up the clone's own
    ''' tables by name, so the typed properties of the copy do not stay bound to this instance's
    ''' tables.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ListFormSettingsDS = CType(MyBase.Clone,ListFormSettingsDS)
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Tables are located by name, so these strings must match the TableName set in each table's
    ''' constructor. A missing table leaves its field Nothing and skips its column rebinding. A
    ''' table of another type under that name makes the CType throw.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableistListForm = CType(MyBase.Tables("istListForm"),istListFormDataTable)
        If (Not (Me.tableistListForm) Is Nothing) Then
            Me.tableistListForm.InitVars
        End If
        Me.tableistListFormColumn = CType(MyBase.Tables("istListFormColumn"),istListFormColumnDataTable)
        If (Not (Me.tableistListFormColumn) Is Nothing) Then
            Me.tableistListFormColumn.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the dataset's identity and schema. The fixed hu-HU Locale, rather than the current
    ''' thread's culture, governs string comparison and sorting inside the tables.
    ''' EnforceConstraints True means every add or change is checked against the unique keys at
    ''' once, and a duplicate key throws ConstraintException.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ListFormSettingsDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/ListFormSettingsDS.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        Me.EnforceConstraints = true
        ' Each table's constructor fully builds its columns and key constraint before the table is
        ' added to Tables.
        Me.tableistListForm = New istListFormDataTable
        MyBase.Tables.Add(Me.tableistListForm)
        Me.tableistListFormColumn = New istListFormColumnDataTable
        MyBase.Tables.Add(Me.tableistListFormColumn)
    End Sub

    Partial Public Class istListFormDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column references used by the row class's properties; InitVars points them at the cloned
        ''' columns after Clone.
        ''' </summary>
        Private columnlistform_UniId As Global.System.Data.DataColumn
        Private columnlistform_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' The TableName set here is the key that the dataset's InitVars searches for, so renaming
        ''' it in one place only would leave the dataset's field Nothing after a clone.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istListForm"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property listform_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlistform_UniId
            End Get
        End Property

        Public ReadOnly Property listform_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlistform_Name
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property browsers; it is simply the current number of rows, including rows
        ''' marked Deleted that are still in the collection.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Looks up by position. An index outside 0 to Count - 1 throws from Rows. The cast holds
        ''' because NewRowFromBuilder makes every row of this table an istListFormRow.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istListFormRow
            Get
                Return CType(Me.Rows(index),istListFormRow)
            End Get
        End Property

        ''' <summary>
        ''' Takes a row made by NewistListFormRow and attaches it. The constraint check runs here,
        ''' so a duplicate listform_UniId throws at this call.
        ''' </summary>
        Public Overloads Sub AddistListFormRow(ByVal row As istListFormRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The Nothing in the first slot leaves the key as generated by NewRow instead of
        ''' overwriting it. For example, on an empty table two calls give keys -1 and -2 with the
        ''' names passed in.
        ''' </summary>
        Public Overloads Function AddistListFormRow(ByVal listform_Name As String) As istListFormRow
            Dim rowistListFormRow As istListFormRow = CType(Me.NewRow,istListFormRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, listform_Name}
            rowistListFormRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistListFormRow)
            Return rowistListFormRow
        End Function

        ''' <summary>
        ''' Rows.Find works because the unique constraint in InitClass is created as the primary
        ''' key. It returns Nothing when no row has that key, and the CType passes Nothing through.
        ''' </summary>
        Public Function FindBylistform_UniId(ByVal listform_UniId As Integer) As istListFormRow
            Return CType(Me.Rows.Find(New Object() {listform_UniId}),istListFormRow)
        End Function

        ''' <summary>
        ''' Lets the table be used directly in For Each. The items are the typed rows but come out
        ''' as Object, so callers cast them to istListFormRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Same pattern as the dataset's Clone: the base method copies the columns and constraints,
        ''' and InitVars rebinds the column fields to the copy's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istListFormDataTable = CType(MyBase.Clone,istListFormDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this when cloning or copying, so the new table is an
        ''' istListFormDataTable and the CType in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istListFormDataTable
        End Function

        ''' <summary>
        ''' Finds columns by name, so any rename in InitClass must be repeated here, or the typed
        ''' properties of a cloned table hit Nothing columns.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnlistform_UniId = MyBase.Columns("listform_UniId")
            Me.columnlistform_Name = MyBase.Columns("listform_Name")
        End Sub

        ''' <summary>
        ''' Only the key column gets rules; listform_Name accepts DBNull, which is why the row has
        ''' Islistform_NameNull and Setlistform_NameNull. The key is the primary key, cannot be
        ''' DBNull, and counts downward from -1 by -1. Locally created rows therefore get -1, -2, -3
        ''' and so on, a range apart from non-negative keys in rows loaded with explicit values.
        ''' </summary>
        Private Sub InitClass()
            Me.columnlistform_UniId = New Global.System.Data.DataColumn("listform_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlistform_UniId)
            Me.columnlistform_Name = New Global.System.Data.DataColumn("listform_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlistform_Name)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnlistform_UniId}, true))
            Me.columnlistform_UniId.AutoIncrement = true
            Me.columnlistform_UniId.AutoIncrementSeed = -1
            Me.columnlistform_UniId.AutoIncrementStep = -1
            Me.columnlistform_UniId.AllowDBNull = false
            Me.columnlistform_UniId.Unique = true
        End Sub

        ''' <summary>
        ''' Returns a detached row that already holds its generated key. It only becomes part of the
        ''' table when passed to AddistListFormRow.
        ''' </summary>
        Public Function NewistListFormRow() As istListFormRow
            Return CType(Me.NewRow,istListFormRow)
        End Function

        ''' <summary>
        ''' The factory that the base NewRow calls; overriding it is what makes every row of this
        ''' table typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istListFormRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use when it builds row arrays, for example from
        ''' Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istListFormRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' so no pending deletion remains for change tracking.
        ''' </summary>
        Public Sub RemoveistListFormRow(ByVal row As istListFormRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istListFormRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed owner, so the properties can reach the column references without casting
        ''' Table on each access.
        ''' </summary>
        Private tableistListForm As istListFormDataTable

        ''' <summary>
        ''' Reached only through NewRowFromBuilder, so the base has already set Table to an
        ''' istListFormDataTable and this cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistListForm = CType(Me.Table,istListFormDataTable)
        End Sub

        ''' <summary>
        ''' No DBNull guard is needed because the column disallows DBNull and receives a generated
        ''' value when the row is created.
        ''' </summary>
        Public Property listform_UniId() As Integer
            Get
                Return CType(Me(Me.tableistListForm.listform_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistListForm.listform_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading a DBNull name makes the String cast fail; that InvalidCastException is rethrown
        ''' as a StrongTypingException. Call Islistform_NameNull first when the value may be
        ''' missing.
        ''' </summary>
        Public Property listform_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistListForm.listform_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistListForm.listform_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Islistform_NameNull and Setlistform_NameNull are the only way to test for or store a
        ''' missing name without an exception.
        ''' </summary>
        Public Function Islistform_NameNull() As Boolean
            Return Me.IsNull(Me.tableistListForm.listform_NameColumn)
        End Function

        Public Sub Setlistform_NameNull()
            Me(Me.tableistListForm.listform_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istListFormColumnDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column references for the second table; InitVars rebinds them by name after Clone.
        ''' </summary>
        Private columnlistformcolumn_UniId As Global.System.Data.DataColumn
        Private columnlistformcolumn_listform_UniId As Global.System.Data.DataColumn
        Private columnlistformcolumn_Name As Global.System.Data.DataColumn
        Private columnlistformcolumn_Order As Global.System.Data.DataColumn
        Private columnlistformcolumn_Visible As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "istListFormColumn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property listformcolumn_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlistformcolumn_UniId
            End Get
        End Property

        ''' <summary>
        ''' Holds the listform_UniId of the istListForm row this entry belongs to. No relation or
        ''' foreign-key constraint is defined in this dataset, so the value is not checked against
        ''' istListForm.
        ''' </summary>
        Public ReadOnly Property listformcolumn_listform_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlistformcolumn_listform_UniId
            End Get
        End Property

        Public ReadOnly Property listformcolumn_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlistformcolumn_Name
            End Get
        End Property

        Public ReadOnly Property listformcolumn_OrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlistformcolumn_Order
            End Get
        End Property

        Public ReadOnly Property listformcolumn_VisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlistformcolumn_Visible
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property browsers; it equals Rows.Count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional lookup with a typed result; an index out of range throws from Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istListFormColumnRow
            Get
                Return CType(Me.Rows(index),istListFormColumnRow)
            End Get
        End Property

        ''' <summary>
        ''' Attaches a row from NewistListFormColumnRow; unique-key violations surface here.
        ''' </summary>
        Public Overloads Sub AddistListFormColumnRow(ByVal row As istListFormColumnRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The leading Nothing keeps the generated key and the other four values fill the remaining
        ''' columns in declaration order. For example, (-1, "Amount", 2, True) on an empty table
        ''' yields key -1 pointing at form -1, ordered 2 and visible.
        ''' </summary>
        Public Overloads Function AddistListFormColumnRow(ByVal listformcolumn_listform_UniId As Integer, ByVal listformcolumn_Name As String, ByVal listformcolumn_Order As Integer, ByVal listformcolumn_Visible As Boolean) As istListFormColumnRow
            Dim rowistListFormColumnRow As istListFormColumnRow = CType(Me.NewRow,istListFormColumnRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_Order, listformcolumn_Visible}
            rowistListFormColumnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistListFormColumnRow)
            Return rowistListFormColumnRow
        End Function

        ''' <summary>
        ''' Primary-key lookup on listformcolumn_UniId; returns Nothing when absent.
        ''' </summary>
        Public Function FindBylistformcolumn_UniId(ByVal listformcolumn_UniId As Integer) As istListFormColumnRow
            Return CType(Me.Rows.Find(New Object() {listformcolumn_UniId}),istListFormColumnRow)
        End Function

        ''' <summary>
        ''' Enables For Each over the rows; the items must be cast to istListFormColumnRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone copies the schema, then InitVars rebinds the five column fields to the
        ''' copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istListFormColumnDataTable = CType(MyBase.Clone,istListFormColumnDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes base cloning and copying produce this typed table, which the CType in Clone
        ''' depends on.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istListFormColumnDataTable
        End Function

        ''' <summary>
        ''' Name-based rebinding; it must stay in step with the column names in InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnlistformcolumn_UniId = MyBase.Columns("listformcolumn_UniId")
            Me.columnlistformcolumn_listform_UniId = MyBase.Columns("listformcolumn_listform_UniId")
            Me.columnlistformcolumn_Name = MyBase.Columns("listformcolumn_Name")
            Me.columnlistformcolumn_Order = MyBase.Columns("listformcolumn_Order")
            Me.columnlistformcolumn_Visible = MyBase.Columns("listformcolumn_Visible")
        End Sub

        ''' <summary>
        ''' The column order here fixes the slot order that AddistListFormColumnRow's value array
        ''' relies on. Only the key carries rules, and it counts down from -1 like the form table.
        ''' The other four columns accept DBNull, hence the Is...Null and Set...Null pairs on the
        ''' row.
        ''' </summary>
        Private Sub InitClass()
            Me.columnlistformcolumn_UniId = New Global.System.Data.DataColumn("listformcolumn_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlistformcolumn_UniId)
            Me.columnlistformcolumn_listform_UniId = New Global.System.Data.DataColumn("listformcolumn_listform_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlistformcolumn_listform_UniId)
            Me.columnlistformcolumn_Name = New Global.System.Data.DataColumn("listformcolumn_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlistformcolumn_Name)
            Me.columnlistformcolumn_Order = New Global.System.Data.DataColumn("listformcolumn_Order", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlistformcolumn_Order)
            Me.columnlistformcolumn_Visible = New Global.System.Data.DataColumn("listformcolumn_Visible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlistformcolumn_Visible)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnlistformcolumn_UniId}, true))
            Me.columnlistformcolumn_UniId.AutoIncrement = true
            Me.columnlistformcolumn_UniId.AutoIncrementSeed = -1
            Me.columnlistformcolumn_UniId.AutoIncrementStep = -1
            Me.columnlistformcolumn_UniId.AllowDBNull = false
            Me.columnlistformcolumn_UniId.Unique = true
        End Sub

        ''' <summary>
        ''' The returned row is detached but already keyed; add it with AddistListFormColumnRow.
        ''' </summary>
        Public Function NewistListFormColumnRow() As istListFormColumnRow
            Return CType(Me.NewRow,istListFormColumnRow)
        End Function

        ''' <summary>
        ''' Base NewRow calls this, so every row in the table is an istListFormColumnRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istListFormColumnRow(builder)
        End Function

        ''' <summary>
        ''' Row type reported to the base class for building typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istListFormColumnRow)
        End Function

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveistListFormColumnRow(ByVal row As istListFormColumnRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istListFormColumnRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed owner used by every property for its column reference.
        ''' </summary>
        Private tableistListFormColumn As istListFormColumnDataTable

        ''' <summary>
        ''' Created only through NewRowFromBuilder, so Table is already this typed table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistListFormColumn = CType(Me.Table,istListFormColumnDataTable)
        End Sub

        ''' <summary>
        ''' The key column disallows DBNull and is generated at creation, so no DBNull guard is
        ''' needed.
        ''' </summary>
        Public Property listformcolumn_UniId() As Integer
            Get
                Return CType(Me(Me.tableistListFormColumn.listformcolumn_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistListFormColumn.listformcolumn_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer cannot hold DBNull, so a missing value makes the cast throw; it is reported as a
        ''' StrongTypingException. Call Islistformcolumn_listform_UniIdNull first when the value may
        ''' be absent.
        ''' </summary>
        Public Property listformcolumn_listform_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistListFormColumn.listformcolumn_listform_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistListFormColumn.listformcolumn_listform_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull handling as the other nullable properties: a missing name throws
        ''' StrongTypingException on read.
        ''' </summary>
        Public Property listformcolumn_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistListFormColumn.listformcolumn_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistListFormColumn.listformcolumn_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A missing order value throws StrongTypingException on read. Nothing here keeps the order
        ''' values distinct or contiguous.
        ''' </summary>
        Public Property listformcolumn_Order() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistListFormColumn.listformcolumn_OrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistListFormColumn.listformcolumn_OrderColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean has no null state, so DBNull can only be found with
        ''' Islistformcolumn_VisibleNull; reading it through this property throws.
        ''' </summary>
        Public Property listformcolumn_Visible() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistListFormColumn.listformcolumn_VisibleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistListFormColumn.listformcolumn_VisibleColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each Is...Null and Set...Null pair tests for or stores DBNull directly through the
        ''' column, avoiding the exception the matching getter raises.
        ''' </summary>
        Public Function Islistformcolumn_listform_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistListFormColumn.listformcolumn_listform_UniIdColumn)
        End Function

        Public Sub Setlistformcolumn_listform_UniIdNull()
            Me(Me.tableistListFormColumn.listformcolumn_listform_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Islistformcolumn_NameNull() As Boolean
            Return Me.IsNull(Me.tableistListFormColumn.listformcolumn_NameColumn)
        End Function

        Public Sub Setlistformcolumn_NameNull()
            Me(Me.tableistListFormColumn.listformcolumn_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Islistformcolumn_OrderNull() As Boolean
            Return Me.IsNull(Me.tableistListFormColumn.listformcolumn_OrderColumn)
        End Function

        Public Sub Setlistformcolumn_OrderNull()
            Me(Me.tableistListFormColumn.listformcolumn_OrderColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The Visible pair follows the same pattern; after Setlistformcolumn_VisibleNull, reading
        ''' listformcolumn_Visible throws until a Boolean is stored again.
        ''' </summary>
        Public Function Islistformcolumn_VisibleNull() As Boolean
            Return Me.IsNull(Me.tableistListFormColumn.listformcolumn_VisibleColumn)
        End Function

        Public Sub Setlistformcolumn_VisibleNull()
            Me(Me.tableistListFormColumn.listformcolumn_VisibleColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
