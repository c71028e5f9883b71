Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class BspDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed reference to the dataset's only table, istBSP. The istBSP property returns this field
    ''' directly, so it must stay in step with Tables("istBSP"); InitVars restores that link after a
    ''' clone.
    ''' </summary>
    Private tableistBSP As istBSPDataTable

    ''' <summary>
    ''' Construction builds the whole schema: InitClass creates the table with its seventeen columns
    ''' and primary key inside one BeginInit/EndInit block.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istBSP() As istBSPDataTable
        Get
            Return Me.tableistBSP
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone produces a new BspDS with copied schema, but the copy's cached fields
        ' still need binding. InitVars re-reads the table and then its seventeen column fields by
        ' name.
        Dim cln As BspDS = CType(MyBase.Clone,BspDS)
        cln.InitVars
        Return cln
    End Function

    Friend Sub InitVars()
        ' A missing table gives Nothing. A same-named table of a different class makes the cast
        ' throw InvalidCastException.
        Me.tableistBSP = CType(MyBase.Tables("istBSP"),istBSPDataTable)
        ' When the table is absent, the column fields are left unbound instead of failing on
        ' Nothing.
        If (Not (Me.tableistBSP) Is Nothing) Then
            Me.tableistBSP.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "BspDS"
        Me.Prefix = ""
        ' XML and schema written from this dataset carry this namespace. Data read back must use
        ' it for its elements to map onto istBSP.
        Me.Namespace = "http://www.tempuri.org/BspDS.xsd"
        ' The Hungarian culture applies to culture-sensitive comparisons inside the dataset, such
        ' as Select filters and sorts over the string columns bsp_FlightTicketNumber,
        ' bsp_AirlineCode, bsp_IATACode and bsp_Line.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' A duplicate bsp_UniId, whether from Rows.Add or from the key setter, throws
        ' ConstraintException at once.
        Me.EnforceConstraints = true
        Me.tableistBSP = New istBSPDataTable
        MyBase.Tables.Add(Me.tableistBSP)
    End Sub

    Partial Public Class istBSPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' One cached column object per column created in InitClass, seventeen in all. Each typed
        ''' row property indexes the row through one of these fields, so they must be re-bound after
        ''' cloning.
        ''' </summary>
        Private columnbsp_UniId As Global.System.Data.DataColumn
        Private columnbsp_bsptranstype_UniId As Global.System.Data.DataColumn
        Private columnbsp_FlightTicketNumber As Global.System.Data.DataColumn
        Private columnbsp_AirlineCode As Global.System.Data.DataColumn
        Private columnbsp_IATACode As Global.System.Data.DataColumn
        Private columnbsp_PriceNet As Global.System.Data.DataColumn
        Private columnbsp_PriceGross As Global.System.Data.DataColumn
        Private columnbsp_QUALARAPriceGross As Global.System.Data.DataColumn
        Private columnbsp_Tax As Global.System.Data.DataColumn
        Private columnbsp_Commission As Global.System.Data.DataColumn
        Private columnbsp_CommissionRate As Global.System.Data.DataColumn
        Private columnbsp_MakeoutDate As Global.System.Data.DataColumn
        Private columnbsp_QUALARA As Global.System.Data.DataColumn
        Private columnbsp_Month As Global.System.Data.DataColumn
        Private columnbsp_Line As Global.System.Data.DataColumn
        Private columnbsp_CancelationPenalty As Global.System.Data.DataColumn
        Private columnbsp_supp_UniId As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "istBSP"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Exposes the key column for use in expressions, data binding or direct row indexing. The
        ''' other column properties below do the same for their fields.
        ''' </summary>
        Public ReadOnly Property bsp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_UniId
            End Get
        End Property

        Public ReadOnly Property bsp_bsptranstype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_bsptranstype_UniId
            End Get
        End Property

        Public ReadOnly Property bsp_FlightTicketNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_FlightTicketNumber
            End Get
        End Property

        Public ReadOnly Property bsp_AirlineCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_AirlineCode
            End Get
        End Property

        Public ReadOnly Property bsp_IATACodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_IATACode
            End Get
        End Property

        Public ReadOnly Property bsp_PriceNetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_PriceNet
            End Get
        End Property

        Public ReadOnly Property bsp_PriceGrossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_PriceGross
            End Get
        End Property

        Public ReadOnly Property bsp_QUALARAPriceGrossColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_QUALARAPriceGross
            End Get
        End Property

        Public ReadOnly Property bsp_TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_Tax
            End Get
        End Property

        Public ReadOnly Property bsp_CommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_Commission
            End Get
        End Property

        Public ReadOnly Property bsp_CommissionRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_CommissionRate
            End Get
        End Property

        Public ReadOnly Property bsp_MakeoutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_MakeoutDate
            End Get
        End Property

        Public ReadOnly Property bsp_QUALARAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_QUALARA
            End Get
        End Property

        Public ReadOnly Property bsp_MonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_Month
            End Get
        End Property

        Public ReadOnly Property bsp_LineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_Line
            End Get
        End Property

        Public ReadOnly Property bsp_CancelationPenaltyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_CancelationPenalty
            End Get
        End Property

        Public ReadOnly Property bsp_supp_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_supp_UniId
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Includes rows in the Deleted state until changes are accepted.
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As istBSPRow
            Get
                ' An index outside 0 to Count - 1 makes Rows(index) throw. The cast holds because
                ' every row is built by NewRowFromBuilder.
                Return CType(Me.Rows(index),istBSPRow)
            End Get
        End Property

        Public Overloads Sub AddistBSPRow(ByVal row As istBSPRow)
            ' Accepts only a detached row created by this table's NewRow. Rows.Add throws for a
            ' row that already belongs to a table.
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddistBSPRow(ByVal bsp_bsptranstype_UniId As Integer, ByVal bsp_FlightTicketNumber As String, ByVal bsp_AirlineCode As String, ByVal bsp_IATACode As String, ByVal bsp_PriceNet As Decimal, ByVal bsp_PriceGross As Decimal, ByVal bsp_QUALARAPriceGross As Decimal, ByVal bsp_Tax As Decimal, ByVal bsp_Commission As Decimal, ByVal bsp_CommissionRate As Decimal, ByVal bsp_MakeoutDate As Date, ByVal bsp_QUALARA As Boolean, ByVal bsp_Month As Date, ByVal bsp_Line As String, ByVal bsp_CancelationPenalty As Decimal, ByVal bsp_supp_UniId As Integer) As istBSPRow
            ' NewRow draws the next auto-increment key. A row created here and then discarded
            ' still uses up its number.
            Dim rowistBSPRow As istBSPRow = CType(Me.NewRow,istBSPRow)
            ' The array has seventeen slots in InitClass column order: slot 0 is bsp_UniId, slot 1
            ' bsp_bsptranstype_UniId, and so on through slot 16, bsp_supp_UniId. Nothing in slot 0
            ' keeps the key just drawn. Two Decimal arguments passed in swapped order are stored
            ' without any error. A String passed as Nothing leaves that column DBNull. Date and
            ' Decimal arguments cannot be Nothing, so an unset Date argument is stored as its
            ' default value rather than as DBNull.
            Dim columnValuesArray() As Object = New Object() {Nothing, bsp_bsptranstype_UniId, bsp_FlightTicketNumber, bsp_AirlineCode, bsp_IATACode, bsp_PriceNet, bsp_PriceGross, bsp_QUALARAPriceGross, bsp_Tax, bsp_Commission, bsp_CommissionRate, bsp_MakeoutDate, bsp_QUALARA, bsp_Month, bsp_Line, bsp_CancelationPenalty, bsp_supp_UniId}
            ' Each slot is converted to its column's type. A value that cannot be converted makes
            ' this assignment throw before the row reaches the table.
            rowistBSPRow.ItemArray = columnValuesArray
            ' Adding the row checks Constraint1, so a key clash throws ConstraintException here.
            Me.Rows.Add(rowistBSPRow)
            Return rowistBSPRow
        End Function

        Public Function FindBybsp_UniId(ByVal bsp_UniId As Integer) As istBSPRow
            ' Relies on Constraint1 being the primary key. It returns Nothing when no row has this
            ' bsp_UniId.
            Return CType(Me.Rows.Find(New Object() {bsp_UniId}),istBSPRow)
        End Function

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Yields the underlying DataRow objects. Deleted rows are included, and reading their
            ' fields throws.
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Re-binds the seventeen cached column fields, so the clone's typed accessors read the
            ' clone's own columns.
            Dim cln As istBSPDataTable = CType(MyBase.Clone,istBSPDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base DataTable cloning and copying call this so the result is an istBSPDataTable and
            ' not a plain DataTable.
            Return New istBSPDataTable
        End Function

        Friend Sub InitVars()
            ' Each name must match the name given in InitClass. A mismatch leaves that field
            ' Nothing, and the matching row property then fails.
            Me.columnbsp_UniId = MyBase.Columns("bsp_UniId")
            Me.columnbsp_bsptranstype_UniId = MyBase.Columns("bsp_bsptranstype_UniId")
            Me.columnbsp_FlightTicketNumber = MyBase.Columns("bsp_FlightTicketNumber")
            Me.columnbsp_AirlineCode = MyBase.Columns("bsp_AirlineCode")
            Me.columnbsp_IATACode = MyBase.Columns("bsp_IATACode")
            Me.columnbsp_PriceNet = MyBase.Columns("bsp_PriceNet")
            Me.columnbsp_PriceGross = MyBase.Columns("bsp_PriceGross")
            Me.columnbsp_QUALARAPriceGross = MyBase.Columns("bsp_QUALARAPriceGross")
            Me.columnbsp_Tax = MyBase.Columns("bsp_Tax")
            Me.columnbsp_Commission = MyBase.Columns("bsp_Commission")
            Me.columnbsp_CommissionRate = MyBase.Columns("bsp_CommissionRate")
            Me.columnbsp_MakeoutDate = MyBase.Columns("bsp_MakeoutDate")
            Me.columnbsp_QUALARA = MyBase.Columns("bsp_QUALARA")
            Me.columnbsp_Month = MyBase.Columns("bsp_Month")
            Me.columnbsp_Line = MyBase.Columns("bsp_Line")
            Me.columnbsp_CancelationPenalty = MyBase.Columns("bsp_CancelationPenalty")
            Me.columnbsp_supp_UniId = MyBase.Columns("bsp_supp_UniId")
        End Sub

        Private Sub InitClass()
            ' The order of the Columns.Add calls fixes the ItemArray order that AddistBSPRow
            ' relies on. Reordering them means reordering that array as well.
            Me.columnbsp_UniId = New Global.System.Data.DataColumn("bsp_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_UniId)
            Me.columnbsp_bsptranstype_UniId = New Global.System.Data.DataColumn("bsp_bsptranstype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_bsptranstype_UniId)
            Me.columnbsp_FlightTicketNumber = New Global.System.Data.DataColumn("bsp_FlightTicketNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_FlightTicketNumber)
            Me.columnbsp_AirlineCode = New Global.System.Data.DataColumn("bsp_AirlineCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_AirlineCode)
            Me.columnbsp_IATACode = New Global.System.Data.DataColumn("bsp_IATACode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_IATACode)
            ' Decimal columns store exact values. No code here links net price, gross price, tax,
            ' commission and cancellation penalty to one another; each is stored as given.
            Me.columnbsp_PriceNet = New Global.System.Data.DataColumn("bsp_PriceNet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_PriceNet)
            Me.columnbsp_PriceGross = New Global.System.Data.DataColumn("bsp_PriceGross", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_PriceGross)
            Me.columnbsp_QUALARAPriceGross = New Global.System.Data.DataColumn("bsp_QUALARAPriceGross", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_QUALARAPriceGross)
            Me.columnbsp_Tax = New Global.System.Data.DataColumn("bsp_Tax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_Tax)
            Me.columnbsp_Commission = New Global.System.Data.DataColumn("bsp_Commission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_Commission)
            Me.columnbsp_CommissionRate = New Global.System.Data.DataColumn("bsp_CommissionRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_CommissionRate)
            ' Date columns keep the full date and time supplied. bsp_Month is also a Date, and the
            ' code stores whatever day and time it is given.
            Me.columnbsp_MakeoutDate = New Global.System.Data.DataColumn("bsp_MakeoutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_MakeoutDate)
            Me.columnbsp_QUALARA = New Global.System.Data.DataColumn("bsp_QUALARA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_QUALARA)
            Me.columnbsp_Month = New Global.System.Data.DataColumn("bsp_Month", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_Month)
            Me.columnbsp_Line = New Global.System.Data.DataColumn("bsp_Line", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_Line)
            Me.columnbsp_CancelationPenalty = New Global.System.Data.DataColumn("bsp_CancelationPenalty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_CancelationPenalty)
            Me.columnbsp_supp_UniId = New Global.System.Data.DataColumn("bsp_supp_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_supp_UniId)
            ' The final True makes Constraint1 the primary key on bsp_UniId, which FindBybsp_UniId
            ' needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnbsp_UniId}, true))
            Me.columnbsp_UniId.AutoIncrement = true
            ' With seed -1 and step -1, rows created here get keys -1, -2, -3 and so on, while
            ' loaded rows keep their own keys. Constraint1 rejects any overlap.
            Me.columnbsp_UniId.AutoIncrementSeed = -1
            Me.columnbsp_UniId.AutoIncrementStep = -1
            ' Only the key forbids DBNull. The other sixteen columns keep the default of allowing
            ' it, which is why each of them has an Is...Null and a Set...Null method.
            Me.columnbsp_UniId.AllowDBNull = false
            Me.columnbsp_UniId.Unique = true
        End Sub

        Public Function NewistBSPRow() As istBSPRow
            ' The row starts detached with its key already assigned. It joins the table only
            ' through AddistBSPRow(row) or Rows.Add.
            Return CType(Me.NewRow,istBSPRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base table calls this for every row it creates or loads, which is what makes the
            ' casts in Item and FindBybsp_UniId safe.
            Return New istBSPRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istBSPRow)
        End Function

        Public Sub RemoveistBSPRow(ByVal row As istBSPRow)
            ' The row is removed outright and no Deleted state remains to record its removal.
            ' Calling Delete on the row keeps that record.
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class istBSPRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning typed table, cached at construction so every property can reach its column
        ''' object directly.
        ''' </summary>
        Private tableistBSP As istBSPDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Always succeeds, since only NewRowFromBuilder calls this constructor.
            Me.tableistBSP = CType(Me.Table,istBSPDataTable)
        End Sub

        Public Property bsp_UniId() As Integer
            Get
                ' No DBNull handling is needed because AllowDBNull is False and NewRow fills the
                ' key.
                Return CType(Me(Me.tableistBSP.bsp_UniIdColumn),Integer)
            End Get
            Set(ByVal value As Integer)
                ' Setting a key already held by another row throws ConstraintException.
                Me(Me.tableistBSP.bsp_UniIdColumn) = value
            End Set
        End Property

        Public Property bsp_bsptranstype_UniId() As Integer
            Get
                Try
                    ' DBNull makes the Integer cast throw InvalidCastException, which is rethrown
                    ' as StrongTypingException. This dataset defines no relation, so the value is
                    ' not checked against any other table.
                    Return CType(Me(Me.tableistBSP.bsp_bsptranstype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistBSP.bsp_bsptranstype_UniIdColumn) = value
            End Set
        End Property

        Public Property bsp_FlightTicketNumber() As String
            Get
                Try
                    ' An empty string is a stored value distinct from DBNull. Only DBNull reaches
                    ' the StrongTypingException path.
                    Return CType(Me(Me.tableistBSP.bsp_FlightTicketNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistBSP.bsp_FlightTicketNumberColumn) = value
            End Set
        End Property

        Public Property bsp_AirlineCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistBSP.bsp_AirlineCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistBSP.bsp_AirlineCodeColumn) = value
            End Set
        End Property

        Public Property bsp_IATACode() As String
            Get
                Try
                    Return CType(Me(Me.tableistBSP.bsp_IATACodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistBSP.bsp_IATACodeColumn) = value
            End Set
        End Property

        Public Property bsp_PriceNet() As Decimal
            Get
                Try
                    ' A DBNull price throws rather than reading as 0. Code that totals prices must
                    ' test Isbsp_PriceNetNull on each row first.
                    Return CType(Me(Me.tableistBSP.bsp_PriceNetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistBSP.bsp_PriceNetColumn) = value
            End Set
        End Property

        Public Property bsp_PriceGross() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistBSP.bsp_PriceGrossColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistBSP.bsp_PriceGrossColumn) = value
            End Set
        End Property

        Public Property bsp_QUALARAPriceGross() As Decimal
            Get
                Try
                    ' Stored independently of bsp_PriceGross; nothing here copies or compares the
                    ' two values.
                    Return CType(Me(Me.tableistBSP.bsp_QUALARAPriceGrossColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistBSP.bsp_QUALARAPriceGrossColumn) = value
            End Set
        End Property

        Public Property bsp_Tax() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistBSP.bsp_TaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistBSP.bsp_TaxColumn) = value
            End Set
        End Property

        Public Property bsp_Commission() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistBSP.bsp_CommissionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistBSP.bsp_CommissionColumn) = value
            End Set
        End Property

        Public Property bsp_CommissionRate() As Decimal
            Get
                Try
                    ' Nothing here computes bsp_Commission from this rate; both columns hold
                    ' whatever values were assigned.
                    Return CType(Me(Me.tableistBSP.bsp_CommissionRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistBSP.bsp_CommissionRateColumn) = value
            End Set
        End Property

        Public Property bsp_MakeoutDate() As Date
            Get
                Try
                    ' Returns the stored date and time as is, with no culture conversion. An unset
                    ' value throws StrongTypingException.
                    Return CType(Me(Me.tableistBSP.bsp_MakeoutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistBSP.bsp_MakeoutDateColumn) = value
            End Set
        End Property

        Public Property bsp_QUALARA() As Boolean
            Get
                Try
                    ' The column has three states: True, False and DBNull. Only Isbsp_QUALARANull
                    ' tells the unset state apart, because the getter throws on it.
                    Return CType(Me(Me.tableistBSP.bsp_QUALARAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableistBSP.bsp_QUALARAColumn) = value
            End Set
        End Property

        Public Property bsp_Month() As Date
            Get
                Try
                    ' Returns the full stored Date. Any day or time within the month stays as it
                    ' was written.
                    Return CType(Me(Me.tableistBSP.bsp_MonthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableistBSP.bsp_MonthColumn) = value
            End Set
        End Property

        Public Property bsp_Line() As String
            Get
                Try
                    Return CType(Me(Me.tableistBSP.bsp_LineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableistBSP.bsp_LineColumn) = value
            End Set
        End Property

        Public Property bsp_CancelationPenalty() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistBSP.bsp_CancelationPenaltyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableistBSP.bsp_CancelationPenaltyColumn) = value
            End Set
        End Property

        Public Property bsp_supp_UniId() As Integer
            Get
                Try
                    ' Like bsp_bsptranstype_UniId, this integer is not tied to another table
                    ' within this dataset.
                    Return CType(Me(Me.tableistBSP.bsp_supp_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableistBSP.bsp_supp_UniIdColumn) = value
            End Set
        End Property

        Public Function Isbsp_bsptranstype_UniIdNull() As Boolean
            ' Returns True exactly when the bsp_bsptranstype_UniId getter would throw. Each
            ' Is...Null method below plays the same role for its own column.
            Return Me.IsNull(Me.tableistBSP.bsp_bsptranstype_UniIdColumn)
        End Function

        Public Sub Setbsp_bsptranstype_UniIdNull()
            ' Writes DBNull through the row indexer. The row's state changes just as it does for a
            ' normal value assignment.
            Me(Me.tableistBSP.bsp_bsptranstype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbsp_FlightTicketNumberNull() As Boolean
            Return Me.IsNull(Me.tableistBSP.bsp_FlightTicketNumberColumn)
        End Function

        Public Sub Setbsp_FlightTicketNumberNull()
            Me(Me.tableistBSP.bsp_FlightTicketNumberColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbsp_AirlineCodeNull() As Boolean
            Return Me.IsNull(Me.tableistBSP.bsp_AirlineCodeColumn)
        End Function

        Public Sub Setbsp_AirlineCodeNull()
            Me(Me.tableistBSP.bsp_AirlineCodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbsp_IATACodeNull() As Boolean
            Return Me.IsNull(Me.tableistBSP.bsp_IATACodeColumn)
        End Function

        Public Sub Setbsp_IATACodeNull()
            Me(Me.tableistBSP.bsp_IATACodeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbsp_PriceNetNull() As Boolean
            Return Me.IsNull(Me.tableistBSP.bsp_PriceNetColumn)
        End Function

        Public Sub Setbsp_PriceNetNull()
            ' After this call, bsp_PriceNet throws until a Decimal value is assigned again.
            Me(Me.tableistBSP.bsp_PriceNetColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbsp_PriceGrossNull() As Boolean
            Return Me.IsNull(Me.tableistBSP.bsp_PriceGrossColumn)
        End Function

        Public Sub Setbsp_PriceGrossNull()
            Me(Me.tableistBSP.bsp_PriceGrossColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbsp_QUALARAPriceGrossNull() As Boolean
            Return Me.IsNull(Me.tableistBSP.bsp_QUALARAPriceGrossColumn)
        End Function

        Public Sub Setbsp_QUALARAPriceGrossNull()
            Me(Me.tableistBSP.bsp_QUALARAPriceGrossColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbsp_TaxNull() As Boolean
            Return Me.IsNull(Me.tableistBSP.bsp_TaxColumn)
        End Function

        Public Sub Setbsp_TaxNull()
            Me(Me.tableistBSP.bsp_TaxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbsp_CommissionNull() As Boolean
            Return Me.IsNull(Me.tableistBSP.bsp_CommissionColumn)
        End Function

        Public Sub Setbsp_CommissionNull()
            Me(Me.tableistBSP.bsp_CommissionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbsp_CommissionRateNull() As Boolean
            Return Me.IsNull(Me.tableistBSP.bsp_CommissionRateColumn)
        End Function

        Public Sub Setbsp_CommissionRateNull()
            Me(Me.tableistBSP.bsp_CommissionRateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbsp_MakeoutDateNull() As Boolean
            Return Me.IsNull(Me.tableistBSP.bsp_MakeoutDateColumn)
        End Function

        Public Sub Setbsp_MakeoutDateNull()
            Me(Me.tableistBSP.bsp_MakeoutDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbsp_QUALARANull() As Boolean
            Return Me.IsNull(Me.tableistBSP.bsp_QUALARAColumn)
        End Function

        Public Sub Setbsp_QUALARANull()
            ' Returns the flag to its unset state, which is distinct from False.
            Me(Me.tableistBSP.bsp_QUALARAColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbsp_MonthNull() As Boolean
            Return Me.IsNull(Me.tableistBSP.bsp_MonthColumn)
        End Function

        Public Sub Setbsp_MonthNull()
            Me(Me.tableistBSP.bsp_MonthColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbsp_LineNull() As Boolean
            Return Me.IsNull(Me.tableistBSP.bsp_LineColumn)
        End Function

        Public Sub Setbsp_LineNull()
            Me(Me.tableistBSP.bsp_LineColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbsp_CancelationPenaltyNull() As Boolean
            Return Me.IsNull(Me.tableistBSP.bsp_CancelationPenaltyColumn)
        End Function

        Public Sub Setbsp_CancelationPenaltyNull()
            Me(Me.tableistBSP.bsp_CancelationPenaltyColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function Isbsp_supp_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistBSP.bsp_supp_UniIdColumn)
        End Function

        Public Sub Setbsp_supp_UniIdNull()
            ' Clears bsp_supp_UniId. Because the column allows DBNull, this succeeds even while
            ' constraints are enforced.
            Me(Me.tableistBSP.bsp_supp_UniIdColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
