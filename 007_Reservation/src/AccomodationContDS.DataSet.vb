'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class AccomodationContDS
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached references to the two tables. InitClass creates them, InitVars re-reads them by name
    ''' after a clone or a table removal, and the two properties below return them.
    ''' </summary>
    Private tableistAccomRoomType As istAccomRoomTypeDataTable
    Private tableistAccomodationCont As istAccomodationContDataTable

    ''' <summary>
    ''' InitClass builds both tables before the handler is attached. From then on, removing any
    ''' table or relation calls SchemaChanged, which re-reads the cached table fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' Relations share the handler with Tables. SchemaChanged acts only on Remove actions, so
        ' adding a table or a relation leaves the cached fields as they are.
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Returns the cached field rather than looking the table up by name. Once the table has been
    ''' removed from Tables, SchemaChanged has set the field to Nothing, and this property then
    ''' returns Nothing.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAccomRoomType() As istAccomRoomTypeDataTable
        Get
            Return Me.tableistAccomRoomType
        End Get
    End Property

    ''' <summary>
    ''' As with istAccomRoomType, a caller reaches the typed table and its typed rows here without
    ''' casting Tables("istAccomodationCont").
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istAccomodationCont() As istAccomodationContDataTable
        Get
            Return Me.tableistAccomodationCont
        End Get
    End Property

    ''' <summary>
    ''' CType expects the base clone to be an AccomodationContDS. InitVars then points the clone's
    ''' fields at the tables the clone actually holds, found by name, so its properties never return
    ''' this set's tables.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AccomodationContDS = CType(MyBase.Clone,AccomodationContDS)
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Finds each table by its name in Tables and casts it. A missing table leaves its field
    ''' Nothing, and only a table that is present has its column fields refreshed.
    ''' </summary>
    Friend Sub InitVars()
        ' A table that is present under this name but is not an istAccomRoomTypeDataTable makes
        ' this cast throw an InvalidCastException; the check that follows only covers an absent
        ' table.
        Me.tableistAccomRoomType = CType(Me.Tables("istAccomRoomType"),istAccomRoomTypeDataTable)
        If (Not (Me.tableistAccomRoomType) Is Nothing) Then
            Me.tableistAccomRoomType.InitVars
        End If
        Me.tableistAccomodationCont = CType(Me.Tables("istAccomodationCont"),istAccomodationContDataTable)
        If (Not (Me.tableistAccomodationCont) Is Nothing) Then
            Me.tableistAccomodationCont.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets the rules that every table in the set inherits unless it overrides them, then creates
    ''' the two tables and adds them in order, so istAccomRoomType is Tables(0) and
    ''' istAccomodationCont is Tables(1).
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "AccomodationContDS"
        Me.Prefix = ""
        ' Namespace and Prefix apply when the set is written or read as XML. Each table keeps
        ' these values unless its own differ.
        Me.Namespace = "http://www.tempuri.org/AccomodationContDS.xsd"
        ' The culture governs how the tables compare and sort strings, for example in Select
        ' filters and sort expressions, so text orders by Hungarian rules.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' With CaseSensitive False, a filter or a unique check on a string column treats "A" and
        ' "a" as equal.
        Me.CaseSensitive = false
        ' With constraints enforced, adding or changing a row that repeats an existing
        ' accomcont_UniId throws a ConstraintException at once.
        Me.EnforceConstraints = true
        Me.tableistAccomRoomType = New istAccomRoomTypeDataTable
        Me.Tables.Add(Me.tableistAccomRoomType)
        Me.tableistAccomodationCont = New istAccomodationContDataTable
        Me.Tables.Add(Me.tableistAccomodationCont)
    End Sub

    ''' <summary>
    ''' Runs InitVars only when a table or relation is removed, so the removed table's field becomes
    ''' Nothing. Adds do not refresh the fields, which keep pointing at the tables InitClass made.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomRoomTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references, set by InitClass when the table is built and by InitVars after
        ''' a clone. The typed row properties read and write cells through them instead of by column
        ''' name.
        ''' </summary>
        Private columnaccomroomtype_UniId As Global.System.Data.DataColumn
        
        Private columnroomtype_Name As Global.System.Data.DataColumn
        
        Private columnaccomroomtype_Accom_UniId As Global.System.Data.DataColumn
        
        Private columnaccomroomtype_RoomType_UniId As Global.System.Data.DataColumn
        
        Private columnaccomroomtype_Attribute As Global.System.Data.DataColumn
        
        Private columnaccomroomtype_Bed As Global.System.Data.DataColumn
        
        Private columnaccomroomtype_ExtraBed As Global.System.Data.DataColumn
        
        Private columnaccomroomtype_SysActive As Global.System.Data.DataColumn
        
        Private columnaccomroomtype_DateHandler As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name passed here is the one the DataSet's InitVars looks up, so the two must stay
        ''' the same.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istAccomRoomType")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Builds an empty table that takes only settings from an existing table, with no columns
        ''' or rows. The source table must belong to a DataSet: otherwise table.DataSet is Nothing
        ''' and the comparisons below throw.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are copied only where the source table differs
            ' from its own DataSet; otherwise this table inherits them from the set it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name: a hu-HU source in a hu-HU set copies nothing, while an
            ' en-US table in that set keeps en-US here.
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        ''' <summary>
        ''' Same value as Rows.Count. Browsable(False) only hides it from the designer's property
        ''' grid.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Friend column accessors. The typed row properties and the Is...Null and Set...Null
        ''' methods reach their cells through these.
        ''' </summary>
        Friend ReadOnly Property accomroomtype_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_UniId
            End Get
        End Property
        
        Friend ReadOnly Property roomtype_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnroomtype_Name
            End Get
        End Property
        
        Friend ReadOnly Property accomroomtype_Accom_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_Accom_UniId
            End Get
        End Property
        
        Friend ReadOnly Property accomroomtype_RoomType_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_RoomType_UniId
            End Get
        End Property
        
        Friend ReadOnly Property accomroomtype_AttributeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_Attribute
            End Get
        End Property
        
        Friend ReadOnly Property accomroomtype_BedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_Bed
            End Get
        End Property
        
        Friend ReadOnly Property accomroomtype_ExtraBedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_ExtraBed
            End Get
        End Property
        
        Friend ReadOnly Property accomroomtype_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property accomroomtype_DateHandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomroomtype_DateHandler
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at index to the typed row. The cast holds because NewRowFromBuilder makes
        ''' every row of this table an istAccomRoomTypeRow. An index below 0 or at or past Count
        ''' throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAccomRoomTypeRow
            Get
                Return CType(Me.Rows(index),istAccomRoomTypeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow... overrides below, after the plain
        ''' DataTable events, with the row already cast.
        ''' </summary>
        Public Event istAccomRoomTypeRowDeleting As istAccomRoomTypeRowChangeEventHandler
        
        Public Event istAccomRoomTypeRowDeleted As istAccomRoomTypeRowChangeEventHandler
        
        Public Event istAccomRoomTypeRowChanging As istAccomRoomTypeRowChangeEventHandler
        
        Public Event istAccomRoomTypeRowChanged As istAccomRoomTypeRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from NewistAccomRoomTypeRow of this table and must not be in it yet.
        ''' Rows.Add throws for a row of another table or for one already added.
        ''' </summary>
        Public Overloads Sub AddistAccomRoomTypeRow(ByVal row As istAccomRoomTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Lets For Each walk the table itself and yield its rows, each of them an
        ''' istAccomRoomTypeRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' InitVars binds the clone's column fields by name to the columns the clone ends up with,
        ''' so its typed accessors read the clone's own cells and not this table's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAccomRoomTypeDataTable = CType(MyBase.Clone,istAccomRoomTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Clone depends on this returning the typed table; a plain DataTable here would make the
        ''' CType in Clone fail.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAccomRoomTypeDataTable
        End Function
        
        ''' <summary>
        ''' Re-reads every column field by name. A name that is missing leaves its field Nothing,
        ''' and any row property using that field then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnaccomroomtype_UniId = MyBase.Columns("accomroomtype_UniId")
            Me.columnroomtype_Name = MyBase.Columns("roomtype_Name")
            Me.columnaccomroomtype_Accom_UniId = MyBase.Columns("accomroomtype_Accom_UniId")
            Me.columnaccomroomtype_RoomType_UniId = MyBase.Columns("accomroomtype_RoomType_UniId")
            Me.columnaccomroomtype_Attribute = MyBase.Columns("accomroomtype_Attribute")
            Me.columnaccomroomtype_Bed = MyBase.Columns("accomroomtype_Bed")
            Me.columnaccomroomtype_ExtraBed = MyBase.Columns("accomroomtype_ExtraBed")
            Me.columnaccomroomtype_SysActive = MyBase.Columns("accomroomtype_SysActive")
            Me.columnaccomroomtype_DateHandler = MyBase.Columns("accomroomtype_DateHandler")
        End Sub
        
        ''' <summary>
        ''' Creates the nine columns in this order, so their ordinals run from accomroomtype_UniId
        ''' at 0 to accomroomtype_DateHandler at 8. No key, constraint or default is set, so a new
        ''' row holds DBNull in every column and each getter below throws until its value is set.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element makes the column an XML element when the set is written or read
            ' as XML.
            Me.columnaccomroomtype_UniId = New Global.System.Data.DataColumn("accomroomtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_UniId)
            ' roomtype_Name does not follow the accomroomtype_ prefix of the others; InitVars and
            ' the row property look it up by this exact name.
            Me.columnroomtype_Name = New Global.System.Data.DataColumn("roomtype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroomtype_Name)
            Me.columnaccomroomtype_Accom_UniId = New Global.System.Data.DataColumn("accomroomtype_Accom_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_Accom_UniId)
            Me.columnaccomroomtype_RoomType_UniId = New Global.System.Data.DataColumn("accomroomtype_RoomType_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_RoomType_UniId)
            Me.columnaccomroomtype_Attribute = New Global.System.Data.DataColumn("accomroomtype_Attribute", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_Attribute)
            Me.columnaccomroomtype_Bed = New Global.System.Data.DataColumn("accomroomtype_Bed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_Bed)
            Me.columnaccomroomtype_ExtraBed = New Global.System.Data.DataColumn("accomroomtype_ExtraBed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_ExtraBed)
            Me.columnaccomroomtype_SysActive = New Global.System.Data.DataColumn("accomroomtype_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_SysActive)
            Me.columnaccomroomtype_DateHandler = New Global.System.Data.DataColumn("accomroomtype_DateHandler", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_DateHandler)
        End Sub
        
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast succeeds. The row is detached and
        ''' holds DBNull everywhere until it is filled and passed to AddistAccomRoomTypeRow.
        ''' </summary>
        Public Function NewistAccomRoomTypeRow() As istAccomRoomTypeRow
            Return CType(Me.NewRow,istAccomRoomTypeRow)
        End Function
        
        ''' <summary>
        ''' Rows the table creates come from here as the typed row, which is what lets Item, the
        ''' events and the enumerator treat them as istAccomRoomTypeRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAccomRoomTypeRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class the row type, which it uses when it makes arrays of rows, so those
        ''' arrays hold istAccomRoomTypeRow elements.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAccomRoomTypeRow)
        End Function
        
        ''' <summary>
        ''' The base call raises the plain RowChanged event first. The typed event follows only when
        ''' a handler is attached, so no event-args object is built otherwise.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istAccomRoomTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent istAccomRoomTypeRowChanged(Me, New istAccomRoomTypeRowChangeEvent(CType(e.Row,istAccomRoomTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Changing handlers run before the change is committed. An exception thrown there stops
        ''' the change and reaches the code that made it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istAccomRoomTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent istAccomRoomTypeRowChanging(Me, New istAccomRoomTypeRowChangeEvent(CType(e.Row,istAccomRoomTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Deleted fires after the row is marked deleted, so reading its values through the typed
        ''' properties throws at this point.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istAccomRoomTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent istAccomRoomTypeRowDeleted(Me, New istAccomRoomTypeRowChangeEvent(CType(e.Row,istAccomRoomTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Deleting fires while the row's values can still be read, so a handler that needs the
        ''' deleted row's columns must read them here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istAccomRoomTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent istAccomRoomTypeRowDeleting(Me, New istAccomRoomTypeRowChangeEvent(CType(e.Row,istAccomRoomTypeRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it deleted, so no delete of
        ''' that row is left for a later update. row.Delete instead leaves a deleted row for the
        ''' update.
        ''' </summary>
        Public Sub RemoveistAccomRoomTypeRow(ByVal row As istAccomRoomTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomRoomTypeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cached once so each property reaches its column object without a cast
        ''' or a lookup.
        ''' </summary>
        Private tableistAccomRoomType As istAccomRoomTypeDataTable
        
        ''' <summary>
        ''' The builder belongs to an istAccomRoomTypeDataTable, which is why Me.Table casts to it.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAccomRoomType = CType(Me.Table,istAccomRoomTypeDataTable)
        End Sub
        
        ''' <summary>
        ''' A DBNull cell makes CType throw an InvalidCastException, which the getter rethrows as a
        ''' StrongTypingException; call Isaccomroomtype_UniIdNull first. This table sets no default,
        ''' so reading a new row before the value is set throws.
        ''' </summary>
        Public Property accomroomtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomRoomType.accomroomtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomRoomType.accomroomtype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String columns throw on DBNull too: CType does not turn DBNull into Nothing or an empty
        ''' string, so a null name needs Isroomtype_NameNull before it is read.
        ''' </summary>
        Public Property roomtype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistAccomRoomType.roomtype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomRoomType.roomtype_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter takes an Integer, so it cannot write a null; Setaccomroomtype_Accom_UniIdNull
        ''' does that.
        ''' </summary>
        Public Property accomroomtype_Accom_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomRoomType.accomroomtype_Accom_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomRoomType.accomroomtype_Accom_UniIdColumn) = value
            End Set
        End Property
        
        Public Property accomroomtype_RoomType_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomRoomType.accomroomtype_RoomType_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomRoomType.accomroomtype_RoomType_UniIdColumn) = value
            End Set
        End Property
        
        Public Property accomroomtype_Attribute() As String
            Get
                Try 
                    Return CType(Me(Me.tableistAccomRoomType.accomroomtype_AttributeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomRoomType.accomroomtype_AttributeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bed and ExtraBed are Integer columns with no default here, unlike the Integer columns of
        ''' istAccomodationCont, so on a new room-type row they read as null and throw rather than
        ''' returning 0.
        ''' </summary>
        Public Property accomroomtype_Bed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomRoomType.accomroomtype_BedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomRoomType.accomroomtype_BedColumn) = value
            End Set
        End Property
        
        Public Property accomroomtype_ExtraBed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomRoomType.accomroomtype_ExtraBedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomRoomType.accomroomtype_ExtraBedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Boolean getter on DBNull throws as well. The column is not defaulted to False, so a
        ''' new row needs the value set before it is read.
        ''' </summary>
        Public Property accomroomtype_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistAccomRoomType.accomroomtype_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomRoomType.accomroomtype_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property accomroomtype_DateHandler() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistAccomRoomType.accomroomtype_DateHandlerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomRoomType.accomroomtype_DateHandlerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull tests the cell through the cached column. For a new row of this table it stays
        ''' True until the value is assigned.
        ''' </summary>
        Public Function Isaccomroomtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomRoomType.accomroomtype_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull, the only way to null a typed cell, since each setter takes a value type
        ''' or a String; the matching getter throws from then on.
        ''' </summary>
        Public Sub Setaccomroomtype_UniIdNull()
            Me(Me.tableistAccomRoomType.accomroomtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isroomtype_NameNull() As Boolean
            Return Me.IsNull(Me.tableistAccomRoomType.roomtype_NameColumn)
        End Function
        
        Public Sub Setroomtype_NameNull()
            Me(Me.tableistAccomRoomType.roomtype_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomroomtype_Accom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomRoomType.accomroomtype_Accom_UniIdColumn)
        End Function
        
        Public Sub Setaccomroomtype_Accom_UniIdNull()
            Me(Me.tableistAccomRoomType.accomroomtype_Accom_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomroomtype_RoomType_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomRoomType.accomroomtype_RoomType_UniIdColumn)
        End Function
        
        Public Sub Setaccomroomtype_RoomType_UniIdNull()
            Me(Me.tableistAccomRoomType.accomroomtype_RoomType_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomroomtype_AttributeNull() As Boolean
            Return Me.IsNull(Me.tableistAccomRoomType.accomroomtype_AttributeColumn)
        End Function
        
        Public Sub Setaccomroomtype_AttributeNull()
            Me(Me.tableistAccomRoomType.accomroomtype_AttributeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomroomtype_BedNull() As Boolean
            Return Me.IsNull(Me.tableistAccomRoomType.accomroomtype_BedColumn)
        End Function
        
        Public Sub Setaccomroomtype_BedNull()
            Me(Me.tableistAccomRoomType.accomroomtype_BedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomroomtype_ExtraBedNull() As Boolean
            Return Me.IsNull(Me.tableistAccomRoomType.accomroomtype_ExtraBedColumn)
        End Function
        
        Public Sub Setaccomroomtype_ExtraBedNull()
            Me(Me.tableistAccomRoomType.accomroomtype_ExtraBedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomroomtype_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistAccomRoomType.accomroomtype_SysActiveColumn)
        End Function
        
        Public Sub Setaccomroomtype_SysActiveNull()
            Me(Me.tableistAccomRoomType.accomroomtype_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomroomtype_DateHandlerNull() As Boolean
            Return Me.IsNull(Me.tableistAccomRoomType.accomroomtype_DateHandlerColumn)
        End Function
        
        Public Sub Setaccomroomtype_DateHandlerNull()
            Me(Me.tableistAccomRoomType.accomroomtype_DateHandlerColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomRoomTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event is about, already cast to the typed row.
        ''' </summary>
        Private eventRow As istAccomRoomTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the row and the DataRowAction that the base event reported, such as Add, Change or
        ''' Delete, so handlers see the same action.
        ''' </summary>
        Public Sub New(ByVal row As istAccomRoomTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istAccomRoomTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        ''' <summary>
        ''' Signature shared by the four typed events of istAccomRoomTypeDataTable.
        ''' </summary>
        Public Delegate Sub istAccomRoomTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As istAccomRoomTypeRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomodationContDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references for the nineteen columns, set by InitClass and re-read by
        ''' InitVars.
        ''' </summary>
        Private columnaccomcont_UniId As Global.System.Data.DataColumn
        
        Private columnaccomcont_SysActive As Global.System.Data.DataColumn
        
        Private columnaccomcont_AccomRoomType_UniId As Global.System.Data.DataColumn
        
        Private columnaccomcont_Amount As Global.System.Data.DataColumn
        
        Private columnaccomcont_Booked As Global.System.Data.DataColumn
        
        Private columnaccomcont_Guarantee As Global.System.Data.DataColumn
        
        Private columnaccomcont_Active As Global.System.Data.DataColumn
        
        Private columnaccomcont_Date As Global.System.Data.DataColumn
        
        Private columnaccomcont_DateGuarantee As Global.System.Data.DataColumn
        
        Private columnaccomcont_Request As Global.System.Data.DataColumn
        
        Private columnaccomcont_Requested As Global.System.Data.DataColumn
        
        Private columnaccomcont_Deleted As Global.System.Data.DataColumn
        
        Private columnaccomcont_GaveBack As Global.System.Data.DataColumn
        
        Private columnaccomcont_IsCont As Global.System.Data.DataColumn
        
        Private columnaccomcont_IsRequest As Global.System.Data.DataColumn
        
        Private columnaccomcont_ts As Global.System.Data.DataColumn
        
        Private columnaccomcont_B2B As Global.System.Data.DataColumn
        
        Private columnaccomcont_B2C As Global.System.Data.DataColumn
        
        Private columnaccomcont_Free As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the table through InitClass with its nineteen columns, its primary key and the
        ''' new-row defaults.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istAccomodationCont")
            Me.InitClass
        End Sub
        
        ''' <summary>
        ''' Unlike the parameterless constructor, this one does not run InitClass, so the table it
        ''' makes has no columns, no primary key and no defaults, and FindByaccomcont_UniId throws
        ''' on it until a primary key exists.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <>  _
                        table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        ''' <summary>
        ''' Same value as Rows.Count, hidden from the designer's property grid.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Friend column accessors used by the typed row properties and the Is...Null and
        ''' Set...Null methods.
        ''' </summary>
        Friend ReadOnly Property accomcont_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_UniId
            End Get
        End Property
        
        Friend ReadOnly Property accomcont_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_SysActive
            End Get
        End Property
        
        Friend ReadOnly Property accomcont_AccomRoomType_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_AccomRoomType_UniId
            End Get
        End Property
        
        Friend ReadOnly Property accomcont_AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_Amount
            End Get
        End Property
        
        Friend ReadOnly Property accomcont_BookedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_Booked
            End Get
        End Property
        
        Friend ReadOnly Property accomcont_GuaranteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_Guarantee
            End Get
        End Property
        
        Friend ReadOnly Property accomcont_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_Active
            End Get
        End Property
        
        Friend ReadOnly Property accomcont_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_Date
            End Get
        End Property
        
        Friend ReadOnly Property accomcont_DateGuaranteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_DateGuarantee
            End Get
        End Property
        
        Friend ReadOnly Property accomcont_RequestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_Request
            End Get
        End Property
        
        Friend ReadOnly Property accomcont_RequestedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_Requested
            End Get
        End Property
        
        Friend ReadOnly Property accomcont_DeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_Deleted
            End Get
        End Property
        
        Friend ReadOnly Property accomcont_GaveBackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_GaveBack
            End Get
        End Property
        
        Friend ReadOnly Property accomcont_IsContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_IsCont
            End Get
        End Property
        
        Friend ReadOnly Property accomcont_IsRequestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_IsRequest
            End Get
        End Property
        
        Friend ReadOnly Property accomcont_tsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_ts
            End Get
        End Property
        
        Friend ReadOnly Property accomcont_B2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_B2B
            End Get
        End Property
        
        Friend ReadOnly Property accomcont_B2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_B2C
            End Get
        End Property
        
        Friend ReadOnly Property accomcont_FreeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccomcont_Free
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at index to istAccomodationContRow; an index at or past Count throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istAccomodationContRow
            Get
                Return CType(Me.Rows(index),istAccomodationContRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The typed events are raised by the OnRow... overrides below, each after its plain
        ''' DataTable counterpart.
        ''' </summary>
        Public Event istAccomodationContRowDeleting As istAccomodationContRowChangeEventHandler
        
        Public Event istAccomodationContRowDeleted As istAccomodationContRowChangeEventHandler
        
        Public Event istAccomodationContRowChanging As istAccomodationContRowChangeEventHandler
        
        Public Event istAccomodationContRowChanged As istAccomodationContRowChangeEventHandler
        
        ''' <summary>
        ''' Besides the checks Rows.Add makes, the primary key applies here: a row whose
        ''' accomcont_UniId is already in the table throws a ConstraintException.
        ''' </summary>
        Public Overloads Sub AddistAccomodationContRow(ByVal row As istAccomodationContRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Looks the row up by the primary key that InitClass sets on accomcont_UniId. It returns
        ''' Nothing when no row has that id: FindByaccomcont_UniId(5) on a table holding ids 1 to 4
        ''' gives Nothing.
        ''' </summary>
        Public Function FindByaccomcont_UniId(ByVal accomcont_UniId As Integer) As istAccomodationContRow
            Return CType(Me.Rows.Find(New Object() {accomcont_UniId}),istAccomodationContRow)
        End Function
        
        ''' <summary>
        ''' Lets For Each walk the table and yield its rows, each of them an istAccomodationContRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' InitVars binds the clone's column fields by name to the clone's own columns, so its row
        ''' properties and its Find work on the clone.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istAccomodationContDataTable = CType(MyBase.Clone,istAccomodationContDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Clone depends on this returning the typed table, or its CType fails.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istAccomodationContDataTable
        End Function
        
        ''' <summary>
        ''' Re-reads every column field by name; a missing name leaves its field Nothing, and row
        ''' properties using it then fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnaccomcont_UniId = MyBase.Columns("accomcont_UniId")
            Me.columnaccomcont_SysActive = MyBase.Columns("accomcont_SysActive")
            Me.columnaccomcont_AccomRoomType_UniId = MyBase.Columns("accomcont_AccomRoomType_UniId")
            Me.columnaccomcont_Amount = MyBase.Columns("accomcont_Amount")
            Me.columnaccomcont_Booked = MyBase.Columns("accomcont_Booked")
            Me.columnaccomcont_Guarantee = MyBase.Columns("accomcont_Guarantee")
            Me.columnaccomcont_Active = MyBase.Columns("accomcont_Active")
            Me.columnaccomcont_Date = MyBase.Columns("accomcont_Date")
            Me.columnaccomcont_DateGuarantee = MyBase.Columns("accomcont_DateGuarantee")
            Me.columnaccomcont_Request = MyBase.Columns("accomcont_Request")
            Me.columnaccomcont_Requested = MyBase.Columns("accomcont_Requested")
            Me.columnaccomcont_Deleted = MyBase.Columns("accomcont_Deleted")
            Me.columnaccomcont_GaveBack = MyBase.Columns("accomcont_GaveBack")
            Me.columnaccomcont_IsCont = MyBase.Columns("accomcont_IsCont")
            Me.columnaccomcont_IsRequest = MyBase.Columns("accomcont_IsRequest")
            Me.columnaccomcont_ts = MyBase.Columns("accomcont_ts")
            Me.columnaccomcont_B2B = MyBase.Columns("accomcont_B2B")
            Me.columnaccomcont_B2C = MyBase.Columns("accomcont_B2C")
            Me.columnaccomcont_Free = MyBase.Columns("accomcont_Free")
        End Sub
        
        ''' <summary>
        ''' Creates the nineteen columns in order, so their ordinals run from 0 (accomcont_UniId) to
        ''' 18 (accomcont_Free), and then sets the key and the new-row defaults.
        ''' </summary>
        Private Sub InitClass()
            Me.columnaccomcont_UniId = New Global.System.Data.DataColumn("accomcont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_UniId)
            Me.columnaccomcont_SysActive = New Global.System.Data.DataColumn("accomcont_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_SysActive)
            Me.columnaccomcont_AccomRoomType_UniId = New Global.System.Data.DataColumn("accomcont_AccomRoomType_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_AccomRoomType_UniId)
            Me.columnaccomcont_Amount = New Global.System.Data.DataColumn("accomcont_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_Amount)
            Me.columnaccomcont_Booked = New Global.System.Data.DataColumn("accomcont_Booked", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_Booked)
            Me.columnaccomcont_Guarantee = New Global.System.Data.DataColumn("accomcont_Guarantee", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_Guarantee)
            Me.columnaccomcont_Active = New Global.System.Data.DataColumn("accomcont_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_Active)
            ' accomcont_Date and accomcont_DateGuarantee are Date columns; the default loop below
            ' skips them, so they start as DBNull.
            Me.columnaccomcont_Date = New Global.System.Data.DataColumn("accomcont_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_Date)
            Me.columnaccomcont_DateGuarantee = New Global.System.Data.DataColumn("accomcont_DateGuarantee", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_DateGuarantee)
            Me.columnaccomcont_Request = New Global.System.Data.DataColumn("accomcont_Request", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_Request)
            Me.columnaccomcont_Requested = New Global.System.Data.DataColumn("accomcont_Requested", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_Requested)
            Me.columnaccomcont_Deleted = New Global.System.Data.DataColumn("accomcont_Deleted", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_Deleted)
            Me.columnaccomcont_GaveBack = New Global.System.Data.DataColumn("accomcont_GaveBack", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_GaveBack)
            Me.columnaccomcont_IsCont = New Global.System.Data.DataColumn("accomcont_IsCont", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_IsCont)
            Me.columnaccomcont_IsRequest = New Global.System.Data.DataColumn("accomcont_IsRequest", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_IsRequest)
            ' accomcont_ts holds a byte array. The default loop gives it no value, so a new row
            ' has DBNull here.
            Me.columnaccomcont_ts = New Global.System.Data.DataColumn("accomcont_ts", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_ts)
            Me.columnaccomcont_B2B = New Global.System.Data.DataColumn("accomcont_B2B", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_B2B)
            Me.columnaccomcont_B2C = New Global.System.Data.DataColumn("accomcont_B2C", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_B2C)
            Me.columnaccomcont_Free = New Global.System.Data.DataColumn("accomcont_Free", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_Free)
            ' The last argument makes accomcont_UniId the primary key, which FindByaccomcont_UniId
            ' needs. With constraints enforced, a second row with the same id throws a
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnaccomcont_UniId}, true))
            ' A row added without an id gets the next number the column generates, so the key is
            ' filled without the caller setting it.
            Me.columnaccomcont_UniId.AutoIncrement = true
            ' A row can never store DBNull here, which is why the getter has no null check and no
            ' Is...Null or Set...Null pair exists for this column.
            Me.columnaccomcont_UniId.AllowDBNull = false
            ' Keeps the column's Unique flag in line with the constraint added above.
            Me.columnaccomcont_UniId.Unique = true
            ' A new day starts with no rooms, bookings or flags (the screen and the bulk modify compare them).
            For Each c As Global.System.Data.DataColumn In MyBase.Columns
                ' accomcont_UniId is generated and accomcont_SysActive is left without a default,
                ' so a new row has DBNull in SysActive and its getter throws until the value is
                ' set.
                If c Is Me.columnaccomcont_UniId OrElse c Is Me.columnaccomcont_SysActive Then Continue For
                ' The ten Integer columns other than the key, from accomcont_AccomRoomType_UniId
                ' through accomcont_Free, start at 0. The literal 0 is already an Integer, which
                ' matches the column type.
                If c.DataType Is GetType(Integer) Then c.DefaultValue = 0
                ' The four Boolean flags Guarantee, Active, IsCont and IsRequest start False,
                ' while Date and Byte() columns get nothing. A new row therefore reads Amount 0
                ' and Guarantee False, but throws on Date.
                If c.DataType Is GetType(Boolean) Then c.DefaultValue = False
            Next
        End Sub
        
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast holds. The detached row already
        ''' carries its generated id and the defaults set in InitClass.
        ''' </summary>
        Public Function NewistAccomodationContRow() As istAccomodationContRow
            Return CType(Me.NewRow,istAccomodationContRow)
        End Function
        
        ''' <summary>
        ''' Rows the table creates come from here as istAccomodationContRow, which lets Item, Find
        ''' and the events cast them.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istAccomodationContRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class the row type for the arrays of rows it builds.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istAccomodationContRow)
        End Function
        
        ''' <summary>
        ''' The plain RowChanged event is raised first; the typed one follows only if a handler is
        ''' attached, so no event-args object is built otherwise.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.istAccomodationContRowChangedEvent) Is Nothing) Then
                RaiseEvent istAccomodationContRowChanged(Me, New istAccomodationContRowChangeEvent(CType(e.Row,istAccomodationContRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is committed, so an exception thrown in a handler stops the
        ''' change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.istAccomodationContRowChangingEvent) Is Nothing) Then
                RaiseEvent istAccomodationContRowChanging(Me, New istAccomodationContRowChangeEvent(CType(e.Row,istAccomodationContRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the row is marked deleted, so its values can no longer be read through the
        ''' typed properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.istAccomodationContRowDeletedEvent) Is Nothing) Then
                RaiseEvent istAccomodationContRowDeleted(Me, New istAccomodationContRowChangeEvent(CType(e.Row,istAccomodationContRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the deleted row's values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.istAccomodationContRowDeletingEvent) Is Nothing) Then
                RaiseEvent istAccomodationContRowDeleting(Me, New istAccomodationContRowChangeEvent(CType(e.Row,istAccomodationContRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright rather than marking it deleted, so no delete of it is left for
        ''' a later update.
        ''' </summary>
        Public Sub RemoveistAccomodationContRow(ByVal row As istAccomodationContRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomodationContRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cached once so each property reaches its column object directly.
        ''' </summary>
        Private tableistAccomodationCont As istAccomodationContDataTable
        
        ''' <summary>
        ''' The builder belongs to an istAccomodationContDataTable, which is why Me.Table casts to
        ''' it.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistAccomodationCont = CType(Me.Table,istAccomodationContDataTable)
        End Sub
        
        ''' <summary>
        ''' No Try here, because the column forbids DBNull and a new row already carries its
        ''' generated number.
        ''' </summary>
        Public Property accomcont_UniId() As Integer
            Get
                Return CType(Me(Me.tableistAccomodationCont.accomcont_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistAccomodationCont.accomcont_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A row from NewistAccomodationContRow throws here, because SysActive is the one Boolean
        ''' column without a default; check Isaccomcont_SysActiveNull first.
        ''' </summary>
        Public Property accomcont_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodationCont.accomcont_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A new row reads 0 here from the default rather than a null.
        ''' Isaccomcont_AccomRoomType_UniIdNull turns True only after Set...Null or a null in the
        ''' filled data.
        ''' </summary>
        Public Property accomcont_AccomRoomType_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_AccomRoomType_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodationCont.accomcont_AccomRoomType_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For a row from NewistAccomodationContRow this returns 0 straight away; after
        ''' Setaccomcont_AmountNull the same read throws a StrongTypingException.
        ''' </summary>
        Public Property accomcont_Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodationCont.accomcont_AmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Starts at 0 on a new row, like every Integer column here except the key.
        ''' </summary>
        Public Property accomcont_Booked() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_BookedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodationCont.accomcont_BookedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns False on a new row because of the Boolean default; only a DBNull that is set or
        ''' filled makes it throw.
        ''' </summary>
        Public Property accomcont_Guarantee() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_GuaranteeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodationCont.accomcont_GuaranteeColumn) = value
            End Set
        End Property
        
        Public Property accomcont_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodationCont.accomcont_ActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No default: a new row throws here until the date is set, so Isaccomcont_DateNull is the
        ''' check to make first.
        ''' </summary>
        Public Property accomcont_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodationCont.accomcont_DateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like accomcont_Date, this throws on a new row until a value is assigned.
        ''' </summary>
        Public Property accomcont_DateGuarantee() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_DateGuaranteeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodationCont.accomcont_DateGuaranteeColumn) = value
            End Set
        End Property
        
        Public Property accomcont_Request() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_RequestColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodationCont.accomcont_RequestColumn) = value
            End Set
        End Property
        
        Public Property accomcont_Requested() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_RequestedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodationCont.accomcont_RequestedColumn) = value
            End Set
        End Property
        
        Public Property accomcont_Deleted() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_DeletedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodationCont.accomcont_DeletedColumn) = value
            End Set
        End Property
        
        Public Property accomcont_GaveBack() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_GaveBackColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodationCont.accomcont_GaveBackColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Starts False on a new row; it throws only if the cell is set to DBNull or filled as
        ''' null.
        ''' </summary>
        Public Property accomcont_IsCont() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_IsContColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodationCont.accomcont_IsContColumn) = value
            End Set
        End Property
        
        Public Property accomcont_IsRequest() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_IsRequestColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodationCont.accomcont_IsRequestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Byte() has no default here, so a new row throws until the column is filled;
        ''' Isaccomcont_tsNull tells whether it is.
        ''' </summary>
        Public Property accomcont_ts() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_tsColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodationCont.accomcont_tsColumn) = value
            End Set
        End Property
        
        Public Property accomcont_B2B() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_B2BColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodationCont.accomcont_B2BColumn) = value
            End Set
        End Property
        
        Public Property accomcont_B2C() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_B2CColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodationCont.accomcont_B2CColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Starts at 0 on a new row, the last of the Integer columns the default loop covers.
        ''' </summary>
        Public Property accomcont_Free() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistAccomodationCont.accomcont_FreeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistAccomodationCont.accomcont_FreeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Among the Boolean columns, this is the only Is...Null that is True on a new row, because
        ''' accomcont_SysActive is the one Boolean the default loop skips.
        ''' </summary>
        Public Function Isaccomcont_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_SysActiveColumn)
        End Function
        
        Public Sub Setaccomcont_SysActiveNull()
            Me(Me.tableistAccomodationCont.accomcont_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomcont_AccomRoomType_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_AccomRoomType_UniIdColumn)
        End Function
        
        Public Sub Setaccomcont_AccomRoomType_UniIdNull()
            Me(Me.tableistAccomodationCont.accomcont_AccomRoomType_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomcont_AmountNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_AmountColumn)
        End Function
        
        ''' <summary>
        ''' On an Integer column this replaces the 0 default with DBNull, so Isaccomcont_AmountNull
        ''' turns True and the getter throws.
        ''' </summary>
        Public Sub Setaccomcont_AmountNull()
            Me(Me.tableistAccomodationCont.accomcont_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomcont_BookedNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_BookedColumn)
        End Function
        
        Public Sub Setaccomcont_BookedNull()
            Me(Me.tableistAccomodationCont.accomcont_BookedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomcont_GuaranteeNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_GuaranteeColumn)
        End Function
        
        Public Sub Setaccomcont_GuaranteeNull()
            Me(Me.tableistAccomodationCont.accomcont_GuaranteeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomcont_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_ActiveColumn)
        End Function
        
        Public Sub Setaccomcont_ActiveNull()
            Me(Me.tableistAccomodationCont.accomcont_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True on every new row, since Date columns get no default.
        ''' </summary>
        Public Function Isaccomcont_DateNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_DateColumn)
        End Function
        
        Public Sub Setaccomcont_DateNull()
            Me(Me.tableistAccomodationCont.accomcont_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomcont_DateGuaranteeNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_DateGuaranteeColumn)
        End Function
        
        ''' <summary>
        ''' After this call, reading accomcont_DateGuarantee throws until a date is assigned again.
        ''' </summary>
        Public Sub Setaccomcont_DateGuaranteeNull()
            Me(Me.tableistAccomodationCont.accomcont_DateGuaranteeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomcont_RequestNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_RequestColumn)
        End Function
        
        Public Sub Setaccomcont_RequestNull()
            Me(Me.tableistAccomodationCont.accomcont_RequestColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomcont_RequestedNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_RequestedColumn)
        End Function
        
        Public Sub Setaccomcont_RequestedNull()
            Me(Me.tableistAccomodationCont.accomcont_RequestedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomcont_DeletedNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_DeletedColumn)
        End Function
        
        Public Sub Setaccomcont_DeletedNull()
            Me(Me.tableistAccomodationCont.accomcont_DeletedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomcont_GaveBackNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_GaveBackColumn)
        End Function
        
        Public Sub Setaccomcont_GaveBackNull()
            Me(Me.tableistAccomodationCont.accomcont_GaveBackColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomcont_IsContNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_IsContColumn)
        End Function
        
        Public Sub Setaccomcont_IsContNull()
            Me(Me.tableistAccomodationCont.accomcont_IsContColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomcont_IsRequestNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_IsRequestColumn)
        End Function
        
        Public Sub Setaccomcont_IsRequestNull()
            Me(Me.tableistAccomodationCont.accomcont_IsRequestColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True on every new row, since the Byte() column gets no default.
        ''' </summary>
        Public Function Isaccomcont_tsNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_tsColumn)
        End Function
        
        Public Sub Setaccomcont_tsNull()
            Me(Me.tableistAccomodationCont.accomcont_tsColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomcont_B2BNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_B2BColumn)
        End Function
        
        Public Sub Setaccomcont_B2BNull()
            Me(Me.tableistAccomodationCont.accomcont_B2BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomcont_B2CNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_B2CColumn)
        End Function
        
        Public Sub Setaccomcont_B2CNull()
            Me(Me.tableistAccomodationCont.accomcont_B2CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isaccomcont_FreeNull() As Boolean
            Return Me.IsNull(Me.tableistAccomodationCont.accomcont_FreeColumn)
        End Function
        
        ''' <summary>
        ''' As with the other Integer columns, the 0 default no longer applies to this row once this
        ''' has run.
        ''' </summary>
        Public Sub Setaccomcont_FreeNull()
            Me(Me.tableistAccomodationCont.accomcont_FreeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istAccomodationContRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event is about, already cast to the typed row.
        ''' </summary>
        Private eventRow As istAccomodationContRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Keeps the row and the DataRowAction that the base event reported, unchanged.
        ''' </summary>
        Public Sub New(ByVal row As istAccomodationContRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istAccomodationContRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action as the base event gave it, for example Add for a newly added row or Change
        ''' for an edited one.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
        ''' <summary>
        ''' Signature shared by the four typed events of istAccomodationContDataTable; the row
        ''' arrives typed and the action as the base event gave it.
        ''' </summary>
        Public Delegate Sub istAccomodationContRowChangeEventHandler(ByVal sender As Object, ByVal e As istAccomodationContRowChangeEvent)

End Class
