Partial Public Class PassengerDS
    ''' <summary>
    ''' Typed handle on the dataset's only table; InitVars keeps it pointing at whatever instance is
    ''' currently stored under the name "istPassenger" in Tables, so it can become Nothing after
    ''' that table is removed.
    ''' </summary>
    Private tableistPassenger As istPassengerDataTable

    ''' <summary>
    ''' InitClass runs first so the typed table exists before any handler is attached; the handlers
    ''' then keep the typed field in step with later changes to the Tables and Relations
    ''' collections.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.InitClass
        ' A single handler instance is shared by both collections, so removing either a table or a
        ' relation triggers the same re-sync through SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Hidden from the property browser; Content visibility tells a designer to serialize the
    ''' table's contents instead of assigning a new table object, which suits a read-only property.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property istPassenger() As istPassengerDataTable
        Get
            ' Returns the cached field, not a fresh lookup, so callers see Nothing once InitVars
            ' has run after the table was removed from Tables.
            Return Me.tableistPassenger
        End Get
    End Property

    ''' <summary>
    ''' The base clone copies the schema into a new dataset, and the cast assumes that dataset is a
    ''' PassengerDS; InitVars then re-reads the table from the clone's own Tables so the typed
    ''' property returns the clone's table rather than one belonging to this dataset.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PassengerDS = CType(MyBase.Clone,PassengerDS)
        cln.InitVars
        Return cln
    End Function

    ''' <summary>
    ''' Re-derives the typed field by name from Tables and then lets the table re-derive its own
    ''' column fields, so both levels follow the current collections after a clone or removal.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableistPassenger = CType(Me.Tables("istPassenger"),istPassengerDataTable)
        ' Not applies to the whole Is test, so this reads "is not Nothing": when the name lookup
        ' finds no table, the column fields are left untouched instead of dereferencing a missing
        ' table.
        If (Not (Me.tableistPassenger) Is Nothing) Then
            Me.tableistPassenger.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Sets dataset-wide defaults that tables inherit unless they override them, then creates and
    ''' registers the single table; the getter relies on the field assigned here.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "PassengerDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/PassengerDS.xsd"
        ' A fixed culture governs string comparison and sorting for the data regardless of the
        ' machine's culture.
        Me.Locale = New Global.System.Globalization.CultureInfo("hu-HU")
        ' Case-insensitive comparison means, for example, that "abc" and "ABC" are treated as
        ' equal by Select, Find and unique checks on string columns.
        Me.CaseSensitive = false
        ' With constraints enforced, any row change that breaks a unique or key constraint throws
        ' at once instead of being deferred.
        Me.EnforceConstraints = true
        Me.tableistPassenger = New istPassengerDataTable
        Me.Tables.Add(Me.tableistPassenger)
    End Sub

    ''' <summary>
    ''' Only removals matter, because a removal can invalidate the cached table reference; add and
    ''' refresh actions leave the fields unchanged.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    Partial Public Class istPassengerDataTable
        ''' <summary>
        ''' Each column field is filled by name in InitVars; a name that is absent from Columns
        ''' leaves its field Nothing, and the matching Column property then returns Nothing.
        ''' </summary>
        Private columnpass_UniId As Global.System.Data.DataColumn
        Private columnpass_TechId As Global.System.Data.DataColumn
        Private columnpass_SysActive As Global.System.Data.DataColumn
        Private columnpass_Office_TechId As Global.System.Data.DataColumn
        Private columnpass_User_TechId As Global.System.Data.DataColumn
        Private columnpass_Code As Global.System.Data.DataColumn
        Private columnpass_FirstName As Global.System.Data.DataColumn
        Private columnpass_LastName As Global.System.Data.DataColumn
        Private columnpass_MotherName As Global.System.Data.DataColumn
        Private columnpass_Name As Global.System.Data.DataColumn
        Private columnpass_CompressedName As Global.System.Data.DataColumn
        Private columnpass_CertNumber As Global.System.Data.DataColumn
        Private columnpass_CertFillOutDate As Global.System.Data.DataColumn
        Private columnpass_CertExpDate As Global.System.Data.DataColumn
        Private columnpass_Comment As Global.System.Data.DataColumn
        Private columnpass_DateOfBirth As Global.System.Data.DataColumn
        Private columnpass_Etiquette As Global.System.Data.DataColumn
        Private columnpass_Date As Global.System.Data.DataColumn
        Private columnpass_Sex As Global.System.Data.DataColumn
        Private columnpass_Mister_UniId As Global.System.Data.DataColumn
        Private columnpass_MembershipCard As Global.System.Data.DataColumn
        Private columnpass_Media_UniId As Global.System.Data.DataColumn
        Private columnpass_Child As Global.System.Data.DataColumn
        Private columnpass_Banned As Global.System.Data.DataColumn
        Private columnpass_FirstTripDate As Global.System.Data.DataColumn
        Private columnpass_LastTripDate As Global.System.Data.DataColumn
        Private columnpass_TripCount As Global.System.Data.DataColumn
        Private columnpass_Client_TechId As Global.System.Data.DataColumn
        Private columnpass_Price As Global.System.Data.DataColumn
        Private columnclient_Name As Global.System.Data.DataColumn
        Private columnpass_prefix_UniId As Global.System.Data.DataColumn
        ''' <summary>
        ''' The table name given here must match the name the dataset's InitVars looks up; if either
        ''' is changed alone, the typed dataset field ends up Nothing.
        ''' </summary>
        Friend Sub New()
            MyBase.New("istPassenger")
            Me.InitClass
        End Sub
        ''' <summary>
        ''' Copies only those settings that differ from the source table's dataset, so values the
        ''' source merely inherited stay inherited here; the comparisons read table.DataSet, so the
        ''' source must belong to a dataset.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so two separate CultureInfo objects for the
            ' same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' These three settings are copied unconditionally; no columns or rows are taken from
            ' the source table.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        ''' <summary>
        ''' Delegates to Rows.Count, which also counts rows marked Deleted until their changes are
        ''' accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Friend column accessors return the cached fields set by InitVars, which lets code in the
        ''' same assembly address columns without looking them up by name.
        ''' </summary>
        Friend ReadOnly Property pass_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_UniId
            End Get
        End Property
        Friend ReadOnly Property pass_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_TechId
            End Get
        End Property
        Friend ReadOnly Property pass_SysActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_SysActive
            End Get
        End Property
        Friend ReadOnly Property pass_Office_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Office_TechId
            End Get
        End Property
        Friend ReadOnly Property pass_User_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_User_TechId
            End Get
        End Property
        Friend ReadOnly Property pass_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Code
            End Get
        End Property
        Friend ReadOnly Property pass_FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_FirstName
            End Get
        End Property
        Friend ReadOnly Property pass_LastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_LastName
            End Get
        End Property
        Friend ReadOnly Property pass_MotherNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_MotherName
            End Get
        End Property
        Friend ReadOnly Property pass_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Name
            End Get
        End Property
        Friend ReadOnly Property pass_CompressedNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_CompressedName
            End Get
        End Property
        Friend ReadOnly Property pass_CertNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_CertNumber
            End Get
        End Property
        Friend ReadOnly Property pass_CertFillOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_CertFillOutDate
            End Get
        End Property
        Friend ReadOnly Property pass_CertExpDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_CertExpDate
            End Get
        End Property
        Friend ReadOnly Property pass_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Comment
            End Get
        End Property
        Friend ReadOnly Property pass_DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_DateOfBirth
            End Get
        End Property
        Friend ReadOnly Property pass_EtiquetteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Etiquette
            End Get
        End Property
        Friend ReadOnly Property pass_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Date
            End Get
        End Property
        Friend ReadOnly Property pass_SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Sex
            End Get
        End Property
        Friend ReadOnly Property pass_Mister_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Mister_UniId
            End Get
        End Property
        Friend ReadOnly Property pass_MembershipCardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_MembershipCard
            End Get
        End Property
        Friend ReadOnly Property pass_Media_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Media_UniId
            End Get
        End Property
        Friend ReadOnly Property pass_ChildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Child
            End Get
        End Property
        Friend ReadOnly Property pass_BannedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Banned
            End Get
        End Property
        Friend ReadOnly Property pass_FirstTripDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_FirstTripDate
            End Get
        End Property
        Friend ReadOnly Property pass_LastTripDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_LastTripDate
            End Get
        End Property
        Friend ReadOnly Property pass_TripCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_TripCount
            End Get
        End Property
        Friend ReadOnly Property pass_Client_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Client_TechId
            End Get
        End Property
        Friend ReadOnly Property pass_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_Price
            End Get
        End Property
        Friend ReadOnly Property client_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Name
            End Get
        End Property
        Friend ReadOnly Property pass_prefix_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpass_prefix_UniId
            End Get
        End Property
        ''' <summary>
        ''' Default indexer, so table(0) yields a typed row; an out-of-range index throws from Rows,
        ''' and the cast fails if the stored row is not an istPassengerRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As istPassengerRow
            Get
                Return CType(Me.Rows(index),istPassengerRow)
            End Get
        End Property
        ''' <summary>
        ''' These typed row events use the handler delegate declared at the end of the dataset
        ''' class, whose argument carries the row and its DataRowAction.
        ''' </summary>
        Public Event istPassengerRowDeleting As istPassengerRowChangeEventHandler
        Public Event istPassengerRowDeleted As istPassengerRowChangeEventHandler
        Public Event istPassengerRowChanging As istPassengerRowChangeEventHandler
        Public Event istPassengerRowChanged As istPassengerRowChangeEventHandler
        ''' <summary>
        ''' Rows.Add throws if the row already belongs to a table, and with constraints enforced it
        ''' throws when the row duplicates an existing unique or key value.
        ''' </summary>
        Public Overloads Sub AddistPassengerRow(ByVal row As istPassengerRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rows.Find searches by the table's primary key, so this single value matches only a
        ''' one-column key; it returns Nothing when no row matches and throws if the table has no
        ''' primary key.
        ''' </summary>
        Public Function FindBypass_UniId(ByVal pass_UniId As Integer) As istPassengerRow
            Return CType(Me.Rows.Find(New Object() {pass_UniId}),istPassengerRow)
        End Function
        ''' <summary>
        ''' Yields the untyped Rows enumerator, so each item comes back as Object and must be cast
        ''' to istPassengerRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' The base clone copies the schema but not the rows; InitVars then points the column
        ''' fields at the clone's own columns instead of this table's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istPassengerDataTable = CType(MyBase.Clone,istPassengerDataTable)
            cln.InitVars
            Return cln
        End Function
        ''' <summary>
        ''' The base Clone and Copy use this factory to make the new table, which is why the cast to
        ''' istPassengerDataTable in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istPassengerDataTable
        End Function
        ''' <summary>
        ''' Rebinds every cached column field by name from the current Columns collection; it must
        ''' run after the columns exist, as in Clone and the dataset's InitVars.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnpass_UniId = MyBase.Columns("pass_UniId")
            Me.columnpass_TechId = MyBase.Columns("pass_TechId")
            Me.columnpass_SysActive = MyBase.Columns("pass_SysActive")
            Me.columnpass_Office_TechId = MyBase.Columns("pass_Office_TechId")
            Me.columnpass_User_TechId = MyBase.Columns("pass_User_TechId")
            Me.columnpass_Code = MyBase.Columns("pass_Code")
            Me.columnpass_FirstName = MyBase.Columns("pass_FirstName")
            Me.columnpass_LastName = MyBase.Columns("pass_LastName")
            Me.columnpass_MotherName = MyBase.Columns("pass_MotherName")
            Me.columnpass_Name = MyBase.Columns("pass_Name")
            Me.columnpass_CompressedName = MyBase.Columns("pass_CompressedName")
            Me.columnpass_CertNumber = MyBase.Columns("pass_CertNumber")
            Me.columnpass_CertFillOutDate = MyBase.Columns("pass_CertFillOutDate")
            Me.columnpass_CertExpDate = MyBase.Columns("pass_CertExpDate")
            Me.columnpass_Comment = MyBase.Columns("pass_Comment")
            Me.columnpass_DateOfBirth = MyBase.Columns("pass_DateOfBirth")
            Me.columnpass_Etiquette = MyBase.Columns("pass_Etiquette")
            Me.columnpass_Date = MyBase.Columns("pass_Date")
            Me.columnpass_Sex = MyBase.Columns("pass_Sex")
            Me.columnpass_Mister_UniId = MyBase.Columns("pass_Mister_UniId")
            Me.columnpass_MembershipCard = MyBase.Columns("pass_MembershipCard")
            Me.columnpass_Media_UniId = MyBase.Columns("pass_Media_UniId")
            Me.columnpass_Child = MyBase.Columns("pass_Child")
            Me.columnpass_Banned = MyBase.Columns("pass_Banned")
            Me.columnpass_FirstTripDate = MyBase.Columns("pass_FirstTripDate")
            Me.columnpass_LastTripDate = MyBase.Columns("pass_LastTripDate")
            Me.columnpass_TripCount = MyBase.Columns("pass_TripCount")
            Me.columnpass_Client_TechId = MyBase.Columns("pass_Client_TechId")
            Me.columnpass_Price = MyBase.Columns("pass_Price")
            Me.columnclient_Name = MyBase.Columns("client_Name")
            Me.columnpass_prefix_UniId = MyBase.Columns("pass_prefix_UniId")
        End Sub
    End Class

    Partial Public Class istPassengerRow
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class istPassengerRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set once by the constructor and only exposed read-only, so a handler cannot swap the row
        ''' or action seen by later handlers.
        ''' </summary>
        Private eventRow As istPassengerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action exactly as given; a Nothing row is not rejected here.
        ''' </summary>
        Public Sub New(ByVal row As istPassengerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As istPassengerRow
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
        ''' Handler signature shared by the four typed row events: the sender plus an argument
        ''' exposing the typed row and the DataRowAction that produced the event.
        ''' </summary>
        Public Delegate Sub istPassengerRowChangeEventHandler(ByVal sender As Object, ByVal e As istPassengerRowChangeEvent)

End Class
