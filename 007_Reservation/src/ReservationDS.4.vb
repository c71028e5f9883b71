' Defines the typed table and row for isvTransportCont data inside ReservationDS. InitClass
' creates 34 typed columns, keeps each one in a field, and sets the auto-increment, non-null and
' read-only rules. InitVars rebinds those fields by name on a table whose columns already exist,
' as Clone does. Rows are made through NewRow, which calls NewRowFromBuilder, so each row is an
' isvTransportContRow that caches its typed table and reads or writes cells through that table's
' column fields. Those fields are the state shared by table and row, so they must be bound before
' any typed row property is used. Row changes and deletions are reported first through the base
' DataTable events and then through the matching typed events.
Partial Public Class ReservationDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvTransportContDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The base Clone copies the schema but not the rows, and it builds the empty copy through
        ''' CreateInstance, so the cast back to the typed table holds.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvTransportContDataTable = CType(MyBase.Clone,isvTransportContDataTable)
            ' InitVars points the copy's column fields at the copy's own Columns by name, so typed
            ' properties on rows of the clone address the clone's columns rather than this
            ' table's.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a fresh empty table of the same kind,
        ''' for example in Clone, so those results can be cast back to isvTransportContDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvTransportContDataTable()
        End Function
        
        ''' <summary>
        ''' Creates no columns and only looks up existing ones by exact name. The string indexer of
        ''' DataColumnCollection yields Nothing for a name it does not hold, so a column whose name
        ''' differs from these literals leaves its field Nothing, and the row property that uses
        ''' that field then fails on first access.
        ''' </summary>
        Friend Sub InitVars()
            Me.columntransheadcount_UniId = MyBase.Columns("transheadcount_UniId")
            Me.columntranscont_UniId = MyBase.Columns("transcont_UniId")
            Me.columntransstage_UniId = MyBase.Columns("transstage_UniId")
            Me.columntransline_UniId = MyBase.Columns("transline_UniId")
            Me.columntranstype_UniId = MyBase.Columns("transtype_UniId")
            ' These literals must match the names given to the columns in InitClass character for
            ' character, or the field is left unbound.
            Me.columnJaratszam = MyBase.Columns("Jaratszam")
            Me.columntransline_Name = MyBase.Columns("transline_Name")
            Me.columntranstype_Name = MyBase.Columns("transtype_Name")
            Me.columncity_Name_LineDeparture = MyBase.Columns("city_Name_LineDeparture")
            Me.columncity_Name_LineArrival = MyBase.Columns("city_Name_LineArrival")
            Me.columncity_UniId_LineDeparture = MyBase.Columns("city_UniId_LineDeparture")
            Me.columncity_UniId_LineArrival = MyBase.Columns("city_UniId_LineArrival")
            Me.columntransline_Active = MyBase.Columns("transline_Active")
            Me.columncity_Name_StageDeparture = MyBase.Columns("city_Name_StageDeparture")
            Me.columncity_Name_StageArrival = MyBase.Columns("city_Name_StageArrival")
            Me.columnIndulas = MyBase.Columns("Indulas")
            Me.columntranscont_DateTimeTo = MyBase.Columns("transcont_DateTimeTo")
            Me.columntranscont_Amount = MyBase.Columns("transcont_Amount")
            Me.columntranscont_B2B = MyBase.Columns("transcont_B2B")
            Me.columntranscont_B2C = MyBase.Columns("transcont_B2C")
            Me.columntranscont_Free = MyBase.Columns("transcont_Free")
            Me.columntransheadcount_Booked = MyBase.Columns("transheadcount_Booked")
            Me.columntransheadcount_Conditional = MyBase.Columns("transheadcount_Conditional")
            Me.columntranscont_Rate = MyBase.Columns("transcont_Rate")
            Me.columnPerson = MyBase.Columns("Person")
            Me.columnPersonMax = MyBase.Columns("PersonMax")
            Me.columntransstage_Number = MyBase.Columns("transstage_Number")
            Me.columncenter_UniId = MyBase.Columns("center_UniId")
            Me.columncity_UniId_StageDeparture = MyBase.Columns("city_UniId_StageDeparture")
            Me.columncity_UniId_StageArrival = MyBase.Columns("city_UniId_StageArrival")
            Me.columntranscont_DateTimeFrom = MyBase.Columns("transcont_DateTimeFrom")
            Me.columntransgroup_UniId = MyBase.Columns("transgroup_UniId")
            Me.columntransgroup_Name = MyBase.Columns("transgroup_Name")
            ' tramscont_Rate is a separate column from transcont_Rate, which is bound above. The
            ' two names differ by one letter, and each field must stay paired with its own
            ' literal.
            Me.columntramscont_Rate = MyBase.Columns("tramscont_Rate")
        End Sub
        
        ''' <summary>
        ''' Adds the columns in this order, so on an empty table their ordinals run from 0 for
        ''' transheadcount_UniId to 33 for tramscont_Rate. For example, Person lands at 24 and
        ''' PersonMax at 25, and ItemArray and positional loading follow that order. The constraints
        ''' are set only after every column exists and apply to each row added later.
        ''' </summary>
        Private Sub InitClass()
            ' Each column has no expression (Nothing) and MappingType.Element, so it holds stored
            ' values and is written as a child element when the DataSet is serialised to XML.
            Me.columntransheadcount_UniId = New Global.System.Data.DataColumn("transheadcount_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransheadcount_UniId)
            Me.columntranscont_UniId = New Global.System.Data.DataColumn("transcont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_UniId)
            Me.columntransstage_UniId = New Global.System.Data.DataColumn("transstage_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstage_UniId)
            Me.columntransline_UniId = New Global.System.Data.DataColumn("transline_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_UniId)
            Me.columntranstype_UniId = New Global.System.Data.DataColumn("transtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranstype_UniId)
            ' Jaratszam is the first String column, at ordinal 5, after the five Integer id
            ' columns.
            Me.columnJaratszam = New Global.System.Data.DataColumn("Jaratszam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJaratszam)
            Me.columntransline_Name = New Global.System.Data.DataColumn("transline_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_Name)
            Me.columntranstype_Name = New Global.System.Data.DataColumn("transtype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranstype_Name)
            Me.columncity_Name_LineDeparture = New Global.System.Data.DataColumn("city_Name_LineDeparture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_Name_LineDeparture)
            Me.columncity_Name_LineArrival = New Global.System.Data.DataColumn("city_Name_LineArrival", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_Name_LineArrival)
            Me.columncity_UniId_LineDeparture = New Global.System.Data.DataColumn("city_UniId_LineDeparture", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_UniId_LineDeparture)
            Me.columncity_UniId_LineArrival = New Global.System.Data.DataColumn("city_UniId_LineArrival", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_UniId_LineArrival)
            ' transline_Active is the only Boolean column. A row given no value holds DBNull, the
            ' default for a column with no DefaultValue, rather than False.
            Me.columntransline_Active = New Global.System.Data.DataColumn("transline_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransline_Active)
            Me.columncity_Name_StageDeparture = New Global.System.Data.DataColumn("city_Name_StageDeparture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_Name_StageDeparture)
            Me.columncity_Name_StageArrival = New Global.System.Data.DataColumn("city_Name_StageArrival", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_Name_StageArrival)
            ' Indulas is one of three Date columns, with transcont_DateTimeTo and
            ' transcont_DateTimeFrom, and its values come back as System.DateTime through the row
            ' getters.
            Me.columnIndulas = New Global.System.Data.DataColumn("Indulas", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndulas)
            Me.columntranscont_DateTimeTo = New Global.System.Data.DataColumn("transcont_DateTimeTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_DateTimeTo)
            Me.columntranscont_Amount = New Global.System.Data.DataColumn("transcont_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_Amount)
            Me.columntranscont_B2B = New Global.System.Data.DataColumn("transcont_B2B", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_B2B)
            Me.columntranscont_B2C = New Global.System.Data.DataColumn("transcont_B2C", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_B2C)
            Me.columntranscont_Free = New Global.System.Data.DataColumn("transcont_Free", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_Free)
            Me.columntransheadcount_Booked = New Global.System.Data.DataColumn("transheadcount_Booked", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransheadcount_Booked)
            Me.columntransheadcount_Conditional = New Global.System.Data.DataColumn("transheadcount_Conditional", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransheadcount_Conditional)
            ' transcont_Rate and tramscont_Rate, at ordinals 23 and 33, are the only Decimal
            ' columns.
            Me.columntranscont_Rate = New Global.System.Data.DataColumn("transcont_Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_Rate)
            Me.columnPerson = New Global.System.Data.DataColumn("Person", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerson)
            Me.columnPersonMax = New Global.System.Data.DataColumn("PersonMax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonMax)
            Me.columntransstage_Number = New Global.System.Data.DataColumn("transstage_Number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransstage_Number)
            Me.columncenter_UniId = New Global.System.Data.DataColumn("center_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_UniId)
            Me.columncity_UniId_StageDeparture = New Global.System.Data.DataColumn("city_UniId_StageDeparture", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_UniId_StageDeparture)
            Me.columncity_UniId_StageArrival = New Global.System.Data.DataColumn("city_UniId_StageArrival", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_UniId_StageArrival)
            Me.columntranscont_DateTimeFrom = New Global.System.Data.DataColumn("transcont_DateTimeFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscont_DateTimeFrom)
            Me.columntransgroup_UniId = New Global.System.Data.DataColumn("transgroup_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransgroup_UniId)
            Me.columntransgroup_Name = New Global.System.Data.DataColumn("transgroup_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransgroup_Name)
            Me.columntramscont_Rate = New Global.System.Data.DataColumn("tramscont_Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntramscont_Rate)
            Me.columntransheadcount_UniId.AutoIncrement = true
            Me.columntransheadcount_UniId.AllowDBNull = false
            Me.columntransheadcount_UniId.ReadOnly = true
            Me.columntranscont_UniId.AutoIncrement = true
            Me.columntranscont_UniId.AllowDBNull = false
            Me.columntranscont_UniId.ReadOnly = true
            Me.columntransstage_UniId.AutoIncrement = true
            Me.columntransstage_UniId.AllowDBNull = false
            Me.columntransstage_UniId.ReadOnly = true
            Me.columntransline_UniId.AutoIncrement = true
            Me.columntransline_UniId.AllowDBNull = false
            Me.columntransline_UniId.ReadOnly = true
            Me.columntranstype_UniId.AutoIncrement = true
            Me.columntranstype_UniId.AllowDBNull = false
            Me.columntranstype_UniId.ReadOnly = true
            ' The two line city id columns get the same auto-increment, non-null and read-only
            ' settings as the keys above. A new row therefore takes each column's next counter
            ' value unless another value is set while the row is still detached.
            Me.columncity_UniId_LineDeparture.AutoIncrement = true
            Me.columncity_UniId_LineDeparture.AllowDBNull = false
            Me.columncity_UniId_LineDeparture.ReadOnly = true
            Me.columncity_UniId_LineArrival.AutoIncrement = true
            Me.columncity_UniId_LineArrival.AllowDBNull = false
            Me.columncity_UniId_LineArrival.ReadOnly = true
            ' transcont_Free and transcont_Rate are read-only but still allow DBNull and do not
            ' auto-increment. They keep whatever value the row held when it was added, which may
            ' be DBNull.
            Me.columntranscont_Free.ReadOnly = true
            Me.columntranscont_Rate.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' NewRow creates the row through NewRowFromBuilder, so the cast succeeds. The row is
        ''' detached and is checked against the non-null rules only when it is added to Rows.
        ''' </summary>
        Public Function NewisvTransportContRow() As isvTransportContRow
            Return CType(Me.NewRow,isvTransportContRow)
        End Function
        
        ''' <summary>
        ''' Each row this table creates, including rows it loads or imports, is built here. That is
        ''' what lets the event overrides and NewisvTransportContRow cast rows to
        ''' isvTransportContRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvTransportContRow(builder)
        End Function
        
        ''' <summary>
        ''' The base table uses this type when it creates row arrays, such as the result of Select,
        ''' so those arrays hold isvTransportContRow elements.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvTransportContRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so handlers of the untyped RowChanged event see the change
        ''' before handlers of isvTransportContRowChanged. The typed event carries the same row and
        ''' the same DataRowAction.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvTransportContRowChanged(Me, New isvTransportContRowChangeEvent(CType(e.Row,isvTransportContRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Because the base event is raised first, an exception from an untyped RowChanging handler
        ''' leaves this method before the typed isvTransportContRowChanging event is raised.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvTransportContRowChanging(Me, New isvTransportContRowChangeEvent(CType(e.Row,isvTransportContRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Deleted fires after the row has entered the Deleted state. The typed properties read the
        ''' current version, so calling them on that row throws DeletedRowInaccessibleException.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvTransportContRowDeleted(Me, New isvTransportContRowChangeEvent(CType(e.Row,isvTransportContRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Deleting fires while the row still holds its current values, so column data needed by a
        ''' handler can still be read through the typed properties here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvTransportContRowDeleting(Me, New isvTransportContRowChangeEvent(CType(e.Row,isvTransportContRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the deletion at once, so the row leaves the
        ''' table with no deletion left pending for a later database update. Calling Delete on the
        ''' row instead keeps it in the Deleted state until changes are accepted.
        ''' </summary>
        Public Sub RemoveisvTransportContRow(ByVal row As isvTransportContRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvTransportContRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor. Every property reaches
        ''' its column field through it without casting Me.Table again.
        ''' </summary>
        Private tableisvTransportCont As isvTransportContDataTable
        
        ''' <summary>
        ''' A DataRowBuilder reaches this constructor through NewRowFromBuilder. The base
        ''' constructor has already attached the row to its table, so Me.Table can be read
        ''' immediately.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvTransportCont = CType(Me.Table,isvTransportContDataTable)
        End Sub
        
        ''' <summary>
        ''' Indexing by the DataColumn reads the current version. This key getter casts straight to
        ''' Integer with no try block, so a DBNull would surface as a plain InvalidCastException.
        ''' The setter throws ReadOnlyException once the row is in the table.
        ''' </summary>
        Public Property transheadcount_UniId As Integer
            Get
                Return CType(Me(Me.tableisvTransportCont.transheadcount_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvTransportCont.transheadcount_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as transheadcount_UniId: an auto-increment, read-only key whose setter
        ''' succeeds only while the row is detached.
        ''' </summary>
        Public Property transcont_UniId As Integer
            Get
                Return CType(Me(Me.tableisvTransportCont.transcont_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvTransportCont.transcont_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' transstage_UniId behaves like the other keys, with its value coming from its own counter
        ''' unless set before the row is added.
        ''' </summary>
        Public Property transstage_UniId As Integer
            Get
                Return CType(Me(Me.tableisvTransportCont.transstage_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvTransportCont.transstage_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' transline_UniId is read-only and non-null, so writes through this setter are accepted
        ''' only on a detached row.
        ''' </summary>
        Public Property transline_UniId As Integer
            Get
                Return CType(Me(Me.tableisvTransportCont.transline_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvTransportCont.transline_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' transtype_UniId follows the same key rules; reading it on a deleted row throws, as for
        ''' every property here.
        ''' </summary>
        Public Property transtype_UniId As Integer
            Get
                Return CType(Me(Me.tableisvTransportCont.transtype_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvTransportCont.transtype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable columns are read inside a try block. CType of DBNull to String fails with
        ''' InvalidCastException, which is rethrown as StrongTypingException with the original as
        ''' its inner exception. Any other InvalidCastException is reported the same way.
        ''' </summary>
        Public Property Jaratszam As String
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.JaratszamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.JaratszamColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' transline_Name follows the Jaratszam pattern, so a DBNull value raises
        ''' StrongTypingException rather than returning Nothing.
        ''' </summary>
        Public Property transline_Name As String
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.transline_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.transline_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' transtype_Name is nullable and is stored independently of transtype_UniId; nothing in
        ''' the row ties the name to the id.
        ''' </summary>
        Public Property transtype_Name As String
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.transtype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.transtype_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The line departure name and the line departure id are separate columns, and each setter
        ''' writes only its own cell.
        ''' </summary>
        Public Property city_Name_LineDeparture As String
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.city_Name_LineDepartureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.city_Name_LineDepartureColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a DBNull line arrival name raises StrongTypingException, so a caller that may
        ''' meet missing names needs to check the column for DBNull first.
        ''' </summary>
        Public Property city_Name_LineArrival As String
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.city_Name_LineArrivalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.city_Name_LineArrivalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the keys, this read has no try block because the column rejects DBNull, and the
        ''' setter fails once the row is in the table because the column is read-only.
        ''' </summary>
        Public Property city_UniId_LineDeparture As Integer
            Get
                Return CType(Me(Me.tableisvTransportCont.city_UniId_LineDepartureColumn),Integer)
            End Get
            Set
                Me(Me.tableisvTransportCont.city_UniId_LineDepartureColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' city_UniId_LineArrival carries the same read-only, auto-increment rules as
        ''' city_UniId_LineDeparture.
        ''' </summary>
        Public Property city_UniId_LineArrival As Integer
            Get
                Return CType(Me(Me.tableisvTransportCont.city_UniId_LineArrivalColumn),Integer)
            End Get
            Set
                Me(Me.tableisvTransportCont.city_UniId_LineArrivalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is no fallback to False: a DBNull value here becomes StrongTypingException.
        ''' </summary>
        Public Property transline_Active As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.transline_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.transline_ActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The stage departure name is a separate column from the line departure name, so a row can
        ''' hold different cities for its stage and its line.
        ''' </summary>
        Public Property city_Name_StageDeparture As String
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.city_Name_StageDepartureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.city_Name_StageDepartureColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The stage arrival name follows the nullable String pattern; a DBNull value raises
        ''' StrongTypingException.
        ''' </summary>
        Public Property city_Name_StageArrival As String
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.city_Name_StageArrivalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.city_Name_StageArrivalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull in Indulas fails the cast to Date and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Indulas As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.IndulasColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.IndulasColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' transcont_DateTimeTo is read as Date and pairs with transcont_DateTimeFrom further down;
        ''' each setter writes only its own column.
        ''' </summary>
        Public Property transcont_DateTimeTo As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.transcont_DateTimeToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.transcont_DateTimeToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' If the cell holds DBNull, CType(DBNull.Value, Integer) throws InvalidCastException,
        ''' which is caught and rethrown as StrongTypingException.
        ''' </summary>
        Public Property transcont_Amount As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.transcont_AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.transcont_AmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' transcont_B2B is stored on its own; no accessor here relates it to transcont_Amount,
        ''' transcont_B2C or transcont_Free.
        ''' </summary>
        Public Property transcont_B2B As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.transcont_B2BColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.transcont_B2BColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' transcont_B2C follows the same nullable Integer pattern as transcont_B2B.
        ''' </summary>
        Public Property transcont_B2C As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.transcont_B2CColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.transcont_B2CColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' transcont_Free is read-only, so this setter throws ReadOnlyException once the row is in
        ''' the table. Its value has to be written on a detached row or arrive with loaded data.
        ''' </summary>
        Public Property transcont_Free As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.transcont_FreeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.transcont_FreeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' transheadcount_Booked is a nullable Integer; a missing value raises
        ''' StrongTypingException rather than returning 0.
        ''' </summary>
        Public Property transheadcount_Booked As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.transheadcount_BookedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.transheadcount_BookedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' transheadcount_Conditional is stored separately from transheadcount_Booked, and nothing
        ''' here sums or compares the two.
        ''' </summary>
        Public Property transheadcount_Conditional As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.transheadcount_ConditionalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.transheadcount_ConditionalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' transcont_Rate is read-only Decimal, so its setter also throws once the row is in the
        ''' table. It is a different column from tramscont_Rate.
        ''' </summary>
        Public Property transcont_Rate As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.transcont_RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.transcont_RateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Person is read like the other nullable Integers; nothing in the row compares it with
        ''' PersonMax.
        ''' </summary>
        Public Property Person As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.PersonColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.PersonColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PersonMax uses the same nullable Integer pattern, with DBNull turned into
        ''' StrongTypingException.
        ''' </summary>
        Public Property PersonMax As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.PersonMaxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.PersonMaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' transstage_Number is a plain nullable Integer with no range check in either accessor.
        ''' </summary>
        Public Property transstage_Number As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.transstage_NumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.transstage_NumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' center_UniId, unlike the key columns, allows DBNull and can be changed after the row is
        ''' added.
        ''' </summary>
        Public Property center_UniId As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.center_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.center_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The stage city ids are ordinary nullable Integers, not auto-increment columns, so a new
        ''' row leaves them DBNull until set.
        ''' </summary>
        Public Property city_UniId_StageDeparture As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.city_UniId_StageDepartureColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.city_UniId_StageDepartureColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' city_UniId_StageArrival is read and written like city_UniId_StageDeparture.
        ''' </summary>
        Public Property city_UniId_StageArrival As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.city_UniId_StageArrivalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.city_UniId_StageArrivalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' transcont_DateTimeFrom is read as Date, and a DBNull value is rethrown as
        ''' StrongTypingException.
        ''' </summary>
        Public Property transcont_DateTimeFrom As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.transcont_DateTimeFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.transcont_DateTimeFromColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' transgroup_UniId is a nullable Integer and is stored apart from transgroup_Name at
        ''' ordinal 32.
        ''' </summary>
        Public Property transgroup_UniId As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTransportCont.transgroup_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTransportCont.transgroup_UniIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
