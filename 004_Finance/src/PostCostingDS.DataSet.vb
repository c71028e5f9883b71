Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class PostCostingDS
    Inherits Global.System.Data.DataSet

    Private tableistProgramType As istProgramTypeDataTable
    Private tableistProgram As istProgramDataTable
    Private tableistUser As istUserDataTable
    Private tableistCurrency As istCurrencyDataTable
    Private tableistPostCosting As istPostCostingDataTable

    ''' <summary>
    ''' Wraps InitClass in BeginInit/EndInit so the DataSet treats the schema build as one
    ''' initialization step. When the constructor returns, each table field refers to a table that
    ''' is already in Tables.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Content visibility makes the designer serialize what is inside the table instead of
    ''' assigning a new table to this read-only property. The same attribute is repeated on the
    ''' other table properties.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istProgramType() As istProgramTypeDataTable
        Get
            ' Returns the cached field rather than doing a lookup in Tables. The result is only
            ' right while InitClass or InitVars keeps the field in step with the collection.
            Return Me.tableistProgramType
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istProgram() As istProgramDataTable
        Get
            Return Me.tableistProgram
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istUser() As istUserDataTable
        Get
            Return Me.tableistUser
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCurrency() As istCurrencyDataTable
        Get
            Return Me.tableistCurrency
        End Get
    End Property

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istPostCosting() As istPostCostingDataTable
        Get
            Return Me.tableistPostCosting
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new PostCostingDS. InitVars then points the copy's
    ''' table fields at the copy's own tables by name, so its typed properties do not hand back
    ''' tables belonging to the original.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PostCostingDS = CType(MyBase.Clone,PostCostingDS)
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Rebinds each table field by looking the table up by name in Tables, then has that table
    ''' rebind its own column fields. If a name is absent, the lookup yields Nothing, the field
    ''' becomes Nothing and the nested call is skipped. If a table of that name is not of the typed
    ''' class, the CType throws InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableistProgramType = CType(MyBase.Tables("istProgramType"),istProgramTypeDataTable)
        ' This guard keeps a missing table from causing a NullReferenceException here. The
        ' matching typed property then returns Nothing.
        If (Not (Me.tableistProgramType) Is Nothing) Then
            Me.tableistProgramType.InitVars
        End If
        Me.tableistProgram = CType(MyBase.Tables("istProgram"),istProgramDataTable)
        If (Not (Me.tableistProgram) Is Nothing) Then
            Me.tableistProgram.InitVars
        End If
        Me.tableistUser = CType(MyBase.Tables("istUser"),istUserDataTable)
        If (Not (Me.tableistUser) Is Nothing) Then
            Me.tableistUser.InitVars
        End If
        Me.tableistCurrency = CType(MyBase.Tables("istCurrency"),istCurrencyDataTable)
        If (Not (Me.tableistCurrency) Is Nothing) Then
            Me.tableistCurrency.InitVars
        End If
        Me.tableistPostCosting = CType(MyBase.Tables("istPostCosting"),istPostCostingDataTable)
        If (Not (Me.tableistPostCosting) Is Nothing) Then
            Me.tableistPostCosting.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Builds the schema by setting the DataSet-level name, namespace, locale and constraint
    ''' option, then creating each typed table and adding it. The tables are added in a fixed order,
    ''' so Tables(0) is istProgramType and Tables(4) is istPostCosting.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "PostCostingDS"
        Me.Prefix = ""
        ' This namespace is used for the XML that the DataSet writes and for the schema it
        ' produces. Changing it changes the element namespace in that output.
        Me.Namespace = "http://www.tempuri.org/PostCostingDS.xsd"
        ' A fixed culture is set, so culture-sensitive string comparison and sorting in tables
        ' that do not set their own Locale follow hu-HU. This holds whatever the current thread
        ' culture is.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With EnforceConstraints on, any unique or foreign-key constraint on these tables is
        ' checked as rows change, and a violation throws ConstraintException.
        Me.EnforceConstraints = true
        ' Each field is assigned before its Tables.Add, so the field and the collection hold the
        ' same table object. InitVars relies on that pairing when it looks tables up by name.
        Me.tableistProgramType = New istProgramTypeDataTable
        MyBase.Tables.Add(Me.tableistProgramType)
        Me.tableistProgram = New istProgramDataTable
        MyBase.Tables.Add(Me.tableistProgram)
        Me.tableistUser = New istUserDataTable
        MyBase.Tables.Add(Me.tableistUser)
        Me.tableistCurrency = New istCurrencyDataTable
        MyBase.Tables.Add(Me.tableistCurrency)
        Me.tableistPostCosting = New istPostCostingDataTable
        MyBase.Tables.Add(Me.tableistPostCosting)
    End Sub

    Partial Public Class istProgramTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields are created by InitClass and refreshed by InitVars after a clone.
        ''' istProgramTypeRow reads them through the Column properties on every property access.
        ''' </summary>
        Private columnprogtype_UniId As Global.System.Data.DataColumn
        Private columnprogtype_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass, so the table already carries the name that
        ''' PostCostingDS.InitVars looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istProgramType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Exposes the cached column, so callers can index rows, filter or bind without repeating
        ''' the column name as a string.
        ''' </summary>
        Public ReadOnly Property progtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogtype_UniId
            End Get
        End Property

        Public ReadOnly Property progtype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogtype_Name
            End Get
        End Property

        ''' <summary>
        ''' Browsable(false) hides Count from property grids. It simply forwards Rows.Count and is 0
        ''' for an empty table.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the stored row to the typed class. The cast holds because NewRowFromBuilder makes
        ''' each row of this table an istProgramTypeRow. An index outside 0 to Count-1 throws from
        ''' the Rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istProgramTypeRow
            Get
                Return CType(Me.Rows(index),istProgramTypeRow)
            End Get
        End Property

        ''' <summary>
        ''' Attaches a row that was built earlier, usually with NewistProgramTypeRow. Rows.Add
        ''' throws if the row already belongs to this table or another one.
        ''' </summary>
        Public Overloads Sub AddistProgramTypeRow(ByVal row As istProgramTypeRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and attaches a row in one call. The value array must follow the column
        ''' order from InitClass; for example, AddistProgramTypeRow(3, "A") puts 3 in column 0
        ''' (progtype_UniId) and "A" in column 1 (progtype_Name).
        ''' </summary>
        Public Overloads Function AddistProgramTypeRow(ByVal progtype_UniId As Integer, ByVal progtype_Name As String) As istProgramTypeRow
            Dim rowistProgramTypeRow As istProgramTypeRow = CType(Me.NewRow,istProgramTypeRow)
            Dim columnValuesArray() As Object = New Object() {progtype_UniId, progtype_Name}
            ' ItemArray writes every column at once. A longer array would throw, and a shorter one
            ' would leave the trailing columns unchanged.
            rowistProgramTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistProgramTypeRow)
            Return rowistProgramTypeRow
        End Function

        ''' <summary>
        ''' Enumerates the Rows collection, so For Each over the table yields each row as Object,
        ''' castable to istProgramTypeRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone copies structure but no data, and the copy gets new DataColumn objects.
        ''' InitVars must repoint the column fields; otherwise typed access on the copy would use
        ''' columns of the original table.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istProgramTypeDataTable = CType(MyBase.Clone,istProgramTypeDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this when it needs a fresh table of the same kind, as in Clone.
        ''' Copies therefore stay istProgramTypeDataTable instead of becoming plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istProgramTypeDataTable
        End Function

        ''' <summary>
        ''' Looks up each column by name. A name that is missing leaves its field Nothing, and later
        ''' typed access through that field fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnprogtype_UniId = MyBase.Columns("progtype_UniId")
            Me.columnprogtype_Name = MyBase.Columns("progtype_Name")
        End Sub

        ''' <summary>
        ''' Columns are added in the order the Add overload's array assumes. Neither column is given
        ''' a default value, so a new row holds DBNull in both until they are set.
        ''' MappingType.Element writes each value as a child element in XML.
        ''' </summary>
        Private Sub InitClass()
            Me.columnprogtype_UniId = New Global.System.Data.DataColumn("progtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogtype_UniId)
            Me.columnprogtype_Name = New Global.System.Data.DataColumn("progtype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogtype_Name)
        End Sub

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast succeeds. The row is detached until
        ''' it is passed to AddistProgramTypeRow.
        ''' </summary>
        Public Function NewistProgramTypeRow() As istProgramTypeRow
            Return CType(Me.NewRow,istProgramTypeRow)
        End Function

        ''' <summary>
        ''' Makes NewRow and row loading create istProgramTypeRow objects. The casts in Item and
        ''' NewistProgramTypeRow depend on this override.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istProgramTypeRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it when it creates arrays
        ''' of rows, such as results of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istProgramTypeRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of leaving it marked Deleted, so no
        ''' pending delete remains for a later update.
        ''' </summary>
        Public Sub RemoveistProgramTypeRow(ByVal row As istProgramTypeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istProgramTypeRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table is cast once in the constructor. Every property then goes through this
        ''' field to reach its column object.
        ''' </summary>
        Private tableistProgramType As istProgramTypeDataTable

        ''' <summary>
        ''' Friend access limits row creation to the table's NewRow path. The cast assumes the
        ''' builder came from an istProgramTypeDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistProgramType = CType(Me.Table,istProgramTypeDataTable)
        End Sub

        ''' <summary>
        ''' Reading a DBNull value makes the Integer conversion throw InvalidCastException, which is
        ''' rethrown as StrongTypingException. Call Isprogtype_UniIdNull first on a row that may be
        ''' unset, such as a fresh one from NewistProgramTypeRow.
        ''' </summary>
        Public Property progtype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistProgramType.progtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistProgramType.progtype_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Converting DBNull to String also throws, so an unset name raises StrongTypingException
        ''' rather than returning Nothing or an empty string.
        ''' </summary>
        Public Property progtype_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistProgramType.progtype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistProgramType.progtype_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull tests the stored value for DBNull without converting it. This is the check to use
        ''' before calling the throwing getter.
        ''' </summary>
        Public Function Isprogtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgramType.progtype_UniIdColumn)
        End Function

        ''' <summary>
        ''' Convert.DBNull is DBNull.Value. Writing it is how the column is cleared, because the
        ''' Integer setter cannot take a missing value.
        ''' </summary>
        Public Sub Setprogtype_UniIdNull()
            Me(Me.tableistProgramType.progtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isprogtype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistProgramType.progtype_NameColumn)
        End Function

        ''' <summary>
        ''' Sets the name back to DBNull, after which progtype_Name throws on read and
        ''' Isprogtype_NameNull returns True.
        ''' </summary>
        Public Sub Setprogtype_NameNull()
            Me(Me.tableistProgramType.progtype_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istProgramDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields filled by InitClass and rebound by InitVars. istProgramRow reaches all
        ''' three through the Column properties below.
        ''' </summary>
        Private columnprog_UniId As Global.System.Data.DataColumn
        Private columnprog_Name As Global.System.Data.DataColumn
        Private columnprog_progtype_UniId As Global.System.Data.DataColumn

        ''' <summary>
        ''' The name istProgram must be in place before InitClass, because PostCostingDS.InitVars
        ''' finds this table by that string.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istProgram"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property prog_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_UniId
            End Get
        End Property

        Public ReadOnly Property prog_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_Name
            End Get
        End Property

        ''' <summary>
        ''' prog_progtype_UniId is a plain Integer column; InitClass defines no constraint or
        ''' relation involving it.
        ''' </summary>
        Public ReadOnly Property prog_progtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprog_progtype_UniId
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The typed indexer casts the row at a position; it relies on NewRowFromBuilder creating
        ''' istProgramRow for each row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istProgramRow
            Get
                Return CType(Me.Rows(index),istProgramRow)
            End Get
        End Property

        Public Overloads Sub AddistProgramRow(ByVal row As istProgramRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The value array order is prog_UniId, prog_Name, prog_progtype_UniId, matching columns 0
        ''' to 2. For example, AddistProgramRow(10, "A", 2) stores 10, "A" and 2 in those columns
        ''' and returns the attached row.
        ''' </summary>
        Public Overloads Function AddistProgramRow(ByVal prog_UniId As Integer, ByVal prog_Name As String, ByVal prog_progtype_UniId As Integer) As istProgramRow
            Dim rowistProgramRow As istProgramRow = CType(Me.NewRow,istProgramRow)
            Dim columnValuesArray() As Object = New Object() {prog_UniId, prog_Name, prog_progtype_UniId}
            rowistProgramRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistProgramRow)
            Return rowistProgramRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' After the base structural copy, InitVars repoints all three column fields at the copy's
        ''' own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istProgramDataTable = CType(MyBase.Clone,istProgramDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istProgramDataTable
        End Function

        ''' <summary>
        ''' Any column name not found leaves its field Nothing. The matching row property would then
        ''' fail when it indexes the row with that field.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnprog_UniId = MyBase.Columns("prog_UniId")
            Me.columnprog_Name = MyBase.Columns("prog_Name")
            Me.columnprog_progtype_UniId = MyBase.Columns("prog_progtype_UniId")
        End Sub

        ''' <summary>
        ''' All three columns are created with no default, so a new row holds DBNull in each. The
        ''' Integer getters throw until the values are set.
        ''' </summary>
        Private Sub InitClass()
            Me.columnprog_UniId = New Global.System.Data.DataColumn("prog_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_UniId)
            Me.columnprog_Name = New Global.System.Data.DataColumn("prog_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_Name)
            Me.columnprog_progtype_UniId = New Global.System.Data.DataColumn("prog_progtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_progtype_UniId)
        End Sub

        Public Function NewistProgramRow() As istProgramRow
            Return CType(Me.NewRow,istProgramRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istProgramRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istProgramRow)
        End Function

        ''' <summary>
        ''' The row is removed outright rather than marked Deleted, so it will not show up as a
        ''' pending deletion.
        ''' </summary>
        Public Sub RemoveistProgramRow(ByVal row As istProgramRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istProgramRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Holds the owning table, cast once, so each property can reach its column without a
        ''' lookup by name.
        ''' </summary>
        Private tableistProgram As istProgramDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistProgram = CType(Me.Table,istProgramDataTable)
        End Sub

        ''' <summary>
        ''' A DBNull in prog_UniId surfaces as StrongTypingException, wrapping the
        ''' InvalidCastException raised by the Integer conversion.
        ''' </summary>
        Public Property prog_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistProgram.prog_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistProgram.prog_UniIdColumn) = value
            End Set
        End Property

        Public Property prog_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistProgram.prog_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistProgram.prog_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The same DBNull rule applies here: on a row where prog_progtype_UniId was never set,
        ''' this getter throws. Check Isprog_progtype_UniIdNull first.
        ''' </summary>
        Public Property prog_progtype_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistProgram.prog_progtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistProgram.prog_progtype_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads the DBNull state directly, so it works on rows where the typed getter would throw.
        ''' </summary>
        Public Function Isprog_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_UniIdColumn)
        End Function

        Public Sub Setprog_UniIdNull()
            Me(Me.tableistProgram.prog_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isprog_NameNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_NameColumn)
        End Function

        Public Sub Setprog_NameNull()
            Me(Me.tableistProgram.prog_NameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isprog_progtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistProgram.prog_progtype_UniIdColumn)
        End Function

        ''' <summary>
        ''' Clearing this column to DBNull is the only way to blank it through the typed row,
        ''' because the setter takes a non-nullable Integer.
        ''' </summary>
        Public Sub Setprog_progtype_UniIdNull()
            Me(Me.tableistProgram.prog_progtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istUserDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Two column fields for user rows, set by InitClass and rebound by InitVars.
        ''' </summary>
        Private columnuser_TechId As Global.System.Data.DataColumn
        Private columnuser_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' The table name is assigned before the columns are built, so the table can be found under
        ''' the name istUser in the owning DataSet.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istUser"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_TechId
            End Get
        End Property

        Public ReadOnly Property user_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuser_Name
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istUserRow
            Get
                Return CType(Me.Rows(index),istUserRow)
            End Get
        End Property

        Public Overloads Sub AddistUserRow(ByVal row As istUserRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The array order {user_TechId, user_Name} must match the column order in InitClass. For
        ''' example, AddistUserRow(7, "B") gives user_TechId 7 and user_Name "B".
        ''' </summary>
        Public Overloads Function AddistUserRow(ByVal user_TechId As Integer, ByVal user_Name As String) As istUserRow
            Dim rowistUserRow As istUserRow = CType(Me.NewRow,istUserRow)
            Dim columnValuesArray() As Object = New Object() {user_TechId, user_Name}
            rowistUserRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistUserRow)
            Return rowistUserRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Clone keeps the typed class through CreateInstance, and InitVars rebinds the two column
        ''' fields on the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istUserDataTable = CType(MyBase.Clone,istUserDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istUserDataTable
        End Function

        ''' <summary>
        ''' Name lookup for both columns; an absent column leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnuser_TechId = MyBase.Columns("user_TechId")
            Me.columnuser_Name = MyBase.Columns("user_Name")
        End Sub

        ''' <summary>
        ''' user_TechId is Integer and user_Name is String. Both start as DBNull on a new row
        ''' because no default value is given.
        ''' </summary>
        Private Sub InitClass()
            Me.columnuser_TechId = New Global.System.Data.DataColumn("user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_TechId)
            Me.columnuser_Name = New Global.System.Data.DataColumn("user_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Name)
        End Sub

        Public Function NewistUserRow() As istUserRow
            Return CType(Me.NewRow,istUserRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istUserRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istUserRow)
        End Function

        ''' <summary>
        ''' Deletes the row from the collection immediately, with no Deleted state kept for a later
        ''' update.
        ''' </summary>
        Public Sub RemoveistUserRow(ByVal row As istUserRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istUserRow
        Inherits Global.System.Data.DataRow

        Private tableistUser As istUserDataTable

        ''' <summary>
        ''' Caches the owning table; the CType throws if the builder belongs to a table of a
        ''' different class.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUser = CType(Me.Table,istUserDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException when user_TechId holds DBNull. Isuser_TechIdNull tells
        ''' whether it is safe to read.
        ''' </summary>
        Public Property user_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistUser.user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistUser.user_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An unset user_Name raises StrongTypingException here instead of returning Nothing.
        ''' </summary>
        Public Property user_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistUser.user_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistUser.user_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull test that does not convert the value, for use before reading user_TechId.
        ''' </summary>
        Public Function Isuser_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_TechIdColumn)
        End Function

        Public Sub Setuser_TechIdNull()
            Me(Me.tableistUser.user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isuser_NameNull() As Boolean
            Return Me.IsNull(Me.tableistUser.user_NameColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into user_Name; afterwards Isuser_NameNull returns True and the getter
        ''' throws.
        ''' </summary>
        Public Sub Setuser_NameNull()
            Me(Me.tableistUser.user_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istCurrencyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields for currency rows, assigned in InitClass and rebound by InitVars after
        ''' cloning.
        ''' </summary>
        Private columncurr_UniId As Global.System.Data.DataColumn
        Private columncurr_Name As Global.System.Data.DataColumn

        ''' <summary>
        ''' The name istCurrency is set first, so the owning DataSet can find this table by it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istCurrency"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istCurrencyRow
            Get
                Return CType(Me.Rows(index),istCurrencyRow)
            End Get
        End Property

        Public Overloads Sub AddistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values are placed by position: curr_UniId in column 0 and curr_Name in column 1. For
        ''' example, AddistCurrencyRow(1, "C") stores 1 and "C" and attaches the row.
        ''' </summary>
        Public Overloads Function AddistCurrencyRow(ByVal curr_UniId As Integer, ByVal curr_Name As String) As istCurrencyRow
            Dim rowistCurrencyRow As istCurrencyRow = CType(Me.NewRow,istCurrencyRow)
            Dim columnValuesArray() As Object = New Object() {curr_UniId, curr_Name}
            rowistCurrencyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCurrencyRow)
            Return rowistCurrencyRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The copy's columns are new objects, so InitVars points curr_UniId and curr_Name at them.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCurrencyDataTable = CType(MyBase.Clone,istCurrencyDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCurrencyDataTable
        End Function

        ''' <summary>
        ''' Looks up both columns by name; a missing one leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncurr_UniId = MyBase.Columns("curr_UniId")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
        End Sub

        Private Sub InitClass()
            ' Both columns are created without a default value, so new currency rows hold DBNull
            ' until they are filled.
            Me.columncurr_UniId = New Global.System.Data.DataColumn("curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_UniId)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
        End Sub

        Public Function NewistCurrencyRow() As istCurrencyRow
            Return CType(Me.NewRow,istCurrencyRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCurrencyRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCurrencyRow)
        End Function

        ''' <summary>
        ''' Removes the row from the table outright rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveistCurrencyRow(ByVal row As istCurrencyRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCurrencyRow
        Inherits Global.System.Data.DataRow

        Private tableistCurrency As istCurrencyDataTable

        ''' <summary>
        ''' Stores the owning table for column access; the cast requires that the row was built by
        ''' an istCurrencyDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCurrency = CType(Me.Table,istCurrencyDataTable)
        End Sub

        ''' <summary>
        ''' A DBNull in curr_UniId makes this getter throw StrongTypingException; check
        ''' Iscurr_UniIdNull first.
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
        ''' DBNull in curr_Name also throws here rather than returning Nothing.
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
        ''' Lets callers test for DBNull without going through the throwing getter.
        ''' </summary>
        Public Function Iscurr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCurrency.curr_UniIdColumn)
        End Function

        Public Sub Setcurr_UniIdNull()
            Me(Me.tableistCurrency.curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCurrency.curr_NameColumn)
        End Function

        ''' <summary>
        ''' Clears curr_Name to DBNull; a later read through curr_Name throws until a value is set
        ''' again.
        ''' </summary>
        Public Sub Setcurr_NameNull()
            Me(Me.tableistCurrency.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istPostCostingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable


        ''' <summary>
        ''' This table is named istPostCosting but InitClass adds no columns, so its rows carry no
        ''' values.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istPostCosting"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istPostCostingRow
            Get
                Return CType(Me.Rows(index),istPostCostingRow)
            End Get
        End Property

        Public Overloads Sub AddistPostCostingRow(ByVal row As istPostCostingRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' With no columns, the value array is empty and setting ItemArray changes nothing. The
        ''' method just creates a row, attaches it and returns it.
        ''' </summary>
        Public Overloads Function AddistPostCostingRow() As istPostCostingRow
            Dim rowistPostCostingRow As istPostCostingRow = CType(Me.NewRow,istPostCostingRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowistPostCostingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistPostCostingRow)
            Return rowistPostCostingRow
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Clone calls InitVars in the same way as the other tables, but with no column fields
        ''' there is nothing to rebind.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istPostCostingDataTable = CType(MyBase.Clone,istPostCostingDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istPostCostingDataTable
        End Function

        ''' <summary>
        ''' Empty because the table caches no column fields.
        ''' </summary>
        Friend Sub InitVars()
        End Sub

        ''' <summary>
        ''' Adds no columns, so the table has an empty schema unless columns are added at run time.
        ''' </summary>
        Private Sub InitClass()
        End Sub

        Public Function NewistPostCostingRow() As istPostCostingRow
            Return CType(Me.NewRow,istPostCostingRow)
        End Function

        ''' <summary>
        ''' Ensures NewRow creates istPostCostingRow objects, which Item and NewistPostCostingRow
        ''' cast to.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istPostCostingRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istPostCostingRow)
        End Function

        ''' <summary>
        ''' Takes the row out of the collection at once, with no Deleted state left behind.
        ''' </summary>
        Public Sub RemoveistPostCostingRow(ByVal row As istPostCostingRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istPostCostingRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Caches the owning table; this row class defines no properties that use it.
        ''' </summary>
        Private tableistPostCosting As istPostCostingDataTable

        ''' <summary>
        ''' Built only through the table's row builder; the cast expects an istPostCostingDataTable
        ''' owner.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistPostCosting = CType(Me.Table,istPostCostingDataTable)
        End Sub

    End Class

End Class
