Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class CashFlowDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed reference to the CashFlow table. InitClass sets it for a new instance, and InitVars
    ''' re-reads it by name after a clone, so it must stay in step with the Tables collection.
    ''' </summary>
    Private tableCashFlow As CashFlowDataTable
    ''' <summary>
    ''' Same role for the istCashFlowSettings table. The two public table properties just return
    ''' these fields, so the fields are the only link between the typed API and Tables.
    ''' </summary>
    Private tableistCashFlowSettings As istCashFlowSettingsDataTable

    ''' <summary>
    ''' Builds the schema inside a BeginInit/EndInit pair, so the two tables and the dataset
    ''' settings are added as one initialization step instead of each change taking effect on its
    ''' own.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Content visibility makes the designer serializer write out the table's contents rather than
    ''' try to assign the property, which suits a read-only property.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CashFlow() As CashFlowDataTable
        Get
            ' Returns Nothing when InitVars found no table of that name in Tables, so code working
            ' on a clone with a changed schema should check for it.
            Return Me.tableCashFlow
        End Get
    End Property

    ''' <summary>
    ''' Same serializer setting as the CashFlow property, for the settings table.
    ''' </summary>
    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istCashFlowSettings() As istCashFlowSettingsDataTable
        Get
            Return Me.tableistCashFlowSettings
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies tables and columns but knows nothing of the private typed fields.
    ''' InitVars then points those fields at the tables the new instance actually holds; without it,
    ''' the typed properties of the clone would not refer to the clone's own Tables.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The CType succeeds because the base clone creates its result from this object's runtime
        ' type, which is CashFlowDS.
        Dim cln As CashFlowDS = CType(MyBase.Clone,CashFlowDS)
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Rebinds both table fields by table name, then lets each table rebind its own column fields.
    ''' A name that is not found leaves that field Nothing, and that table's InitVars is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableCashFlow = CType(MyBase.Tables("CashFlow"),CashFlowDataTable)
        ' Needed because Tables("name") returns Nothing for an unknown name, and calling InitVars
        ' on Nothing would throw NullReferenceException.
        If (Not (Me.tableCashFlow) Is Nothing) Then
            Me.tableCashFlow.InitVars
        End If
        ' Looked up by the exact name set in the settings table's constructor; renaming the table
        ' in one place and not the other leaves this field Nothing after a clone.
        Me.tableistCashFlowSettings = CType(MyBase.Tables("istCashFlowSettings"),istCashFlowSettingsDataTable)
        If (Not (Me.tableistCashFlowSettings) Is Nothing) Then
            Me.tableistCashFlowSettings.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the dataset-wide properties before creating the tables. CashFlow is added first and
    ''' istCashFlowSettings second, which fixes their positions in Tables at 0 and 1.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "CashFlowDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/CashFlowDS.xsd"
        ' The hu-HU culture governs string comparison and sorting in both tables, which take the
        ' dataset's locale when they have none of their own.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With constraints enforced, adding or editing rows that break a table constraint throws
        ' at once. The InitClass methods here define no keys or relations, so none of the columns
        ' is required to be unique.
        Me.EnforceConstraints = true
        ' Each table's constructor builds its own columns, so the table is complete before it is
        ' added here.
        Me.tableCashFlow = New CashFlowDataTable
        MyBase.Tables.Add(Me.tableCashFlow)
        Me.tableistCashFlowSettings = New istCashFlowSettingsDataTable
        MyBase.Tables.Add(Me.tableistCashFlowSettings)
    End Sub

    Partial Public Class CashFlowDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' One field per column. InitClass creates them, InitVars re-reads them by name after a
        ''' clone, and every typed row accessor reads its column through them.
        ''' </summary>
        Private columnBelfoldiVevoiSzamla As Global.System.Data.DataColumn
        Private columnKulfoldiVevoiSzamla As Global.System.Data.DataColumn
        Private columnElolegszamla As Global.System.Data.DataColumn
        Private columnFizetesBekero As Global.System.Data.DataColumn
        Private columnBelfoldiSzallitoiSzamla As Global.System.Data.DataColumn
        Private columnKulfoldiSzallitoiSzamla As Global.System.Data.DataColumn
        Private columnPenzugyielszamolas As Global.System.Data.DataColumn
        Private columnPenztar As Global.System.Data.DataColumn
        Private columnBank As Global.System.Data.DataColumn
        ''' <summary>
        ''' Summary is a stored Decimal column like the other nine. Nothing in this table computes
        ''' it from the other columns, so keeping it consistent is up to the code that writes rows.
        ''' </summary>
        Private columnSummary As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass, so the table already carries the name "CashFlow" when
        ''' the dataset adds it and later looks it up by that name in InitVars.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "CashFlow"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' The Column properties return the DataColumn objects for use with row indexers, Select
        ''' expressions or data binding. They return Nothing if InitVars could not find the column
        ''' by name.
        ''' </summary>
        Public ReadOnly Property BelfoldiVevoiSzamlaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBelfoldiVevoiSzamla
            End Get
        End Property

        Public ReadOnly Property KulfoldiVevoiSzamlaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKulfoldiVevoiSzamla
            End Get
        End Property

        Public ReadOnly Property ElolegszamlaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElolegszamla
            End Get
        End Property

        Public ReadOnly Property FizetesBekeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFizetesBekero
            End Get
        End Property

        Public ReadOnly Property BelfoldiSzallitoiSzamlaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBelfoldiSzallitoiSzamla
            End Get
        End Property

        Public ReadOnly Property KulfoldiSzallitoiSzamlaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKulfoldiSzallitoiSzamla
            End Get
        End Property

        Public ReadOnly Property PenzugyielszamolasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenzugyielszamolas
            End Get
        End Property

        Public ReadOnly Property PenztarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenztar
            End Get
        End Property

        Public ReadOnly Property BankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBank
            End Get
        End Property

        Public ReadOnly Property SummaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummary
            End Get
        End Property

        ''' <summary>
        ''' Browsable(false) hides Count from property grids. It mirrors Rows.Count, which still
        ''' includes rows marked Deleted until AcceptChanges.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast cannot fail for rows this table created, because NewRowFromBuilder always
        ''' builds CashFlowRow. An index outside 0 to Count-1 makes Rows throw
        ''' IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As CashFlowRow
            Get
                Return CType(Me.Rows(index),CashFlowRow)
            End Get
        End Property

        ''' <summary>
        ''' Meant for a row from NewCashFlowRow. Rows.Add throws if the row already belongs to a
        ''' table, and any column never assigned stays DBNull.
        ''' </summary>
        Public Overloads Sub AddCashFlowRow(ByVal row As CashFlowRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values are placed by position. The first argument goes to BelfoldiVevoiSzamla and the
        ''' tenth, Summary, to the last column. All ten parameters are Decimal, so a row added this
        ''' way has no DBNull column.
        ''' </summary>
        Public Overloads Function AddCashFlowRow(ByVal BelfoldiVevoiSzamla As Decimal, ByVal KulfoldiVevoiSzamla As Decimal, ByVal Elolegszamla As Decimal, ByVal FizetesBekero As Decimal, ByVal BelfoldiSzallitoiSzamla As Decimal, ByVal KulfoldiSzallitoiSzamla As Decimal, ByVal Penzugyielszamolas As Decimal, ByVal Penztar As Decimal, ByVal Bank As Decimal, ByVal Summary As Decimal) As CashFlowRow
            Dim rowCashFlowRow As CashFlowRow = CType(Me.NewRow,CashFlowRow)
            ' All ten values share one type, so reordering this array or the Add calls in
            ' InitClass would compile and silently put amounts into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {BelfoldiVevoiSzamla, KulfoldiVevoiSzamla, Elolegszamla, FizetesBekero, BelfoldiSzallitoiSzamla, KulfoldiSzallitoiSzamla, Penzugyielszamolas, Penztar, Bank, Summary}
            ' Filling ItemArray on the still-detached row sets every column at once, so the row is
            ' complete when Rows.Add checks constraints and raises its change events.
            rowCashFlowRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCashFlowRow)
            Return rowCashFlowRow
        End Function

        ''' <summary>
        ''' Walks the Rows collection, so each item is a CashFlowRow typed as Object. Callers cast
        ''' it, or use the Item property with an index instead.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The same pattern as the dataset's Clone. The base clone copies the columns but not these
        ''' fields, so InitVars rebinds them to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CashFlowDataTable = CType(MyBase.Clone,CashFlowDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' DataTable.Clone and Copy call this to create the new table, which is why MyBase.Clone
        ''' returns something that can be cast to CashFlowDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CashFlowDataTable
        End Function

        ''' <summary>
        ''' Finds columns by name rather than by position, so it still matches if a loaded schema
        ''' orders them differently. A missing name leaves its field Nothing, and the accessors that
        ''' use it then fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnBelfoldiVevoiSzamla = MyBase.Columns("BelfoldiVevoiSzamla")
            Me.columnKulfoldiVevoiSzamla = MyBase.Columns("KulfoldiVevoiSzamla")
            Me.columnElolegszamla = MyBase.Columns("Elolegszamla")
            Me.columnFizetesBekero = MyBase.Columns("FizetesBekero")
            Me.columnBelfoldiSzallitoiSzamla = MyBase.Columns("BelfoldiSzallitoiSzamla")
            Me.columnKulfoldiSzallitoiSzamla = MyBase.Columns("KulfoldiSzallitoiSzamla")
            Me.columnPenzugyielszamolas = MyBase.Columns("Penzugyielszamolas")
            Me.columnPenztar = MyBase.Columns("Penztar")
            Me.columnBank = MyBase.Columns("Bank")
            Me.columnSummary = MyBase.Columns("Summary")
        End Sub

        ''' <summary>
        ''' Creates ten Decimal columns with no DefaultValue, so every column of a new row is DBNull
        ''' until it is assigned. MappingType.Element writes each column as an XML child element.
        ''' The order of the Add calls is the order AddCashFlowRow relies on.
        ''' </summary>
        Private Sub InitClass()
            Me.columnBelfoldiVevoiSzamla = New Global.System.Data.DataColumn("BelfoldiVevoiSzamla", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBelfoldiVevoiSzamla)
            Me.columnKulfoldiVevoiSzamla = New Global.System.Data.DataColumn("KulfoldiVevoiSzamla", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKulfoldiVevoiSzamla)
            Me.columnElolegszamla = New Global.System.Data.DataColumn("Elolegszamla", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElolegszamla)
            Me.columnFizetesBekero = New Global.System.Data.DataColumn("FizetesBekero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFizetesBekero)
            Me.columnBelfoldiSzallitoiSzamla = New Global.System.Data.DataColumn("BelfoldiSzallitoiSzamla", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBelfoldiSzallitoiSzamla)
            Me.columnKulfoldiSzallitoiSzamla = New Global.System.Data.DataColumn("KulfoldiSzallitoiSzamla", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKulfoldiSzallitoiSzamla)
            Me.columnPenzugyielszamolas = New Global.System.Data.DataColumn("Penzugyielszamolas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenzugyielszamolas)
            Me.columnPenztar = New Global.System.Data.DataColumn("Penztar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenztar)
            Me.columnBank = New Global.System.Data.DataColumn("Bank", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBank)
            Me.columnSummary = New Global.System.Data.DataColumn("Summary", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummary)
        End Sub

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so this cast always succeeds. The returned row is
        ''' detached and all ten columns are DBNull until they are set and the row is passed to
        ''' AddCashFlowRow.
        ''' </summary>
        Public Function NewCashFlowRow() As CashFlowRow
            Return CType(Me.NewRow,CashFlowRow)
        End Function

        ''' <summary>
        ''' Hook that makes NewRow and row loading produce CashFlowRow instances instead of plain
        ''' DataRow ones.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CashFlowRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class, so arrays of rows that the table builds use that element
        ''' type.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CashFlowRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once rather than marking it Deleted, so no
        ''' pending deletion is left for a later change-tracking pass.
        ''' </summary>
        Public Sub RemoveCashFlowRow(ByVal row As CashFlowRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CashFlowRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, cast once in the constructor, so each accessor reaches its DataColumn
        ''' without casting Me.Table again.
        ''' </summary>
        Private tableCashFlow As CashFlowDataTable

        ''' <summary>
        ''' Rows are created only by the table through NewRowFromBuilder, which is why the
        ''' constructor is Friend.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCashFlow = CType(Me.Table,CashFlowDataTable)
        End Sub

        ''' <summary>
        ''' If the column holds DBNull, the conversion to Decimal throws InvalidCastException. That
        ''' is rethrown as StrongTypingException with the original as its inner exception. Call
        ''' IsBelfoldiVevoiSzamlaNull first when the value may be empty. Every property of this row
        ''' follows the same pattern.
        ''' </summary>
        Public Property BelfoldiVevoiSzamla() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableCashFlow.BelfoldiVevoiSzamlaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Any Decimal is accepted, including zero and negative amounts. Only
                ' SetBelfoldiVevoiSzamlaNull puts DBNull back.
                Me(Me.tableCashFlow.BelfoldiVevoiSzamlaColumn) = value
            End Set
        End Property

        Public Property KulfoldiVevoiSzamla() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableCashFlow.KulfoldiVevoiSzamlaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableCashFlow.KulfoldiVevoiSzamlaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' On a row fresh from NewCashFlowRow this getter throws, because InitClass gives the
        ''' column no default value.
        ''' </summary>
        Public Property Elolegszamla() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableCashFlow.ElolegszamlaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableCashFlow.ElolegszamlaColumn) = value
            End Set
        End Property

        Public Property FizetesBekero() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableCashFlow.FizetesBekeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableCashFlow.FizetesBekeroColumn) = value
            End Set
        End Property

        Public Property BelfoldiSzallitoiSzamla() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableCashFlow.BelfoldiSzallitoiSzamlaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableCashFlow.BelfoldiSzallitoiSzamlaColumn) = value
            End Set
        End Property

        Public Property KulfoldiSzallitoiSzamla() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableCashFlow.KulfoldiSzallitoiSzamlaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableCashFlow.KulfoldiSzallitoiSzamlaColumn) = value
            End Set
        End Property

        Public Property Penzugyielszamolas() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableCashFlow.PenzugyielszamolasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableCashFlow.PenzugyielszamolasColumn) = value
            End Set
        End Property

        Public Property Penztar() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableCashFlow.PenztarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableCashFlow.PenztarColumn) = value
            End Set
        End Property

        Public Property Bank() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableCashFlow.BankColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableCashFlow.BankColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Writing the other nine properties leaves Summary unchanged. It holds whatever was last
        ''' assigned, or DBNull.
        ''' </summary>
        Public Property Summary() As Decimal
            Get
                Try
                    ' Example: after NewCashFlowRow, IsSummaryNull returns True and this line
                    ' throws StrongTypingException. Once Summary = 0 is assigned, the getter
                    ' returns 0 and IsSummaryNull returns False.
                    Return CType(Me(Me.tableCashFlow.SummaryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableCashFlow.SummaryColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull tests for DBNull only, so a stored 0 gives False. Checking this first is the way
        ''' to read the column without risking StrongTypingException.
        ''' </summary>
        Public Function IsBelfoldiVevoiSzamlaNull() As Boolean
            Return Me.IsNull(Me.tableCashFlow.BelfoldiVevoiSzamlaColumn)
        End Function

        ''' <summary>
        ''' Assigning Convert.DBNull marks the column empty. The getter throws again until a Decimal
        ''' is stored.
        ''' </summary>
        Public Sub SetBelfoldiVevoiSzamlaNull()
            Me(Me.tableCashFlow.BelfoldiVevoiSzamlaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKulfoldiVevoiSzamlaNull() As Boolean
            Return Me.IsNull(Me.tableCashFlow.KulfoldiVevoiSzamlaColumn)
        End Function

        Public Sub SetKulfoldiVevoiSzamlaNull()
            Me(Me.tableCashFlow.KulfoldiVevoiSzamlaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsElolegszamlaNull() As Boolean
            Return Me.IsNull(Me.tableCashFlow.ElolegszamlaColumn)
        End Function

        Public Sub SetElolegszamlaNull()
            Me(Me.tableCashFlow.ElolegszamlaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFizetesBekeroNull() As Boolean
            Return Me.IsNull(Me.tableCashFlow.FizetesBekeroColumn)
        End Function

        Public Sub SetFizetesBekeroNull()
            Me(Me.tableCashFlow.FizetesBekeroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBelfoldiSzallitoiSzamlaNull() As Boolean
            Return Me.IsNull(Me.tableCashFlow.BelfoldiSzallitoiSzamlaColumn)
        End Function

        Public Sub SetBelfoldiSzallitoiSzamlaNull()
            Me(Me.tableCashFlow.BelfoldiSzallitoiSzamlaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKulfoldiSzallitoiSzamlaNull() As Boolean
            Return Me.IsNull(Me.tableCashFlow.KulfoldiSzallitoiSzamlaColumn)
        End Function

        Public Sub SetKulfoldiSzallitoiSzamlaNull()
            Me(Me.tableCashFlow.KulfoldiSzallitoiSzamlaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPenzugyielszamolasNull() As Boolean
            Return Me.IsNull(Me.tableCashFlow.PenzugyielszamolasColumn)
        End Function

        Public Sub SetPenzugyielszamolasNull()
            Me(Me.tableCashFlow.PenzugyielszamolasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPenztarNull() As Boolean
            Return Me.IsNull(Me.tableCashFlow.PenztarColumn)
        End Function

        Public Sub SetPenztarNull()
            Me(Me.tableCashFlow.PenztarColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The same null check as the others, for the Bank column.
        ''' </summary>
        Public Function IsBankNull() As Boolean
            Return Me.IsNull(Me.tableCashFlow.BankColumn)
        End Function

        Public Sub SetBankNull()
            Me(Me.tableCashFlow.BankColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSummaryNull() As Boolean
            Return Me.IsNull(Me.tableCashFlow.SummaryColumn)
        End Function

        ''' <summary>
        ''' After this call, IsSummaryNull returns True and reading Summary throws
        ''' StrongTypingException until it is assigned again.
        ''' </summary>
        Public Sub SetSummaryNull()
            Me(Me.tableCashFlow.SummaryColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class istCashFlowSettingsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' One field per Boolean setting column. As in the CashFlow table, InitClass creates them
        ''' and InitVars rebinds them by name after a clone.
        ''' </summary>
        Private columncfs_Customer As Global.System.Data.DataColumn
        Private columncfs_CustomerExternal As Global.System.Data.DataColumn
        Private columncfs_Advance As Global.System.Data.DataColumn
        Private columncfs_PayPrompt As Global.System.Data.DataColumn
        Private columncfs_CashReceipt As Global.System.Data.DataColumn
        Private columncfs_CashReceiptBank As Global.System.Data.DataColumn
        Private columncfs_Supplier As Global.System.Data.DataColumn
        Private columncfs_SupplierExternal As Global.System.Data.DataColumn
        Private columncfs_Settlement As Global.System.Data.DataColumn

        ''' <summary>
        ''' The name set here, "istCashFlowSettings", must match the name the dataset's InitVars
        ''' looks up, or the typed settings field stays Nothing after a clone.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "istCashFlowSettings"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' These Column properties return Nothing if InitVars could not find the column by name.
        ''' </summary>
        Public ReadOnly Property cfs_CustomerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncfs_Customer
            End Get
        End Property

        Public ReadOnly Property cfs_CustomerExternalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncfs_CustomerExternal
            End Get
        End Property

        Public ReadOnly Property cfs_AdvanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncfs_Advance
            End Get
        End Property

        Public ReadOnly Property cfs_PayPromptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncfs_PayPrompt
            End Get
        End Property

        Public ReadOnly Property cfs_CashReceiptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncfs_CashReceipt
            End Get
        End Property

        Public ReadOnly Property cfs_CashReceiptBankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncfs_CashReceiptBank
            End Get
        End Property

        Public ReadOnly Property cfs_SupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncfs_Supplier
            End Get
        End Property

        Public ReadOnly Property cfs_SupplierExternalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncfs_SupplierExternal
            End Get
        End Property

        Public ReadOnly Property cfs_SettlementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncfs_Settlement
            End Get
        End Property

        ''' <summary>
        ''' Mirrors Rows.Count, which still counts rows marked Deleted until AcceptChanges.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast is safe for rows built by NewRowFromBuilder. An out-of-range index makes Rows
        ''' throw.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As istCashFlowSettingsRow
            Get
                Return CType(Me.Rows(index),istCashFlowSettingsRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a detached row, normally from NewistCashFlowSettingsRow. Columns never assigned
        ''' keep their default of True.
        ''' </summary>
        Public Overloads Sub AddistCashFlowSettingsRow(ByVal row As istCashFlowSettingsRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Arguments go by position: the first to cfs_Customer, the ninth to cfs_Settlement.
        ''' Explicit values take the place of the True defaults, so passing False only for
        ''' cfs_Advance gives a row where that column is False and the rest hold the other arguments
        ''' as passed.
        ''' </summary>
        Public Overloads Function AddistCashFlowSettingsRow(ByVal cfs_Customer As Boolean, ByVal cfs_CustomerExternal As Boolean, ByVal cfs_Advance As Boolean, ByVal cfs_PayPrompt As Boolean, ByVal cfs_CashReceipt As Boolean, ByVal cfs_CashReceiptBank As Boolean, ByVal cfs_Supplier As Boolean, ByVal cfs_SupplierExternal As Boolean, ByVal cfs_Settlement As Boolean) As istCashFlowSettingsRow
            Dim rowistCashFlowSettingsRow As istCashFlowSettingsRow = CType(Me.NewRow,istCashFlowSettingsRow)
            ' All nine values are Boolean, so swapping two arguments compiles and silently swaps
            ' two settings.
            Dim columnValuesArray() As Object = New Object() {cfs_Customer, cfs_CustomerExternal, cfs_Advance, cfs_PayPrompt, cfs_CashReceipt, cfs_CashReceiptBank, cfs_Supplier, cfs_SupplierExternal, cfs_Settlement}
            rowistCashFlowSettingsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistCashFlowSettingsRow)
            Return rowistCashFlowSettingsRow
        End Function

        ''' <summary>
        ''' Enumerates Rows, so each item is an istCashFlowSettingsRow typed as Object.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Rebinds the column fields to the clone's own columns after the base clone copies the
        ''' schema.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istCashFlowSettingsDataTable = CType(MyBase.Clone,istCashFlowSettingsDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Called by DataTable.Clone and Copy, which makes the cast in Clone valid.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istCashFlowSettingsDataTable
        End Function

        ''' <summary>
        ''' Looks up by name, so a missing column leaves its field Nothing rather than failing here.
        ''' </summary>
        Friend Sub InitVars()
            Me.columncfs_Customer = MyBase.Columns("cfs_Customer")
            Me.columncfs_CustomerExternal = MyBase.Columns("cfs_CustomerExternal")
            Me.columncfs_Advance = MyBase.Columns("cfs_Advance")
            Me.columncfs_PayPrompt = MyBase.Columns("cfs_PayPrompt")
            Me.columncfs_CashReceipt = MyBase.Columns("cfs_CashReceipt")
            Me.columncfs_CashReceiptBank = MyBase.Columns("cfs_CashReceiptBank")
            Me.columncfs_Supplier = MyBase.Columns("cfs_Supplier")
            Me.columncfs_SupplierExternal = MyBase.Columns("cfs_SupplierExternal")
            Me.columncfs_Settlement = MyBase.Columns("cfs_Settlement")
        End Sub

        ''' <summary>
        ''' Creates nine Boolean columns, then gives each a DefaultValue of True. The defaults are
        ''' set once, before any row exists, so every row from NewistCashFlowSettingsRow starts with
        ''' all nine True.
        ''' </summary>
        Private Sub InitClass()
            Me.columncfs_Customer = New Global.System.Data.DataColumn("cfs_Customer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncfs_Customer)
            Me.columncfs_CustomerExternal = New Global.System.Data.DataColumn("cfs_CustomerExternal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncfs_CustomerExternal)
            Me.columncfs_Advance = New Global.System.Data.DataColumn("cfs_Advance", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncfs_Advance)
            Me.columncfs_PayPrompt = New Global.System.Data.DataColumn("cfs_PayPrompt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncfs_PayPrompt)
            Me.columncfs_CashReceipt = New Global.System.Data.DataColumn("cfs_CashReceipt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncfs_CashReceipt)
            Me.columncfs_CashReceiptBank = New Global.System.Data.DataColumn("cfs_CashReceiptBank", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncfs_CashReceiptBank)
            Me.columncfs_Supplier = New Global.System.Data.DataColumn("cfs_Supplier", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncfs_Supplier)
            Me.columncfs_SupplierExternal = New Global.System.Data.DataColumn("cfs_SupplierExternal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncfs_SupplierExternal)
            Me.columncfs_Settlement = New Global.System.Data.DataColumn("cfs_Settlement", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncfs_Settlement)
            ' Example: NewistCashFlowSettingsRow followed by AddistCashFlowSettingsRow(row) gives
            ' a row where cfs_Settlement reads True and Iscfs_SettlementNull is False. CashFlow
            ' rows, by contrast, start with every column DBNull.
            Me.columncfs_Customer.DefaultValue = CType(true,Boolean)
            Me.columncfs_CustomerExternal.DefaultValue = CType(true,Boolean)
            Me.columncfs_Advance.DefaultValue = CType(true,Boolean)
            Me.columncfs_PayPrompt.DefaultValue = CType(true,Boolean)
            Me.columncfs_CashReceipt.DefaultValue = CType(true,Boolean)
            Me.columncfs_CashReceiptBank.DefaultValue = CType(true,Boolean)
            Me.columncfs_Supplier.DefaultValue = CType(true,Boolean)
            Me.columncfs_SupplierExternal.DefaultValue = CType(true,Boolean)
            Me.columncfs_Settlement.DefaultValue = CType(true,Boolean)
        End Sub

        ''' <summary>
        ''' The cast always succeeds through NewRowFromBuilder. The row is detached, and its columns
        ''' already hold the True defaults.
        ''' </summary>
        Public Function NewistCashFlowSettingsRow() As istCashFlowSettingsRow
            Return CType(Me.NewRow,istCashFlowSettingsRow)
        End Function

        ''' <summary>
        ''' Makes the table produce istCashFlowSettingsRow instances for NewRow and for loaded rows.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istCashFlowSettingsRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class for arrays of rows that the table builds.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istCashFlowSettingsRow)
        End Function

        ''' <summary>
        ''' Removes the row at once instead of marking it Deleted.
        ''' </summary>
        Public Sub RemoveistCashFlowSettingsRow(ByVal row As istCashFlowSettingsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istCashFlowSettingsRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owner table, cast once at construction and used by every accessor.
        ''' </summary>
        Private tableistCashFlowSettings As istCashFlowSettingsDataTable

        ''' <summary>
        ''' Friend because only the table's NewRowFromBuilder creates rows.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistCashFlowSettings = CType(Me.Table,istCashFlowSettingsDataTable)
        End Sub

        ''' <summary>
        ''' Same pattern as the CashFlow row. On a new row this returns True from the default, and
        ''' it throws StrongTypingException only when the column holds DBNull, for example after
        ''' Setcfs_CustomerNull.
        ''' </summary>
        Public Property cfs_Customer() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCashFlowSettings.cfs_CustomerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Storing False is a real value, not a null, so Iscfs_CustomerNull stays False
                ' afterwards.
                Me(Me.tableistCashFlowSettings.cfs_CustomerColumn) = value
            End Set
        End Property

        Public Property cfs_CustomerExternal() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCashFlowSettings.cfs_CustomerExternalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCashFlowSettings.cfs_CustomerExternalColumn) = value
            End Set
        End Property

        Public Property cfs_Advance() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCashFlowSettings.cfs_AdvanceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCashFlowSettings.cfs_AdvanceColumn) = value
            End Set
        End Property

        Public Property cfs_PayPrompt() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCashFlowSettings.cfs_PayPromptColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCashFlowSettings.cfs_PayPromptColumn) = value
            End Set
        End Property

        Public Property cfs_CashReceipt() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCashFlowSettings.cfs_CashReceiptColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCashFlowSettings.cfs_CashReceiptColumn) = value
            End Set
        End Property

        Public Property cfs_CashReceiptBank() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCashFlowSettings.cfs_CashReceiptBankColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCashFlowSettings.cfs_CashReceiptBankColumn) = value
            End Set
        End Property

        Public Property cfs_Supplier() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCashFlowSettings.cfs_SupplierColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCashFlowSettings.cfs_SupplierColumn) = value
            End Set
        End Property

        Public Property cfs_SupplierExternal() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCashFlowSettings.cfs_SupplierExternalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCashFlowSettings.cfs_SupplierExternalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads the last column. It follows the same DBNull-to-StrongTypingException rule as the
        ''' other eight.
        ''' </summary>
        Public Property cfs_Settlement() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCashFlowSettings.cfs_SettlementColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistCashFlowSettings.cfs_SettlementColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests for DBNull only. A stored False counts as a value and gives False here.
        ''' </summary>
        Public Function Iscfs_CustomerNull() As Boolean
            Return Me.IsNull(Me.tableistCashFlowSettings.cfs_CustomerColumn)
        End Function

        ''' <summary>
        ''' The True default is not restored. The column stays DBNull, and its getter throws, until
        ''' a Boolean is assigned again.
        ''' </summary>
        Public Sub Setcfs_CustomerNull()
            Me(Me.tableistCashFlowSettings.cfs_CustomerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscfs_CustomerExternalNull() As Boolean
            Return Me.IsNull(Me.tableistCashFlowSettings.cfs_CustomerExternalColumn)
        End Function

        Public Sub Setcfs_CustomerExternalNull()
            Me(Me.tableistCashFlowSettings.cfs_CustomerExternalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscfs_AdvanceNull() As Boolean
            Return Me.IsNull(Me.tableistCashFlowSettings.cfs_AdvanceColumn)
        End Function

        Public Sub Setcfs_AdvanceNull()
            Me(Me.tableistCashFlowSettings.cfs_AdvanceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscfs_PayPromptNull() As Boolean
            Return Me.IsNull(Me.tableistCashFlowSettings.cfs_PayPromptColumn)
        End Function

        Public Sub Setcfs_PayPromptNull()
            Me(Me.tableistCashFlowSettings.cfs_PayPromptColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscfs_CashReceiptNull() As Boolean
            Return Me.IsNull(Me.tableistCashFlowSettings.cfs_CashReceiptColumn)
        End Function

        Public Sub Setcfs_CashReceiptNull()
            Me(Me.tableistCashFlowSettings.cfs_CashReceiptColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscfs_CashReceiptBankNull() As Boolean
            Return Me.IsNull(Me.tableistCashFlowSettings.cfs_CashReceiptBankColumn)
        End Function

        Public Sub Setcfs_CashReceiptBankNull()
            Me(Me.tableistCashFlowSettings.cfs_CashReceiptBankColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscfs_SupplierNull() As Boolean
            Return Me.IsNull(Me.tableistCashFlowSettings.cfs_SupplierColumn)
        End Function

        Public Sub Setcfs_SupplierNull()
            Me(Me.tableistCashFlowSettings.cfs_SupplierColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Iscfs_SupplierExternalNull() As Boolean
            Return Me.IsNull(Me.tableistCashFlowSettings.cfs_SupplierExternalColumn)
        End Function

        Public Sub Setcfs_SupplierExternalNull()
            Me(Me.tableistCashFlowSettings.cfs_SupplierExternalColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Lets a caller tell an emptied cfs_Settlement apart from a stored False before reading
        ''' it.
        ''' </summary>
        Public Function Iscfs_SettlementNull() As Boolean
            Return Me.IsNull(Me.tableistCashFlowSettings.cfs_SettlementColumn)
        End Function

        ''' <summary>
        ''' After this call, cfs_Settlement throws StrongTypingException on read until a Boolean is
        ''' stored.
        ''' </summary>
        Public Sub Setcfs_SettlementNull()
            Me(Me.tableistCashFlowSettings.cfs_SettlementColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
